''' <summary>
''' Drives the main window as the program builds it: the application framework's default instance.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    ''' <summary>
    ''' Read when the test object is built, so it holds the default instance that My.Forms gives at
    ''' that moment, not a form made by the test.
    ''' </summary>
    Private ReadOnly form As MainForm = Global.guitarteacher.My.MyProject.Forms.MainForm

    Public Sub New()
        ' Show and then pump pending messages, so the window is created and shown before any
        ' assertion runs.
        form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList takes a copy first, because closing a form removes it from OpenForms while the
        ' loop walks it; the About window is closed here too.
        For Each open In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
    End Sub

    <Fact>
    Public Sub StartsWithResourcesAndBothPlayers()
        Assert.Equal("Guitar Teacher v1.0", form.Text)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.NotNull(form.CloseToolStripMenuItem.Image)
        Assert.NotNull(form.GuitarTeacherToolStripMenuItem.Image)
        Assert.NotNull(form.VisitWebSiteToolStripMenuItem.Image)
        Assert.IsType(Of System.Drawing.Icon)(New System.ComponentModel.ComponentResourceManager(GetType(MainForm)).GetObject("$this.Icon"))
        Assert.Same(form, form.AxShockwaveFlash1.Parent)
        ' The large player sits directly on the form, while the small player sits inside the first
        ' tab page.
        Assert.Same(form.TabPage1, form.AxShockwaveFlash2.Parent)
        Assert.True(form.AxShockwaveFlash1.Visible)
        Assert.True(form.AxShockwaveFlash2.Visible)
    End Sub

    <Fact>
    Public Sub FileCloseClosesTheMainWindow()
        form.CloseToolStripMenuItem.PerformClick()
        ' Close on a window shown non-modally disposes it, which this checks.
        Assert.True(form.IsDisposed)
        Assert.DoesNotContain(form, Application.OpenForms.Cast(Of Form)())
    End Sub

    <Fact>
    Public Sub AboutShowsAboutformBesideTheMainWindow()
        form.GuitarTeacherToolStripMenuItem.PerformClick()
        ' Single fails on zero or on two About windows, so one click must open exactly one.
        Dim about = Application.OpenForms.OfType(Of Aboutform)().Single()
        Assert.True(about.Visible)
        Assert.False(about.Modal)
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Public Sub BasicChordsLoadTheirMoviesIntoTheLargePlayer()
        form.Button1.PerformClick()
        AssertLargePlayerHas("\Resources\Basic\A chord.swf")
        form.Button8.PerformClick()
        AssertLargePlayerHas("\Resources\Basic\H chord.swf")
    End Sub

    <Fact>
    Public Sub MinorsLoadTheirMoviesIntoTheLargePlayer()
        ' PerformClick raises Click only on a button that can be selected, so the Minor tab is
        ' shown first.
        form.TabControl1.SelectedTab = form.TabPage2
        form.Button9.PerformClick()
        AssertLargePlayerHas("\Resources\Minor\Am.swf")
        form.Button16.PerformClick()
        AssertLargePlayerHas("\Resources\Minor\Hm.swf")
    End Sub

    ' The movie path starts at Application.StartupPath, which under the test runner is the runner's
    ' folder; the file itself is checked beside the program's copy that the tests run.
    Private Sub AssertLargePlayerHas(ByVal movie As String)
        ' Movie keeps the string as it was set, whether or not the file could be read.
        Assert.Equal(Application.StartupPath & movie, form.AxShockwaveFlash1.Movie)
        Assert.True(System.IO.File.Exists(AppDomain.CurrentDomain.BaseDirectory & movie))
        ' These clicks never touch the small player, so it keeps no movie.
        Assert.Null(form.AxShockwaveFlash2.Movie)
    End Sub
End Class
