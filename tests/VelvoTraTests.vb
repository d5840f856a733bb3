Imports VelvoTra

Public Class VelvoTraTests
    ''' <summary>
    ''' Each test builds a new window instead of using a default instance.
    ''' </summary>
    Private Function Shown() As VelvoTra.Form1
        Dim form As New VelvoTra.Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub TheWindowOpensWithItsAboutText()
        Using form = Shown()
            Assert.StartsWith("LorreVik Community Client", form.RichTextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SelectAllAndCopyFromTheRightClickMenuAndCopyFromEdit()
        Using form = Shown()
            form.SelectAllToolStripMenuItem.PerformClick()
            Assert.Equal(form.RichTextBox1.Text, form.RichTextBox1.SelectedText)
            ' The clipboard is cleared before each copy, so each assertion proves its own copy.
            Clipboard.Clear()
            form.CopyToolStripMenuItem.PerformClick()
            Assert.Equal(form.RichTextBox1.Text, Clipboard.GetText())
            Clipboard.Clear()
            ' The Edit menu copy works on the selection that Select All made earlier.
            form.ToolStripMenuItem6.PerformClick()
            Assert.Equal(form.RichTextBox1.Text, Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpWindowFromTheButtonTheMenuAndTheRightClickMenu()
        Using form = Shown()
            ' All three entry points open the same dialog. Close replaces the OK click each time.
            For Each click As Action In {Sub() form.RadButton4.PerformClick(), Sub() form.ToolStripMenuItem2.PerformClick(), Sub() form.HelpToolStripMenuItem.PerformClick()}
                Assert.NotNull(Opens(Of HelpDialog1)(click, Sub(d) d.Close()))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AboutWebAboutClientAndPreferenceOpenTheirs()
        Using form = Shown()
            Assert.NotNull(Opens(Of aboutweb)(Sub() form.AboutServerToolStripMenuItem.PerformClick()))
            Assert.NotNull(Opens(Of aboutclient)(Sub() form.AboutClientToolStripMenuItem.PerformClick()))
            Assert.NotNull(Opens(Of aboutclient)(Sub() form.ToolStripMenuItem1.PerformClick()))
            Assert.NotNull(Opens(Of Preference)(Sub() form.PreferenceToolStripMenuItem.PerformClick(), Sub(d) d.Cancel_Button.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub ClientSetupOpensItsSetupAndPreferenceAndOkClosesIt()
        Using form = Shown()
            ' Opens calls are nested: the outer timer has already stopped when the setup act runs,
            ' and each inner Opens starts its own timer.
            Assert.NotNull(Opens(Of clientsetup)(Sub() form.ClientSetupToolStripMenuItem.PerformClick(),
                Sub(setup)
                    Assert.NotNull(Opens(Of clientDialog1)(Sub() setup.RadButton3.PerformClick()))
                    Dim menu = setup.ListView1.ContextMenuStrip
                    ' The list's right-click menu must be ContextMenuStrip2 itself.
                    Assert.Same(setup.ContextMenuStrip2, menu)
                    Assert.NotNull(Opens(Of Preference)(Sub() setup.ToolStripMenuItem1.PerformClick(), Sub(d) d.Cancel_Button.PerformClick()))
                    ' After OK the setup window must be hidden.
                    setup.RadButton1.PerformClick()
                    Assert.False(setup.Visible)
                End Sub))
        End Using
    End Sub

    <Fact>
    Public Sub HideMainbarHidesAndShowsTheMenuBar()
        Using form = Shown()
            form.HideMainbarToolStripMenuItem.PerformClick()
            Assert.False(form.MenuStrip1.Visible)
            form.HideMainbarToolStripMenuItem.PerformClick()
            Assert.True(form.MenuStrip1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        Dim form = Shown()
        ' Ends takes the quit message that Application.Exit leaves behind.
        Ends(Sub() form.QuitToolStripMenuItem.PerformClick())
        Assert.False(form.Visible)
    End Sub
End Class
