' Stand-in for ImageGlass.ImageBox (not served by any registry): an image viewer, here a picture box
' that shows its image zoomed to fit.
Public Class ImageBox
    Inherits System.Windows.Forms.PictureBox
    Sub New()
        SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
    End Sub
End Class
