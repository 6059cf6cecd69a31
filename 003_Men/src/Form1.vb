''' <summary>
''' Fills one label with the current time or date from the menu, loads a chosen bitmap into the
''' picture box, and recolors the label's text.
''' </summary>
Public Class Form1

    Private Sub ZeitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZeitToolStripMenuItem.Click
        ' TimeString is the current system time as text, and it replaces whatever the label
        ' showed, including a date.
        Label1.Text = TimeString
    End Sub

    Private Sub DatumToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DatumToolStripMenuItem.Click
        Label1.Text = DateString
    End Sub

    Private Sub OpenToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripButton.Click
        ' Reset on every click, so the dialog offers only .bmp files.
        OpenFileDialog1.Filter = "Bitmaps (*.bmp)| *.bmp"
        ' Cancelling leaves the shown image untouched.
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            ' Image.FromFile keeps the file locked until this image is disposed, so the one shown before is disposed.
            Dim previous = PictureBox1.Image
            PictureBox1.Image = Image.FromFile(OpenFileDialog1.FileName)
            If previous IsNot Nothing Then previous.Dispose()
        End If
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If ColorDialog1.ShowDialog = DialogResult.OK Then
            ' Only the text color changes; cancelling keeps the old one.
            Label1.ForeColor = ColorDialog1.Color
        End If

    End Sub
End Class
