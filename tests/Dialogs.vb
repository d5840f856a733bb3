''' <summary>
''' ShowDialog blocks the test, so a Timer started before the click finds the dialog once it shows
''' and acts on it (by default clicking its OK button).
''' </summary>
Module Dialogs
    Function Opens(Of T As Form)(click As Action, Optional act As Action(Of T) = Nothing) As T
        Dim seen As T = Nothing
        Dim ticks = 0
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                seen = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso f.Modal)
                If seen IsNot Nothing Then
                    timer.Stop()
                    If act Is Nothing Then CType(seen.Controls.Find("OK_Button", True)(0), Button).PerformClick() Else act(seen)
                ElseIf ticks > 50 Then
                    ' Another dialog opened instead: close it, so that the test fails rather than hangs.
                    timer.Stop()
                    For Each other In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToList()
                        other.Close()
                    Next
                End If
            End Sub
        timer.Start()
        click()
        timer.Stop()
        Return seen
    End Function

    ''' <summary>
    ''' Application.Exit leaves a quit message behind that would end the next dialog at once; this
    ''' takes it after a click that ends the program.
    ''' </summary>
    Sub Ends(click As Action)
        click()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Sends a shortcut through the form's command-key path, as a key press does. Under Mono a
    ''' shortcut is matched only when the message carries the form's handle.
    ''' </summary>
    Function Presses(form As Form, keys As Keys) As Boolean
        Dim processCmdKey = GetType(Form).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Return processCmdKey.Invoke(form, {Message.Create(form.Handle, &H100, New IntPtr(keys And Keys.KeyCode), IntPtr.Zero), keys})
    End Function

    ''' <summary>The text of a message box, which Mono shows as a form of its own.</summary>
    Function Says(box As Form) As String
        Return box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
    End Function
End Module
