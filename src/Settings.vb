''' <summary>
''' Loads the location tables into a dataset, binds them to the grids and combo boxes, and restores
''' the saved state and zone choices. Saving writes those choices to application settings, pushes
''' edited alert events and counties back through their table adapters, sets the run-at-login
''' registry value, then closes the form. Both link labels open their addresses through VisitLink,
''' and the test button sends a test sentence to the warn form, which plays the enabled sound and
''' speech and then switches its timers.
''' </summary>
Public Class Settings

    Dim myvoice As New SpeechLib.SpVoice
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Settings.State = ComboBox5.SelectedValue
        ' StateNum is read from the combo box's Tag, not from its selected value, so it stores
        ' whatever was last placed in Tag.
        My.Settings.StateNum = ComboBox5.Tag
        My.Settings.ZoneNum = ComboBox4.SelectedValue
        My.Settings.Save()

        'Update Alert Events
        AlertEventsBindingSource.EndEdit()
        ' EndEdit first commits the row being edited in the grid to the dataset, so the Update
        ' also sends that row.
        Me.AlertEventsTableAdapter.Update(Me.LocationsDataSet.AlertEvents)

        'Update Counties


        StatesCountiesBindingSource1.EndEdit()
        Me.CountiesTableAdapter.Update(Me.LocationsDataSet.Counties)

        ' This runs only after both Updates. Called earlier, it would mark the rows as unchanged
        ' and the Updates would send nothing.
        Me.LocationsDataSet.AcceptChanges()

        If My.Settings.StartWithWindows = True Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", "StormWarn", My.Application.Info.DirectoryPath & "\StormWarn.exe")
        Else
            ' When start-up is off, the Run value is set to an empty string rather than deleted,
            ' so the entry stays but holds no path.
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", "StormWarn", "")
        End If
        Me.Close()

    End Sub

    Private Sub Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AlertEventsTableAdapter.Fill(Me.LocationsDataSet.AlertEvents)
        Me.ZonesTableAdapter.Fill(Me.LocationsDataSet.Zones)
        Me.CountiesTableAdapter.Fill(Me.LocationsDataSet.Counties)
        Me.StatesTableAdapter.Fill(Me.LocationsDataSet.States)
        ' Mono's grid binds its columns when its source is set, so it is set again now that the counties are there.
        DataGridView2.DataSource = Nothing
        DataGridView2.DataSource = StatesCountiesBindingSource1

        ' These selections are set after the Fill calls because a bound combo box can only select
        ' a value once its rows are loaded.
        ComboBox5.SelectedValue = My.Settings.State
        ComboBox4.SelectedValue = My.Settings.ZoneNum

        ' The link covers the first 15 characters of the label's text, and its address is kept as
        ' LinkData, which the click handlers read back.
        LinkLabel1.Links.Add(0, 15, "https://www.paypal.com/cgi-bin/webscr?cmd=_xclick&business=donate%40mail%2eexample&item_name=BrivoMex&item_number=StormWarn&no_shipping=1&cn=Message%20to%20developer%3a&tax=0&currency_code=USD&lc=US&bn=PP%2dDonationsBF&charset=UTF%2d8")
        LinkLabel2.Links.Add(0, 15, "http://home.example/stormwarn/stormwarn.aspx")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' If starting the process fails, the error is caught and a message is shown instead,
            ' and the link is not marked as visited.
            Call Me.VisitLink(e.Link.LinkData.ToString)
            Me.LinkLabel1.LinkVisited = True
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub

    Public Sub VisitLink(ByVal LinkText As String)
        ' Mono's own shell-execute fails for every address, so under Mono the system's URL handler gets it.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            System.Diagnostics.Process.Start("xdg-open", LinkText)
        Else
            System.Diagnostics.Process.Start(LinkText)
        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            Call Me.VisitLink(e.Link.LinkData.ToString)
            Me.LinkLabel2.LinkVisited = True
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        warn.AlertSplit = warn.LenSplit("This is a test of the StormWarn text Scrolling feature.  Please adjust your scroll settings now.....This is a test of the StormWarn text Scrolling feature.  Please adjust your scroll settings now.....This is a test of the StormWarn text Scrolling feature.  Please adjust your scroll settings now.....This is a test of the StormWarn text Scrolling feature.  Please adjust your scroll settings now.....This is a test of the StormWarn text Scrolling feature.  Please adjust your scroll settings now.", 100)
        ' The test sentence scrolls from its first chunk.
        warn.l = 0
        If My.Settings.Sound_Alarm = True Then
            ' WaitToComplete blocks until the sound ends, so the speech and the timer switch below
            ' start only after the alarm has played.
            My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\EAS.Wav", AudioPlayMode.WaitToComplete)
        End If
        If My.Settings.SpeakWarnings = True Then
            ' This speaks warn.AlertTxt, not the test sentence, and the async flag makes the call
            ' return at once, so the timers switch while speech plays.
            myvoice.Speak(warn.AlertTxt, SpeechLib.SpeechVoiceSpeakFlags.SVSFlagsAsync)
        End If
        warn.Timer2.Enabled = False
        warn.Timer1.Enabled = True

    End Sub
End Class
