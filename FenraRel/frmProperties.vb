''' <summary>
''' Shows the object its caller sets in obj in a PropertyGrid.
''' </summary>
Public Class frmProperties
    Public obj As Object

    Private Sub frmProperties_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PropertyGrid1.SelectedObject = obj
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
