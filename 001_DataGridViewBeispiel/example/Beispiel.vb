' Shows the Students table of a StudentsDataSet in a DataGridView.
Module Beispiel

    ''' <summary>
    ''' Application.Run blocks until the form closes, so Main returns only after the window is shut.
    ''' </summary>
    Sub Main()
        Dim daten As New StudentsDataSet
        ' StudentID is not passed; the table assigns it, -1 for the first row and -2 for the next,
        ' as the data set tests show.
        daten.Students.AddStudentsRow("Anna", "Berg", "Lindenweg 3", "Hamburg", "HH", "20095", "040 123456", "Informatik", "S-1001")
        daten.Students.AddStudentsRow("Ben", "Kraus", "Am Markt 7", "Köln", "NRW", "50667", "0221 654321", "Mathematik", "S-1002")
        daten.Students.AddStudentsRow("Clara", "Vogt", "Seestraße 12", "München", "BY", "80331", "089 112233", "Physik", "S-1003")

        ' Bound straight to the table, the grid builds its columns from the table's columns, and
        ' Dock Fill resizes it with the window.
        Dim raster As New DataGridView With {.Dock = DockStyle.Fill, .DataSource = daten.Students}
        Dim formular As New Form With {.Text = "DataGridView-Beispiel", .Width = 800, .Height = 300}
        formular.Controls.Add(raster)
        Application.Run(formular)
    End Sub
End Module
