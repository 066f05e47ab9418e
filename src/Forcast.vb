Imports System.Drawing.Text.TextRenderingHint
Public Class Forcast
    Dim LocalDir = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
    Dim f As New Font(FontFamily.GenericSansSerif, 8, _
    FontStyle.Regular, GraphicsUnit.Point)
    Dim fcast As String

    Private Sub Forcast_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors are skipped, so a failed download leaves any earlier saved forecast to be shown.
        On Error Resume Next
        ' The download does not make the folder under Mono.
        My.Computer.FileSystem.CreateDirectory(LocalDir & "/alerts")
        ' Lowercases the whole URL, overwrites the saved copy, and waits at most 100000 ms.
        My.Computer.Network.DownloadFile(LCase(My.Settings.ForecastURL & My.Settings.State & "/" & My.Settings.State & "z" & My.Settings.ZoneNum & ".txt"), LocalDir & "/alerts/forcast.new", "", "", False, 100000, True)
        ' Mono's download removes its file when it fails, so only a finished one replaces the saved copy.
        My.Computer.FileSystem.MoveFile(LocalDir & "/alerts/forcast.new", LocalDir & "/alerts/forcast.TXT", True)
        fcast = My.Computer.FileSystem.ReadAllText(LocalDir & "/alerts/forcast.TXT")
        ' Uses the same font Paint draws with, so the text fits.
        Width = TextRenderer.MeasureText(fcast, f).Width + 10
        ' The title bar and border are added to the text height. Windows keeps a window at its minimum size;
        ' Mono fails drawing one of height 0 (no forecast ever saved).
        Height = Math.Max(TextRenderer.MeasureText(fcast, f).Height + Height - ClientSize.Height, SystemInformation.MinWindowTrackSize.Height)
    End Sub

    Private Sub Forcast_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        On Error Resume Next
        e.Graphics.DrawString(fcast, f, Brushes.Black, 0, 0)
    End Sub

    Private Sub Forcast_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        f.Dispose()
    End Sub
End Class
