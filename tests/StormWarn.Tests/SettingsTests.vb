Imports System.Data
Imports System.Drawing
Imports StormWarn

<Collection("forms")>
Public Class SettingsTests

    <Fact>
    Public Sub OkSavesStateZoneOptionsAndTheLastEditedCountyAndEvent()
        Dim dir As String = Fresh()
        Using form As New Settings()
            form.Show()
            ' After Fresh resets the settings, the form opens on state IN and zone 057, with Allen
            ' in the first county row.
            Assert.Equal("IN", form.ComboBox5.SelectedValue)
            Assert.Equal("057", form.ComboBox4.SelectedValue)
            Assert.Equal("Allen", form.DataGridView2.Rows(0).Cells(1).Value)
            ' On OK, choosing IL must be saved both as the state code and as its state number, 17.
            form.ComboBox5.SelectedValue = "IL"
            form.ComboBox4.SelectedValue = "014"
            form.TabControl1.SelectedTab = form.TabPage3
            ' TrackBar1 on TabPage3 supplies the ScrollSpeed setting.
            form.TrackBar1.Value = 42
            ' Edits in progress, as the grids leave them when OK is clicked.
            form.StatesCountiesBindingSource1.Position = form.StatesCountiesBindingSource1.Find("County", "Cook")
            Dim county As DataRowView = form.StatesCountiesBindingSource1.Current
            ' BeginEdit without EndEdit leaves the Warn change pending. OK must commit it for Cook
            ' to appear in WarningAreas.
            county.BeginEdit()
            county("Warn") = True
            form.AlertEventsBindingSource.Position = form.AlertEventsBindingSource.Find("Event", "Hazardous Weather Outlook")
            Dim alertEvent As DataRowView = form.AlertEventsBindingSource.Current
            alertEvent.BeginEdit()
            alertEvent("DisplayAlert") = True
            ' Button1 is the OK button, which saves the settings and the database and then closes
            ' the form.
            form.Button1.PerformClick()
        End Using
        ' Reload rereads the stored settings, so the checks below see only what OK saved and not
        ' the in-memory values.
        StormWarn.My.MySettings.Default.Reload()
        Assert.Equal("IL", StormWarn.My.MySettings.Default.State)
        Assert.Equal("17", StormWarn.My.MySettings.Default.StateNum)
        Assert.Equal("014", StormWarn.My.MySettings.Default.ZoneNum)
        Assert.Equal(42, StormWarn.My.MySettings.Default.ScrollSpeed)
        ' Cook's row is stored with its state's number, 17, as the FIPS value.
        Assert.Equal(1L, Database(dir, "SELECT COUNT(*) FROM WarningAreas WHERE County = 'Cook' AND FIPS = '17'"))
        Assert.Equal(True, Database(dir, "SELECT DisplayAlert FROM AlertEvents WHERE Event = 'Hazardous Weather Outlook'"))
    End Sub

    <Fact>
    Public Sub TestButtonScrollsTheTestSentenceAcrossTheBanner()
        Dim dir As String = Fresh()
        ' 700 characters give at least seven chunks, so l can reach 6.
        WriteCap(dir, CapAlert("Tornado Warning", Now.AddHours(1), New String("W"c, 700), "18097"))
        Dim banner As warn = StormWarn.My.MyProject.Forms.warn
        banner.Show()
        Pump(100)
        ' The alert is on its seventh chunk, past the test sentence's last.
        Using canvas As New Bitmap(banner.Width, banner.Height), g As Graphics = Graphics.FromImage(canvas)
            While banner.l < 6
                CallPrivate(banner, "warn_Paint", banner, New PaintEventArgs(g, banner.ClientRectangle))
            End While
            Using form As New Settings()
                form.Show()
                form.TabControl1.SelectedTab = form.TabPage3
                ' Button2 starts the test scroll. The paint after it must start the test sentence
                ' from its beginning, even though l was beyond the sentence's chunks.
                form.Button2.PerformClick()
                CallPrivate(banner, "warn_Paint", banner, New PaintEventArgs(g, banner.ClientRectangle))
                Pump(100)
            End Using
        End Using
        ' The banner now scrolls the test sentence instead of the alert, with scrolling on and
        ' polling off.
        Assert.StartsWith("This is a test of the StormWarn text Scrolling feature.", banner.AlertSplit(0))
        Assert.True(banner.Visible)
        Assert.True(banner.Timer1.Enabled)
        Assert.False(banner.Timer2.Enabled)
        CloseBanner(banner)
        ' The default warn instance was disposed, so clearing it lets later uses of My.Forms.warn
        ' create a new one.
        StormWarn.My.MyProject.Forms.warn = Nothing
    End Sub

    <Fact>
    Public Sub AboutLinkHandsItsAddressToTheUrlHandlerAndShowsTheMessageWhenThereIsNone()
        Dim dir As String = Fresh()
        ' xdg-open is replaced on PATH by a script that records the address it is given.
        Dim opened As String = FakeProgram(dir, "xdg-open", "echo ""$1""")
        Using form As New Settings(), closer As New Timer With {.Interval = 200}
            ' Reads the text of any message box from Mono's message box form, and closes it.
            Dim message As String = Nothing
            AddHandler closer.Tick, Sub()
                                        For Each shown As Form In Application.OpenForms
                                            If shown IsNot form Then
                                                message = CallPrivateField(shown, "msgbox_text")
                                                shown.Close()
                                                Exit For
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            form.Show()
            ' OnLinkClicked is invoked directly with the link's first Link, as a click on it
            ' would.
            CallPrivate(form.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel2.Links(0)))
            ' The test waits up to five seconds, 50 checks 100 ms apart, for the script to run.
            For wait As Integer = 1 To 50
                If File.Exists(opened) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' No message box means the link opened without error.
            Assert.Null(message)
            Assert.Equal("http://home.example/stormwarn/stormwarn.aspx", File.ReadAllText(opened).Trim())
            Assert.True(form.LinkLabel2.LinkVisited)
            Dim searched As String = Environment.GetEnvironmentVariable("PATH")
            ' With PATH pointing nowhere, xdg-open cannot start, so the link shows the failure
            ' message and stays unvisited.
            Environment.SetEnvironmentVariable("PATH", "/nonexistent")
            CallPrivate(form.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.LinkLabel1.Links(0)))
            Environment.SetEnvironmentVariable("PATH", searched)
            Assert.Equal("Unable to open link that was clicked.", message)
            Assert.False(form.LinkLabel1.LinkVisited)
        End Using
    End Sub
End Class
