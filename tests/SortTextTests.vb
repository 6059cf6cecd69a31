''' <summary>
''' Exercises the SortText editor's Open, Close, Save As, Insert Date and Sort commands through its
''' menu items. File dialogs and message boxes are answered by Answer, so a test can both choose a
''' file and count the dialogs a click produced. Files get unique names in the temp folder, and read
''' or write failures are forced by holding the file open with FileShare.None. The assertions pin
''' down that every saved or loaded line ends in CRLF and that Open and Close are enabled in turn.
''' </summary>
Public Class SortTextTests

    Private Shared Function TempFile(name As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), "SortText-" & Guid.NewGuid().ToString() & "-" & name)
    End Function

    ''' <summary>
    ''' Returns a shown form that has already loaded the path through the Open dialog; the caller
    ''' owns and disposes it.
    ''' </summary>
    Private Shared Function Opened(path As String) As SortText.Form1
        Dim form As New SortText.Form1
        form.Show()
        Answer(Sub() form.OpenToolStripMenuItem.PerformClick(), Choose(path, "Open"))
        Return form
    End Function

    <Fact>
    Public Sub Oeffnen_LoadsTheFileOneLineARow()
        Dim path = TempFile("notiz.txt")
        ' Mixed CRLF and LF endings, without a final break, come back as three lines, each ending
        ' in CRLF.
        File.WriteAllText(path, "zweite" & vbCrLf & "erste" & vbLf & "letzte")
        Using form = Opened(path)
            Assert.Equal("zweite" & vbCrLf & "erste" & vbCrLf & "letzte" & vbCrLf, form.txtNotiz.Text)
            Assert.Equal(path, form.lblNotiz.Text)
            Assert.True(form.CloseToolStripMenuItem.Enabled)
            Assert.False(form.OpenToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Oeffnen_ShowsTheErrorWhenTheFileCannotBeReadAndNoneOnCancel()
        Dim path = TempFile("gesperrt.txt")
        Using form As New SortText.Form1, lock As New FileStream(path, FileMode.Create, FileAccess.Write, FileShare.None)
            form.Show()
            ' Cancel is followed by an OK answerer, but Single proves that only the file dialog
            ' appeared and no message box followed.
            Assert.Single(Answer(Sub() form.OpenToolStripMenuItem.PerformClick(), Press("Cancel"), Press("OK")))
            ' The file is still held by lock, so reading fails and the last dialog is the message
            ' box; the menu stays in its closed state.
            Dim shown = Answer(Sub() form.OpenToolStripMenuItem.PerformClick(), Choose(path, "Open"), Press("OK"))
            Assert.Equal("MessageBoxForm", shown.Last().GetType().Name)
            Assert.True(form.OpenToolStripMenuItem.Enabled)
            Assert.False(form.CloseToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Schliessen_ClearsTheText()
        Dim path = TempFile("notiz.txt")
        File.WriteAllText(path, "eins" & vbCrLf)
        Using form = Opened(path)
            form.CloseToolStripMenuItem.PerformClick()
            Assert.Equal("", form.txtNotiz.Text)
            Assert.Equal("Load a text file with the Open command.", form.lblNotiz.Text)
            Assert.True(form.OpenToolStripMenuItem.Enabled)
            Assert.False(form.CloseToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SpeichernUnter_WritesTheText()
        Dim path = TempFile("neu.txt")
        Using form As New SortText.Form1
            form.Show()
            form.txtNotiz.Text = "b" & vbCrLf & "a"
            Answer(Sub() form.SaveAsToolStripMenuItem.PerformClick(), Choose(path, "Save"))
            form.txtNotiz.Text = "c"
            Answer(Sub() form.SaveAsToolStripMenuItem.PerformClick(), Press("Cancel"))
        End Using
        Assert.Equal("b" & vbCrLf & "a" & vbCrLf, File.ReadAllText(path))
    End Sub

    <Fact>
    Public Sub SpeichernUnter_ShowsTheErrorWhenTheFileIsLockedAndClosesIt()
        Dim path = TempFile("gesperrt.txt")
        Using form As New SortText.Form1
            form.Show()
            form.txtNotiz.Text = "a"
            Using lock As New FileStream(path, FileMode.Create, FileAccess.Write, FileShare.None)
                ' The save goes through the file dialog and two more dialogs; the last one is the
                ' error box, because lock blocks writing.
                Dim shown = Answer(Sub() form.SaveAsToolStripMenuItem.PerformClick(), Choose(path, "Save"), Press("OK"), Press("OK"))
                Assert.Equal("MessageBoxForm", shown.Last().GetType().Name)
            End Using
            ' Once lock is disposed, the same save succeeds, and the file ends up holding "a" plus
            ' CRLF.
            Answer(Sub() form.SaveAsToolStripMenuItem.PerformClick(), Choose(path, "Save"), Press("OK"))
        End Using
        Assert.Equal("a" & vbCrLf, File.ReadAllText(path))
    End Sub

    <Fact>
    Public Sub DatumEinfuegen_PutsTheDateOnANewFirstLine()
        Using form As New SortText.Form1
            form.Show()
            form.txtNotiz.Text = "Notiz"
            ' One second is subtracted because the inserted text can drop fractions of a second,
            ' so the parsed time can lie just before the click.
            Dim before = Date.Now.AddSeconds(-1)
            form.InsertDateToolStripMenuItem.PerformClick()
            Dim lines = form.txtNotiz.Text.Split({vbCrLf}, StringSplitOptions.None)
            Assert.Equal("Notiz", lines(1))
            Assert.InRange(CDate(lines(0)), before, Date.Now)
        End Using
    End Sub

    ''' <summary>
    ''' Second case: "b", an empty line, "a" and a final break give "", "a", "b". The empty line is
    ''' kept and sorts first, and the final break adds no line.
    ''' </summary>
    <Theory>
    <InlineData("banana" & vbLf & "cherry" & vbLf & "apple" & vbLf & "elder" & vbLf & "date", "apple|banana|cherry|date|elder|")>
    <InlineData("b" & vbCrLf & vbCrLf & "a" & vbCrLf, "|a|b|")>
    Public Sub TextSortieren_SortsTheLines(text As String, sorted As String)
        Using form As New SortText.Form1
            form.Show()
            form.txtNotiz.Text = text
            form.SortTextToolStripMenuItem.PerformClick()
            Assert.Equal(sorted.Replace("|", vbCrLf), form.txtNotiz.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TextSortieren_SortsTextLongerThan32767Characters()
        ' Four lines of 8200 characters plus three CRLFs make 32806 characters, above 32767; the
        ' expected order is a, b, c, d.
        Dim lines = {"d", "b", "a", "c"}.Select(Function(letter) New String(letter(0), 8200)).ToArray()
        Using form As New SortText.Form1
            form.Show()
            form.txtNotiz.Text = String.Join(vbCrLf, lines)
            form.SortTextToolStripMenuItem.PerformClick()
            Assert.Equal(String.Join(vbCrLf, lines.OrderBy(Function(l) l, StringComparer.Ordinal)) & vbCrLf, form.txtNotiz.Text)
        End Using
    End Sub
End Class
