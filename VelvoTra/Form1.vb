Imports System.ComponentModel
Imports DevExpress
Imports DevExpress.Utils.Taskbar

''' <summary>
''' Main window: its handlers pass edit commands to RichTextBox1, open other forms modally, start
''' web pages, or end or restart the program. Several menu items and buttons share one action, so a
''' change to one action may need the same change in the other handlers that do it.
''' </summary>
Public Class Form1
    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Copy and Cut act only on the current selection in RichTextBox1. With nothing selected they
    ''' put nothing on the clipboard. Paste inserts at the caret and replaces any selected text.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CopyToolStripMenuItem.Click
        RichTextBox1.Copy()
    End Sub

    Private Sub CutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CutToolStripMenuItem.Click
        RichTextBox1.Cut()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        RichTextBox1.Paste()
    End Sub

    ''' <summary>
    ''' Undo reverts the box's last edit and Redo reapplies what Undo removed. The unnamed Edit
    ''' items further down call these same methods, so both menus behave the same.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UndoToolStripMenuItem.Click
        RichTextBox1.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedoToolStripMenuItem.Click
        RichTextBox1.Redo()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectAllToolStripMenuItem.Click
        RichTextBox1.SelectAll()
    End Sub



    Private Sub SelectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectToolStripMenuItem.Click
        ' With no arguments this is Control.Select, which only gives the box focus. It selects no
        ' text, unlike SelectAll on SelectAllToolStripMenuItem.
        RichTextBox1.Select()
    End Sub

    ''' <summary>
    ''' ShowDialog opens the form modally and blocks this handler until the form closes. The Help
    ''' menu item and the second Help submenu item open this same HelpDialog1.
    ''' </summary>
    Private Sub RadButton4_Click(sender As Object, e As EventArgs) Handles RadButton4.Click
        HelpDialog1.ShowDialog()
    End Sub
    Private Sub RadButton5_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub RadButton1_Click(sender As Object, e As EventArgs)
        Process.Start("https://addonhub.example/xlex/lorrevik-community-client.39/")
    End Sub

    Private Sub RadButton2_Click(sender As Object, e As EventArgs)
        Process.Start("https://www.addonhub.example/xlex/categories/cities-xxl-2015.3/")
    End Sub

    Private Sub RadButton3_Click(sender As Object, e As EventArgs)
        Process.Start("https://www.addonhub.example/xlex/categories/maps.8/")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem.Click
        HelpDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form of the program and ends its message loop, not just
    ''' this window.
    ''' </summary>
    Private Sub QuitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles QuitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Starts a second, elevated copy of this same program and closes the current copy once that
    ''' start succeeds.
    ''' </summary>
    Private Sub RunAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RunAsToolStripMenuItem.Click
        ' The "runas" verb only takes effect when UseShellExecute is True. Windows then asks for
        ' elevation. The new copy gets the current working directory, so relative paths resolve
        ' the same way.
        Dim startInfo = New ProcessStartInfo() With {
            .UseShellExecute = True,
            .WorkingDirectory = Environment.CurrentDirectory,
            .FileName = Application.ExecutablePath,
            .Verb = "runas"
            }
        ' If the elevation prompt is refused or the start fails, Process.Start throws
        ' Win32Exception.
        Try
            Process.Start(startInfo)
        Catch ex As Win32Exception
        ' Leaving here skips Application.Exit, so the current copy stays open when no elevated
        ' copy started.
        Exit Sub
        End Try
        ' This line is reached only after Process.Start returned without an exception, so the
        ' program does not end before its replacement is running.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Shows the same aboutclient form as AboutClientToolStripMenuItem, through a different menu
    ''' path.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        'menu under Help

        aboutclient.ShowDialog()

    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem2.Click

        'Menu under Help

        HelpDialog1.ShowDialog()

    End Sub


    Private Sub HideMainbarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HideMainbarToolStripMenuItem.Click
        HideMainbarToolStripMenuItem.Checked = Not HideMainbarToolStripMenuItem.Checked

        MenuStrip1.Visible = HideMainbarToolStripMenuItem.Checked

    End Sub

    ''' <summary>
    ''' These numbered items repeat Undo, Redo, Copy, Cut and Paste from the top-level edit items,
    ''' calling the same RichTextBox1 methods.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        'menu under sub menu edit (main menu)
        RichTextBox1.Undo()

    End Sub

    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click

        'menu under sub menu edit (main menu)
        RichTextBox1.Redo()


    End Sub

    Private Sub ToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem6.Click

        'menu under sub menu edit (main menu)


        RichTextBox1.Copy()

    End Sub

    Private Sub ToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem7.Click

        'menu under sub menu edit (main menu)

        RichTextBox1.Cut()

    End Sub

    Private Sub ToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem8.Click
        'menu under sub menu edit (main menu)


        RichTextBox1.Paste()

    End Sub

    ''' <summary>
    ''' Each of these modal dialogs must be closed before the user can go back to the main window.
    ''' </summary>
    Private Sub AboutServerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutServerToolStripMenuItem.Click
        aboutweb.ShowDialog()

    End Sub

    Private Sub AboutClientToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutClientToolStripMenuItem.Click
        aboutclient.ShowDialog()

    End Sub

    Private Sub PreferenceToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PreferenceToolStripMenuItem.Click
        'menu under sub menu edit (Preference)


        Preference.ShowDialog()


    End Sub

    Private Sub ClientSetupToolStripMenuItem_Click(sender As Object, e As EventArgs)
        clientsetup.ShowDialog()
    End Sub

    ''' <summary>
    ''' This is the handler wired to ClientSetupToolStripMenuItem. It opens clientsetup modally.
    ''' </summary>
    Private Sub ClientSetupToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles ClientSetupToolStripMenuItem.Click
        clientsetup.ShowDialog()
    End Sub

    Private Sub AppsSettingToolStripMenuItem_Click(sender As Object, e As EventArgs)
        clientDialog1.ShowDialog()
    End Sub

    Private Sub GetMoreModsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Process.Start("https://www.addonhub.example/xlex/categories/cities-xxl-2015.3/")


    End Sub

    Private Sub GetMoreMapsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Process.Start("https://www.addonhub.example/xlex/categories/maps.8/")


    End Sub

    Private Sub GetMoreAssetsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Process.Start("https://www.addonhub.example/Downloads/categories/buildings.60/")

    End Sub

    Private Sub RadButton6_Click(sender As Object, e As EventArgs)
        clientsetup.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens clientDialog1 modally. The call returns when the dialog closes.
    ''' </summary>
    Private Sub RadButton7_Click(sender As Object, e As EventArgs) Handles RadButton7.Click

        clientDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' These handlers wired to the Get More items open the same addresses as the other web-page
    ''' handlers in this form, so an address change must be made in each copy.
    ''' </summary>
    Private Sub GetMoreModsToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles GetMoreModsToolStripMenuItem.Click
        Process.Start("https://www.addonhub.example/xlex/categories/cities-xxl-2015.3/")

    End Sub

    Private Sub GetMoreAssetsToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles GetMoreAssetsToolStripMenuItem.Click
        Process.Start("https://www.addonhub.example/Downloads/categories/buildings.60/")

    End Sub

    Private Sub GetMoreMapsToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles GetMoreMapsToolStripMenuItem.Click
        Process.Start("https://www.addonhub.example/xlex/categories/maps.8/")
    End Sub

End Class
