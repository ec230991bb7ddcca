' Stand-in for the protector's hidden-string call. It decodes nothing: for each id it returns a
' marker that names the id, so no hidden text appears. The marker starts with "\", as the code's own
' path joins do, because the code joins some markers to a folder (DirectoryPath & marker) and reads
' the file that names: the build ships such files under their markers' names (see README.md).
Friend NotInheritable Class ResourceStringLookup
    Public Shared Function GetString(ByVal id As Integer) As String
        Return "\[hidden string " & id & "]"
    End Function
End Class
