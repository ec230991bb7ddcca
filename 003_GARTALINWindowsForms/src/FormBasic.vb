Imports System.ComponentModel
''' <summary>
''' A borderless form with its own header: the title in HeaderFont and a control panel of Help,
''' Minimize, Maximize and Close buttons, each shown by its own setting. Maximize toggles between
''' the maximized window and DefaultFormSize.
''' </summary>
Public Class FormBasic
    Inherits Form

    ''' <summary>
    ''' The panel flows right to left, so the first button added (Close) sits at its right edge,
    ''' then Maximize, Minimize and Help to its left. AutoSize gives the panel the width that
    ''' OnLayout needs to pin it to the corner.
    ''' </summary>
    Private ReadOnly pnlControlPanel As New FlowLayoutPanel With {.FlowDirection = FlowDirection.RightToLeft, .AutoSize = True, .WrapContents = False, .BackColor = Color.Transparent}
    Private ReadOnly btnClose As New Button With {.Text = "×"}
    Private ReadOnly btnMaximize As New Button With {.Text = "□"}
    Private ReadOnly btnMinimize As New Button With {.Text = "_"}
    Private ReadOnly btnHelp As New Button With {.Text = "?"}

    Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ' The 25-pixel top padding is the header band: OnPaint draws the title in it, and docked
        ' child controls stay below it.
        Padding = New Padding(5, 25, 5, 5)
        For Each b As Button In {btnClose, btnMaximize, btnMinimize, btnHelp}
            b.FlatStyle = FlatStyle.Flat
            b.FlatAppearance.BorderSize = 0
            b.Size = New Size(22, 20)
            b.Margin = Padding.Empty
            b.TabStop = False
            pnlControlPanel.Controls.Add(b)
        Next
        Controls.Add(pnlControlPanel)
        AddHandler btnClose.Click, Sub() Close()
        AddHandler btnMinimize.Click, Sub() WindowState = FormWindowState.Minimized
        AddHandler btnMaximize.Click, AddressOf ToggleMaximize
        ' OnHelpButtonClicked raises the form's HelpButtonClicked event with a new
        ' CancelEventArgs; nothing reads its Cancel value afterwards.
        AddHandler btnHelp.Click, Sub() OnHelpButtonClicked(New CancelEventArgs())
    End Sub

    ''' <summary>
    ''' Restoring sets DefaultFormSize, so whatever size the window had before it was maximized is
    ''' not brought back.
    ''' </summary>
    Private Sub ToggleMaximize()
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
            Size = _DefaultFormSize
        Else
            WindowState = FormWindowState.Maximized
        End If
    End Sub

    ''' <summary>
    ''' This size is not applied when the form is built; only ToggleMaximize reads it, when
    ''' restoring.
    ''' </summary>
    Public Property DefaultFormSize As Size = New Size(650, 400)

    Private _HeaderFont As Font = New Font("Tahoma", 10.25!, FontStyle.Bold)
    Public Property HeaderFont As Font
        Get
            Return _HeaderFont
        End Get
        Set(value As Font)
            _HeaderFont = value
            Invalidate()
        End Set
    End Property

    Private _ShowCotrolPanel As Boolean = True
    Public Property ShowCotrolPanel As Boolean
        Get
            Return _ShowCotrolPanel
        End Get
        Set(value As Boolean)
            _ShowCotrolPanel = value
            ' This hides the whole panel, while each button's own Show setting keeps its value.
            pnlControlPanel.Visible = value
        End Set
    End Property

    Private _ShowCloseButton As Boolean = True
    Public Property ShowCloseButton As Boolean
        Get
            Return _ShowCloseButton
        End Get
        Set(value As Boolean)
            _ShowCloseButton = value
            btnClose.Visible = value
        End Set
    End Property

    Private _ShowMaximizeButton As Boolean = True
    Public Property ShowMaximizeButton As Boolean
        Get
            Return _ShowMaximizeButton
        End Get
        Set(value As Boolean)
            _ShowMaximizeButton = value
            btnMaximize.Visible = value
        End Set
    End Property

    Private _ShowMinimizeButton As Boolean = True
    Public Property ShowMinimizeButton As Boolean
        Get
            Return _ShowMinimizeButton
        End Get
        Set(value As Boolean)
            _ShowMinimizeButton = value
            btnMinimize.Visible = value
        End Set
    End Property

    Private _ShowHelpButton As Boolean = False
    Public Property ShowHelpButton As Boolean
        Get
            Return _ShowHelpButton
        End Get
        Set(value As Boolean)
            _ShowHelpButton = value
            btnHelp.Visible = value
        End Set
    End Property

    Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
        MyBase.OnLayout(levent)
        ' This runs on every layout pass, so the panel stays 3 pixels from the right and 2 from
        ' the top as the form resizes. A client width of 650 with four 22-pixel buttons (88) gives
        ' x 559.
        pnlControlPanel.Location = New Point(ClientSize.Width - pnlControlPanel.Width - 3, 2)
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        ' The title is painted in OnPaint rather than by a child control, so a new Text needs a
        ' repaint.
        Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim flags As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
        If RightToLeft = RightToLeft.Yes Then flags = flags Or TextFormatFlags.Right Or TextFormatFlags.RightToLeft
        ' The title box spans the client width inside the left and right padding and is
        ' Padding.Top high. The text is therefore centred in the header band and cut with an
        ' ellipsis when it is too long.
        TextRenderer.DrawText(e.Graphics, Text, _HeaderFont, New Rectangle(Padding.Left, 0, ClientSize.Width - Padding.Horizontal, Padding.Top), ForeColor, flags)
        ' With no system frame, the form draws its own one-pixel border round the client area.
        ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Color.DimGray, ButtonBorderStyle.Solid)
    End Sub
End Class
