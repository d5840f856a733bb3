''' <summary>
''' Reaches the running main window, which also holds the browser members (Document,
''' AddToFavorites, ShowFindDialog, ShowOpen) that the menus ask for.
''' </summary>
Module AppManager
    ''' <summary>The default instance that My.Application starts as its main form.</summary>
    Public ReadOnly Property MainForm As Form1
        Get
            Return My.Forms.Form1
        End Get
    End Property

    Public ReadOnly Property CurrentBrowser As Form1
        Get
            Return MainForm
        End Get
    End Property

    ''' <summary>Opens the user's Favorites folder, where AddToFavorites writes its shortcuts.</summary>
    Public Sub ShowOrganizeFavorites()
        Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.Favorites))
    End Sub

    ''' <summary>Starts an installed program; one that is missing is reported instead of ending the client.</summary>
    Public Sub StartProgram(path As String)
        Try
            Process.Start(path)
        Catch ex As System.ComponentModel.Win32Exception
            MessageBox.Show(ex.Message & vbCrLf & path)
        End Try
    End Sub
End Module
