' Helpers shared by the tests: a fresh database and settings for each test, CAP files, private calls.
Imports System.Reflection

Public Module TestSupport

    ' Resets My.Settings, gives the test its own copy of the Locations database and returns its folder.
    ' The alarm and speech are off unless a test turns them on.
    Public Function Fresh() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "stormwarn-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(Path.GetDirectoryName(GetType(StormWarn.warn).Assembly.Location), "Locations.db"), Path.Combine(dir, "Locations.db"))
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        StormWarn.My.MySettings.Default.Reset()
        StormWarn.My.MySettings.Default.Sound_Alarm = False
        StormWarn.My.MySettings.Default.SpeakWarnings = False
        StormWarn.My.MySettings.Default("AlertsURL") = dir & "/"
        Return dir
    End Function

    ' One CAP alert for the given county geocode (state FIPS and county number).
    Public Function CapAlert(ByVal eventName As String, ByVal expires As Date, ByVal description As String, ByVal geocode As String) As String
        Return "<alert><info><event>" & eventName & "</event><expires>" & expires.ToString("yyyy-MM-ddTHH:mm:sszzz") &
            "</expires><description>" & description & "</description><area><areaDesc>County</areaDesc><geocode>" & geocode &
            "</geocode></area></info></alert>"
    End Function

    ' Writes <State>.cap into dir, the folder AlertsURL points at.
    Public Sub WriteCap(ByVal dir As String, ByVal ParamArray alerts() As String)
        File.WriteAllText(Path.Combine(dir, StormWarn.My.MySettings.Default.State & ".cap"), "<alerts>" & String.Join("", alerts) & "</alerts>")
    End Sub

    ' Runs the message loop for ms milliseconds, as the program's own loop would.
    Public Sub Pump(ByVal ms As Integer)
        Dim context As New ApplicationContext()
        Dim stopper As New Timer With {.Interval = ms}
        AddHandler stopper.Tick, Sub()
                                     stopper.Stop()
                                     context.ExitThread()
                                 End Sub
        stopper.Start()
        Application.Run(context)
    End Sub

    ' Shows a new banner and runs the message loop until its first alert check is done.
    Public Function StartBanner() As StormWarn.warn
        Dim banner As New StormWarn.warn()
        banner.Show()
        Pump(200)
        Return banner
    End Function

    ' Stops the banner's timers, hides its tray icon and disposes it; otherwise the test host may not end under Mono.
    Public Sub CloseBanner(ByVal banner As StormWarn.warn)
        banner.Timer1.Enabled = False
        banner.Timer2.Enabled = False
        banner.StormWarn.Visible = False
        banner.Dispose()
    End Sub

    Public Function CallPrivate(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
    End Function

    Public Function CallPrivateField(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(target)
    End Function

    ' Puts a program named name first on PATH that runs the shell command given, recording into dir/recorded.txt
    ' what it is handed; returns that file.
    Public Function FakeProgram(ByVal dir As String, ByVal name As String, ByVal command As String) As String
        Dim script As String = Path.Combine(dir, name)
        File.WriteAllText(script, "#!/bin/sh" & vbLf & command & " >> '" & dir & "/recorded.txt'" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & script).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", dir & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return Path.Combine(dir, "recorded.txt")
    End Function

    Public Function Database(ByVal dir As String, ByVal sql As String) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Path.Combine(dir, "Locations.db"))
            connection.Open()
            Return New Mono.Data.Sqlite.SqliteCommand(sql, connection).ExecuteScalar()
        End Using
    End Function
End Module
