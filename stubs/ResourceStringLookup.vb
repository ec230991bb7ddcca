' Stand-in for the protector's hidden-string call. It decodes nothing: for each id it returns a
' marker that names the id, so no hidden text appears.
Friend NotInheritable Class ResourceStringLookup
    Public Shared Function GetString(ByVal id As Integer) As String
        Return "[hidden string " & id & "]"
    End Function
End Class
