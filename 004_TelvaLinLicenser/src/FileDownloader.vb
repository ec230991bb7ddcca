''' <summary>Downloads a file for the trial forms.</summary>
Public Class FileDownloader
End Class
