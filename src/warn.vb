Public Class warn

Private ScrollPass As Integer = 0
Friend l As Integer = 0
Public AlertTxt As String
Public AlertSplit() As String
Dim ActiveBox As TextBox
Dim NextBox As TextBox
Dim ActiveAlerts As Boolean
Dim LocalDir As String
Dim myvoice As SpeechLib.SpVoice = New SpeechLib.SpVoiceClass()
Dim dataSet1 As New DataSet()


Private Sub warn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
Me.WarningAreasTableAdapter.Fill(Me.LocationsDataSet1.WarningAreas)
Me.AlertEventsTableAdapter.Fill(Me.LocationsDataSet1.AlertEvents)
'Force the start with windows entry set in the Settings form into the registry.
'If StartWithWindows is true then add StormWarn to the registry otherwise remove it.
If My.Settings.StartWithWindows = True Then
	My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", "StormWarn", My.Application.Info.DirectoryPath & "\StormWarn.exe")
Else
	' Writes an empty command rather than deleting the value.
	My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run", "StormWarn", "")
End If

'Start the process running
Timer2.Enabled = False
Timer1.Enabled = False
If My.Settings.Scroll_Location = "Top" Then
	Me.Top = Screen.PrimaryScreen.WorkingArea.Top
Else
	Me.Top = Screen.PrimaryScreen.WorkingArea.Bottom - Me.Height
End If
Me.Left = 0
Me.Width = Screen.PrimaryScreen.WorkingArea.Width
scrollpos1 = Me.Width
scrollpos2 = Me.Width
Me.Visible = False
LocalDir = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
' Checks once the form is shown, since hiding it during Load does not keep it hidden.
BeginInvoke(New MethodInvoker(AddressOf getWarnings))

End Sub
Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

Me.Visible = True
Me.Refresh()
' Opacity is a percentage, e.g. 80 gives 0.8.
Me.Opacity = (My.Settings.Opacity / 100)
If My.Settings.Scroll_Location = "Top" Then
	Me.Top = Screen.PrimaryScreen.WorkingArea.Top
Else
	Me.Top = Screen.PrimaryScreen.WorkingArea.Bottom - Me.Height
End If
Timer1.Interval = My.Settings.ScrollSpeed
End Sub
Private Sub getWarnings()

DownloadAlerts()
CheckForActiveAlerts()
If ActiveAlerts = True Then
	Me.Left = 0
	Me.Width = Screen.PrimaryScreen.WorkingArea.Width
	Me.Opacity = (My.Settings.Opacity / 100)
	Me.Visible = True

	If My.Settings.Sound_Alarm = True Then
	   ' WaitToComplete blocks until the alarm ends, so speech starts after it.
	   My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\EAS.Wav", AudioPlayMode.WaitToComplete)
	End If
	If My.Settings.SpeakWarnings = True Then
	   ' Async so speaking does not stall scrolling.
	   myvoice.Speak(AlertTxt, SpeechLib.SpeechVoiceSpeakFlags.SVSFlagsAsync)
	End If
	If My.Settings.Scroll_Location = "Top" Then
		Me.Top = Screen.PrimaryScreen.WorkingArea.Top
	Else
		Me.Top = Screen.PrimaryScreen.WorkingArea.Bottom - Me.Height
	End If
	Me.Left = 0
	Me.Width = Screen.PrimaryScreen.WorkingArea.Width
	' Polling stops while the banner scrolls. Paint restarts Timer2 after the last chunk.
	Timer1.Enabled = True
	Timer2.Enabled = False


Else
	Me.Visible = False
	Timer1.Enabled = False
	Timer2.Enabled = True
End If
End Sub

Private Sub tsExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsExit.Click
  ' Removed from the tray first: under Mono the icon's finalizer fails once End has closed the display.
  StormWarn.Visible = False
  Me.Close()
  End
End Sub

Private Sub tsRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRefresh.Click
getWarnings()

End Sub

Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
If ActiveAlerts = True Then
  ' The interval takes effect from the next tick. 15 minutes gives 900000 ms.
  Timer2.Interval = 60000
Else
  Timer2.Interval = My.Settings.Update_Frequency * 60000
End If
getWarnings()
End Sub
#Region "CAP Processing"
Sub DownloadAlerts()
' A failed download is ignored, and the alerts last read are checked again.
On Error Resume Next
Dim lastRead As DataSet = dataSet1.Copy()
If dataSet1.IsInitialized Then
   dataSet1.Reset()
End If
' Adds TLS 1.2 without dropping protocols already enabled.
System.Net.ServicePointManager.SecurityProtocol = System.Net.ServicePointManager.SecurityProtocol Or System.Net.SecurityProtocolType.Tls12
dataSet1.ReadXml(My.Settings.AlertsURL & My.Settings.State & ".cap")
If Err.Number <> 0 Then dataSet1 = lastRead
End Sub
Sub CheckForActiveAlerts()
Dim area As System.Data.DataRow
Dim areas(99) As System.Data.DataRow
Dim alert As System.Data.DataRow
Dim warningtable As DataTable
Dim TextTmp As String

warningtable = Me.LocationsDataSet1.Tables("WarningAreas")
On Error GoTo ErrLab
TextTmp = AlertTxt
'This is reset to force the LenSplit Function to reloop.
AlertTxt = ""
' Gives Paint a one-element array, from its first chunk, while the text is rebuilt.
AlertSplit = LenSplit(AlertTxt, 100)
l = 0
If LocationsDataSet1.Tables.Contains("WarningAreas") = True Then
	LocationsDataSet1.Tables("WarningAreas").Clear()
	WarningAreasTableAdapter.Fill(LocationsDataSet1.WarningAreas)
End If
Dim myrow As DataRow
For Each myrow In warningtable.Rows
   If dataSet1.Tables.Contains("area") = True Then
	  ' The filter joins FIPS and countynum as text, e.g. 18 and 097 give "geocode = 18097".
	  areas = dataSet1.Tables("area").Select("geocode = " & myrow("FIPS") & myrow("countynum"))

      For Each area In areas
         ' An event missing from AlertEvents is not shown. Any error from here on, such as no
         ' matching info row, jumps to ErrLab. The text gathered so far is kept.
         alert = dataSet1.Tables("info").Select("info_Id = " & area("info_Id"))(0)
         If CDate(alert("expires")) > Now Then
			AlertEventsTableAdapter.Fill(LocationsDataSet1.AlertEvents)
            Dim rows() As DataRow = LocationsDataSet1.Tables("AlertEvents").Select("[Event] = '" & alert("event") & "'")
            If rows.Length > 0 AndAlso rows(0)("DisplayAlert") = True Then
               AlertTxt = AlertTxt & Space(10) & alert("description")
            End If
         End If
      Next area
   End If
Next myrow
ErrLab:
If AlertTxt = "" Then
	ActiveAlerts = False
Else
	' Line breaks become spaces so each chunk draws as one line.
	AlertTxt = Replace(AlertTxt, vbCr, " ")
	AlertTxt = Replace(AlertTxt, vbLf, " ")
	AlertSplit = LenSplit(AlertTxt, 100)
	'Determin if there is an alert and if it's one that has been dismissed.
	If AlertTxt = TextTmp And DismissCurrentWarningToolStripMenuItem.Checked = True Then
		'Even though there is an alert it is one that has been marked as Dismissed.
		ActiveAlerts = False
		Exit Sub
	End If
	ActiveAlerts = True
	' Unchecked so the next new alert text is not treated as dismissed.
	DismissCurrentWarningToolStripMenuItem.Checked = False
End If
End Sub
Function LenSplit(ByVal strText As String, ByVal strLength As Integer) As String()
Dim strTemp() As String
Dim i
' Int truncates, so a 250-character text gets 3 chunks (1-100, 101-200, 201-250). A 200-character
' text also gets 3, the last one empty. An empty text still gives one empty chunk, so
' AlertSplit(0) always exists for Paint.
ReDim strTemp(Int(Len(strText) / strLength))
For i = 0 To UBound(strTemp)
	strTemp(i) = Mid(strText, (i * strLength) + 1, strLength)
Next
LenSplit = strTemp
End Function
#End Region

Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
Settings.Show()
End Sub
#Region "MouseEvents"
Private Sub Warn_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
If BackgroundWorker2.IsBusy <> True Then
	CheckForIllegalCrossThreadCalls = False
	' Start the asynchronous operation.
	BackgroundWorker2.RunWorkerAsync()
End If
End Sub
#End Region
Private Sub ShowRadarToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowRadarToolStripMenuItem.Click
Radar.Show()
End Sub

Private Sub ShowForcastToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowForcastToolStripMenuItem.Click
Forcast.Show()
End Sub
#Region "Scroll Position Indicator"

Private Sub BackgroundWorker2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork

' Mono's controls fail when touched from this thread, so each step runs on the form's thread.
While CBool(Invoke(New Func(Of Boolean)(AddressOf FollowPointer)))
End While
End Sub

Private Function FollowPointer() As Boolean
	' The 2x2 label is Magenta, the form's TransparencyKey, so the pixel under the cursor shows
	' through. The loop ends once the cursor leaves the banner.
	If My.Settings.Scroll_Location = "Bottom" And Cursor.Position.Y > Me.DesktopLocation.Y Then
		SeeThru.Visible = True
		Me.Cursor = New System.Windows.Forms.Cursor(Cursor.Current.Handle)
		SeeThru.Top = Cursor.Position.Y - Me.DesktopLocation.Y - 1
		SeeThru.Left = Cursor.Position.X - 1
	ElseIf My.Settings.Scroll_Location = "Top" And Cursor.Position.Y < Me.DesktopLocation.Y + Me.Height Then
		SeeThru.Visible = True
		Me.Cursor = New System.Windows.Forms.Cursor(Cursor.Current.Handle)
		SeeThru.Top = Cursor.Position.Y - 1
		SeeThru.Left = Cursor.Position.X - 1
		SeeThru.Refresh()
		SeeThru.Parent.Refresh()
	Else
		SeeThru.Visible = False
		Return False
	End If
	Return True
End Function
#End Region
#Region "Delegates"
Private scrollpos1 As Integer
Private scrollpos2 As Integer
Private Sub warn_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
'This sub now scrolls the text right to left
Dim stringFont As New Font(System.Drawing.FontFamily.GenericSansSerif, 24, FontStyle.Bold, GraphicsUnit.Point)
e.Graphics.DrawString(AlertSplit(l), stringFont, Brushes.White, scrollpos1, 0)
' Draws the next chunk straight after the current one, so no gap appears at the right edge.
If scrollpos1 + e.Graphics.MeasureString(AlertSplit(l), stringFont).Width < Me.Width AndAlso l < UBound(AlertSplit) Then
 	e.Graphics.DrawString(AlertSplit(l + 1), stringFont, Brushes.White, scrollpos1 + e.Graphics.MeasureString(AlertSplit(l), stringFont).Width, 0)
End If
' Each Paint, driven by Timer1's Refresh, moves the text 3 pixels left.
scrollpos1 -= 3
scrollpos2 -= 3
If scrollpos1 < -e.Graphics.MeasureString(AlertSplit(l), stringFont).Width Then
	If l < UBound(AlertSplit) Then
		scrollpos1 = 0
		l += 1
	Else
		' After the last chunk, the banner hides and resets to the right edge.
		scrollpos1 = Me.Width
		Timer1.Enabled = False
		Me.Visible = False
		Timer2.Enabled = True
		l = 0
	End If
End If
stringFont.Dispose()
End Sub
#End Region
End Class
