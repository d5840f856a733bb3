''' <summary>
''' Help window built around an embedded WebBrowser control, where each menu item or toolbar button
''' runs a small event handler. Most handlers either send the browser to a fixed absolute address on
''' one web site or open one of the browser's own dialogs (print, page setup, save as, properties)
''' for the page currently loaded. The edit commands pass through the loaded document's ExecCommand,
''' so they act on whatever page and selection are showing at that moment. Other handlers open the
''' settings and about forms modally or start external programs through AppManager.StartProgram. The
''' only state the form changes itself is the checked flags of the two visibility toggles and the
''' matching strip visibility.
''' </summary>
Public Class Help
    ''' <summary>
    ''' Sets DialogResult before closing so a caller that opened this form with ShowDialog receives
    ''' OK; Close also ends the form when it was shown modelessly, where setting DialogResult alone
    ''' would not.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without setting DialogResult, so a ShowDialog caller sees Cancel, the value WinForms
    ''' assigns when a modal form closes with none set.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Acts on the page currently loaded in the browser; toolbar buttons 7 and 8 below repeat the
    ''' print and page-setup actions.
    ''' </summary>
    Private Sub PrintSetupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintSetupToolStripMenuItem.Click
        Me.WebBrowser1.ShowPageSetupDialog()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        Me.WebBrowser1.ShowPrintDialog()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        ' ShowDialog is modal: this handler returns only after the opened form is closed, and the
        ' help window cannot be used meanwhile.
        AboutClient.ShowDialog()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click
        ' Navigate starts an asynchronous load and returns at once; the New Uri call requires an
        ' absolute address and throws on a malformed one.
        Me.WebBrowser1.Navigate(New Uri("https://www.gamehub.example/help/"))
    End Sub

    Private Sub PreferenceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreferenceToolStripMenuItem.Click
        frmSettings.ShowDialog()
    End Sub

    Private Sub ToolStripButton7_Click(sender As Object, e As EventArgs) Handles ToolStripButton7.Click
        Me.WebBrowser1.ShowPrintDialog()
    End Sub

    Private Sub ToolStripButton8_Click(sender As Object, e As EventArgs) Handles ToolStripButton8.Click
        Me.WebBrowser1.ShowPageSetupDialog()
    End Sub

    Private Sub AboutWebToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutWebToolStripMenuItem.Click
        about.ShowDialog()
    End Sub
    Private Sub AboutClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutClientToolStripMenuItem.Click
        AboutClient.ShowDialog()
    End Sub
    ''' <summary>
    ''' Same target as the Help menu item, so both entry points must be changed together.
    ''' </summary>
    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        Me.WebBrowser1.Navigate(New Uri("https://www.gamehub.example/help/"))
    End Sub
    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        Me.WebBrowser1.Navigate(New Uri("https://www.gamehub.example/donate/"))
    End Sub
    ''' <summary>
    ''' Saves the page currently shown; with nothing loaded there is no content to save.
    ''' </summary>
    Private Sub ToolStripButton6_Click(sender As Object, e As EventArgs) Handles ToolStripButton6.Click
        WebBrowser1.ShowSaveAsDialog()
    End Sub
    Private Sub ToolStripButton4_Click(sender As Object, e As EventArgs) Handles ToolStripButton4.Click
        Me.WebBrowser1.ShowPropertiesDialog()
    End Sub
    ''' <summary>
    ''' GoForward and GoBack return False instead of throwing when the history has no entry in that
    ''' direction, so the click simply does nothing.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs) Handles ToolStripButton2.Click
        Me.WebBrowser1.GoForward()
    End Sub
    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Me.WebBrowser1.GoBack()
    End Sub
    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        frmSettings.ShowDialog()
    End Sub
    ''' <summary>
    ''' ButtonClick fires only for the main face of the split button, not for its dropdown arrow.
    ''' </summary>
    Private Sub ToolStripSplitButton2_ButtonClick(sender As Object, e As EventArgs) Handles ToolStripSplitButton2.ButtonClick
        Me.WebBrowser1.Navigate(New Uri("https://www.gamehub.example/account/"))
    End Sub
    ''' <summary>
    ''' Each account handler loads one fixed page and keeps no login state of its own; any session
    ''' lives in the browser control.
    ''' </summary>
    Private Sub ResetPasswordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ResetPasswordToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(New Uri("https://www.gamehub.example/lost-password/"))
    End Sub
    Private Sub LoginToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles LoginToolStripMenuItem2.Click
        Me.WebBrowser1.Navigate(New Uri("https://www.gamehub.example/login/"))
    End Sub
    Private Sub LoginWithToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles LoginWithToolStripMenuItem1.Click
        Me.WebBrowser1.Navigate(New Uri("https://www.gamehub.example/account/connected-accounts/"))
    End Sub
    Private Sub CreateAccountToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateAccountToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(New Uri("https://www.gamehub.example/register/"))
    End Sub
    Private Sub AdminLoginToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdminLoginToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(New Uri("https://www.gamehub.example/admin.php"))
    End Sub
    Private Sub AdminStuffToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AdminStuffToolStripMenuItem.Click
        Me.WebBrowser1.Navigate(New Uri("https://www.gamehub.example/staffactivity/"))
    End Sub
    Private Sub MyGamesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MyGamesToolStripMenuItem.Click
        ' Fixed install path. StartProgram reports it when the file is missing.
        AppManager.StartProgram("C:\Program Files (x86)\DalleNex\FenraRel\data\My Games\mygames.exe")
    End Sub
    ''' <summary>
    ''' Document is Nothing until a page has loaded, so these edit commands require a loaded page;
    ''' they work on the selection inside that page, not on other controls of the form.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        Me.WebBrowser1.Document.ExecCommand("Copy", False, vbNull)
    End Sub
    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem.Click
        Me.WebBrowser1.Document.ExecCommand("Cut", False, vbNull)
    End Sub
    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        Me.WebBrowser1.Document.ExecCommand("paste", False, vbNull)
    End Sub
    Private Sub UndoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem.Click
        Me.WebBrowser1.Document.ExecCommand("Undo", False, vbNull)
    End Sub
    Private Sub RedoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedoToolStripMenuItem.Click
        Me.WebBrowser1.Document.ExecCommand("Redo", False, vbNull)
    End Sub
    Private Sub HideMainbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideMainbarToolStripMenuItem.Click
        ' Visible follows the new Checked value: going from unchecked to checked makes MenuStrip1
        ' visible, and going from checked to unchecked hides it.
        HideMainbarToolStripMenuItem.Checked = Not HideMainbarToolStripMenuItem.Checked
        MenuStrip1.Visible = HideMainbarToolStripMenuItem.Checked
    End Sub
    Private Sub HideToolbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideToolbarToolStripMenuItem.Click
        ' Works like the main-bar toggle, except that it applies to ToolStrip1.
        HideToolbarToolStripMenuItem.Checked = Not HideToolbarToolStripMenuItem.Checked
        ToolStrip1.Visible = HideToolbarToolStripMenuItem.Checked
    End Sub
    ''' <summary>
    ''' Starts another executable from the same fixed install folder as the My Games item; the path
    ''' is passed as written, with no lookup or fallback here.
    ''' </summary>
    Private Sub AboutClientToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AboutClientToolStripMenuItem1.Click
        AppManager.StartProgram("C:\Program Files (x86)\DalleNex\FenraRel\LorreVik Community About.exe")
    End Sub
    Private Sub LaunchClientAppsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LaunchClientAppsToolStripMenuItem.Click
        ' The launched program runs separately from this window; this handler does not wait for
        ' it.
        AppManager.StartProgram("C:\Program Files (x86)\DalleNex\FenraRel\FenraRel.exe")
    End Sub
    Private Sub LaunchDownloadManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LaunchDownloadManagerToolStripMenuItem.Click
        AppManager.StartProgram("C:\Program Files (x86)\DalleNex\FenraRel\LorreVik Download Manager.exe")
    End Sub
End Class
