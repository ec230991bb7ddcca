''' <summary>The licence security of the trial forms.</summary>
Public Class MZSecurity
End Class
