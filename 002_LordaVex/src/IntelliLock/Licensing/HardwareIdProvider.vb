Namespace IntelliLock.Licensing

    <Reflection.Obfuscation(Exclude:=True, ApplyToMembers:=True, StripAfterObfuscation:=True)>
    Friend Class HardwareIdProvider
        Public Shared Function GetHardwareID(a As Boolean, b As Boolean, e As Boolean, i As Boolean, o As Boolean, s As Boolean) As String
            ' Holding the shared lock keeps Initialize and BuildHardwareId from interleaving with
            ' other threads.
            SyncLock LicenseCore.HardwareState.SyncRoot
                LicenseCore.HardwareState.Initialize(False)
                ' Arguments go in the order a, e, i, b, o, s, not the declared order.
                Dim id As String = LicenseCore.HardwareState.BuildHardwareId(a, e, i, b, o, s)
                Return id
            End SyncLock
        End Function
    End Class

End Namespace
