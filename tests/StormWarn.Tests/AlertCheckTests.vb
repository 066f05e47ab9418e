Imports StormWarn

''' <summary>
''' The shared "forms" collection makes xUnit run these classes one after another instead of in
''' parallel. Each of them resets the same My.Settings values and the same DataDirectory.
''' </summary>
<Collection("forms")>
Public Class AlertCheckTests

    <Fact>
    Public Sub AlertCheckShowsOnlyCurrentDisplayedAlertsOfMonitoredCounties()
        Dim dir As String = Fresh()
        ' Only the second alert should reach the banner. The first has an event missing from the
        ' event table, the third is for a county not monitored, the fourth has expired, and the
        ' fifth is an event the fresh database does not mark for display.
        WriteCap(dir,
            CapAlert("Event Not In The Table", Now.AddHours(1), "UNLISTED EVENT FOR MARION COUNTY", "18097"),
            CapAlert("Tornado Warning", Now.AddHours(1), "TORNADO WARNING FOR MARION COUNTY", "18097"),
            CapAlert("Tornado Warning", Now.AddHours(1), "TORNADO WARNING FOR LAKE COUNTY", "18089"),
            CapAlert("Flood Warning", Now.AddHours(-1), "EXPIRED FLOOD WARNING FOR MARION COUNTY", "18097"),
            CapAlert("Hazardous Weather Outlook", Now.AddHours(1), "OUTLOOK FOR MARION COUNTY", "18097"))
        Dim banner As warn = StartBanner()
        ' The banner puts ten spaces before the alert text. Timer1 (scrolling) being on and Timer2
        ' (polling) being off together mark an active alert.
        Assert.Equal(Space(10) & "TORNADO WARNING FOR MARION COUNTY", banner.AlertTxt)
        Assert.True(banner.Visible)
        Assert.True(banner.Timer1.Enabled)
        Assert.False(banner.Timer2.Enabled)
        CloseBanner(banner)
    End Sub

    <Fact>
    Public Sub NoAlertLeavesTheBannerHiddenWithPollingOn()
        Dim dir As String = Fresh()
        WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), "TORNADO WARNING FOR LAKE COUNTY", "18089"))
        Dim banner As warn = StartBanner()
        Assert.Equal("", banner.AlertTxt)
        Assert.False(banner.Visible)
        Assert.False(banner.Timer1.Enabled)
        Assert.True(banner.Timer2.Enabled)
        CloseBanner(banner)
    End Sub

    <Fact>
    Public Sub LenSplitCutsTextIntoChunksOfTheGivenLength()
        Using banner As New warn()
            ' Ten characters in chunks of four give two full chunks and a remainder of two. Empty
            ' input gives one empty chunk, not an empty array.
            Assert.Equal({"abcd", "efgh", "ij"}, banner.LenSplit("abcdefghij", 4))
            Assert.Equal({""}, banner.LenSplit("", 100))
        End Using
    End Sub
End Class
