' Stand-in for the Windows shell's ShellUIHelper object. AddFavorite writes an Internet shortcut
' named after the title into the user's Favorites folder, as the shell does; where the system names
' no such folder (Mono on Linux), it is the Favorites folder in the user's home, as on Windows.

Namespace exBrowser
    Public Class ShellUIHelper
        Public Sub AddFavorite(url As String, title As String)
            Dim folder = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
            If folder = "" Then folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Favorites")
            Directory.CreateDirectory(folder)
            File.WriteAllText(Path.Combine(folder, title & ".url"), "[InternetShortcut]" & vbCrLf & "URL=" & url & vbCrLf)
        End Sub
    End Class
End Namespace
