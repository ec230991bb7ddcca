''' <summary>A message that the trial forms show the user.</summary>
Public Class Message
End Class
