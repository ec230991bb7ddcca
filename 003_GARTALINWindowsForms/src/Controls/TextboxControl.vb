' Extends the WinForms TextBox with a hint drawn while the box is empty, keystroke filtering by
' InputMode, a length limit that raises an error, and two embedded buttons. The hint is painted by
' Repaint, which property setters, key presses, text changes and message 15 all call. Every text
' change runs Check, which sets CustomError. That setter turns the back color khaki, shows an
' error icon button whose hover tooltip shows ErrorText, and raises ErrorState. ShowButton docks a
' separate "..." button at the trailing edge and forwards its click as btn2Click.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Namespace Controls
Public Class TextBoxControl
    Inherits TextBox

    ''' <summary>
    ''' Back color to restore when the error state clears; ShowCustomError refreshes it while no
    ''' error is shown.
    ''' </summary>
    Dim _BaseColor As Color = Color.White


    '---------------------------------------
    Dim btn As New Button With {.Text = "", .FlatStyle = FlatStyle.Popup, .BackColor = Color.Transparent}
    ''' <summary>
    ''' The "..." button; _AdjustBtn2 styles, sizes and docks it, and only ShowButton makes it
    ''' visible.
    ''' </summary>
    Dim btn2 As New CButton
    '---------------------------------------
    Dim tlp As New ToolTip With {.ToolTipTitle = "Error", .ToolTipIcon = ToolTipIcon.Info}
    '----------------------------------------


#Region " Properties "
    ''' <summary>
    ''' Chooses which characters OnKeyPress lets through; Any skips filtering entirely.
    ''' </summary>
    Public Enum InputType
        AsInteger
        AsDouble
        AsString
        Any
    End Enum
    ''' <summary>
    ''' DefaultValue 3 is the underlying value of InputType.Any, which is also the field's initial
    ''' value.
    ''' </summary>
    <Category("0 Appearance")> _
    <DefaultValue(3)> _
    Public Property [InputMode] As [InputType]
        Get
            Return _InputMode
        End Get
        Set(value As InputType)
            _InputMode = value
        End Set
    End Property
    ''' <summary>
    ''' Each hint setter invalidates and then calls Repaint, so the change shows at once rather than
    ''' on the next paint.
    ''' </summary>
    <Category("0 Appearance")> _
    <DefaultValue(False)> _
    Public Property ShowHint As Boolean
        Set(value As Boolean)
            _ShowHint = value
            Invalidate()
            Repaint()
        End Set
        Get
            Return _ShowHint
        End Get
    End Property
    <Category("0 Appearance")> _
    Public Property Hint As String
        Set(value As String)
            _Hint = value
            Invalidate()
            Repaint()
        End Set
        Get
            Return _Hint
        End Get
    End Property
    <Category("0 Appearance")> _
    Public Property HintColor As Color
        Set(value As Color)
            _HintColor = value
            Invalidate()
            Repaint()
        End Set
        Get
            Return _HintColor
        End Get
    End Property
    ''' <summary>
    ''' Check compares the text length to CheckLengthLimit only when this is True and the limit is
    ''' above zero.
    ''' </summary>
    <DefaultValue(False)> _
    <Category("0 Appearance")> _
    Public Property [CheckLength] As Boolean
        Get
            Return _CheckLength
        End Get
        Set(value As Boolean)
            _CheckLength = value
        End Set
    End Property
    <Category("0 Appearance")> _
    <DefaultValue(False)> _
    Public Property [CheckLengthLimit] As Integer
        Get
            Return _CheckLengthLimit
        End Get
        Set(value As Integer)
            _CheckLengthLimit = value
        End Set
    End Property
    ''' <summary>
    ''' The backing field is set from Me.Font when it is initialised, so later changes to Font do
    ''' not reach the hint.
    ''' </summary>
    <Category("0 Appearance")> _
    Public Overloads Property HintFont As Font
        Set(value As Font)
            _HintFont = value
            Repaint()
        End Set
        Get
            Return _HintFont
        End Get
    End Property
    ''' <summary>
    ''' Setting this always updates the color and icon and raises ErrorState, even when the value is
    ''' unchanged; Check sets it on every text change.
    ''' </summary>
    <Category("0 Appearance")> _
    <DefaultValue(False)> _
    Public Property CustomError As Boolean
        Set(value As Boolean)
            _CustomError = value
            ShowCustomError()
            OnErrorStateChange()
        End Set
        Get
            Return _CustomError
        End Get
    End Property
    <DefaultValue("")> _
    <Category("0 Appearance")> _
    Public Property ErrorText() As String
        Set(ByVal value As String)
            _ErrorText = value
        End Set
        Get
            Return _ErrorText
        End Get
    End Property


    <DefaultValue("")> _
    <Category("0 Appearance")> _
    Public Overloads Property HintLocation() As ContentAlignment
        Set(ByVal value As ContentAlignment)
            _HintLocation = value
            Repaint()
        End Set
        Get
            Return _HintLocation
        End Get
    End Property
    ''' <summary>
    ''' Re-runs _AdjustBtn2, which shows or hides the button and docks it.
    ''' </summary>
    <DefaultValue(False)> _
    <Category("0 Appearance")> _
    Public Property ShowButton() As Boolean
        Get
            Return _ShowButton

        End Get

        Set(ByVal value As Boolean)
            _ShowButton = value
            _AdjustBtn2()
        End Set
    End Property
#End Region
    '----------------------- Members ---------------------
    Private _InputMode As InputType = InputType.Any
    Private _ShowHint As Boolean = False
    Private _Hint As String = String.Empty
    Private _HintColor As Color = Color.Gray
    Private _CheckLength As Boolean = False
    Private _CheckLengthLimit As Integer = 0
    Private _HintFont As Font = Me.Font
    Private _CustomError As Boolean
    Private _ErrorText As String
    Private _HintLocation As ContentAlignment = ContentAlignment.MiddleLeft
    Private _ShowButton As Boolean = False
    '-----------------------------------------------------

#Region " Events "

    Public Event btnClick(sender As Object, e As EventArgs)
    Public Event ErrorState(ByVal sender As Object, ByVal e As EventArgs)
    Public Event btn2Click(ByVal sender As Object, ByVal e As EventArgs)

#End Region

    ''' <summary>
    ''' btn2 is added to Controls during construction; the error button btn is added only when
    ''' ShowCustomError shows an error.
    ''' </summary>
    Sub New()
        AddHandler btn.Click, AddressOf OnbtnClick
        AddHandler btn.MouseHover, AddressOf OnMouseHoverbtn
        AddHandler btn2.ClickButtonArea, AddressOf OnBtn2Click
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        SuspendLayout()
        ResumeLayout(False)

        Controls.Add(btn2)
        _AdjustBtn2()
    End Sub
    Private Sub OnBtn2Click()
        RaiseEvent btn2Click(btn2, New EventArgs())
    End Sub
    ''' <summary>
    ''' Also runs on RightToLeftChanged, so the button moves to the other edge. It is made square at
    ''' the current Height. With RightToLeft Yes it docks left, with No it docks right, and with
    ''' Inherit it keeps the Left dock set in the With block.
    ''' </summary>
    Private Sub _AdjustBtn2() Handles Me.RightToLeftChanged
        With btn2
            .FillType = CButton.eFillType.Solid
            .ColorFillSolid = Color.FromKnownColor(KnownColor.Control)
            .Corners = New CornersProperty(1, 1, 1, 1)
            .Text = "..."
            .ForeColor = Color.Black
            .TextShadowShow = False
            .Font = Me.Font
            .Dock = DockStyle.Left
        End With

        If _ShowButton Then
            btn2.Visible = True
            btn2.Size = New Size(Me.Height, Me.Height)
            If RightToLeft = System.Windows.Forms.RightToLeft.Yes Then
                btn2.Dock = DockStyle.Left
            ElseIf RightToLeft = System.Windows.Forms.RightToLeft.No Then
                btn2.Dock = DockStyle.Right
            End If
        Else
            btn2.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Shows ErrorText next to the hovered error button.
    ''' </summary>
    Private Sub OnMouseHoverbtn(sender As Object, e As EventArgs)
        tlp.Show(_ErrorText, sender)
    End Sub
    ''' <summary>
    ''' Draws immediately on a Graphics from CreateGraphics by calling the OnPaint below directly,
    ''' instead of waiting for a paint message; the Graphics is disposed afterwards.
    ''' </summary>
    Private Sub Repaint()
        Dim G As Graphics = CreateGraphics()
        OnPaint(New PaintEventArgs(G, ClientRectangle))
        G.Dispose()
    End Sub
    ''' <summary>
    ''' Draws the hint only while ShowHint is True and the box is empty, over a fill in BackColor.
    ''' It is declared Overloads and is reached through Repaint.
    ''' </summary>
    Protected Overridable Overloads Sub OnPaint(e As PaintEventArgs)
        If _ShowHint And Me.TextLength = 0 Then

            Dim hintBrush As New SolidBrush(_HintColor)
            Dim sf As New StringFormat

            Select Case Me.RightToLeft
                Case RightToLeft.Yes
                    sf.FormatFlags = StringFormatFlags.DirectionRightToLeft
                Case RightToLeft.No

            End Select

            ' Hint area: inset 2 pixels from the left and 1 from the top, and 2 pixels smaller
            ' than the control each way.
            Dim ta As Rectangle
            ta.X = 2
            ta.Y = 1
            ta.Height = Me.Height - 2
            ta.Width = Me.Width - 2

            Dim L As Integer = 0
            Dim T As Integer = 0

            ' L and T offset the hint within that area. Example: MiddleCenter in a 100 x 20 box
            ' with a hint measuring 40 x 14 gives ta of 98 x 18, L = 49 - 20 = 29 and T = 9 - 7 =
            ' 2. The Double results are rounded to Integer on assignment.
            Select Case _HintLocation

                Case ContentAlignment.BottomCenter
                    L = ta.Width / 2 - e.Graphics.MeasureString(_Hint, _HintFont).Width / 2
                    T = ta.Height - e.Graphics.MeasureString(_Hint, _HintFont).Height

                Case ContentAlignment.BottomLeft
                    L = 0
                    T = ta.Height - e.Graphics.MeasureString(_Hint, _HintFont).Height

                Case ContentAlignment.BottomRight
                    L = ta.Width - e.Graphics.MeasureString(_Hint, _HintFont).Width
                    T = ta.Height - e.Graphics.MeasureString(_Hint, _HintFont).Height

                Case ContentAlignment.MiddleCenter
                    L = ta.Width / 2 - e.Graphics.MeasureString(_Hint, _HintFont).Width / 2
                    T = ta.Height / 2 - e.Graphics.MeasureString(_Hint, _HintFont).Height / 2

                Case ContentAlignment.MiddleLeft
                    L = 0
                    T = ta.Height / 2 - e.Graphics.MeasureString(_Hint, _HintFont).Height / 2

                Case ContentAlignment.MiddleRight
                    L = ta.Width - e.Graphics.MeasureString(_Hint, _HintFont).Width
                    T = ta.Height / 2 - e.Graphics.MeasureString(_Hint, _HintFont).Height / 2

                Case ContentAlignment.TopCenter
                    L = ta.Width / 2 - e.Graphics.MeasureString(_Hint, _HintFont).Width / 2
                    T = 0

                Case ContentAlignment.TopLeft
                    L = 0
                    T = 0

                Case ContentAlignment.TopRight
                    L = ta.Width - e.Graphics.MeasureString(_Hint, _HintFont).Width
                    T = 0

            End Select

            ' Narrowed after L and T are computed, so the border shrinks only the filled and drawn
            ' area, not the offsets; Fixed3D keeps the full width.
            Select Case Me.BorderStyle
                Case System.Windows.Forms.BorderStyle.FixedSingle
                    ta.Width = ta.Width - 2

                Case System.Windows.Forms.BorderStyle.None
                    ta.Width = ta.Width - 1

            End Select
            ' From here on, any drawing error is skipped and the next statement runs.
            On Error Resume Next
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighSpeed
            Dim backBrush As New SolidBrush(Me.BackColor)
            e.Graphics.FillRectangle(backBrush, ta)
            ' The fill has already been drawn untranslated; only the text is shifted by L and T
            ' inside ta.
            e.Graphics.TranslateTransform(L, T)
            e.Graphics.DrawString(Hint, _HintFont, hintBrush, ta, sf)

            hintBrush.Dispose()
            hintBrush = Nothing
            backBrush.Dispose()
            sf.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' After the base class handles message 15, the hint is drawn again on top of the result; all
    ''' other messages pass straight through.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = 15 Then
            MyBase.WndProc(m)
            Repaint()
        Else
            MyBase.WndProc(m)
        End If
    End Sub


    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        Invalidate()

        ' Setting e.Handled rejects the key so the base TextBox does not insert it.
        If Not _InputMode = InputType.Any Then

            Dim keyChar As String = e.KeyChar
            Dim ok As Boolean = False

            ' Backspace always passes, so input can still be deleted in every filtered mode.
            If Not keyChar = vbBack Then
                ' Accepts ASCII letters and characters in the range from آ to ی; digits, spaces
                ' and punctuation are rejected.
                If InputMode = InputType.AsString Then 'As String
                    If Not Regex.IsMatch(keyChar, "^[a-z]") And Not Regex.IsMatch(keyChar, "^[A-Z]") And Not Regex.IsMatch(keyChar, "^[آ-ی]") Then
                        e.Handled = True
                    Else
                        ok = True
                    End If

                End If

                ' Accepts digits and at most one decimal point. The test looks at the whole Text,
                ' so once "1.5" is typed another "." is refused, even if the existing one is
                ' selected for replacement.
                If InputMode = InputType.AsDouble Then 'As Double
                    If Not Regex.IsMatch(keyChar, "^[0-9]") And Not Regex.IsMatch(keyChar, "^[.]") Then
                        e.Handled = True
                    Else
                        If Text.Contains(".") And keyChar = "." Then
                            ok = False
                            e.Handled = True
                        Else
                            ok = True
                        End If

                    End If

                End If

                ' Only 0 to 9 pass, so minus signs and separators are refused.
                If InputMode = InputType.AsInteger Then 'As Integer
                    If Not Regex.IsMatch(keyChar, "^[0-9]") Then
                        e.Handled = True
                    Else
                        ok = True
                    End If

                End If


            End If

        End If
        ' Repaints after filtering so the hint follows the key press.
        Repaint()
        MyBase.OnKeyPress(e)
    End Sub


    ''' <summary>
    ''' Redraws at once so the hint disappears when text arrives and returns when the text is
    ''' cleared; the base call raises TextChanged, which runs Check.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)

        Invalidate()
        Repaint()
        MyBase.OnTextChanged(e)
    End Sub
    Private Sub Check() Handles Me.TextChanged

        ' Example: with CheckLength True and a limit of 5, six characters set the error and five
        ' or fewer clear it; a limit of 0 never sets the error.
        If Text.Length > _CheckLengthLimit And _CheckLength And _CheckLengthLimit > 0 Then
            ' Assigned before CustomError, so ErrorState handlers see the new text. The else
            ' branch clears ErrorText on each change, replacing any text set from outside.
            _ErrorText = "Entered value length is larger than " & _CheckLengthLimit & " character"
            CustomError = True
            ShowCustomError()
        Else
            _ErrorText = ""
            CustomError = False
            ShowCustomError()
        End If


    End Sub
    Private Sub OnbtnClick()
        RaiseEvent btnClick(btn, New EventArgs())
    End Sub
    ''' <summary>
    ''' Records BackColor as the base color only while no error shows and the color is not khaki, so
    ''' the khaki error color is never saved and later restored as the normal one.
    ''' </summary>
    Private Sub ShowCustomError()
        If Not _CustomError AndAlso BackColor <> Color.Khaki Then
            _BaseColor = BackColor
        End If
        If _CustomError Then
            Controls.Add(Me.btn)
            BackColor = Color.Khaki

            btn.Visible = True
            btn.BringToFront()
            btn.Image = My.Resources.error16
            ' Width is the height plus 4 pixels, docked at the trailing edge for the current
            ' RightToLeft.
            btn.Size = New Size(btn.Height + 4, btn.Height)
            If RightToLeft = System.Windows.Forms.RightToLeft.Yes Then
                btn.Dock = DockStyle.Left
            Else
                btn.Dock = DockStyle.Right
            End If
            btn.Location = New Point(1, 1)
        Else
            ' Returns to the color saved before the error appeared.
            BackColor = _BaseColor
            btn.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Raises ErrorState; the CustomError setter calls it on every assignment.
    ''' </summary>
    Public Sub OnErrorStateChange()
        RaiseEvent ErrorState(Me, New EventArgs())

    End Sub


End Class
End Namespace
