''' <summary>
''' A text editor form that keeps one file's lines in txtNotiz. Open and Close swap which of the two
''' menu items is enabled. Open and Save As share file number 1. Sort Text splits the text into the
''' shared strArray from index 1, has ShellSort order the lines and writes them back one per line.
''' </summary>
Public Class Form1
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click


        'Opens an existing file
        Dim Line As String = ""
        Dim ReadString As String = ""


        OpenFileDialog1.Filter = "Textdateien (*.TXT)|*.TXT"
        ' Cancelling the dialog leaves the current text and the menu state untouched.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        If OpenFileDialog1.FileName <> "" Then
            Try
                FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)

                While Not EOF(1)
                    ReadString = LineInput(1)
                    ' LineInput drops each line break, so CR LF is added back to every line, and
                    ' the text ends with one trailing CR LF.
                    Line = Line & ReadString & vbCrLf
                End While

                lblNotiz.Text = OpenFileDialog1.FileName
                txtNotiz.Text = Line
                txtNotiz.Enabled = True
                CloseToolStripMenuItem.Enabled = True
                OpenToolStripMenuItem.Enabled = False
            Catch
                MsgBox("Fehler beim Öffnen der Datei. Sie ist u.U. zu groß.")
            Finally
                FileClose(1)
            End Try
        End If
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click

        txtNotiz.Text = ""
        lblNotiz.Text = "Load a text file with the Open command."
        CloseToolStripMenuItem.Enabled = False
        OpenToolStripMenuItem.Enabled = True

    End Sub
    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click


        SaveFileDialog1.Filter = "Textdateien (*.txt)|*.txt"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        If SaveFileDialog1.FileName <> "" Then
            Try
                FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
                Try
                    ' PrintLine adds one more line break after the text.
                    PrintLine(1, txtNotiz.Text)
                Finally
                    ' After a write error FileClose still frees file number 1, but throws once more.
                    FileClose(1)
                End Try
            Catch
                MsgBox("Fehler beim Speichern der Datei.")
            End Try
        End If

    End Sub

    Private Sub InsertDateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertDateToolStripMenuItem.Click


        txtNotiz.Text = My.Computer.Clock.LocalTime & vbCrLf & txtNotiz.Text
        ' Puts the caret at index 1 with nothing selected.
        txtNotiz.Select(1, 0)

    End Sub

    Private Sub SortTextToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SortTextToolStripMenuItem.Click
        Dim intTextLen As Integer
        Dim i As Integer
        Dim strLetter As String
        Dim intNumLines As Integer = 0

        ' Typed lines may end in LF alone, so every line break is made CR LF first.
        txtNotiz.Text = txtNotiz.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)
        intTextLen = txtNotiz.Text.Length

        'find out number of lines
        For i = 0 To intTextLen - 1 Step 1
            strLetter = txtNotiz.Text.Substring(i, 1)
            ' Each CR counts one line, and the LF after it is skipped; for "b" CR LF "a" CR LF the
            ' count is 2.
            If strLetter = vbCr Then
                intNumLines = intNumLines + 1
                i = i + 1
            End If

        Next i

        ' Lines are stored from index 1, so index 0 stays unused; the extra slot holds a last line
        ' that has no break after it.
        ReDim strArray(intNumLines + 1)

        Dim j As Integer
        Dim strLine As String
        Dim lineNo As Integer
        lineNo = 1
        strLine = ""

        'Add to array
        For j = 0 To intTextLen - 1 Step 1
            strLetter = txtNotiz.Text.Substring(j, 1)
            If strLetter = vbCr Then
                lineNo = lineNo + 1
                j = j + 1
                strLine = ""
            Else
                strLine = strLine & strLetter
                ' The element is rewritten after every character, so an empty line never gets one
                ' and stays Nothing, which & turns into a blank line on output.
                strArray(lineNo) = strLine
            End If


        Next j

        ' A text that does not end in a line break has a last line the CR count missed; for "b" CR
        ' LF "a" the count becomes 2.
        If strLine <> "" Then
            intNumLines = intNumLines + 1
        End If

        ShellSort(strArray, intNumLines)

        Dim k As Integer

        txtNotiz.Text = ""
        lineNo = 1
        For k = 1 To intNumLines Step 1
            txtNotiz.Text = txtNotiz.Text & strArray(lineNo) & vbCrLf
            lineNo = lineNo + 1
        Next k

        txtNotiz.Select(1, 0)
    End Sub

    ''' <summary>
    ''' End stops the program at once, without closing the form the normal way.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
