''' <summary>
''' TopMenu's rules as the homepage uses them: stepping, entering, selecting, falling back,
''' stopping and resuming, and the scanning rate.
''' </summary>
Public Class ScanningTests
    Inherits Driver

    <Fact>
    Public Sub StartStepsDownTheSixRowsAndWraps()
        ' Six rows are lit from SubMenu1 down, and the Mod in ScanTimer_Tick wraps from SubMenu6
        ' back to SubMenu1.
        Dim home = OpenHomepage()
        Assert.Equal("Group B6 - Prototype 2", home.Text)
        Assert.Same(home.SubMenu1, Lit(home))
        For Each row In {home.SubMenu2, home.SubMenu3, home.SubMenu4, home.SubMenu5, home.SubMenu6, home.SubMenu1}
            Assert.Same(row, NextLit(home))
        Next
    End Sub

    <Fact>
    Public Sub SpaceEntersTheRowWhoseButtonsStepInTabOrderThenFallsBack()
        Dim home = OpenHomepage()
        ' Space at row level enters SubMenu1 and lights its lowest-TabIndex button, Button1.
        PressSpace(home.TopMenu)
        Assert.Same(home.Button1, Lit(home))
        ' After Button5, the row's last button, one tick returns to row level on SubMenu1, and the
        ' next tick steps on to SubMenu2.
        For Each item As Control In {home.Button2, home.Button3, home.Button4, home.Button5, home.SubMenu1, home.SubMenu2}
            Assert.Same(item, NextLit(home))
        Next
    End Sub

    <Fact>
    Public Sub NavigateOptionsShowTheirMessageWhileScanningStopsAndResumeAfterOk()
        Dim home = OpenHomepage()
        Dim options = {
            (home.Button1, "Building front door: Navigating to: Building Front Door. Door will open automatically!"),
            (home.Button3, "Apartment front door: Navigating to: Apartment Front Door. Door will open automatically!"),
            (home.Button4, "Washroom door: Navigating to: Washroom. Door will open automatically!"),
            (home.Button5, "Bedroom door: Navigating to: Bedroom Door. Door will open automatically!")}
        For Each item In options
            ' Each option's box is read and OK is pressed. Homepage scanning is then expected to
            ' resume on SubMenu1, the row holding these options.
            Assert.Equal(item.Item2, ReadMessageBox(Sub() Choose(item.Item1)))
            AssertResumed(home, home.SubMenu1)
        Next
    End Sub

    <Fact>
    Public Sub SlowAddsHalfASecondAndFastTakesItOffButNotBelowHalfASecond()
        Dim home = OpenHomepage()
        ' Slow adds 500 ms to the test's 100 ms, giving 600. Fast takes 500 off, giving 100, and a
        ' further Fast at 100 leaves the interval unchanged.
        Assert.Equal("Scanning rate configuration: Scanning rate has been decreased!", ReadMessageBox(Sub() Choose(home.Button19)))
        Assert.Equal(600, home.TopMenu.ScanningInterval)
        Assert.Equal("Scanning rate configuration: Scanning rate has been increased!", ReadMessageBox(Sub() Choose(home.Button20)))
        Assert.Equal(100, home.TopMenu.ScanningInterval)
        ReadMessageBox(Sub() Choose(home.Button20))
        Assert.Equal(100, home.TopMenu.ScanningInterval)
        AssertResumed(home, home.SubMenu5)
    End Sub

    <Fact>
    Public Sub ComingSoonOptionsSayWhatIsComing()
        Dim home = OpenHomepage()
        ' Button114 sits in SubMenu3 and the General options in SubMenu6, so scanning resumes on
        ' those rows.
        Assert.Equal("Entertainment: Future entertainment functionality will be available soon!", ReadMessageBox(Sub() Choose(home.Button114)))
        AssertResumed(home, home.SubMenu3)
        Assert.Equal("General: Movie functionality coming soon!", ReadMessageBox(Sub() Choose(home.Button21)))
        Assert.Equal("General: Configuration functionality coming soon!", ReadMessageBox(Sub() Choose(home.Button22)))
        Assert.Equal("General: Dialing functionality coming soon!", ReadMessageBox(Sub() Choose(home.Button23)))
        AssertResumed(home, home.SubMenu6)
    End Sub
End Class
