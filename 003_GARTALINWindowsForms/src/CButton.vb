Imports System.ComponentModel
Imports System.Drawing.Drawing2D
''' <summary>
''' A button that paints itself: a solid, linear or path gradient fill inside a rectangle or
''' ellipse with rounded corners, a border, an image, a side image and a text with an optional
''' shadow. ClickButtonArea fires when a click lands on the button.
''' </summary>
Public Class CButton
    Inherits Button

    ''' <summary>
    ''' OnPaint picks the brush from this: Solid uses ColorFillSolid, and both gradients take their
    ''' colors and stops from ColorFillBlend.
    ''' </summary>
    Enum eFillType
        Solid
        GradientLinear
        GradientPath
    End Enum

    ''' <summary>
    ''' With Ellipse the Corners radii are ignored.
    ''' </summary>
    Enum eShape
        Rectangle
        Ellipse
    End Enum

    ''' <summary>
    ''' Raised from OnClick with a left button and the mouse position read at that moment, so a
    ''' click made from the keyboard reports wherever the pointer happens to be.
    ''' </summary>
    Public Event ClickButtonArea(ByVal Sender As Object, ByVal e As MouseEventArgs)

    Sub New()
        ' SupportsTransparentBackColor must be on before the next line, because a control without
        ' that style throws when its BackColor is made transparent.
        SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Public Property BorderColor As Color = Color.Black
    Public Property ColorFillSolid As Color = Color.SteelBlue
    ''' <summary>
    ''' iColor and iPoint must have the same length, with positions starting at 0 and ending at 1,
    ''' or setting InterpolationColors in OnPaint throws for the gradient fills.
    ''' </summary>
    Public Property ColorFillBlend As New cBlendItems
    Public Property FillType As eFillType = eFillType.Solid
    Public Property FillTypeLinear As LinearGradientMode = LinearGradientMode.Vertical
    Public Property Shape As eShape = eShape.Rectangle
    ''' <summary>
    ''' Content serialization makes the designer write each corner value instead of replacing the
    ''' object.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Property Corners As New CornersProperty
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public ReadOnly Property FocalPoints As New cFocalPoints
    Public Property CenterPtTracker As New DesignerRectTracker
    Public Property FocusPtTracker As New DesignerRectTracker
    Public Property ImageSize As Size = New Size(16, 16)
    Public Property SideImage As Image
    Public Property SideImageSize As Size = New Size(48, 48)
    Public Property TextMargin As Padding = New Padding(2)
    Public Property TextShadowShow As Boolean = True

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        Dim pt As Point = PointToClient(MousePosition)
        RaiseEvent ClickButtonArea(Me, New MouseEventArgs(MouseButtons.Left, 1, pt.X, pt.Y, 0))
    End Sub

    ''' <summary>
    ''' The outline of the button: an ellipse, or a rectangle whose corners are rounded by the
    ''' Corners radii.
    ''' </summary>
    Private Function ButtonPath(r As Rectangle) As GraphicsPath
        Dim gp As New GraphicsPath
        If _Shape = eShape.Ellipse Then
            gp.AddEllipse(r)
            Return gp
        End If
        ' Each radius is doubled into the arc's bounding square: a radius of 5 gives a 10x10 arc,
        ' and a radius of 0 still gives a 1-pixel arc, so the corner looks square.
        Dim ul As Integer = Math.Max(1, _Corners.UpperLeft * 2), ur As Integer = Math.Max(1, _Corners.UpperRight * 2)
        Dim lr As Integer = Math.Max(1, _Corners.LowerRight * 2), ll As Integer = Math.Max(1, _Corners.LowerLeft * 2)
        ' The arcs run clockwise from the upper left, starting at 180, 270, 0 and 90 degrees; the
        ' path joins each arc to the next with a straight edge, and CloseFigure adds the left
        ' side.
        gp.AddArc(r.X, r.Y, ul, ul, 180, 90)
        gp.AddArc(r.Right - ur, r.Y, ur, ur, 270, 90)
        gp.AddArc(r.Right - lr, r.Bottom - lr, lr, lr, 0, 90)
        gp.AddArc(r.X, r.Bottom - ll, ll, ll, 90, 90)
        gp.CloseFigure()
        Return gp
    End Function

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        ' The parent's background is painted first so that, with a transparent BackColor, the area
        ' outside the shape shows what lies behind the button.
        MyBase.OnPaintBackground(e)
        Dim g As Graphics = e.Graphics
        g.SmoothingMode = SmoothingMode.AntiAlias
        ' One pixel is taken off each size so the border's right and bottom edges fall inside the
        ' control; below 2 pixels nothing is drawn, text included.
        Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
        If r.Width < 2 OrElse r.Height < 2 Then Return
        Using gp As GraphicsPath = ButtonPath(r)
            Dim fill As Brush
            Dim blend As New ColorBlend With {.Colors = _ColorFillBlend.iColor, .Positions = _ColorFillBlend.iPoint}
            Select Case _FillType
                Case eFillType.GradientLinear
                    Dim lb As New LinearGradientBrush(r, Color.White, Color.Black, _FillTypeLinear)
                    lb.InterpolationColors = blend
                    fill = lb
                Case eFillType.GradientPath
                    Dim pb As New PathGradientBrush(gp)
                    ' The center is a fraction of the rectangle, so 0.5 on a 100x40 button, whose
                    ' rectangle is 99x39, gives (49.5, 19.5).
                    pb.CenterPoint = New PointF(r.Width * _FocalPoints.CenterPtX, r.Height * _FocalPoints.CenterPtY)
                    pb.FocusScales = New PointF(_FocalPoints.FocusPtX, _FocalPoints.FocusPtY)
                    pb.InterpolationColors = blend
                    fill = pb
                Case Else
                    ' Only the solid fill turns gray when disabled; gradients keep their colors.
                    fill = New SolidBrush(If(Enabled, _ColorFillSolid, SystemColors.Control))
            End Select
            g.FillPath(fill, gp)
            fill.Dispose()
            Using pn As New Pen(_BorderColor)
                g.DrawPath(pn, gp)
            End Using
        End Using

        Dim textArea As Rectangle = Rectangle.FromLTRB(_TextMargin.Left, _TextMargin.Top, Width - _TextMargin.Right, Height - _TextMargin.Bottom)
        If _SideImage IsNot Nothing Then
            Dim s As Size = _SideImageSize
            ' The side image sits at the left of the text area, centered vertically: on a
            ' 60-pixel-high button a 48x48 image starts at y = 6, and the text area then starts
            ' after its width.
            g.DrawImage(_SideImage, New Rectangle(textArea.X, (Height - s.Height) \ 2, s.Width, s.Height))
            textArea = Rectangle.FromLTRB(textArea.X + s.Width, textArea.Y, textArea.Right, textArea.Bottom)
        End If
        If Image IsNot Nothing Then
            ' Drawn after the side image, so it lands to its right, and the text is centered in
            ' what remains.
            g.DrawImage(Image, New Rectangle(textArea.X, (Height - _ImageSize.Height) \ 2, _ImageSize.Width, _ImageSize.Height))
            textArea = Rectangle.FromLTRB(textArea.X + _ImageSize.Width, textArea.Y, textArea.Right, textArea.Bottom)
        End If
        Dim flags As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak
        If Not UseMnemonic Then flags = flags Or TextFormatFlags.NoPrefix
        If _TextShadowShow Then
            ' The shadow is drawn in gray one pixel right and down, then the area is moved back so
            ' the main text covers it.
            textArea.Offset(1, 1)
            TextRenderer.DrawText(g, Text, Font, textArea, Color.Gray, flags)
            textArea.Offset(-1, -1)
        End If
        TextRenderer.DrawText(g, Text, Font, textArea, If(Enabled, ForeColor, SystemColors.GrayText), flags)
    End Sub
End Class

''' <summary>
''' Corner radii of a CButton. Setting All sets the four corners.
''' </summary>
<TypeConverter(GetType(ExpandableObjectConverter))>
Public Class CornersProperty
    Sub New()
    End Sub
    Sub New(ByVal UpperLeft As Short, ByVal UpperRight As Short, ByVal LowerLeft As Short, ByVal LowerRight As Short)
        Me.UpperLeft = UpperLeft
        Me.UpperRight = UpperRight
        Me.LowerLeft = LowerLeft
        Me.LowerRight = LowerRight
    End Sub
    Public Property All As Short
        Get
            ' Reads -1 when the corners differ, for example 4, 4, 4 and 6; setting -1 makes every
            ' arc 1 pixel, because ButtonPath clamps the doubled radius at 1.
            Return If(UpperLeft = UpperRight AndAlso UpperLeft = LowerLeft AndAlso UpperLeft = LowerRight, UpperLeft, CShort(-1))
        End Get
        Set(value As Short)
            UpperLeft = value
            UpperRight = value
            LowerLeft = value
            LowerRight = value
        End Set
    End Property
    Public Property UpperLeft As Short
    Public Property UpperRight As Short
    Public Property LowerLeft As Short
    Public Property LowerRight As Short
End Class

''' <summary>
''' The colors and their positions (0 to 1) of a CButton gradient fill.
''' </summary>
Public Class cBlendItems
    Public Property iColor As Color() = {Color.White, Color.SteelBlue}
    Public Property iPoint As Single() = {0.0!, 1.0!}
End Class

''' <summary>
''' Center and focus of a CButton path gradient, as fractions of the button's size.
''' </summary>
<TypeConverter(GetType(ExpandableObjectConverter))>
Public Class cFocalPoints
    ''' <summary>
    ''' The default of 0.5 on both axes puts the path gradient's center in the middle of the button.
    ''' </summary>
    Public Property CenterPtX As Single = 0.5!
    Public Property CenterPtY As Single = 0.5!
    ''' <summary>
    ''' Focus scales of 0 leave the focus a single point at the center.
    ''' </summary>
    Public Property FocusPtX As Single
    Public Property FocusPtY As Single
End Class

''' <summary>
''' The designer's handle for dragging a CButton focal point.
''' </summary>
Public Class DesignerRectTracker
    Public Property IsActive As Boolean
    Public Property TrackerRectangle As RectangleF
End Class
