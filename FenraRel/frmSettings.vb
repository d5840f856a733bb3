''' <summary>
''' Shows and saves My.Settings.PasswordFields, one element id a line. OK saves; Cancel leaves the
''' setting as it was.
''' </summary>
Public Class frmSettings
    ''' <summary>
    ''' The default instance is hidden, not disposed, when it closes, so the setting is read each
    ''' time the dialog is shown rather than once on Load.
    ''' </summary>
    Private Sub frmSettings_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            TextBox1.Lines = My.Settings.PasswordFields.Cast(Of String)().ToArray()
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim fields As New System.Collections.Specialized.StringCollection()
        fields.AddRange(TextBox1.Lines.Where(Function(line) line.Trim() <> "").ToArray())
        My.Settings.PasswordFields = fields
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
