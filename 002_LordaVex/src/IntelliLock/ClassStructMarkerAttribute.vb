Namespace IntelliLock

    ''' <summary>
    ''' Support classes marked with this attribute
    ''' </summary>
    <AttributeUsage(AttributeTargets.Class Or AttributeTargets.Struct, AllowMultiple:=False, Inherited:=False)>
    <Reflection.Obfuscation(Exclude:=True, ApplyToMembers:=True, StripAfterObfuscation:=True)>
    Friend NotInheritable Class ClassStructMarkerAttribute
        Inherits Attribute

    End Class
End Namespace
