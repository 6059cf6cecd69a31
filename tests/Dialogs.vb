' Answers the modal dialogs that a click opens: under Mono a file dialog, colour dialog or
' MsgBox is an ordinary form in Application.OpenForms while it is shown.
Module Dialogs

    ''' <summary>Clicks and answers the dialogs shown meanwhile, each with the next answerer; returns them.</summary>
    Public Function Answer(click As Action, ParamArray answerers() As Action(Of Form)) As List(Of Form)
        Dim shown As New List(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso Not shown.Contains(f))
                                       If dialog Is Nothing Then Exit Sub
                                       shown.Add(dialog)
                                       If shown.Count = answerers.Length Then timer.Stop()
                                       answerers(shown.Count - 1)(dialog)
                                   End Sub
            timer.Start()
            click()
        End Using
        Return shown
    End Function

    ''' <summary>Hands a key press to the form's own command-key handling, as a shortcut is.</summary>
    Public Sub PressKeys(form As Form, keys As Keys)
        Dim processCmdKey = GetType(Form).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        processCmdKey.Invoke(form, New Object() {Message.Create(form.Handle, &H100, New IntPtr(keys And Keys.KeyCode), IntPtr.Zero), keys})
    End Sub

    ''' <summary>Clicks the button once the timer's tick is over, so that a dialog which the click opens is answered too.</summary>
    Public Function Press(text As String) As Action(Of Form)
        Return Sub(dialog) dialog.BeginInvoke(New Action(AddressOf dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick))
    End Function

    ''' <summary>Types the path into a file dialog's file-name box (its second ComboBox) and accepts.</summary>
    Public Function Choose(path As String, accept As String) As Action(Of Form)
        Return Sub(dialog)
                   dialog.Controls.OfType(Of ComboBox)().ElementAt(1).Text = path
                   Press(accept)(dialog)
               End Sub
    End Function
End Module
