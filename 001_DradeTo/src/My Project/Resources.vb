Namespace My.Resources
    ''' <summary>
    ''' The menu's icons. Each is a blank 16x16 placeholder.
    ''' </summary>
    Friend Module Resources
        ''' <summary>
        ''' All four getters here have identical bodies, so they give identical empty 16x16 images
        ''' whatever the property is called.
        ''' </summary>
        Friend ReadOnly Property ImageResize As Bitmap
            Get
                ' Each read builds a new bitmap, so two reads never return the same object and
                ' each caller must dispose of what it gets.
                Return New Bitmap(16, 16)
            End Get
        End Property
        Friend ReadOnly Property switch_camera_16px As Bitmap
            Get
                Return New Bitmap(16, 16)
            End Get
        End Property
        Friend ReadOnly Property edit_image_16px As Bitmap
            Get
                Return New Bitmap(16, 16)
            End Get
        End Property
        Friend ReadOnly Property shell_and_tube_heat_exchanger_16px As Bitmap
            Get
                Return New Bitmap(16, 16)
            End Get
        End Property
    End Module
End Namespace
