''' <summary>
''' Holds the display settings for one table cell: the row and column it targets, a fill color, the
''' text to draw, and that text's horizontal and vertical alignment. TableLayoutControl keeps a list
''' of these entries. While painting each cell, it looks up the entries whose Row and Column match
''' that cell. The class is marked serializable so it can be stored with that list.
''' </summary>
<Global.System.Serializable()> _
Public Class CellColor
    ''' <summary>
    ''' Reassigns the same defaults the field initializers give: row 0, column 0, a transparent fill
    ''' that leaves the cell background showing, empty text, and text centred both ways.
    ''' </summary>
    Sub New()
        _Row = 0
        _Column = 0
        _Color = System.Drawing.Color.Transparent
        _CellText = ""
        _TextAlighnment = Drawing.StringAlignment.Center
        _VerticalAlighnment = Drawing.StringAlignment.Center
    End Sub
    Private _Row As Integer = 0
    Public Property Row As Integer
        Get
            Return _Row
        End Get
        Set(value As Integer)
            _Row = value
        End Set
    End Property

    Private _Column As Integer = 0
    Public Property Column As Integer
        Get
            Return _Column
        End Get
        Set(value As Integer)
            _Column = value
        End Set
    End Property

    Private _Color As Drawing.Color = Drawing.Color.Transparent
    Public Property Color As Drawing.Color
        Get
            Return _Color
        End Get
        Set(value As Drawing.Color)
            _Color = value
        End Set
    End Property

    Private _CellText As String = ""
    Public Property CellText As String
        Get
            Return _CellText
        End Get
        Set(value As String)
            _CellText = value
        End Set
    End Property

    ''' <summary>
    ''' Backs HorizontalAlighnment; the painter copies it into StringFormat.Alignment.
    ''' </summary>
    Private _TextAlighnment As Drawing.StringAlignment = Drawing.StringAlignment.Center
    Public Property HorizontalAlighnment As Drawing.StringAlignment
        Get
            Return _TextAlighnment
        End Get
        Set(value As Drawing.StringAlignment)
            _TextAlighnment = value
        End Set
    End Property

    Private _VerticalAlighnment As Drawing.StringAlignment = Drawing.StringAlignment.Center
    Public Property VerticalAlighnment As Drawing.StringAlignment
        Get
            Return _VerticalAlighnment
        End Get
        Set(value As Drawing.StringAlignment)
            _VerticalAlighnment = value
        End Set
    End Property
End Class
