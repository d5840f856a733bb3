''' <summary>
''' About Client: the client's title, version and copyright, read from the assembly.
''' </summary>
Public Class AboutClient
    Private Sub AboutClient_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LabelTitle.Text = My.Application.Info.Title
        LabelVersion.Text = "Version " & My.Application.Info.Version.ToString()
        LabelCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
