<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test stores its choices first and then opens a new window, because the window reads them
''' only when it loads. All tests share My.Settings, which is why parallel runs are turned off.
''' </summary>
Public Class SettingsTests

    ' Opens the options window as the program does, so that its Load reads the stored choices.
    Private Shared Function Open() As settings
        Dim form As New settings()
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' These assignments change only the values in memory. A later Reload would drop them unless
    ''' Save runs first.
    ''' </summary>
    Private Shared Sub Store(fullscreen As Boolean, x As Integer, y As Integer, fov As Integer)
        My.Settings.fullscreen = fullscreen
        My.Settings.screenX = x
        My.Settings.screenY = y
        My.Settings.fov = fov
    End Sub

    ' A first start: nothing is stored, so each setting holds its default (Mono's Reset keeps the stored values).
    Private Shared Sub StoreNothing()
        For Each setting As Configuration.SettingsProperty In My.Settings.Properties
            ' DefaultValue may come as text, so it is converted to each property's type. The
            ' first-start test then expects 1, 640, 480 and 75.
            My.Settings(setting.Name) = Convert.ChangeType(setting.DefaultValue, setting.PropertyType)
        Next
    End Sub

    ' A user's move: the value changes, then the slider raises Scroll.
    Private Shared Sub Slide(track As TrackBar, value As Integer)
        track.Value = value
        ' OnScroll is protected, so reflection reaches it. Setting Value alone does not raise
        ' Scroll.
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(track, {EventArgs.Empty})
    End Sub

    Private Shared Sub AssertShows(form As settings, fullscreen As Integer, x As Integer, y As Integer, fov As Integer)
        ' Checks each slider and its number label together, so a label left stale after load fails
        ' here. Fullscreen is given as 1 or 0 because its slider stands for the Boolean.
        Assert.Equal({fullscreen, x, y, fov}, {form.fullscreenTrack.Value, form.xTrack.Value, form.yTrack.Value, form.fovTrack.Value})
        Assert.Equal({CStr(fullscreen), CStr(x), CStr(y), CStr(fov)}, {form.fullscreenNumLbl.Text, form.xNumLbl.Text, form.yNumLbl.Text, form.fovNumLbl.Text})
    End Sub

    Private Shared Sub AssertResolutionEnabled(form As settings, enabled As Boolean)
        ' The resolution sliders and their labels are expected to be disabled while fullscreen is
        ' 1 and enabled at 0.
        For Each control As Control In {form.xTrack, form.yTrack, form.xLbl, form.yLbl, form.xNumLbl, form.yNumLbl}
            Assert.Equal(enabled, control.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub FirstStartShowsTheDefaultsInFullscreen()
        StoreNothing()
        Using form = Open()
            AssertShows(form, 1, 640, 480, 75)
            AssertResolutionEnabled(form, False)
        End Using
    End Sub

    <Fact>
    Public Sub LoadWindowedShowsStoredChoicesWithResolutionEnabled()
        Store(False, 1280, 720, 90)
        Using form = Open()
            AssertShows(form, 0, 1280, 720, 90)
            AssertResolutionEnabled(form, True)
        End Using
    End Sub

    <Fact>
    Public Sub FullscreenSwitchTogglesTheResolutionControls()
        Store(True, 640, 480, 75)
        Using form = Open()
            Slide(form.fullscreenTrack, 0)
            AssertResolutionEnabled(form, True)
            Assert.Equal("0", form.fullscreenNumLbl.Text)
            Slide(form.fullscreenTrack, 1)
            AssertResolutionEnabled(form, False)
            Assert.Equal("1", form.fullscreenNumLbl.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResolutionSlidersShowTheirValues()
        Store(False, 640, 480, 75)
        Using form = Open()
            Slide(form.xTrack, 1920)
            Slide(form.yTrack, 1080)
            Assert.Equal({"1920", "1080"}, {form.xNumLbl.Text, form.yNumLbl.Text})
        End Using
    End Sub

    <Fact>
    Public Sub FovSliderShowsItsValue()
        Store(False, 640, 480, 75)
        Using form = Open()
            ' TrackBar throws ArgumentOutOfRangeException for a Value outside Minimum to Maximum,
            ' so this also checks that 1000 is within range.
            Slide(form.fovTrack, 1000)
            Assert.Equal("1000", form.fovNumLbl.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CloseSavesTheChoicesHidesTheWindowAndTheNextStartShowsThem()
        Store(True, 640, 480, 75)
        ' Saving here makes the stored file hold 1, 640, 480 and 75.
        My.Settings.Save()
        Using form = Open()
            Slide(form.fullscreenTrack, 0)
            Slide(form.xTrack, 1024)
            Slide(form.yTrack, 768)
            Slide(form.fovTrack, 120)
            form.closeOptnBtn.PerformClick()
            Assert.False(form.Visible)
        End Using
        ' Reload reads what was saved, so 0, 1024, 768 and 120 come back only if the Close button
        ' saved them.
        My.Settings.Reload()
        Using form = Open()
            AssertShows(form, 0, 1024, 768, 120)
        End Using
    End Sub
End Class
