''' <summary>
''' A configurable message dialog: the caller sets Title (the form caption), Message (the label
''' text) and ButtonsStyle, then shows the form. On Load, the chosen style sets which of the seven
''' buttons are visible. Each button's handler stores a matching DialogResult and closes the form,
''' so a caller using ShowDialog can read the user's choice. ButtonsStyle is read only during Load,
''' so it must be set before the form is shown. When Panel1's right-to-left setting changes, the
''' buttons are re-docked to the opposite side.
''' </summary>
Public Class frmMessageBoxBasic

    ''' <summary>
    ''' Each member names one button layout, handled case by case in the Load handler.
    ''' </summary>
    Enum Buttons
        OkayOnly
        OKCancel
        YesNo
        YesNoCancel
        RetryCancel
        AbortRetryIgnore
    End Enum

    ''' <summary>
    ''' Keeps no value of its own; it reads and writes the form's caption directly.
    ''' </summary>
    Public Property Title As String
        Get
            Return Me.Text
        End Get
        Set(value As String)
            Me.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Keeps no value of its own; it reads and writes lblMessage's text.
    ''' </summary>
    Public Property Message As String
        Get
            Return Me.lblMessage.Text
        End Get
        Set(value As String)
            Me.lblMessage.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Its backing field _ButtonsStyle is read once, in the Load handler, so changing it after the
    ''' form has loaded does not change the visible buttons.
    ''' </summary>
    Property ButtonsStyle As Buttons = Buttons.OkayOnly

    ''' <summary>
    ''' The DialogResult is set before Close so the caller receives this choice. The same pattern
    ''' repeats for every button handler below.
    ''' </summary>
    Private Sub btnCancel_ClickButtonArea(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnCancel.ClickButtonArea
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOK_ClickButtonArea(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnOK.ClickButtonArea
        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnNo_ClickButtonArea(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnNo.ClickButtonArea
        DialogResult = System.Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub btnYes_ClickButtonArea(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnYes.ClickButtonArea
        DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub btnAbort_ClickButtonArea(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnAbort.ClickButtonArea
        DialogResult = System.Windows.Forms.DialogResult.Abort
        Me.Close()
    End Sub

    Private Sub btnRetry_ClickButtonArea(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRetry.ClickButtonArea
        DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.Close()
    End Sub

    Private Sub btnIgnore_ClickButtonArea(ByVal Sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnIgnore.ClickButtonArea
        DialogResult = System.Windows.Forms.DialogResult.Ignore
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every case sets all seven buttons explicitly, so no designer default is left over. A value
    ''' outside the enum matches no case and leaves the designer's visibility unchanged.
    ''' </summary>
    Private Sub frmMessageBoxBasic_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Select Case _ButtonsStyle
            Case Buttons.OkayOnly
                btnCancel.Visible = False
                btnOK.Visible = True
                btnNo.Visible = False
                btnYes.Visible = False
                btnAbort.Visible = False
                btnRetry.Visible = False
                btnIgnore.Visible = False
            Case Buttons.OKCancel
                btnCancel.Visible = True
                btnOK.Visible = True
                btnNo.Visible = False
                btnYes.Visible = False
                btnAbort.Visible = False
                btnRetry.Visible = False
                btnIgnore.Visible = False
            Case Buttons.YesNo
                btnCancel.Visible = False
                btnOK.Visible = False
                btnNo.Visible = True
                btnYes.Visible = True
                btnAbort.Visible = False
                btnRetry.Visible = False
                btnIgnore.Visible = False
            Case Buttons.YesNoCancel
                btnCancel.Visible = True
                btnOK.Visible = False
                btnNo.Visible = True
                btnYes.Visible = True
                btnAbort.Visible = False
                btnRetry.Visible = False
                btnIgnore.Visible = False
            Case Buttons.RetryCancel
                btnCancel.Visible = True
                btnOK.Visible = False
                btnNo.Visible = False
                btnYes.Visible = False
                btnAbort.Visible = False
                btnRetry.Visible = True
                btnIgnore.Visible = False
            ' This is the only layout with three buttons. It shows Abort, Retry and Ignore and
            ' hides OK, Cancel, Yes and No.
            Case Buttons.AbortRetryIgnore
                btnCancel.Visible = False
                btnOK.Visible = False
                btnNo.Visible = False
                btnYes.Visible = False
                btnAbort.Visible = True
                btnRetry.Visible = True
                btnIgnore.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' Fires on Panel1's event but tests the form's own RightToLeft setting. With Yes, the buttons
    ''' dock left; otherwise they dock right. Each control in Panel1 is cast to CButton, so the
    ''' panel must hold only CButton controls.
    ''' </summary>
    Private Sub Panel1_RightToLeftChanged(sender As Object, e As System.EventArgs) Handles Panel1.RightToLeftChanged
        For Each b As CButton In Panel1.Controls
            If Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes Then
                b.Dock = DockStyle.Left
            Else
                b.Dock = DockStyle.Right
            End If
        Next
    End Sub
End Class
