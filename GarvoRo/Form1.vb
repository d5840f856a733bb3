' Menu handlers that restart the app with elevation, quit it, or toggle the main menu bar.
Imports System.ComponentModel

Public Class Form1

    Private Sub RunAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RunAsToolStripMenuItem.Click
        Dim startInfo As ProcessStartInfo = New ProcessStartInfo()
        startInfo.UseShellExecute = True
        startInfo.WorkingDirectory = Environment.CurrentDirectory
        startInfo.FileName = Application.ExecutablePath
        ' With UseShellExecute, the "runas" verb asks Windows for an elevated copy of this
        ' executable, usually via a UAC prompt.
        startInfo.Verb = "runas"
        Try
            Process.Start(startInfo)
        Catch ex As Win32Exception
            ' A declined prompt raises Win32Exception; returning keeps this instance running.
            Return
        End Try
        ' Exits only after the elevated copy has started.
        Application.Exit()
    End Sub

    Private Sub QuitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub HideMainbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideMainbarToolStripMenuItem.Click
        HideMainbarToolStripMenuItem.Checked = Not HideMainbarToolStripMenuItem.Checked
        ' The bar is visible exactly when the item is unchecked.
        MenuStrip1.Visible = Not HideMainbarToolStripMenuItem.Checked
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
