Imports System.Net
Public Class Radar
    ''' <summary>
    ''' Root folder for every cached image; the radar subfolder and its loop subfolder are created
    ''' under it by DownloadImages.
    ''' </summary>
    Dim LocalDir = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
    ''' <summary>
    ''' Pieces of the radar directory listing; only the last 13 entries (UBound-12 through UBound)
    ''' become animation frames, and their indexes also name the local loop files.
    ''' </summary>
    Dim files() As String
    ''' <summary>
    ''' Current frame index shared by the download loop, the timer and the paint handler, so all
    ''' three must agree on the UBound-12 to UBound range.
    ''' </summary>
    Dim x As Integer
    Private Sub Radar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure, such as a missing download, skips to the next statement, so the form can
        ' still open without its background.
        On Error Resume Next
        PleaseWait.Show()
        DownloadImages()
        PleaseWait.Close()
        Dim img As Image = Image.FromFile(LocalDir & "/radar/Topo_Short.jpg", True)

        BackgroundImage = img
        BackgroundImageLayout = ImageLayout.Stretch
        ' The form is sized to the topo image plus a small margin, so the window matches the
        ' downloaded map.
        Height = img.Height + 30
        Width = img.Width + 10
        TrackBar1.Top = DisplayRectangle.Height - TrackBar1.Height
        ' Centers the track bar horizontally along the bottom edge of the client area.
        TrackBar1.Left = (DisplayRectangle.Width / 2) - (TrackBar1.Width / 2)

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        On Error Resume Next
        x = x + 1
        ' Wraps past the last frame back to the first of the 13; with UBound 20, the index goes
        ' 19, 20, then 8.
        If x > UBound(files) Then x = UBound(files) - 12
        Dim shown As Image = Panel1.BackgroundImage
        ' Frame files are named by array index, matching the names written in DownloadImages.
        Panel1.BackgroundImage = Image.FromFile(LocalDir & "/radar/loop/radar" & x & ".gif", True)
        ' The frame shown before is released, so its file is not held open.
        If shown IsNot Nothing AndAlso shown IsNot Panel1.BackgroundImage Then shown.Dispose()
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        ' The track bar is shown only while the pointer is inside its bounds.
        If e.X > TrackBar1.Left And e.X < TrackBar1.Left + TrackBar1.Width And e.Y > TrackBar1.Top And e.Y < TrackBar1.Top + TrackBar1.Height Then
            TrackBar1.Visible = True
        Else
            TrackBar1.Visible = False
        End If

    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

        On Error Resume Next
        ' Layers are drawn in order, so each later overlay sits on top: county, highways, cities,
        ' then the warnings and legend for the current frame.
        Dim img As Image = Image.FromFile(LocalDir & "/radar/County_Short.gif", True)
        e.Graphics.DrawImage(img, 0, 0, Me.DisplayRectangle.Width, Me.DisplayRectangle.Height)
        img.Dispose()

        img = Image.FromFile(LocalDir & "/radar/Highways_Short.gif", True)
        e.Graphics.DrawImage(img, 0, 0, Me.DisplayRectangle.Width, Me.DisplayRectangle.Height)
        img.Dispose()

        img = Image.FromFile(LocalDir & "/radar/City_Short.gif", True)
        e.Graphics.DrawImage(img, 0, 0, Me.DisplayRectangle.Width, Me.DisplayRectangle.Height)
        img.Dispose()

        img = Image.FromFile(LocalDir & "/radar/loop/Warnings" & x & ".gif", True)
        e.Graphics.DrawImage(img, 0, 0, Me.DisplayRectangle.Width, Me.DisplayRectangle.Height)
        img.Dispose()

        img = Image.FromFile(LocalDir & "/radar/loop/Legend" & x & ".gif", True)
        e.Graphics.DrawImage(img, 0, 0, Me.DisplayRectangle.Width, Me.DisplayRectangle.Height)
        img.Dispose()
        ' The animation timer starts only after the first paint, so frames do not advance before
        ' the overlays exist.
        Timer1.Enabled = True

    End Sub
    Sub DownloadImages()
        On Error Resume Next

        Dim client As New WebClient

        Dim radarSite As String
        If Dir(LocalDir & "\radar", vbDirectory) = "" Then MkDir(LocalDir & "\radar")
        If Dir(LocalDir & "\radar\loop", vbDirectory) = "" Then MkDir(LocalDir & "\radar\loop")
        ' Clears the previous loop so stale frames from an earlier run are not shown.
        Kill(LocalDir & "\radar\loop\*.*")

        ' The last three characters of the configured location form the site code used in every
        ' URL and file name.
        radarSite = Microsoft.VisualBasic.Strings.Right(My.Settings.RadarLoc, 3)

        client.DownloadFile(My.Settings.RadarURL & "Overlays/Topo/Short/" & radarSite & "_Topo_Short.jpg", LocalDir & "\radar\Topo_Short.jpg")
        PleaseWait.ProgressBar1.Value = 1

        client.DownloadFile(My.Settings.RadarURL & "Overlays/County/Short/" & radarSite & "_County_Short.gif", LocalDir & "\radar\County_Short.gif")
        PleaseWait.ProgressBar1.Value = 2

        client.DownloadFile(My.Settings.RadarURL & "Overlays/Highways/Short/" & radarSite & "_Highways_Short.gif", LocalDir & "\radar\Highways_Short.gif")
        PleaseWait.ProgressBar1.Value = 3

        client.DownloadFile(My.Settings.RadarURL & "Overlays/Cities/Short/" & radarSite & "_City_Short.gif", LocalDir & "\radar\City_Short.gif")
        PleaseWait.ProgressBar1.Value = 4

        client.DownloadFile(My.Settings.RadarURL & "RadarImg/NCR/" & radarSite & "_NCR_0.gif", LocalDir & "\radar\NCR_0.gif")
        PleaseWait.ProgressBar1.Value = 5

        client.DownloadFile(My.Settings.RadarURL & "Warnings/Short/" & radarSite & "_Warnings_0.gif", LocalDir & "\radar\Warnings_0.gif")
        PleaseWait.ProgressBar1.Value = 6

        client.DownloadFile(My.Settings.RadarURL & "Legend/NCR/" & radarSite & "_NCR_Legend_0.gif", LocalDir & "\radar\NCR_Legend_0.gif")
        PleaseWait.ProgressBar1.Value = 7
        ' Splits the listing page on each link tag; every piece after the first begins with one
        ' link target.
        files = Split(client.DownloadString(My.Settings.RadarURL & "RadarImg/NCR/" & radarSite & "/"), "<LI><A HREF=")

        PleaseWait.ProgressBar1.Value = 8

        ' Uses the shared field x as the loop counter, so it must be reset afterwards; the
        ' progress bar climbs by three per frame, from 8 to 47.
        For x = UBound(files) - 12 To UBound(files)
            ' Drops the first character of the piece and keeps the next 25 as the frame file name.
            files(x) = Mid(files(x), 2, 25)
            client.DownloadFile(My.Settings.RadarURL & "RadarImg/NCR/" & radarSite & "/" & files(x), LocalDir & "\radar\loop\radar" & x & ".gif")
            PleaseWait.ProgressBar1.Value = PleaseWait.ProgressBar1.Value + 1
            ' The first 18 characters of the frame name are reused as the prefix for the matching
            ' warnings and legend files.
            client.DownloadFile(My.Settings.RadarURL & "Warnings/Short/" & radarSite & "/" & Microsoft.VisualBasic.Strings.Left(files(x), 18) & "Short_Warnings.gif", LocalDir & "\radar\loop\Warnings" & x & ".gif")
            PleaseWait.ProgressBar1.Value = PleaseWait.ProgressBar1.Value + 1
            client.DownloadFile(My.Settings.RadarURL & "Legend/NCR/" & radarSite & "/" & Microsoft.VisualBasic.Strings.Left(files(x), 18) & "NCR_Legend.gif", LocalDir & "\radar\loop\Legend" & x & ".gif")
            PleaseWait.ProgressBar1.Value = PleaseWait.ProgressBar1.Value + 1
        Next
        x = UBound(files) - 12

    End Sub

    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The track bar value becomes the timer interval in milliseconds, so a higher value slows
        ' the loop.
        Timer1.Interval = TrackBar1.Value
    End Sub
End Class
