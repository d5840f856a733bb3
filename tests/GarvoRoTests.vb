<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Parallel runs are turned off for the assembly because every test shares Application.OpenForms
''' and the quit message that Ends takes.
''' </summary>
Public Class GarvoRoTests
    <Fact>
    Public Sub HideMainbarHidesAndShowsTheMenuBar()
        Using form As New GarvoRo.Form1()
            form.Show()
            form.HideMainbarToolStripMenuItem.PerformClick()
            Assert.False(form.MenuStrip1.Visible)
            form.HideMainbarToolStripMenuItem.PerformClick()
            Assert.True(form.MenuStrip1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        Dim form As New GarvoRo.Form1()
        form.Show()
        Ends(Sub() form.QuitToolStripMenuItem.PerformClick())
        Assert.False(form.Visible)
    End Sub
End Class
