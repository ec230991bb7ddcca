Namespace LordaVex
    ' The events through which a screen asks its host window to act.
    Public Delegate Sub HideMeEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Every delegate in this group has the same sender and EventArgs signature, so one handler
    ''' method can be attached to any of these events.
    ''' </summary>
    Public Delegate Sub OpenSettingsEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub UpdateCheckEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub SwitchModeEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub DeactivateEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub OpenHelpEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Public Delegate Sub OpenAboutEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' No data travels with them beyond the sender, since e is a plain EventArgs.
    ''' </summary>
    Public Delegate Sub OpenLicenseDetailsEventHandler(ByVal sender As Object, ByVal e As EventArgs)
End Namespace
