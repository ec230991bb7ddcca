Namespace LordaVex
    ''' <summary>The size-mode panel of the single-image screen.</summary>
    Public Class ucSizeMode
        Inherits UserControl
    End Class

    ''' <summary>The size-mode panel of the batch screen, laid out horizontally.</summary>
    Public Class ucSizeModeH
        Inherits UserControl
    End Class
End Namespace
