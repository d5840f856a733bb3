''' <summary>
''' Setup form with no state of its own: its buttons and menu items close it or open the Preference
''' and clientDialog1 forms modally, and two handlers report OK or Cancel to a caller that opened it
''' with ShowDialog.
''' </summary>
Public Class clientsetup

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The result is set before Close so a modal caller reads OK from ShowDialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub RadButton1_Click(sender As Object, e As EventArgs) Handles RadButton1.Click
        ' No DialogResult is set, so a modal caller reads Cancel.
        Me.Close()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click

    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' ShowDialog blocks this form until Preference closes.
        Preference.ShowDialog()
    End Sub


    Private Sub RadButton3_Click(sender As Object, e As EventArgs) Handles RadButton3.Click
        clientDialog1.ShowDialog()
    End Sub
End Class
