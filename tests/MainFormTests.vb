''' <summary>The strip of labels on frmMain and the windows they open.</summary>
Public Class MainFormTests
    Inherits ProgramTest

    <Fact>
    Public Sub Start_loads_at_the_stored_position_with_its_icon_and_every_form_takes_topmost_from_the_setting()
        ' Topmost is off in the setting while the map form is forced on before the main window
        ' shows, so the loop below checks that showing frmMain applies the setting to the map as
        ' well.
        Settings.StartPosX = 40 : Settings.StartPosY = 300 : Settings.Topmost = False
        Forms.frmWorldMap.TopMost = True
        Dim main = Forms.frmMain
        main.Show()
        Assert.Equal(New Point(40, 300), main.Location)
        Assert.Equal(48, main.Icon.Width)
        ' Reading these forms through Forms gets My.Forms default instances, creating any not yet
        ' made, and each is expected to report TopMost False.
        For Each f As Form In {main, Forms.frmBrowser, Forms.frmSettings, Forms.frmWorldMap}
            Assert.False(f.TopMost, f.Name)
        Next
    End Sub

    <Fact>
    Public Sub Exit_closes_the_main_window()
        Dim main = Forms.frmMain
        main.Show()
        ' Click calls the label's OnClick by reflection, so its Click handler runs; the main
        ' window must end up disposed, not just hidden.
        Click(main.lblExit)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub Minimize_minimizes_all_four_windows()
        ' Not shown: with no window manager on the tests' X display, X11 keeps a shown window's
        ' state Normal.
        Click(Forms.frmMain.lblMinimize)
        ' The other three windows were never shown here, yet each is still expected to come out
        ' Minimized after the one click.
        For Each f As Form In {Forms.frmMain, Forms.frmSettings, Forms.frmBrowser, Forms.frmWorldMap}
            Assert.Equal(FormWindowState.Minimized, f.WindowState)
        Next
    End Sub

    <Fact>
    Public Sub HelpSite_toggles_the_browser_below_the_main_window_or_above_it()
        ' With the main window at (20, 200), the browser below it takes the main window's X and
        ' width and runs from its bottom edge to the bottom of the working area.
        Settings.StartPosX = 20 : Settings.StartPosY = 200
        Dim main = Forms.frmMain
        main.Show()
        Click(main.lblHelpSite)
        Dim below = Forms.frmBrowser
        Assert.True(below.Visible)
        ' For example, a main window 60 high puts the browser's top at 260 and its height at the
        ' working-area height minus 260.
        Dim top = 200 + main.Height
        Assert.Equal(New Rectangle(20, top, main.Width, Screen.PrimaryScreen.WorkingArea.Height - top), below.Bounds)
        Click(main.lblHelpSite)
        ' The second click disposes the browser, so the later Forms.frmBrowser read gets a new
        ' instance.
        Assert.True(below.IsDisposed)

        Settings.BrowserBelow = False
        Click(main.lblHelpSite)
        ' Above placement: top 0 and height 200, the main window's Y, so the browser ends where
        ' the main window begins.
        Assert.Equal(New Rectangle(20, 0, main.Width, 200), Forms.frmBrowser.Bounds)
    End Sub

    <Fact>
    Public Sub Hiscores_toggles_the_browser()
        Forms.frmMain.Show()
        ' The highscores label is expected to open and then dispose the browser on alternate
        ' clicks; placement is not checked here.
        Click(Forms.frmMain.lblHighscores)
        Dim browser = Forms.frmBrowser
        Assert.True(browser.Visible)
        Click(Forms.frmMain.lblHighscores)
        Assert.True(browser.IsDisposed)
    End Sub

    <Fact>
    Public Sub World_toggles_the_world_panel_and_a_world_label_closes_it()
        Dim main = Forms.frmMain
        main.Show()
        ' The world label doubles as the panel's close control: it reads Close while the panel is
        ' open and World once it is hidden.
        Click(main.lblWorld)
        Assert.True(main.pnlWorlds.Visible)
        Assert.Equal("Close", main.lblWorld.Text)
        Click(main.lblWorld)
        Assert.False(main.pnlWorlds.Visible)
        Assert.Equal("World", main.lblWorld.Text)

        Click(main.lblWorld)
        Assert.Equal("W 5", main.Label3.Text)
        ' Clicking a world label is expected to hide the panel and restore the World text, just as
        ' a second click on lblWorld does.
        Click(main.Label3)
        Assert.False(main.pnlWorlds.Visible)
        Assert.Equal("World", main.lblWorld.Text)
    End Sub

    <Fact>
    Public Sub Map_opens_beside_the_main_window_closes_and_drags()
        Dim main = Forms.frmMain
        main.Show()
        Click(main.lblWorldMap)
        Dim map = Forms.frmWorldMap
        Assert.True(map.Visible)
        ' The map's top-left corner is expected on the main window's top-right corner.
        Assert.Equal(New Point(main.Right, main.Top), map.Location)
        Click(main.lblWorldMap)
        Assert.True(map.IsDisposed)

        ' Placing the main window against the right edge of the working area leaves no room on its
        ' right, so the map is expected on the left, ending where the main window starts.
        main.Left = Screen.PrimaryScreen.WorkingArea.Width - main.Width
        Click(main.lblWorldMap)
        map = Forms.frmWorldMap
        Assert.Equal(New Point(main.Left - map.Width, main.Top), map.Location)
        Dim before = map.Location
        ' From a map at (100, 50), a drag by (30, 40) is expected to land it at (130, 90).
        Drag(map, 30, 40)
        Assert.Equal(New Point(before.X + 30, before.Y + 40), map.Location)
        ' The map's own close label disposes it, just as a second click on lblWorldMap did.
        Click(map.lblClose)
        Assert.True(map.IsDisposed)
    End Sub

    <Fact>
    Public Sub HideIP_shows_and_hides_the_three_overlays_together()
        Dim main = Forms.frmMain
        main.Show()
        ' Each pass clicks once: the first click shows all three overlays and the second hides
        ' them.
        For Each shown In {True, False}
            Click(main.lblHidePersonal)
            Assert.Equal({shown, shown, shown}, {main.lblHideLogin.Visible, main.lblHideIP.Visible, main.lblHideName.Visible})
        Next
    End Sub

    <Fact>
    Public Sub Timer_starts_counts_pauses_resumes_stops_and_resets()
        Dim main = Forms.frmMain
        main.Show()
        ' A left press starts the stopwatch and turns the label PaleGreen; two forced ticks then
        ' read "2" with no real time passing.
        Press(main.lblTimer)
        Assert.Equal(Color.PaleGreen, main.lblTimer.BackColor)
        Tick(main.tmrStopwatch) : Tick(main.tmrStopwatch)
        Assert.Equal("2", main.lblTimer.Text)

        ' While it runs, a right press pauses it (LightGoldenrodYellow, timer off), and another
        ' right press resumes it (PaleGreen, timer on).
        Press(main.lblTimer, MouseButtons.Right)
        Assert.Equal(Color.LightGoldenrodYellow, main.lblTimer.BackColor)
        Assert.False(main.tmrStopwatch.Enabled)
        Press(main.lblTimer, MouseButtons.Right)
        Assert.Equal(Color.PaleGreen, main.lblTimer.BackColor)
        Assert.True(main.tmrStopwatch.Enabled)

        ' A left press while it runs stops it (PaleVioletRed); a right press while stopped resets
        ' the text to Timer and the colour to BurlyWood.
        Press(main.lblTimer)
        Assert.Equal(Color.PaleVioletRed, main.lblTimer.BackColor)
        Assert.False(main.tmrStopwatch.Enabled)
        Press(main.lblTimer, MouseButtons.Right)
        Assert.Equal("Timer", main.lblTimer.Text)
        Assert.Equal(Color.BurlyWood, main.lblTimer.BackColor)

        ' After a reset, counting starts again from zero, so one tick reads "1" and not "3".
        Press(main.lblTimer)
        Tick(main.tmrStopwatch)
        Assert.Equal("1", main.lblTimer.Text)
    End Sub

    <Fact>
    Public Sub Drag_moves_the_main_window_and_stores_its_position_unless_disabled()
        Settings.StartPosX = 100 : Settings.StartPosY = 100
        Dim main = Forms.frmMain
        main.Show()
        ' From (100, 100), a drag by (30, 40) lands the window at (130, 140), and both coordinates
        ' are stored as the start position.
        Drag(main, 30, 40)
        Assert.Equal(New Point(130, 140), main.Location)
        Assert.Equal({130, 140}, {Settings.StartPosX, Settings.StartPosY})

        ' With DisableDragDrop on, the same drag must leave the window at (130, 140).
        Settings.DisableDragDrop = True
        Drag(main, 30, 40)
        Assert.Equal(New Point(130, 140), main.Location)
    End Sub
End Class
