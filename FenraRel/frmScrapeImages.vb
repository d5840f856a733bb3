''' <summary>
''' Lists the address of every image on the current page; the list is empty with no page loaded.
''' </summary>
Public Class frmScrapeImages
    Private Sub frmScrapeImages_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim page As HtmlDocument = AppManager.CurrentBrowser.Document
        If page IsNot Nothing Then
            For Each image As HtmlElement In page.Images
                ListBox1.Items.Add(image.GetAttribute("src"))
            Next
        End If
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
