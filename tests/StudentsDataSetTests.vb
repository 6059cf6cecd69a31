''' <summary>
''' Checks the typed StudentsDataSet: generated keys and Find methods, typed getters with their null
''' handling, parent and child navigation over relations, typed row events, and whether schema and
''' data survive Clone, Copy, XML and binary serialization. Each test builds a fresh data set, often
''' through AddAnna, so no rows or handlers are shared between tests.
''' </summary>
Public Class StudentsDataSetTests

    Private Shared Function AddAnna(data As StudentsDataSet) As StudentsDataSet.StudentsRow
        Return data.Students.AddStudentsRow("Anna", "Berg", "Lindenweg 3", "Hamburg", "HH", "20095", "040 123456", "Informatik", "S-1001")
    End Function

    <Fact>
    Public Sub Rows_AreAddedFoundAndRemoved()
        Dim data As New StudentsDataSet
        Dim anna = AddAnna(data)
        Dim ben = data.Students.NewStudentsRow()
        ben.FirstName = "Ben"
        data.Students.AddStudentsRow(ben)
        ' Generated StudentIDs count down from -1, so Anna gets -1 and Ben, added next, gets -2.
        Assert.Equal(-1, anna.StudentID)
        Assert.Equal(-2, ben.StudentID)
        Assert.Same(ben, data.Students.FindByStudentID(-2))

        Dim mathe = data.Classes.AddClassesRow("Mathe", "MA", "Prof. Kurz", 1, "WS", "4", 2026, "H1", "Mo 8", "")
        ' The Classes row is passed instead of an ID, and the new row takes its ClassID from it.
        Dim klausur = data.Assignments.AddAssignmentsRow("Klausur", mathe, True, 0.5, 100)
        Assert.Equal(mathe.ClassID, klausur.ClassID)
        Assert.Same(klausur, data.Assignments.FindByAssignmentID(klausur.AssignmentID))

        Dim item = data.Switchboard_Items.AddSwitchboard_ItemsRow(1, 2, "Studenten", 3, "Form")
        ' The key is the pair of SwitchboardID and ItemNumber in that order, so (2, 1) finds
        ' nothing, and adding (1, 2) again breaks the key constraint.
        Assert.Same(item, data.Switchboard_Items.FindBySwitchboardIDItemNumber(1, 2))
        Assert.Null(data.Switchboard_Items.FindBySwitchboardIDItemNumber(2, 1))
        Assert.Throws(Of ConstraintException)(Sub() data.Switchboard_Items.AddSwitchboard_ItemsRow(1, 2, "doppelt", 0, ""))

        data.Students.RemoveStudentsRow(anna)
        ' A removed row can no longer be found by its key, and only Ben is left in the table.
        Assert.Null(data.Students.FindByStudentID(-1))
        Assert.Equal(1, data.Students.Count)
    End Sub

    <Fact>
    Public Sub TypedValues_ReadWhatWasWritten_AndNullsThrow()
        Dim data As New StudentsDataSet
        Dim anna = AddAnna(data)
        anna.City = "Köln"
        Assert.Equal("Köln", anna.City)
        Assert.False(anna.IsCityNull())
        anna.SetCityNull()
        Assert.True(anna.IsCityNull())
        ' After SetCityNull, the typed getter throws instead of returning Nothing, so IsCityNull
        ' has to be checked before reading.
        Assert.Throws(Of StrongTypingException)(Function() anna.City)

        ' With Nothing for both parent rows, StudentID stays null: reading it throws, and
        ' StudentsRow returns Nothing.
        Dim ergebnis = data.Results.AddResultsRow(Nothing, Nothing, 1.5, True)
        Assert.Equal(1.5, ergebnis.Score)
        Assert.True(ergebnis.Late)
        Assert.True(ergebnis.IsStudentIDNull())
        Assert.Throws(Of StrongTypingException)(Function() ergebnis.StudentID)
        Assert.Null(ergebnis.StudentsRow)
    End Sub

    <Fact>
    Public Sub Relations_LeadToParentAndChildRows()
        Dim data As New StudentsDataSet
        Dim anna = AddAnna(data)
        Dim mathe = data.Classes.AddClassesRow("Mathe", "MA", "Prof. Kurz", 1, "WS", "4", 2026, "H1", "Mo 8", "")
        Dim klausur = data.Assignments.AddAssignmentsRow("Klausur", mathe, True, 0.5, 100)
        Dim ergebnis = data.Results.AddResultsRow(anna, klausur, 88, False)
        Dim belegung = data.Students_And_Classes.AddStudents_And_ClassesRow(mathe.ClassID, anna, "A")

        Assert.Same(mathe, klausur.ClassesRow)
        Assert.Equal({klausur}, mathe.GetAssignmentsRows())
        Assert.Same(anna, ergebnis.StudentsRow)
        Assert.Equal({ergebnis}, anna.GetResultsRows())
        Assert.Same(klausur, ergebnis.AssignmentsRow)
        Assert.Equal({ergebnis}, klausur.GetResultsRows())
        Assert.Same(anna, belegung.StudentsRow)
        Assert.Equal({belegung}, anna.GetStudents_And_ClassesRows())

        Dim ben = data.Students.AddStudentsRow("Ben", "", "", "", "", "", "", "", "")
        ' Setting the parent row rewrites the foreign key to Ben's ID, so the result moves out of
        ' Anna's child rows.
        ergebnis.StudentsRow = ben
        Assert.Equal(ben.StudentID, ergebnis.StudentID)
        Assert.Empty(anna.GetResultsRows())
    End Sub

    <Fact>
    Public Sub TypedEvents_CarryTheRowAndItsAction()
        Dim data As New StudentsDataSet
        Dim seen As New List(Of String)
        AddHandler data.Students.StudentsRowChanged, Sub(sender, e) seen.Add(e.Action.ToString() & " " & e.Row.FirstName)
        AddHandler data.Students.StudentsRowDeleting, Sub(sender, e) seen.Add(e.Action.ToString() & " " & e.Row.FirstName)
        Dim anna = AddAnna(data)
        anna.Delete()
        ' StudentsRowChanged reports the add, StudentsRowDeleting reports the delete, and each
        ' event carries the typed row.
        Assert.Equal({"Add Anna", "Delete Anna"}, seen)
    End Sub

    <Fact>
    Public Sub Data_IsKeptByCloneCopyXmlAndBinaryFormatter()
        Dim data As New StudentsDataSet
        AddAnna(data)

        ' Clone copies only the schema, including the Reference5 relation, whereas Copy also
        ' brings the rows.
        Dim leer = CType(data.Clone(), StudentsDataSet)
        Assert.Empty(leer.Students)
        Assert.NotNull(leer.Relations("Reference5"))
        Assert.Equal("Anna", CType(data.Copy(), StudentsDataSet).Students(0).FirstName)

        Dim xml As New MemoryStream
        ' The schema is written with the data, so reading it back keeps Anna's generated key -1
        ' and her city.
        data.WriteXml(xml, XmlWriteMode.WriteSchema)
        xml.Position = 0
        Dim gelesen As New StudentsDataSet
        gelesen.ReadXml(xml)
        Assert.Equal("Hamburg", gelesen.Students.FindByStudentID(-1).City)

        Dim binaer As New MemoryStream
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' The binary round trip restores both the rows and the relation.
        formatter.Serialize(binaer, data)
        binaer.Position = 0
        Dim zurueck = CType(formatter.Deserialize(binaer), StudentsDataSet)
        Assert.Equal("Anna", zurueck.Students(0).FirstName)
        Assert.NotNull(zurueck.Relations("Reference5"))

        Dim schemas As New Xml.Schema.XmlSchemaSet
        ' GetTypedDataSetSchema adds the schema to the given set under the data set's namespace
        ' and returns a type with a content particle.
        Dim typ = StudentsDataSet.GetTypedDataSetSchema(schemas)
        Assert.True(schemas.Contains(data.Namespace))
        Assert.NotNull(typ.Particle)
    End Sub
End Class
