''' <summary>
''' Shows the version of the client that is running.
''' </summary>
Public Class UpdaterDialog1
    Private Sub UpdaterDialog1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelVersion.Text = "Client version " & My.Application.Info.Version.ToString()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
