' Connects the main window's menus, toolbar buttons and tray icon to their actions. Many handlers
' point the main embedded browser, WebBrowser5, at a fixed page of the community site; others open
' a modal dialog or hand a path or protocol address to the shell. WebBrowser5's events flow back
' into the window: a new page updates the address box, and progress events drive ProgressBar1,
' which the file download also writes. Editing, find, source-view and favorites commands act on
' the page WebBrowser5 currently holds, so they need a page to be loaded first. The form also
' exposes Document, DocumentTitle, CurrentURL, ShowFindDialog, ShowOpen and AddToFavorites, and
' several handlers reach the same names through AppManager.CurrentBrowser.
Imports System.Runtime.InteropServices
Imports System.Net
Imports System.ComponentModel
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        WebBrowser3.ObjectForScripting = True
        ' ScriptErrorsSuppressed stops the control from showing a dialog box for each script error
        ' in the pages it loads.
        WebBrowser3.ScriptErrorsSuppressed = True
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached elsewhere; ToolStripMenuItem2_Click shows
    ''' the same dialog.
    ''' </summary>
    Private Sub UpdateToolStripMenuItem_Click(sender As Object, e As EventArgs)
        UpdaterDialog1.ShowDialog()
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        ' Process.Start hands the address to the shell, so it opens in the system's default
        ' browser, not in WebBrowser5.
        Process.Start("https://www.gamecommunity.example/xlex/lorrevik-community-for-windows.91/")
    End Sub

    Private Sub AboutWebToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutWebToolStripMenuItem.Click
        about.ShowDialog()
    End Sub

    Private Sub AboutClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutClientToolStripMenuItem.Click
        ' AboutToolStripMenuItem2_Click shows the same dialog, so the two items behave the same.
        AboutClient.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem2.Click
        AboutClient.ShowDialog()
    End Sub

    Private Sub QuitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitToolStripMenuItem.Click
        ' Goes through the Quit dialog, while QuitToolStripMenuItem1_Click exits at once without
        ' asking.
        Quit.ShowDialog()
    End Sub

    Private Sub LoginToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles LoginToolStripMenuItem2.Click
        ' Three login items lead to this same page, and ToolStripMenuItem6_Click reaches it on the
        ' host without the www prefix, so changing the login address means editing all four.
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/login/"))
    End Sub

    Private Sub LoginToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoginToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/login/"))
    End Sub

    Private Sub LoginToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LoginToolStripMenuItem1.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/login/"))
    End Sub

    Private Sub ResetPasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetPasswordToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/lost-password/"))
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached elsewhere; ToolStripButton14_Click has
    ''' the same body.
    ''' </summary>
    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs)
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/donate/"))
    End Sub

    Private Sub LoginWithToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LoginWithToolStripMenuItem1.Click
        ' The connected-accounts page is also opened by LoginWithToolStripMenuItem_Click,
        ' LoginSetupToolStripMenuItem_Click and ToolStripMenuItem7_Click.
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/connected-accounts/"))
    End Sub

    Private Sub CreateAccountToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateAccountToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/register/"))
    End Sub

    Private Sub LoginWithToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoginWithToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/connected-accounts/"))
    End Sub

    Private Sub PreferencesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreferencesToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/preferences"))
    End Sub

    Private Sub MyFilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MyFilesToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/attachments"))
    End Sub

    Private Sub AccountSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountSetupToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/"))
    End Sub

    Private Sub LoginSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoginSetupToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/connected-accounts/"))
    End Sub

    Private Sub ViewBookmarkToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewBookmarkToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/bookmarks"))
    End Sub

    Private Sub GetMoreModsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetMoreModsToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/xlex/"))
    End Sub

    Private Sub GetMoreMapsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetMoreMapsToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/xlex/categories/maps.5/"))
    End Sub

    Private Sub GetMoreAssetsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetMoreAssetsToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/xlex/categories/cities-skyline.53/"))
    End Sub


    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' GoBack returns False and does nothing when there is no earlier page, so a click with
        ' empty history does not throw.
        WebBrowser5.GoBack()
    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        WebBrowser5.GoForward()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        ' Acts on the current selection in the loaded page; Cut, Paste, Undo and Redo below use
        ' the same ExecCommand pattern and the same need for a loaded document.
        WebBrowser5.Document.ExecCommand("Copy", False, vbNull)
    End Sub


    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        ' FileInfoToolStripMenuItem_Click opens the same properties dialog from the menu.
        WebBrowser5.ShowPropertiesDialog()
    End Sub

    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        ' Save, Save As and Export all open this same dialog, so the page is saved in whatever
        ' format the user picks there.
        WebBrowser5.ShowSaveAsDialog()
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        WebBrowser5.ShowPrintDialog()
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        WebBrowser5.ShowPageSetupDialog()
    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        ' The toolbar buttons below and their menu twins (help, print, page setup) call the same
        ' WebBrowser5 members, so a change to one should usually be copied to the other.
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/xlex/add"))
    End Sub

    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/help/"))
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/help/"))
    End Sub

    Private Sub MembersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MembersToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/members/"))
    End Sub

    Private Sub FileInfoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FileInfoToolStripMenuItem.Click
        WebBrowser5.ShowPropertiesDialog()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        WebBrowser5.ShowPrintDialog()
    End Sub

    Private Sub PrintSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintSetupToolStripMenuItem.Click
        WebBrowser5.ShowPageSetupDialog()
    End Sub

    Private Sub ChatToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Has no Handles clause; ChatToolStripMenuItem_Click_1 is the wired copy, and both load
        ' into WebBrowser7, leaving WebBrowser5's page alone.
        WebBrowser7.Navigate(New Uri("https://gamecommunity.example/chat/"))
    End Sub

    Private Sub RunAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RunAsToolStripMenuItem.Click
        ' Starts a second copy of this program elevated and then closes this one.
        Dim procInfo As New System.Diagnostics.ProcessStartInfo()
        procInfo.UseShellExecute = True
        procInfo.WorkingDirectory = Environment.CurrentDirectory
        procInfo.FileName = Application.ExecutablePath
        ' The runas verb is honoured only through the shell, so UseShellExecute must stay True.
        procInfo.Verb = "runas"
        Try
            System.Diagnostics.Process.Start(procInfo)
        Catch ex As System.ComponentModel.Win32Exception

            ' A Win32Exception here means the elevated copy did not start, for example when the
            ' user declines the elevation prompt; returning keeps this instance open instead of
            ' leaving no window at all.
            Return
        End Try
        ' Reached only after Process.Start succeeded, so the current instance exits only once its
        ' elevated replacement is running.
        Application.Exit()
    End Sub


    ''' <summary>
    ''' Has no Handles clause; if attached, it puts the page title in the window caption after each
    ''' load.
    ''' </summary>
    Private Sub WebBrowser_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs)
        Text = WebBrowser5.DocumentTitle
    End Sub
    Private Sub WB_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs)
        ' Shows the address being loaded in the caption until a title replaces it.
        Text = e.Url.ToString()
    End Sub

    Private Sub WebBrowser5_ProgressChanged(sender As Object, e As WebBrowserProgressChangedEventArgs)
        Try
            ' Maximum is set before Value so the new value is checked against the new range; the
            ' Long progress values are narrowed to Integer, and any value outside Minimum to
            ' Maximum makes the setter throw, which the Catch turns into the error label.
            Me.ProgressBar1.Maximum = e.MaximumProgress
            Me.ProgressBar1.Value = e.CurrentProgress
            Me.ToolStripStatusLabel2.Text = "Loading..."
            ' For example, 300 of 1000 leaves Loading... on the label, while 1000 of 1000 takes
            ' this branch.
            If Me.ProgressBar1.Value = Me.ProgressBar1.Maximum Then
                Me.ToolStripStatusLabel2.Text = "Complate"""
                Me.ProgressBar1.Value = Me.ProgressBar1.Maximum
            End If
        Catch ex As Exception
            Me.ToolStripStatusLabel2.Text = "Error Loading"
        End Try
    End Sub

    Private Sub HideMainbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideMainbarToolStripMenuItem.Click
        ' The bar is shown while the item is checked and hidden while it is not, so the item's
        ' initial Checked state decides what the first click does.
        HideMainbarToolStripMenuItem.Checked = Not HideMainbarToolStripMenuItem.Checked
        MenuStrip1.Visible = HideMainbarToolStripMenuItem.Checked
    End Sub

    Private Sub HideToolbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideToolbarToolStripMenuItem.Click
        HideToolbarToolStripMenuItem.Checked = Not HideToolbarToolStripMenuItem.Checked
        ToolStrip1.Visible = HideToolbarToolStripMenuItem.Checked
    End Sub

    Private Sub FullScreenModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FullScreenModeToolStripMenuItem.Click
        ' Removing the border and maximizing lets the window cover the screen, and TopMost keeps
        ' it above other windows. NormalModeToolStripMenuItem_Click only sets WindowState back,
        ' leaving the border style and TopMost as they are here.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        Me.WindowState = FormWindowState.Maximized
        TopMost = True
    End Sub

    Private Sub SteamSettingToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' The steam: address goes to whatever program is registered for that protocol; without
        ' one, Process.Start throws. This handler has no Handles clause.
        Process.Start("steam://open/settings")
    End Sub

    ''' <summary>
    ''' Handles two items, so the friends list opens from either menu.
    ''' </summary>
    Private Sub SteamFriendsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SteamFriendsToolStripMenuItem.Click, ViewFriendsToolStripMenuItem.Click
        Process.Start("steam://friends")
    End Sub

    Private Sub SteamLibaryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SteamLibaryToolStripMenuItem.Click
        Process.Start("steam://open/games")
    End Sub

    Private Sub PreferenceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreferenceToolStripMenuItem.Click
        ' Passing Me makes this form the dialog's owner; Button1_Click_1 shows the same dialog
        ' without an owner.
        frmSettings.ShowDialog(Me)
    End Sub

    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        frmSettings.ShowDialog(Me)
    End Sub

    Private Sub MiniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MiniToolStripMenuItem.Click
        ' The state must be saved before WindowState changes; read afterwards it would always be
        ' Minimized, and the tray double-click would restore a minimized window.
        _laststate = Me.WindowState
        Me.WindowState = FormWindowState.Minimized
        Me.Visible = False
        ShowInTaskbar = True
    End Sub

    ''' <summary>
    ''' Written only by MiniToolStripMenuItem_Click. Until then it holds the enum default, Normal,
    ''' so a tray double-click before any minimizing restores a normal window.
    ''' </summary>
    Private Property _laststate As FormWindowState


    Private Sub ToolStripSplitButton2_ButtonClick(sender As Object, e As EventArgs) Handles ToolStripSplitButton2.ButtonClick
        ' Handles only the button part of the split button; its drop-down items have their own
        ' handlers.
        WebBrowser5.Navigate(New Uri("https://gamecommunity.example/account/"))
    End Sub

    Private Sub QuitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles QuitToolStripMenuItem1.Click
        ' Ends the application without the confirmation that QuitToolStripMenuItem_Click shows
        ' through its dialog.
        Application.Exit()
    End Sub
    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' Shows the form again after MiniToolStripMenuItem_Click has hidden it, in the state it had.
        Me.Show()
        Me.WindowState = _laststate
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click
        UpdaterDialog1.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        ' This and the next four handlers repeat the mods, maps, assets, login and
        ' connected-accounts items above, some on the host without the www prefix.
        WebBrowser5.Navigate(New Uri("https://gamecommunity.example/xlex/"))
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        WebBrowser5.Navigate(New Uri("https://gamecommunity.example/xlex/categories/maps.5/"))
    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        WebBrowser5.Navigate(New Uri("https://gamecommunity.example/xlex/categories/cities-skyline.53/"))
    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click
        WebBrowser5.Navigate(New Uri("https://gamecommunity.example/login/"))
    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/connected-accounts/"))
    End Sub

    Private Sub ToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem10.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/attachments"))
    End Sub

    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/preferences"))
    End Sub

    Private Sub AdminLoginToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdminLoginToolStripMenuItem.Click
        ' The admin pages open inside WebBrowser5 like any other page, so they use whatever
        ' session it holds.
        WebBrowser5.Navigate(New Uri("https://gamecommunity.example/admin.php"))
    End Sub

    Private Sub ChatSettingToolStripMenuItem_Click(sender As Object, e As EventArgs)
        WebBrowser7.Navigate(New Uri("https://gamecommunity.example/chat/help"))
    End Sub


    Private Sub MyGamesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MyGamesToolStripMenuItem.Click
        ' The path is fixed. The tool must be installed there, or StartProgram reports it missing.
        ' The same applies to the other fixed paths in this form.
        AppManager.StartProgram("C:\Program Files (x86)\DalleNex\FenraRel\My Games\mygames.exe")
    End Sub

    Private Sub AdminStuffToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdminStuffToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://gamecommunity.example/staffactivity/"))
    End Sub

    Private Sub DownloadSteamToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DownloadSteamToolStripMenuItem.Click
        ' These download pages also open in WebBrowser5, not in the system browser.
        WebBrowser5.Navigate(New Uri("https://store.steampowered.com/about/"))
    End Sub

    Private Sub DownloadPhotoshopToolStripMenuItem_Click(sender As Object, e As EventArgs) handles DownloadPhotoshopToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.adobe.com/products/photoshop/free-trial-download.html"))
    End Sub

    Private Sub MyMediaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MyMediaToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/attachments"))
    End Sub

    Private Sub MyProfileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MyProfileToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/account/"))
    End Sub

    Private Sub ViewHistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewHistoryToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://gamecommunity.example/historyplus/"))
    End Sub

    Private Sub ToolStripButton10_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        ' GoHome loads the home page set in the system's Internet Options, which
        ' InternetOptionsToolStripMenuItem1_Click opens, not a page chosen by this program.
        WebBrowser5.GoHome()
    End Sub

    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        ' The Nothing check keeps Refresh from running before the control has any address.
        If WebBrowser5.Url IsNot Nothing AndAlso Not WebBrowser5.Url.Equals("about:blank") Then
            WebBrowser5.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' This and the next two window buttons have no Handles clause, so they run only if attached
    ''' elsewhere.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        Application.Exit()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub NormalModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NormalModeToolStripMenuItem.Click
        ' Sets only WindowState, leaving the border style and TopMost as they were.
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub btnSearch_Enter(sender As Object, e As EventArgs)
        ' Has no Handles clause; SearchControl1_KeyDown runs the same search, appending the box
        ' text to the query as typed.
        WebBrowser5.Navigate("https://www.google.com/search?q=" & SearchControl1.Text)
    End Sub

    Private Sub webBrowser5_CanGoForwardChanged(sender As Object, e As EventArgs)
        ' Has no Handles clause; if attached to CanGoForwardChanged, it keeps the forward button
        ' enabled only when there is a page to go forward to.
        ToolStripButton2.Enabled = WebBrowser5.CanGoForward
    End Sub

    Private Sub webBrowser5_CanGoBackChanged(sender As Object, e As EventArgs)
        ' Has no Handles clause; if attached to CanGoBackChanged, it keeps the back button enabled
        ' only when there is history to go back to.
        ToolStripButton1.Enabled = WebBrowser5.CanGoBack
    End Sub

    Private Sub SearchControl1_KeyDown(sender As Object, e As KeyEventArgs) Handles SearchControl1.KeyDown
        ' Only Enter starts a search; other keys reach the box normally.
        If (e.KeyCode = Keys.Enter) Then
            WebBrowser5.Navigate("https://www.google.com/search?q=" & SearchControl1.Text)
        End If
    End Sub

    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem.Click
        WebBrowser5.Document.ExecCommand("Cut", False, vbNull)
    End Sub
    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        WebBrowser5.Document.ExecCommand("paste", False, vbNull)
    End Sub
    Private Sub UndoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem.Click
        WebBrowser5.Document.ExecCommand("Undo", False, vbNull)
    End Sub
    Private Sub RedoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedoToolStripMenuItem.Click
        WebBrowser5.Document.ExecCommand("Redo", False, vbNull)
    End Sub
    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        ' Closes this form, which differs from QuitToolStripMenuItem1_Click calling
        ' Application.Exit directly.
        Me.Close()
    End Sub
    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        WebBrowser5.ShowSaveAsDialog()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        WebBrowser5.ShowSaveAsDialog()
    End Sub

    Private Sub ExportHtaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportHtaToolStripMenuItem.Click
        WebBrowser5.ShowSaveAsDialog()
    End Sub

    Private Sub ChatToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles ChatToolStripMenuItem.Click
        ' The chat pages always load into WebBrowser7, so the chat view and the main page in
        ' WebBrowser5 stay independent.
        WebBrowser7.Navigate(New Uri("https://gamecommunity.example/chat/"))
    End Sub

    Private Sub ChatSettingToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles ChatSettingToolStripMenuItem.Click
        WebBrowser7.Navigate(New Uri("https://gamecommunity.example/chat/help"))
    End Sub

    Private Sub SteamWorkshopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SteamWorkshopToolStripMenuItem.Click
        ' Loads into the control named WebBrowser, not WebBrowser5;
        ' WebBrowser_DocumentCompleted_1, if attached, copies that control's address into
        ' SearchControl2.
        WebBrowser.Navigate(New Uri("https://steamcommunity.com/app/313010/workshop/"))
    End Sub


    Private Sub AdminLogsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdminLogsToolStripMenuItem.Click
        ' The admin-log and server-log pages are opened the same way as other site pages, through
        ' WebBrowser5.
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/admin.php?logs/admin/"))
    End Sub

    Private Sub ServerLogsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServerLogsToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/admin.php?logs/server-errors/"))
    End Sub

    Private Sub LogSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogSetupToolStripMenuItem.Click
        WebBrowser5.Navigate(New Uri("https://gamecommunity.example/admin.php?logs/admin"))
    End Sub

    Private Sub AboutClientToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AboutClientToolStripMenuItem1.Click
        ' Starts a separate program rather than the AboutClient dialog that the other About items
        ' show.
        AppManager.StartProgram("C:\Program Files (x86)\DalleNex\FenraRel\LorreVik Community About.exe")
    End Sub

    Private Sub LaunchClientAppsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LaunchClientAppsToolStripMenuItem.Click
        AppManager.StartProgram("C:\Program Files (x86)\DalleNex\FenraRel\FenraRel.exe")
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Opens the site in the default system browser through the shell, not in WebBrowser5.
        Process.Start("https://www.gamecommunity.example")
    End Sub

    Private Sub IPAddressServiceToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' This and the next three handlers have no Handles clause, so they run only if attached
        ' elsewhere.
        IPaddressgetterDialog2.ShowDialog()
    End Sub

    Private Sub EToolStripMenuItem_Click(sender As Object, e As EventArgs)
        connecterDialog2.ShowDialog()
    End Sub

    Private Sub ToolStripButton14_Click(sender As Object, e As EventArgs)
        WebBrowser5.Navigate(New Uri("https://www.gamecommunity.example/donate/"))
    End Sub

    Private Sub TabPage5_Click(sender As Object, e As EventArgs)
        Help.ShowDialog()
    End Sub


    Public Sub InternetOptionsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles InternetOptionsToolStripMenuItem1.Click
        ' Shell starts rundll32 with the Internet Options control panel at its first tab and
        ' returns without waiting for that window to close.
        Shell("rundll32.exe shell32.dll,Control_RunDLL inetcpl.cpl,,0", vbNormalFocus)
    End Sub

    Private Sub OrganizeFavoritesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem22.Click
        ' Despite its name, it handles ToolStripMenuItem22, not a favorites item of its own.
        AppManager.ShowOrganizeFavorites()
    End Sub

    Private Sub AddToFavoritesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        ' Handles ToolStripMenuItem1. It reads WebBrowser5.Url, which is Nothing before the first
        ' navigation, so it needs a page to be loaded; it then calls AddToFavorites through
        ' AppManager.CurrentBrowser.
        AppManager.CurrentBrowser.AddToFavorites(WebBrowser5.Url.ToString, WebBrowser5.DocumentTitle)
    End Sub

    ''' <summary>
    ''' Adds the given page to the Windows favorites through a ShellUIHelper object.
    ''' </summary>
    Public Sub AddToFavorites(Optional ByVal strURL As String = "", Optional ByVal strTitle As String = "")

        'Declare variables
        Dim objShell As Object = Nothing

        ' objShell is typed Object, so AddFavorite is bound late and resolved only at run time.
        Try

            'Create new ShellUIHelper object
            objShell = New exBrowser.ShellUIHelper

            'Add object to favorites
            objShell.AddFavorite(strURL, strTitle)

        Catch ex As Exception
            'Error
            Throw New Exception(ex.Message)

        End Try



        ' Reached only when AddFavorite did not throw, since the Catch rethrows. ReleaseComObject
        ' drops the runtime wrapper's reference at once instead of waiting for garbage collection,
        ' and IsComObject keeps it from being called on a non-COM object.
        If objShell IsNot Nothing Then
            If Marshal.IsComObject(objShell) Then
                Marshal.ReleaseComObject(objShell)

            End If
        End If

    End Sub


    Private Sub OpenToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Has no Handles clause; ShowOpen leads to ToolStripButton5's open-file dialog.
        AppManager.CurrentBrowser.ShowOpen()

    End Sub

    Private Property AxMSDownloadManagerCtrl1 As Object


    Public ReadOnly Property CurrentURL As String
        Get
            ' Read through Document, not WebBrowser5.Url, so it needs a loaded page.
            Return Document.Url.ToString
        End Get
    End Property

    ''' <summary>The document of WebBrowser5, the main browser; Nothing until a page has loaded.</summary>
    Public ReadOnly Property Document As HtmlDocument
        Get
            Return WebBrowser5.Document
        End Get
    End Property

    Public ReadOnly Property DocumentTitle As String
        Get
            ' Lets callers read WebBrowser5's title without touching the control itself.
            Return WebBrowser5.DocumentTitle
        End Get
    End Property

    ''' <summary>
    ''' Opens the page's find box through IOleCommandTarget, as ToolStripMenuItem18_Click opens its
    ''' source view.
    ''' </summary>
    Public Sub ShowFindDialog()
        ' DomDocument is cast to IOleCommandTarget so that Exec can send a numbered command from
        ' the group held in cmdGUID.
        Dim pDom As IOleCommandTarget = Document.DomDocument
        pDom.Exec(cmdGUID, OLECMDID.OLECMDID_FIND, 0, Nothing, Nothing)
    End Sub

    Public Sub ShowOpen()
        ' PerformClick raises the button's Click event, so ShowOpen and the toolbar button share
        ' one code path, ToolStripButton5_Click.
        ToolStripButton5.PerformClick()
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs)
        frmSettings.ShowDialog()
    End Sub

    Private Sub ToolStripButton5_Click(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        ' A new dialog is made on each click, so no folder or file choice carries over between
        ' clicks.
        Dim OpenFileDialog1 As OpenFileDialog = New OpenFileDialog
        With OpenFileDialog1
            .Filter = "All Files |*.*"
            .FileName() = ""
        End With
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' ReadAllText loads the whole file, and DocumentText renders it as HTML whatever its
            ' extension. If the dialog is cancelled, WebBrowser5 is left unchanged.
            WebBrowser5.DocumentText = File.ReadAllText(OpenFileDialog1.FileName)
        End If

    End Sub

    Private Sub ImportFilesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImportFilesToolStripMenuItem.Click
        ' Unlike ToolStripButton5_Click, this navigates to the chosen file, so the control picks
        ' how to show it by type (an image is displayed, not read as HTML text).
        Dim DialogBox As OpenFileDialog = New OpenFileDialog()
        Try
            DialogBox.Filter = "HTML Files (*.htm)|*.htm|HTML Files (*.html)|*.html|" & "TextFiles(*.txt)|*.txt|Gif Files (*.gif)|*.gif|" & "JPEG Files (*.jpg)|*.jpg;*.jpeg|PNG Files (*.png)|*.png|" & "Art Files (*.art)|*.art|AU Fles (*.au)|*.au|" & "AIFF Files (*.aif|*.aiff|XBM Files (*.xbm)|*.xbm|" & "All Files (*.*)|*.*"
            DialogBox.Title = " Open File "
            DialogBox.ShowDialog()
            ' In Visual Basic, Nothing compares as an empty string, so this is True only when a
            ' file was chosen; a cancelled dialog leaves FileName empty.
            If DialogBox.FileName > Nothing Then
                WebBrowser5.Navigate(DialogBox.FileName)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message)

        End Try
    End Sub


    ''' <summary>
    ''' Has no Handles clause. It checks every element against every id in
    ''' My.Settings.PasswordFields and asks once for each match, so two matching fields give two
    ''' prompts.
    ''' </summary>
    Private Sub btnLoadPassword_Click(sender As Object, e As EventArgs)
        For Each Element As HtmlElement In WebBrowser5.Document.All
            For Each passwordId As String In My.Settings.PasswordFields
                ' Both sides are lowered, so an id of Password matches a setting of password.
                If Element.GetAttribute("id").ToLower = passwordId.ToLower Then
                    Dim password As String
                    ' InputBox returns an empty string on Cancel, so cancelling empties the field.
                    password = InputBox("Please enter your password here")
                    Element.SetAttribute("value", password)
                End If
            Next
        Next
    End Sub


    Private Sub btnStartDownload_Click(sender As Object, e As EventArgs) Handles btnStartDownload.Click
        Dim client As New WebClient()

        ' The handlers are attached before the download starts so that no early progress or
        ' completion event is missed; each click creates a fresh WebClient with its own handlers.
        AddHandler client.DownloadProgressChanged, AddressOf client_ProgressChanged
        AddHandler client.DownloadFileCompleted, AddressOf client_DownloadCompleted

        ' The address bar's address is saved under its file name in the user's Downloads folder.
        ' Without an absolute address there is nothing to download.
        Dim address As Uri = Nothing
        If Not Uri.TryCreate(SearchControl2.Text, UriKind.Absolute, address) Then Return
        Dim downloads = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads")
        Directory.CreateDirectory(downloads)
        ' For example, an address whose path is /files/pack.zip is saved as pack.zip in the
        ' Downloads folder. WebClient raises its events on the thread that started it, so the
        ' handlers can touch controls directly.
        client.DownloadFileAsync(address, Path.Combine(downloads, Path.GetFileName(address.LocalPath)))

        ' Set only after the download has started; the early Return above leaves the button as it
        ' was.
        btnStartDownload.Text = "Download in Progress"
        btnStartDownload.Enabled = False
    End Sub

    ''' <summary>
    ''' ProgressBar1 is also written by WebBrowser5_ProgressChanged and WebBrowser5_Navigating, so
    ''' the bar shows whichever wrote to it last.
    ''' </summary>
    Private Sub client_ProgressChanged(ByVal sender As Object,
            ByVal e As System.Net.DownloadProgressChangedEventArgs)
        Dim bytesIn As Double = e.BytesReceived
        Dim totalBytes As Double = e.TotalBytesToReceive
        ' For example, 512 of 2048 bytes gives 512 / 2048 * 100 = 25. TotalBytesToReceive is -1
        ' when the server sends no length, and the bar then stays as it is, since
        ' ProgressBar1.Value only accepts values from Minimum to Maximum.
        Dim percentage As Double = bytesIn / totalBytes * 100
        If totalBytes > 0 Then ProgressBar1.Value = CInt(Math.Truncate(percentage))
    End Sub

    ''' <summary>
    ''' This runs after success, failure or cancellation alike, so restoring the button here enables
    ''' it again in every case. A failed download shows its error instead of "Download Complete".
    ''' </summary>
    Private Sub client_DownloadCompleted(ByVal sender As Object,
            ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        MessageBox.Show(If(e.Error Is Nothing, "Download Complete", e.Error.Message))

        btnStartDownload.Text = "Start Download"
        btnStartDownload.Enabled = True
    End Sub


    Private Sub WebBrowser5_DocumentTitleChanged(sender As Object, e As EventArgs) Handles WebBrowser5.DocumentTitleChanged
        ' The title can change without a new navigation, so the address box is refreshed here as
        ' well as in Navigated.
        SearchControl2.Text = WebBrowser5.Url.ToString
    End Sub

    Private Sub WebBrowser5_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles WebBrowser5.Navigated
        SearchControl2.Text = WebBrowser5.Url.ToString
    End Sub

    Private Sub CustomizeToolbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomizeToolbarToolStripMenuItem.Click
        ' The toolbar customization is done entirely inside CustomizationDialog.
        CustomizationDialog.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem13_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem13.Click
        ' A new security-info form is made each time; ToolStripMenuItem21_Click does the same.
        Dim frmSecInfo As New frmSecInfo()
        frmSecInfo.ShowDialog(Me)

    End Sub

    Private Sub mnuGrabImages_Click(sender As Object, e As EventArgs)
        ' Has no Handles clause. Its owner is AppManager.MainForm, not Me, as in the wired
        ' ToolStripMenuItem14_Click.
        Dim newForm As New frmScrapeImages()
        newForm.ShowDialog(AppManager.MainForm)
    End Sub

    Private Sub ToolStripMenuItem21_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem21.Click
        Dim frmSecInfo As New frmSecInfo()
        frmSecInfo.ShowDialog(Me)

    End Sub

    Private Sub ToolStripMenuItem14_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem14.Click
        Dim newForm As New frmScrapeImages()
        newForm.ShowDialog(AppManager.MainForm)
    End Sub

    Private Sub ToolStripMenuItem18_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem18.Click
        Dim pDom As IOleCommandTarget
        Dim pcmdexecopt As Object = Nothing
        Dim pcmdtext As Object = Nothing

        Try
            ' Throws when no page is loaded, since Document is then Nothing.
            pDom = Document.DomDocument

            pDom.Exec(cmdGUID, OLECMDID.OLECMDID_VIEWSOURCE, 1, pcmdexecopt, pcmdexecopt)


        Catch ex As Exception
            Throw New Exception(ex.Message, ex.InnerException)

        Finally
            ' Only drops the local reference; it does not release the COM object.
            pDom = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Command group shared by ShowFindDialog and ToolStripMenuItem18_Click; the OLECMDID values
    ''' they pass are read within this group, so changing it changes both.
    ''' </summary>
    Dim cmdGUID As Guid = New Guid("{ED016940-BD5B-11cf-BA4E-00C04FD70816}")
    Private Sub ToolStripMenuItem19_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem19.Click
        Dim Frm As New frmProperties
        ' obj is set before ShowDialog so the properties form holds the document when it first
        ' appears.
        Frm.obj = AppManager.CurrentBrowser.Document
        Frm.ShowDialog(Me)
    End Sub

    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click
        ' Goes through AppManager.CurrentBrowser, so the find box opens on whichever browser that
        ' returns.
        AppManager.CurrentBrowser.ShowFindDialog()
    End Sub

    Private Sub LaunchDownloadManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LaunchDownloadManagerToolStripMenuItem.Click
        ' Starts the separate download-manager program; the built-in WebClient download is
        ' btnStartDownload_Click.
        AppManager.StartProgram("C:\Program Files (x86)\DalleNex\FenraRel\LorreVik Download Manager.exe")

    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached elsewhere.
    ''' </summary>
    Private Sub WebBrowser5_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs)
        Me.ProgressBar1.Visible = True
        With (Me.ProgressBar1)
            .Minimum = 5
            .Maximum = 100
            .Step = 5
            Dim intValue As Integer = 0
            Do Until intValue > .Maximum
                Me.ProgressBar1.Value = intValue
                Threading.Thread.Sleep(35)
                intValue = intValue + .Step
            Loop
        End With
    End Sub

    Private Sub WebBrowser_DocumentCompleted_1(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs)
        ' Has no Handles clause; if attached, it shows the WebBrowser control's full address in
        ' the shared address box, as WebBrowser2_DocumentCompleted does for WebBrowser2.
        SearchControl2.Text = WebBrowser.Document.Url.AbsoluteUri

    End Sub

    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As Object, ByVal e As WebBrowserDocumentCompletedEventArgs)
        SearchControl2.Text = WebBrowser2.Document.Url.AbsoluteUri
    End Sub
End Class
