Imports FenraRel

''' <summary>
''' Each test drives the windows through PerformClick and the Dialogs helpers. Any dialog the click
''' shows with ShowDialog must be found and answered by an Opens timer, or the test blocks.
''' </summary>
Public Class FenraRelTests
    ''' <summary>The default instance, which the program starts and AppManager hands out.</summary>
    Private Function Shown() As Form1
        ' Reading the My.Forms default instance creates it on first use and creates a new one
        ' after it has been disposed, so a test that disposes it in Using leaves a fresh window
        ' for the next test.
        Dim form = FenraRel.My.MyProject.Forms.Form1
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub MainWindowOpensWithItsMenusAndTabsLabelledAndTheTabsFillingIt()
        Using form = Shown()
            Assert.Equal("LorreVik Community Client", form.Text)
            Assert.All(form.MenuStrip1.Items.Cast(Of ToolStripItem)(), Sub(item) Assert.NotEmpty(item.Text))
            Assert.Equal("Run As Administrator", form.RunAsToolStripMenuItem.Text)
            Assert.Equal({"Portal", "Simtropolis", "Cities XL", "Home", "Forum GC", "Help", "Workshop", "Chat", "Search"},
                         form.XtraTabControl1.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text))
            Assert.Same(form.XtraTabPage5, form.XtraTabControl1.SelectedTab)
            ' Resizing after Show checks the layout at a size other than the design size: the tab
            ' control must span the full 1400 pixels and end at most 8 pixels above the status
            ' strip.
            form.ClientSize = New Drawing.Size(1400, 800)
            Assert.Equal(1400, form.XtraTabControl1.Width)
            Assert.InRange(form.StatusStrip1.Top - form.XtraTabControl1.Bottom, 0, 8)
            Assert.Equal(DockStyle.Fill, form.WebBrowser5.Dock)
        End Using
    End Sub

    <Fact>
    Public Sub AboutWebAndAboutClientOpenTheirs()
        Using form = Shown()
            ' With no act, Opens clicks the control named OK_Button, so the dialog must contain
            ' one, or Find(...)(0) throws.
            Assert.NotNull(Opens(Of about)(Sub() form.AboutWebToolStripMenuItem.PerformClick()))
            Dim client = Opens(Of AboutClient)(Sub() form.AboutClientToolStripMenuItem.PerformClick())
            ' The label only has to contain the full version string of the assembly that holds
            ' Form1, so text around it is allowed.
            Assert.Contains(GetType(Form1).Assembly.GetName().Version.ToString(), client.LabelVersion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub QuitCancelKeepsTheWindow()
        Using form = Shown()
            ' The act replaces the default OK click, so Cancel_Button is pressed and the main
            ' window has to stay visible.
            Assert.NotNull(Opens(Of Quit)(Sub() form.QuitToolStripMenuItem.PerformClick(), Sub(d) d.Cancel_Button.PerformClick()))
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub QuitOkEndsTheProgram()
        ' There is no Using here because the OK path of the Quit dialog ends the program and takes
        ' the window with it.
        Dim form = Shown()
        Ends(Sub() Assert.NotNull(Opens(Of Quit)(Sub() form.QuitToolStripMenuItem.PerformClick())))
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub PreferenceSavesThePasswordFieldsWithoutBlankLinesAndCancelLeavesThem()
        Using form = Shown()
            Assert.NotNull(Opens(Of frmSettings)(Sub() form.PreferenceToolStripMenuItem.PerformClick(),
                                  Sub(d)
                                      ' The blank line between the two values checks that empty
                                      ' lines are dropped when the settings are saved.
                                      d.TextBox1.Text = "pass" & vbCrLf & vbCrLf & "pin"
                                      d.OK_Button.PerformClick()
                                  End Sub))
            Assert.Equal({"pass", "pin"}, FenraRel.My.Settings.PasswordFields.Cast(Of String)())
            Assert.NotNull(Opens(Of frmSettings)(Sub() form.PreferenceToolStripMenuItem.PerformClick(),
                                  Sub(d)
                                      ' On reopening, the dialog shows the saved values one per
                                      ' line.
                                      Assert.Equal({"pass", "pin"}, d.TextBox1.Lines)
                                      d.TextBox1.Text = "other"
                                      ' Cancel after an edit must leave the stored values as the
                                      ' first OK saved them.
                                      d.Cancel_Button.PerformClick()
                                  End Sub))
            Assert.Equal({"pass", "pin"}, FenraRel.My.Settings.PasswordFields.Cast(Of String)())
            ' Reset puts the settings back to their defaults so later tests do not see these
            ' values.
            FenraRel.My.Settings.Reset()
        End Using
    End Sub

    <Fact>
    Public Sub HideMainbarAndHideToolbarHideAndShowTheirBars()
        Using form = Shown()
            form.HideMainbarToolStripMenuItem.PerformClick()
            Assert.False(form.MenuStrip1.Visible)
            ' The bar is hidden with its item on it, so it comes back through the item's shortcut, Ctrl+M.
            Assert.True(Presses(form, Keys.Control Or Keys.M))
            Assert.True(form.MenuStrip1.Visible)
            ' The same item toggles the toolbar, so a second click has to bring it back.
            form.HideToolbarToolStripMenuItem.PerformClick()
            Assert.False(form.ToolStrip1.Visible)
            form.HideToolbarToolStripMenuItem.PerformClick()
            Assert.True(form.ToolStrip1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub FullScreenModeAndNormalMode()
        ' Without a window manager Xvfb maximizes nothing, so the window is not shown here.
        Using form As New Form1()
            ' Full screen has three effects: no border, maximized and topmost. Normal mode is
            ' checked only through WindowState.
            form.FullScreenModeToolStripMenuItem.PerformClick()
            Assert.Equal(FormBorderStyle.None, form.FormBorderStyle)
            Assert.Equal(FormWindowState.Maximized, form.WindowState)
            Assert.True(form.TopMost)
            form.NormalModeToolStripMenuItem.PerformClick()
            Assert.Equal(FormWindowState.Normal, form.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub MiniHidesTheWindowTheTrayMenuHoldsItsItemsAndADoubleClickShowsItAgain()
        Dim form = Shown()
        ' The window is hidden but the tray icon stays visible, which leaves the tray as the only
        ' way back.
        form.MiniToolStripMenuItem.PerformClick()
        Assert.False(form.Visible)
        Assert.True(form.NotifyIcon1.Visible)
        Dim tray = form.NotifyIcon1.ContextMenuStrip
        ' OfType keeps only menu items, so separators in the tray menu do not count in the
        ' comparison.
        Assert.Equal({"Updater", "Get More Mods", "Get More Maps", "Get More Assets", "Login", "Login With", "My Account", "Preferences", "Quit"},
                     tray.Items.OfType(Of ToolStripMenuItem)().Select(Function(item) item.Text))
        Assert.NotNull(Opens(Of UpdaterDialog1)(Sub() tray.Items(0).PerformClick()))
        ' Were it shown as a dialog again, DialogResult would end that dialog (Mono's Close does not).
        Dim doubleClick = GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' If the double-click shows the window without a modal loop, the click returns at once and
        ' the timer is stopped before it matches anything. Opens then returns Nothing.
        Assert.Null(Opens(Of Form1)(Sub() doubleClick.Invoke(form.NotifyIcon1, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)}), Sub(d) d.DialogResult = DialogResult.Cancel))
        Assert.True(form.Visible)
        Assert.Equal(FormWindowState.Normal, form.WindowState)
        ' This Quit comes from the tray menu and is not wrapped in Opens, so it must end the
        ' program without showing a modal dialog, or the test would hang.
        Ends(Sub() form.QuitToolStripMenuItem1.PerformClick())
        ' The window counts as gone if it is disposed or is no longer listed among the open forms.
        Assert.True(form.IsDisposed OrElse Not Application.OpenForms.Cast(Of Form)().Contains(form))
    End Sub

    <Fact>
    Public Sub CustomizeToolbarAndTheSecondSecurityInfoOpenTheirDialogs()
        Using form = Shown()
            ' Close replaces the OK click, so this dialog needs no OK_Button.
            Assert.NotNull(Opens(Of CustomizationDialog)(Sub() form.CustomizeToolbarToolStripMenuItem.PerformClick(), Sub(d) d.Close()))
            Assert.NotNull(Opens(Of frmSecInfo)(Sub() form.ToolStripMenuItem13.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub StartDownloadSavesTheAddressBarsFileInDownloads()
        Dim body = Text.Encoding.ASCII.GetBytes("downloaded by the client")
        ' Port 0 lets the system pick a free port. The listener is stopped at once so that
        ' HttpListener can bind the same port through the prefix.
        Dim port = New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        port.Start()
        Dim address = "http://127.0.0.1:" & CType(port.LocalEndpoint, Net.IPEndPoint).Port & "/"
        port.Stop()
        Using server As New Net.HttpListener()
            server.Prefixes.Add(address)
            server.Start()
            ' The file is served, and then one more request is answered as not found.
            Dim answer As AsyncCallback = Nothing
            answer = Sub(result)
                         Dim context = server.EndGetContext(result)
                         If context.Request.Url.AbsolutePath = "/client-test.txt" Then
                             ' Setting the length before writing sends the body with a fixed size,
                             ' not in chunks.
                             context.Response.ContentLength64 = body.Length
                             context.Response.OutputStream.Write(body, 0, body.Length)
                             server.BeginGetContext(answer, Nothing)
                         Else
                             context.Response.StatusCode = 404
                         End If
                         ' Close sends the response in both branches, including the 404 with no
                         ' body.
                         context.Response.Close()
                     End Sub
            server.BeginGetContext(answer, Nothing)
            Dim saved = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Downloads", "client-test.txt")
            ' Deleting first keeps a file from an earlier run from passing the byte comparison.
            ' File.Delete does nothing when the file is absent.
            IO.File.Delete(saved)
            Using form = Shown()
                Assert.Equal("Download Complete", Downloads(form, address & "client-test.txt"))
                Assert.Equal(body, IO.File.ReadAllBytes(saved))
                ' For a failed download the message only has to mention the 404 status.
                Assert.Contains("404", Downloads(form, address & "missing.txt"))
                ' An address bar without an absolute address starts nothing.
                form.SearchControl2.Text = "client-test.txt"
                form.btnStartDownload.PerformClick()
                ' The button stays enabled, while a started download disables it, so nothing
                ' began.
                Assert.True(form.btnStartDownload.Enabled)
            End Using
            IO.File.Delete(saved)
            ' This removes any file the failed download left under the missing name.
            IO.File.Delete(IO.Path.Combine(IO.Path.GetDirectoryName(saved), "missing.txt"))
        End Using
    End Sub

    ''' <summary>Starts the address bar's download and returns what the message box at its end says.</summary>
    Private Function Downloads(form As Form1, address As String) As String
        Dim said As String = Nothing
        form.SearchControl2.Text = address
        form.btnStartDownload.PerformClick()
        ' The button text changes as soon as the click returns, so the download runs while the
        ' click code has already finished.
        Assert.Equal("Download in Progress", form.btnStartDownload.Text)
        ' The completion handler shows a message box, which the timer closes.
        Opens(Of Form)(Sub()
                           ' The loop pumps messages until the button is enabled again or 20
                           ' seconds pass. The WinForms timer in Opens ticks during DoEvents and
                           ' catches the message box, which is the first visible modal form.
                           Dim waited = Stopwatch.StartNew()
                           Do Until form.btnStartDownload.Enabled OrElse waited.Elapsed.TotalSeconds > 20
                               Application.DoEvents()
                               Threading.Thread.Sleep(10)
                           Loop
                       End Sub, Sub(box)
                                    said = Says(box)
                                    box.Close()
                                End Sub)
        ' After the box is closed, the button must show its idle text again.
        Assert.Equal("Start Download", form.btnStartDownload.Text)
        Return said
    End Function

    <Fact>
    Public Sub PageMenuOpensSecurityInfoGrabImagesAndPropertiesEmptyAndRefreshDoesNothingWithNoPage()
        Using form = Shown()
            Dim info = Opens(Of frmSecInfo)(Sub() form.ToolStripMenuItem21.PerformClick())
            ' With no page loaded, each Page menu entry opens empty: no address, no images, no
            ' selected object.
            Assert.Equal("", info.LabelAddress.Text)
            Dim images = Opens(Of frmScrapeImages)(Sub() form.ToolStripMenuItem14.PerformClick())
            Assert.Empty(images.ListBox1.Items)
            Dim properties = Opens(Of frmProperties)(Sub() form.ToolStripMenuItem19.PerformClick())
            Assert.Null(properties.PropertyGrid1.SelectedObject)
            ' The refresh button has no assertion, so the test only requires that the click
            ' returns without throwing.
            form.ToolStripButton13.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub AddToFavoritesSavesTheGivenPage()
        Dim folder = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)
        ' When the platform reports no Favorites folder, the test looks for Favorites under the
        ' user profile.
        If folder = "" Then folder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Favorites")
        Dim saved = IO.Path.Combine(folder, "Client test page.url")
        Using form As New Form1()
            ' The method is called directly and the window is never shown. The shortcut file is
            ' named after the title plus ".url".
            form.AddToFavorites("https://portal.example/forum/", "Client test page")
        End Using
        ' An Internet shortcut stores its target on a URL= line.
        Assert.Contains("URL=https://portal.example/forum/", IO.File.ReadAllText(saved))
        IO.File.Delete(saved)
    End Sub

    <Fact>
    Public Sub MyGamesReportsAMissingProgramInTheMainWindowAndInHelp()
        Using form = Shown(), help As New Help()
            help.Show()
            ' The same check runs on the My Games item of both windows, each of which must report
            ' through a modal message box.
            For Each item In {form.MyGamesToolStripMenuItem, help.MyGamesToolStripMenuItem}
                Dim said As String = Nothing
                Opens(Of Form)(Sub() item.PerformClick(), Sub(box)
                                                              said = Says(box)
                                                              box.Close()
                                                          End Sub)
                ' The message ends with the program's file name, so it names what could not be
                ' found.
                Assert.EndsWith("mygames.exe", said)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HelpLeavesCtrlCToCopy()
        Using help As New Help()
            help.Show()
            Try
                ' The return value of Presses is ignored. The test only requires that Ctrl+C
                ' leaves the window open.
                Presses(help, Keys.Control Or Keys.C)
            Catch ex As Reflection.TargetInvocationException When TypeOf ex.InnerException Is NullReferenceException
                ' With no web engine here WebBrowser1 has no document for Copy to work on.
            End Try
            Assert.True(help.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DisableRunsTheConnectionsDisableVerbAndSkipsAConnectionWithoutOne()
        Using dialog As New connecterDialog2()
            dialog.Show()
            ' The verb keeps its ampersand, and Done records the name exactly as it was given.
            FakeShell.Verbs = {"Disa&ble", "Properties"}
            dialog.Button2.PerformClick()
            Assert.Equal("Disa&ble", FakeVerb.Done)
            ' Done is shared, so it is cleared first. Otherwise the Null check would see the verb
            ' from the first click.
            FakeVerb.Done = Nothing
            FakeShell.Verbs = {"Properties"}
            dialog.Button2.PerformClick()
            ' With only Properties offered, no verb runs.
            Assert.Null(FakeVerb.Done)
        End Using
    End Sub
End Class
