Namespace My.Resources
    ''' <summary>
    ''' The project's images. Each is a blank 16x16 placeholder.
    ''' </summary>
    Friend Module Resources
        Friend ReadOnly Property error16 As Bitmap
            Get
                Return New Bitmap(16, 16)
            End Get
        End Property
    End Module
End Namespace
