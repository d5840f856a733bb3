''' <summary>
''' The current page's address and whether its connection is encrypted (https). With no page
''' loaded both stay empty.
''' </summary>
Public Class frmSecInfo
    Private Sub frmSecInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim page As HtmlDocument = AppManager.CurrentBrowser.Document
        If page IsNot Nothing AndAlso page.Url IsNot Nothing Then
            LabelAddress.Text = page.Url.ToString()
            LabelEncrypted.Text = If(page.Url.Scheme = Uri.UriSchemeHttps, "Yes (https)", "No")
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
