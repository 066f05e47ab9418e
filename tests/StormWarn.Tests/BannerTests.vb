Imports System.Drawing
Imports StormWarn

' The banner and tray jobs: start, scrolling, polling, dismiss and refresh, alarm and speech, pointer indicator.
<Collection("forms")>
Public Class BannerTests

    ''' <summary>
    ''' This is the per-user Run key where the banner sets or clears its StormWarn value when it
    ''' starts.
    ''' </summary>
    Private Const RunKey As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run"

    ''' <summary>
    ''' Top with autostart and Bottom without it cover both placements and both outcomes for the Run
    ''' value.
    ''' </summary>
    <Theory>
    <InlineData("Top", True)>
    <InlineData("Bottom", False)>
    Public Sub StartPlacesTheBannerAndWritesTheRunValue(ByVal location As String, ByVal startWithWindows As Boolean)
        Dim dir As String = Fresh()
        WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), "TORNADO WARNING FOR MARION COUNTY", "18097"))
        StormWarn.My.MySettings.Default.Scroll_Location = location
        StormWarn.My.MySettings.Default.StartWithWindows = startWithWindows
        Dim banner As warn = StartBanner()
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        ' A top banner sits on the working area's top edge. A bottom banner is raised by its own
        ' height so that it ends on the working area's bottom edge.
        Assert.Equal(If(location = "Top", area.Top, area.Bottom - banner.Height), banner.Top)
        Assert.Equal(area.Width, banner.Width)
        ' With autostart off the expected value is an empty string, not Nothing, so the value must
        ' be cleared rather than left missing.
        Assert.Equal(If(startWithWindows, StormWarn.My.MyProject.Application.Info.DirectoryPath & "\StormWarn.exe", ""),
                     StormWarn.My.MyProject.Computer.Registry.GetValue(RunKey, "StormWarn", Nothing))
        CloseBanner(banner)
    End Sub

    <Fact>
    Public Sub ScrollingShowsEveryChunkThenHidesTheBannerAndRestartsPolling()
        Dim dir As String = Fresh()
        ' 150 characters are more than one chunk holds, so the text splits into the two chunks
        ' that the AlertSplit check below expects.
        WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), New String("W"c, 150), "18097"))
        StormWarn.My.MySettings.Default.ScrollSpeed = 7
        Dim banner As warn = StartBanner()
        CallPrivate(banner, "Timer1_Tick", banner, EventArgs.Empty)
        ' The first Timer1 tick fades the banner to 80% opacity and sets the interval from
        ' ScrollSpeed, which is 7 ms here.
        Assert.Equal(0.8, banner.Opacity, 2)
        Assert.Equal(7, banner.Timer1.Interval)
        Assert.Equal(2, banner.AlertSplit.Length)
        Dim chunks As New HashSet(Of Integer)
        Using canvas As New Bitmap(banner.Width, banner.Height), g As Graphics = Graphics.FromImage(canvas)
            Dim paints As Integer = 0
            ' Each paint advances the scroll. The loop ends when scrolling turns Timer1 off, and
            ' 20000 paints is a cap so that a scroll that never finishes fails the checks instead
            ' of hanging.
            While banner.Timer1.Enabled And paints < 20000
                ' l is the index of the chunk being painted, so collecting it shows that both
                ' chunk 0 and chunk 1 were reached.
                chunks.Add(banner.l)
                CallPrivate(banner, "warn_Paint", banner, New PaintEventArgs(g, banner.ClientRectangle))
                paints += 1
            End While
        End Using
        Assert.Equal({0, 1}, chunks.OrderBy(Function(c) c))
        Assert.False(banner.Timer1.Enabled)
        ' After the last chunk the banner hides itself and hands control back to polling.
        Assert.False(banner.Visible)
        Assert.True(banner.Timer2.Enabled)
        CloseBanner(banner)
    End Sub

    <Fact>
    Public Sub PollingChecksAgainEveryMinuteWhileActiveAndEveryUpdateFrequencyWhenQuiet()
        Dim dir As String = Fresh()
        ' Update_Frequency is counted in minutes, so 5 gives the quiet interval of 5 * 60000 ms
        ' checked below.
        StormWarn.My.MySettings.Default.Update_Frequency = 5
        WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), "FIRST WARNING", "18097"))
        Dim banner As warn = StartBanner()
        WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), "SECOND WARNING", "18097"))
        ' While an alert is active, a poll sets a one-minute interval and picks up the changed
        ' text.
        CallPrivate(banner, "Timer2_Tick", banner, EventArgs.Empty)
        Assert.Equal(60000, banner.Timer2.Interval)
        Assert.Equal(Space(10) & "SECOND WARNING", banner.AlertTxt)
        ' A failed download keeps the active warning.
        File.Delete(Path.Combine(dir, "IN.cap"))
        CallPrivate(banner, "Timer2_Tick", banner, EventArgs.Empty)
        Assert.Equal(Space(10) & "SECOND WARNING", banner.AlertTxt)
        ' An alert file with no alerts clears the warning, whereas a missing file keeps it.
        WriteCap(dir)
        CallPrivate(banner, "Timer2_Tick", banner, EventArgs.Empty)
        CallPrivate(banner, "Timer2_Tick", banner, EventArgs.Empty)
        Assert.Equal(5 * 60000, banner.Timer2.Interval)
        Assert.Equal("", banner.AlertTxt)
        CloseBanner(banner)
    End Sub

    <Fact>
    Public Sub DismissedTextStaysHiddenOnRefreshAndNewTextIsShown()
        Dim dir As String = Fresh()
        ' Two chunks let the paint loop below move off chunk 0.
        WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), New String("W"c, 150), "18097"))
        Dim banner As warn = StartBanner()
        ' Refreshed while on the second chunk, a one-chunk text paints from its first.
        Using canvas As New Bitmap(banner.Width, banner.Height), g As Graphics = Graphics.FromImage(canvas)
            While banner.l = 0
                CallPrivate(banner, "warn_Paint", banner, New PaintEventArgs(g, banner.ClientRectangle))
            End While
            ' The replacement text fits in one chunk, while l is still 1 from the loop above.
            WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), "FIRST WARNING", "18097"))
            banner.tsRefresh.PerformClick()
            CallPrivate(banner, "warn_Paint", banner, New PaintEventArgs(g, banner.ClientRectangle))
        End Using
        ' Dismissing checks the menu item. The next refresh with the same text keeps the banner
        ' hidden and polling on.
        banner.DismissCurrentWarningToolStripMenuItem.PerformClick()
        Assert.True(banner.DismissCurrentWarningToolStripMenuItem.Checked)
        banner.tsRefresh.PerformClick()
        Assert.False(banner.Visible)
        Assert.True(banner.Timer2.Enabled)
        ' Different text counts as a new warning: the banner shows and scrolls again, and the
        ' dismiss check is cleared.
        WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), "SECOND WARNING", "18097"))
        banner.tsRefresh.PerformClick()
        Assert.True(banner.Visible)
        Assert.True(banner.Timer1.Enabled)
        Assert.False(banner.DismissCurrentWarningToolStripMenuItem.Checked)
        CloseBanner(banner)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub AnAlertIsSpokenAfterTheAlarmOnlyWhenTheOptionsAreOn(ByVal optionsOn As Boolean)
        Dim dir As String = Fresh()
        ' espeak-ng is replaced on PATH by a script that runs cat. The text the speech library
        ' writes to its standard input therefore lands in the recorded file.
        Dim spoken As String = FakeProgram(dir, "espeak-ng", "cat")
        StormWarn.My.MySettings.Default.Sound_Alarm = optionsOn
        StormWarn.My.MySettings.Default.SpeakWarnings = optionsOn
        WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), "TAKE COVER NOW", "18097"))
        ' The alarm is played from beside the program that runs, here the test host.
        Dim alarm As String = Path.Combine(StormWarn.My.MyProject.Application.Info.DirectoryPath, "EAS.Wav")
        ' The alarm file comes from the program's build folder. It is copied beside the test host
        ' and removed after the wait.
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(warn).Assembly.Location), "EAS.Wav"), alarm, True)
        Dim banner As warn = StartBanner()
        ' The test waits a second for the alarm and speech before it removes the alarm and reads
        ' the recording.
        Threading.Thread.Sleep(1000)
        File.Delete(alarm)
        ' With the options off, the recording must be absent or must lack the alert text.
        Assert.Equal(optionsOn, File.Exists(spoken) AndAlso File.ReadAllText(spoken).Contains("TAKE COVER NOW"))
        CloseBanner(banner)
    End Sub

    <Fact>
    Public Sub PointerIndicatorFollowsThePointerOverTheBannerAndHidesWhenItLeaves()
        Dim dir As String = Fresh()
        WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), "TORNADO WARNING FOR MARION COUNTY", "18097"))
        StormWarn.My.MySettings.Default.ScrollSpeed = 100
        ' Bottom placement keeps room above the banner, so a point 200 pixels above its top lies
        ' outside it.
        StormWarn.My.MySettings.Default.Scroll_Location = "Bottom"
        Dim banner As warn = StartBanner()
        ' This puts the pointer at screen x 200, ten pixels down into the banner.
        Cursor.Position = New Point(200, banner.Top + 10)
        CallPrivate(banner, "Warn_MouseEnter", banner, EventArgs.Empty)
        Pump(300)
        Assert.True(banner.SeeThru.Visible)
        ' 199 and 9 are one less than the pointer's 200 across and 10 down.
        Assert.Equal(199, banner.SeeThru.Left)
        Assert.Equal(9, banner.SeeThru.Top)
        Cursor.Position = New Point(200, banner.Top - 200)
        Pump(300)
        ' Once the pointer leaves, the worker that tracks it finishes and the indicator hides.
        Assert.False(banner.BackgroundWorker2.IsBusy)
        Assert.False(banner.SeeThru.Visible)
        CloseBanner(banner)
    End Sub
End Class
