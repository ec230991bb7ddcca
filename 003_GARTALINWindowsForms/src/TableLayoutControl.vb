' Extends TableLayoutPanel so each cell can be filled with a color and given text from a list of
' CellColor entries, and so cells can get a dashed or solid border. All drawing happens in the
' CellPaint handler. Matching entries are painted first, then either the border or a rectangle in
' BackColor. Changing any border property calls Refresh, so the panel repaints straight away.
Imports System.ComponentModel
Imports System.ComponentModel.Design
Public Class TableLayoutControl
    Inherits System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' Background erasing happens within the paint message instead of as a separate step, which
    ''' reduces flicker.
    ''' </summary>
    Sub New()
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
    End Sub

    Private _CellsColor As New List(Of CellColor)(0)
    ''' <summary>
    ''' Content serialization makes the designer write out the entries of the list rather than
    ''' replacing the list object.
    ''' </summary>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Property CellsColor As List(Of CellColor)
        Get
            Return _CellsColor
        End Get
        Set(value As List(Of CellColor))
            _CellsColor = value
        End Set
    End Property

    Private _ShowBorder As Boolean = False
    Public Property ShowBorder As Boolean
        Get
            Return _ShowBorder
        End Get
        Set(value As Boolean)
            _ShowBorder = value
            Refresh()
        End Set
    End Property

    Private _BorderColor As Color = Drawing.Color.Black
    Public Property BorderColor As Color
        Get
            Return _BorderColor
        End Get
        Set(value As Color)
            _BorderColor = value
            Refresh()
        End Set
    End Property

    Private _BorderType As Drawing2D.DashStyle = Drawing2D.DashStyle.Solid
    Public Property BorderType As Drawing2D.DashStyle
        Get
            Return _BorderType
        End Get
        Set(value As Drawing2D.DashStyle)
            _BorderType = value
            Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Runs once per cell and scans the whole list, drawing every entry whose Row and Column match.
    ''' With duplicates, later entries paint over earlier ones. Text uses the panel's Font and
    ''' ForeColor with the entry's alignments.
    ''' </summary>
    Private Sub TableLayoutControl_CellPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.TableLayoutCellPaintEventArgs) Handles MyBase.CellPaint
        If _CellsColor IsNot Nothing Then
            For i As Integer = 0 To _CellsColor.Count - 1
                If e.Column = _CellsColor.Item(i).Column And e.Row = _CellsColor.Item(i).Row Then
                    Using fill As New Drawing.SolidBrush(_CellsColor.Item(i).Color)
                        e.Graphics.FillRectangle(fill, e.CellBounds)
                    End Using
                    e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.ClearTypeGridFit
                    ' In right-to-left mode, the text also gets right-to-left reading direction
                    ' and national digit substitution for the language id given.
                    If RightToLeft = System.Windows.Forms.RightToLeft.Yes Then
                        Using str As New Drawing.StringFormat(), textBrush As New Drawing.SolidBrush(ForeColor)

                            str.FormatFlags = Drawing.StringFormatFlags.DirectionRightToLeft
                            str.Alignment = _CellsColor.Item(i).HorizontalAlighnment
                            str.LineAlignment = _CellsColor.Item(i).VerticalAlighnment
                            str.SetDigitSubstitution(&H428, Drawing.StringDigitSubstitute.National)
                            e.Graphics.DrawString(_CellsColor.Item(i).CellText, Font, textBrush, e.CellBounds, str)
                        End Using
                    Else
                        Using str2 As New Drawing.StringFormat(), textBrush As New Drawing.SolidBrush(ForeColor)
                            str2.Alignment = _CellsColor.Item(i).HorizontalAlighnment
                            str2.LineAlignment = _CellsColor.Item(i).VerticalAlighnment
                            e.Graphics.DrawString(_CellsColor.Item(i).CellText, Font, textBrush, e.CellBounds, str2)
                        End Using
                    End If

                End If
            Next
        End If

        ' Any exception while drawing the border is caught and ignored, so the remaining cells
        ' still paint.
        Try

            Dim X As Integer = e.CellBounds.X
            Dim Y As Integer = e.CellBounds.Y
            Dim W As Integer = e.CellBounds.Width
            Dim H As Integer = e.CellBounds.Height
            Dim pn As New Pen(_BorderColor)
            pn.DashStyle = _BorderType
            If _ShowBorder Then
                ' The last row and column shrink by one pixel because DrawRectangle covers X to X
                ' + W. A 50-pixel-wide last column therefore draws from X to X + 49, inside the
                ' panel.
                If e.Row = RowCount - 1 Then
                    H = H - 1
                End If
                If e.Column = ColumnCount - 1 Then
                    W = W - 1
                End If
                e.Graphics.DrawRectangle(pn, New Rectangle(X, Y, W, H))
            Else
                ' Without a border, each cell outline is drawn in BackColor, hiding any lines
                ' drawn while ShowBorder was on.
                Using backPen As New Pen(BackColor)
                    e.Graphics.DrawRectangle(backPen, New Rectangle(X, Y, W, H))
                End Using
            End If
            pn.Dispose()

        Catch ex As Exception

        End Try

    End Sub

End Class
