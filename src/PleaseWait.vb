' Shown by Radar while the radar images download; ProgressBar1 counts the downloads.
Public Class PleaseWait

End Class
