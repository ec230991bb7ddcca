Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Namespace Controls
''' <summary>
''' A label drawn with its own text rendering hint, horizontally or vertically, with an optional
''' bottom border line; with no text it serves as a separator.
''' </summary>
Public Class LabelControl
    Inherits Label

    Enum Direction
        Horizontal
        Vertical
    End Enum

    Public Property AutoSized As Boolean
        Get
            Return AutoSize
        End Get
        Set(value As Boolean)
            AutoSize = value
        End Set
    End Property
    Public Property BorderColor As Color = Color.Black
    Public Property BorderThickness As Single = 1.0!
    Public Property BottomBorder As Boolean
    Public Property DrawMode As TextRenderingHint = TextRenderingHint.SystemDefault
    Public Property LabelBorderStyle As DashStyle = DashStyle.Solid
    Public Property TextDirection As Direction = Direction.Horizontal

    ''' <summary>
    ''' MyBase.OnPaint is not called, so the Label's own text and image drawing never happens. This
    ''' method paints everything itself: the image, the text with DrawMode as its rendering hint,
    ''' and the optional bottom line.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        e.Graphics.TextRenderingHint = DrawMode
        If Image IsNot Nothing Then
            Dim r As Rectangle = CalcImageRenderBounds(Image, ClientRectangle, ImageAlign)
            e.Graphics.DrawImage(Image, r)
        End If
        Using sf As New StringFormat, br As New SolidBrush(ForeColor)
            Dim pos() As StringAlignment = {StringAlignment.Near, StringAlignment.Center, StringAlignment.Far}
            ' ContentAlignment values are single bits spaced so that log2 gives row*4+column.
            ' MiddleRight is 64, so idx is 6; Mod 4 gives 2 (Far across) and \ 4 gives 1 (Center
            ' down). TopLeft is 1, so idx is 0 and both alignments are Near.
            Dim idx As Integer = CInt(Math.Log(CInt(TextAlign), 2))
            sf.Alignment = pos(idx Mod 4)
            sf.LineAlignment = pos(idx \ 4)
            If TextDirection = Direction.Vertical Then sf.FormatFlags = StringFormatFlags.DirectionVertical
            If RightToLeft = RightToLeft.Yes Then sf.FormatFlags = sf.FormatFlags Or StringFormatFlags.DirectionRightToLeft
            e.Graphics.DrawString(Text, Font, br, ClientRectangle, sf)
        End Using
        If BottomBorder Then
            Using pn As New Pen(BorderColor, BorderThickness) With {.DashStyle = LabelBorderStyle}
                ' The pen is centred on y, so half its thickness is taken off to keep the whole
                ' stroke inside the control. Height 20 and thickness 3 give y 18.5, a stroke from
                ' 17 to 20.
                Dim y As Single = Height - BorderThickness / 2
                e.Graphics.DrawLine(pn, 0, y, Width, y)
            End Using
        End If
    End Sub
End Class
End Namespace
