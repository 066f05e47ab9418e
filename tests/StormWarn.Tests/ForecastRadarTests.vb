Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Net
Imports StormWarn

<Collection("forms")>
Public Class ForecastRadarTests

    ' Serves the files under root on 127.0.0.1, a folder's index.html for an address ending in /.
    Private Shared Function Serve(ByVal root As String) As String
        ' A listener on port 0 gets a free port from the system. The probe is stopped so that
        ' HttpListener can take that port.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim address As String = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
        probe.Stop()
        Dim server As New HttpListener()
        server.Prefixes.Add(address)
        server.Start()
        ' Requests are served one at a time on a background thread, which does not keep the test
        ' host alive after the tests end.
        Dim worker As New Threading.Thread(Sub()
                                               While server.IsListening
                                                   Dim context As HttpListenerContext = server.GetContext()
                                                   ' The unescaped request path is appended to root, so
                                                   ' addresses map straight onto the folder layout.
                                                   Dim file As String = root & Uri.UnescapeDataString(context.Request.Url.AbsolutePath)
                                                   ' This is how the radar folder listing below gets
                                                   ' served.
                                                   If file.EndsWith("/") Then file &= "index.html"
                                                   If IO.File.Exists(file) Then
                                                       Dim body As Byte() = IO.File.ReadAllBytes(file)
                                                       context.Response.OutputStream.Write(body, 0, body.Length)
                                                   Else
                                                       ' A missing file answers 404, which the forecast
                                                       ' test uses as its failed download.
                                                       context.Response.StatusCode = 404
                                                   End If
                                                   context.Response.Close()
                                               End While
                                           End Sub) With {.IsBackground = True}
        worker.Start()
        Return address
    End Function

    ''' <summary>
    ''' Each picture is one solid colour. Shade sets the red level, and green gets its complement
    ''' 255 - shade, so files saved with different shades differ.
    ''' </summary>
    Private Shared Sub SaveImage(ByVal file As String, ByVal shade As Integer, ByVal format As ImageFormat)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Using picture As New Bitmap(300, 275)
            Using g As Graphics = Graphics.FromImage(picture)
                ' For shade 152, the fill is red 152, green 103 and blue 128.
                g.Clear(Color.FromArgb(shade, 255 - shade, 128))
            End Using
            picture.Save(file, format)
        End Using
    End Sub

    <Fact>
    Public Sub ForecastShowsTheZoneTextSizedToItTheLastSavedOneWhenTheDownloadFailsAndAnEmptyWindowWhenNoneWasSaved()
        Dim dir As String = Fresh()
        Dim forecast As String = "MARION-" & vbCrLf & ".TODAY...SHOWERS AND THUNDERSTORMS. HIGHS IN THE MID 50S."
        Directory.CreateDirectory(Path.Combine(dir, "in"))
        ' in/inz057.txt follows from the default state IN and zone 057, both lowercased.
        File.WriteAllText(Path.Combine(dir, "in", "inz057.txt"), forecast)
        StormWarn.My.MySettings.Default("ForecastURL") = Serve(dir)
        Using window As New Forcast()
            window.Show()
            Assert.Equal(forecast, CallPrivateField(window, "fcast"))
            ' The window is the measured text width plus 10 pixels wide, and its client area is
            ' exactly the text's height.
            Assert.Equal(TextRenderer.MeasureText(forecast, CallPrivateField(window, "f")).Width + 10, window.Width)
            Assert.Equal(TextRenderer.MeasureText(forecast, CallPrivateField(window, "f")).Height, window.ClientSize.Height)
        End Using
        ' With the served file gone the download fails, and the window falls back to the copy
        ' saved from the first download.
        File.Delete(Path.Combine(dir, "in", "inz057.txt"))
        Using window As New Forcast()
            window.Show()
            Assert.Equal(forecast, CallPrivateField(window, "fcast"))
        End Using
        ' With that saved copy removed too, there is no text, yet the window still opens, with
        ' fcast Nothing.
        File.Delete(StormWarn.My.MyProject.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "/alerts/forcast.TXT")
        Using window As New Forcast()
            window.Show()
            Pump(300)
            Assert.True(window.Visible)
            Assert.Null(CallPrivateField(window, "fcast"))
        End Using
    End Sub

    <Fact>
    Public Sub RadarSavesTheLast13FramesWithWarningsAndLegendsAndLoopsOverThem()
        Dim dir As String = Fresh()
        Dim ridge As String = Path.Combine(dir, "ridge")
        ' Fixed overlays, the current frame and the legend sit at the top of each folder. The
        ' numbered frames go under ind/.
        SaveImage(ridge & "/Overlays/Topo/Short/ind_Topo_Short.jpg", 10, ImageFormat.Jpeg)
        SaveImage(ridge & "/Overlays/County/Short/ind_County_Short.gif", 20, ImageFormat.Gif)
        SaveImage(ridge & "/Overlays/Highways/Short/ind_Highways_Short.gif", 30, ImageFormat.Gif)
        SaveImage(ridge & "/Overlays/Cities/Short/ind_City_Short.gif", 40, ImageFormat.Gif)
        SaveImage(ridge & "/RadarImg/NCR/ind_NCR_0.gif", 50, ImageFormat.Gif)
        SaveImage(ridge & "/Warnings/Short/ind_Warnings_0.gif", 60, ImageFormat.Gif)
        SaveImage(ridge & "/Legend/NCR/ind_NCR_Legend_0.gif", 70, ImageFormat.Gif)
        Dim listing As String = "<HTML><UL>"
        ' Fifteen timestamped frames, 1601 to 1615, each get a radar, a warnings and a legend
        ' image, plus a link in the listing.
        For frame As Integer = 1 To 15
            Dim name As String = "IND_20261215_" & (1600 + frame).ToString() & "_"
            SaveImage(ridge & "/RadarImg/NCR/ind/" & name & "NCR.gif", frame * 10, ImageFormat.Gif)
            SaveImage(ridge & "/Warnings/Short/ind/" & name & "Short_Warnings.gif", frame * 10 + 1, ImageFormat.Gif)
            SaveImage(ridge & "/Legend/NCR/ind/" & name & "NCR_Legend.gif", frame * 10 + 2, ImageFormat.Gif)
            ' The listing links only the radar images, so the warnings and legend names must be
            ' built from each frame's prefix.
            listing &= "<LI><A HREF=""" & name & "NCR.gif"">" & name & "</A>" & vbLf
        Next
        File.WriteAllText(ridge & "/RadarImg/NCR/ind/index.html", listing & "</UL></HTML>")
        StormWarn.My.MySettings.Default("RadarURL") = Serve(dir) & "ridge/"
        Using window As New Radar()
            window.Show()
            Dim saved As String = StormWarn.My.MyProject.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData & "/radar/loop/"
            ' Only the newest 13 of the 15 frames are saved, each under its own frame number. That
            ' gives 3 through 15, so frames 1 and 2 are never written.
            For frame As Integer = 3 To 15
                Dim name As String = "IND_20261215_" & (1600 + frame).ToString() & "_"
                Assert.Equal(File.ReadAllBytes(ridge & "/RadarImg/NCR/ind/" & name & "NCR.gif"), File.ReadAllBytes(saved & "radar" & frame & ".gif"))
                Assert.Equal(File.ReadAllBytes(ridge & "/Warnings/Short/ind/" & name & "Short_Warnings.gif"), File.ReadAllBytes(saved & "Warnings" & frame & ".gif"))
                Assert.Equal(File.ReadAllBytes(ridge & "/Legend/NCR/ind/" & name & "NCR_Legend.gif"), File.ReadAllBytes(saved & "Legend" & frame & ".gif"))
            Next
            Assert.False(File.Exists(saved & "radar2.gif"))
            ' The window is 10 pixels wider and 30 taller than the 300 by 275 images.
            Assert.Equal(New Size(310, 305), window.Size)
            ' Putting x on 15, the last frame, makes the next tick wrap around to 3, the first
            ' saved frame.
            window.GetType().GetField("x", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(window, 15)
            CallPrivate(window, "Timer1_Tick", window, EventArgs.Empty)
            Assert.Equal(3, CallPrivateField(window, "x"))
            ' The current image is kept so that the check below can find it disposed after the
            ' next tick replaces it.
            Dim shown As Image = window.Panel1.BackgroundImage
            CallPrivate(window, "Timer1_Tick", window, EventArgs.Empty)
            ' The frame shown before is released.
            Assert.Throws(Of ArgumentException)(Function() shown.Width)
            ' Timer1 is stopped so that no tick runs while the window is disposed.
            window.Timer1.Enabled = False
        End Using
    End Sub
End Class
