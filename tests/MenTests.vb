''' <summary>
''' Drives the Menü form through its menu items, toolbar buttons and shortcut keys, and checks its
''' label and picture box. Clicks that open a colour or file dialog go through Answer, which answers
''' the dialog while the click is still running. PressKeys sends the same commands as shortcuts.
''' </summary>
Public Class MenTests

    <Fact>
    Public Sub Zeit_ShowsTheTime()
        Using form As New Menü.Form1
            form.Show()
            ' The time is read before and after the click because the second can turn over in
            ' between, so either text is accepted.
            Dim before = TimeString
            form.ZeitToolStripMenuItem.PerformClick()
            Assert.Contains(form.Label1.Text, {before, TimeString})
            form.Label1.Text = ""
            before = TimeString
            PressKeys(form, Keys.Control Or Keys.U)
            Assert.Contains(form.Label1.Text, {before, TimeString})
        End Using
    End Sub

    <Fact>
    Public Sub Datum_ShowsTheDate()
        Using form As New Menü.Form1
            form.Show()
            form.DatumToolStripMenuItem.PerformClick()
            Assert.Equal(DateString, form.Label1.Text)
            form.Label1.Text = ""
            PressKeys(form, Keys.Control Or Keys.D)
            Assert.Equal(DateString, form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Farbe_ColoursTheLabelOnOkOnly()
        Using form As New Menü.Form1
            form.Show()
            Dim before = form.Label1.ForeColor
            form.ColorDialog1.Color = Color.Red
            Answer(Sub() form.ToolStripButton1.PerformClick(), Press("Cancel"))
            Assert.Equal(before, form.Label1.ForeColor)
            Answer(Sub() form.ToolStripButton1.PerformClick(), Press("OK"))
            ' Compared by ARGB because Color equality also compares names, so a named Red and an
            ' unnamed colour with the same value would differ.
            Assert.Equal(Color.Red.ToArgb(), form.Label1.ForeColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub Oeffnen_ShowsTheChosenBitmap()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "Men-" & Guid.NewGuid().ToString() & ".bmp")
        Using bitmap As New Bitmap(7, 5)
            bitmap.Save(path, Imaging.ImageFormat.Bmp)
        End Using
        Using form As New Menü.Form1
            form.Show()
            Answer(Sub() form.OpenToolStripButton.PerformClick(), Choose(path, "Open"))
            Dim shown = form.PictureBox1.Image
            Assert.Equal(New Size(7, 5), shown.Size)
            Answer(Sub() form.OpenToolStripButton.PerformClick(), Press("Cancel"))
            ' Cancelling must leave the very same Image object in place, not merely an image of
            ' the same size.
            Assert.Same(shown, form.PictureBox1.Image)
        End Using
    End Sub
End Class
