Imports GARTALIN.Windows.Forms
Imports GARTALIN.Windows.Forms.Controls

''' <summary>The GARTALIN controls.</summary>
Public Class GartalinTests

    ''' <summary>
    ''' DrawToBitmap renders the control into a bitmap of its own size without showing a form, so
    ''' tests can read its pixels directly.
    ''' </summary>
    Private Shared Function Pixels(control As Control) As Bitmap
        Dim bmp As New Bitmap(control.Width, control.Height)
        control.DrawToBitmap(bmp, New Rectangle(Point.Empty, control.Size))
        Return bmp
    End Function

    ''' <summary>
    ''' Builds a 100x60 control with four 50x30 cells. Cell row 0, column 0 is red and holds
    ''' full-block text; cell row 1, column 1 (bottom right) is blue with no text; the other two
    ''' keep the white BackColor.
    ''' </summary>
    Private Shared Function Table(showBorder As Boolean) As TableLayoutControl
        Dim t As New TableLayoutControl With {.ColumnCount = 2, .RowCount = 2, .Size = New Size(100, 60), .BackColor = Color.White, .ForeColor = Color.Black, .BorderColor = Color.Black, .ShowBorder = showBorder}
        t.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 50))
        t.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 50))
        t.RowStyles.Add(New RowStyle(SizeType.Absolute, 30))
        t.RowStyles.Add(New RowStyle(SizeType.Absolute, 30))
        t.CellsColor.Add(New CellColor With {.Row = 0, .Column = 0, .Color = Color.Red, .CellText = "██"})
        t.CellsColor.Add(New CellColor With {.Row = 1, .Column = 1, .Color = Color.Blue})
        Return t
    End Function

    <Fact>
    Public Sub TablePaintsEachCellsFillAndText()
        Dim bmp As Bitmap = Pixels(Table(True))
        ' (5,5) lies in the red top-left cell and (75,45) in the blue bottom-right one. (75,15) is
        ' in the plain top-right cell. At (25,15), the centre of the red cell, the block text
        ' covers the fill in the black ForeColor.
        Assert.Equal(Color.Red.ToArgb(), bmp.GetPixel(5, 5).ToArgb())
        Assert.Equal(Color.Blue.ToArgb(), bmp.GetPixel(75, 45).ToArgb())
        Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(75, 15).ToArgb())
        Assert.Equal(Color.Black.ToArgb(), bmp.GetPixel(25, 15).ToArgb())
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub TableDrawsBordersOnlyWhenShown(showBorder As Boolean)
        Dim bmp As Bitmap = Pixels(Table(showBorder))
        Dim expected As Color = If(showBorder, Color.Black, Color.White)
        ' (50,15) sits on the line between the columns in the top row, and (75,30) on the line
        ' between the rows in the right column, where the white cell fill cannot be mistaken for a
        ' border.
        Assert.Equal(expected.ToArgb(), bmp.GetPixel(50, 15).ToArgb())
        Assert.Equal(expected.ToArgb(), bmp.GetPixel(75, 30).ToArgb())
    End Sub

    ''' <summary>Exposes the key filter of the box.</summary>
    Private Class KeyBox
        Inherits TextBoxControl
        ''' <summary>
        ''' Calls OnKeyPress directly; Handled set to True means the box's filter swallowed the key.
        ''' </summary>
        Public Function Refuses(key As Char) As Boolean
            Dim e As New KeyPressEventArgs(key)
            OnKeyPress(e)
            Return e.Handled
        End Function
    End Class

    ''' <summary>
    ''' AsInteger takes only digits and backspace. AsDouble also takes a point, but refuses minus,
    ''' comma and space. AsString takes Latin and Persian letters and backspace, but refuses digits,
    ''' space, point and underscore. Any refuses nothing.
    ''' </summary>
    <Theory>
    <InlineData(TextBoxControl.InputType.AsInteger, "0123456789" & vbBack, "a.- ")>
    <InlineData(TextBoxControl.InputType.AsDouble, "0129." & vbBack, "a- ,")>
    <InlineData(TextBoxControl.InputType.AsString, "azAZبی" & vbBack, "09 ._")>
    <InlineData(TextBoxControl.InputType.Any, "a1. -ب", "")>
    Public Sub TextBoxFiltersKeysByInputMode(mode As TextBoxControl.InputType, accepted As String, refused As String)
        Dim box As New KeyBox With {.InputMode = mode}
        Assert.All(accepted, Sub(c) Assert.False(box.Refuses(c), "refused " & c))
        Assert.All(refused, Sub(c) Assert.True(box.Refuses(c), "accepted " & c))
    End Sub

    <Fact>
    Public Sub TextBoxRefusesASecondDecimalPoint()
        ' With "1.5" already in the text, a second decimal point is refused.
        Dim box As New KeyBox With {.InputMode = TextBoxControl.InputType.AsDouble, .Text = "1.5"}
        Assert.True(box.Refuses("."c))
    End Sub

    <Fact>
    Public Sub TextBoxLongerThanTheLimitShowsTheError()
        Using f As New Form
            Dim box As New TextBoxControl With {.CheckLength = True, .CheckLengthLimit = 5, .BackColor = Color.Azure}
            f.Controls.Add(box)
            f.Show()
            Dim raised As Integer = 0
            AddHandler box.ErrorState, Sub() raised += 1
            ' The side button is a CButton, so the box's only other Button child found here is the
            ' error button.
            Dim errorButton As Func(Of Control) = Function() box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) Not TypeOf b Is CButton)

            box.Text = "1"
            ' The counter is reset after the short text is set, so only the change past the limit
            ' is counted; the 1 asserted below means a single ErrorState event for it.
            raised = 0
            box.Text = "123456"
            ' Going past the limit turns the back colour Khaki and shows the error button.
            Assert.Equal(Color.Khaki, box.BackColor)
            Assert.True(errorButton().Visible)
            Assert.True(box.CustomError)
            Assert.Equal(1, raised)

            ' Five characters equal the limit and are accepted, and the box restores the Azure
            ' colour it had before the error.
            box.Text = "12345"
            Assert.Equal(Color.Azure, box.BackColor)
            Assert.False(errorButton().Visible)
            Assert.False(box.CustomError)
        End Using
    End Sub

    <Fact>
    Public Sub TextBoxSideButtonRaisesBtn2Click()
        Using f As New Form
            Dim box As New TextBoxControl
            f.Controls.Add(box)
            f.Show()
            ' The box's only CButton is the side button, which stays hidden until ShowButton is
            ' set.
            Dim side As CButton = box.Controls.OfType(Of CButton)().Single()
            Assert.False(side.Visible)
            box.ShowButton = True
            Assert.True(side.Visible)
            Dim clicked As Object = Nothing
            AddHandler box.btn2Click, Sub(sender, e) clicked = sender
            side.PerformClick()
            ' btn2Click passes the side button itself as its sender.
            Assert.Same(side, clicked)
        End Using
    End Sub

    ''' <summary>Shows the dialog, notes its visible buttons and clicks the one named.</summary>
    Private Shared Function ShowAndClick(f As frmMessageBoxBasic, click As String, ByRef visible As String()) As DialogResult
        ' ShowDialog blocks, so the work runs in the Shown handler: it sorts the texts of the
        ' visible CButtons in Panel1 by name, then clicks the named button, which closes the
        ' dialog with that button's result.
        Dim seen As String() = Nothing
        AddHandler f.Shown, Sub()
                                seen = f.Controls.Find("Panel1", True)(0).Controls.OfType(Of CButton)().Where(Function(b) b.Visible).Select(Function(b) b.Text).OrderBy(Function(t) t).ToArray()
                                CType(f.Controls.Find(click, True)(0), Button).PerformClick()
                            End Sub
        Dim result As DialogResult = f.ShowDialog()
        visible = seen
        Return result
    End Function

    <Theory>
    <InlineData(frmMessageBoxBasic.Buttons.OkayOnly, "OK", "btnOK", DialogResult.OK)>
    <InlineData(frmMessageBoxBasic.Buttons.OKCancel, "Cancel OK", "btnCancel", DialogResult.Cancel)>
    <InlineData(frmMessageBoxBasic.Buttons.YesNo, "No Yes", "btnYes", DialogResult.Yes)>
    <InlineData(frmMessageBoxBasic.Buttons.YesNoCancel, "Cancel No Yes", "btnNo", DialogResult.No)>
    <InlineData(frmMessageBoxBasic.Buttons.RetryCancel, "Cancel Retry", "btnRetry", DialogResult.Retry)>
    <InlineData(frmMessageBoxBasic.Buttons.AbortRetryIgnore, "Abort Ignore Retry", "btnAbort", DialogResult.Abort)>
    <InlineData(frmMessageBoxBasic.Buttons.AbortRetryIgnore, "Abort Ignore Retry", "btnIgnore", DialogResult.Ignore)>
    Public Sub MessageBoxShowsTheStylesButtonsAndReturnsTheClickedOne(style As frmMessageBoxBasic.Buttons, visible As String, click As String, expected As DialogResult)
        Dim seen As String() = Nothing
        Using f As New frmMessageBoxBasic With {.ButtonsStyle = style, .Message = "Message", .Title = "Title"}
            Assert.Equal(expected, ShowAndClick(f, click, seen))
        End Using
        ' The expected names are listed sorted and separated by spaces, matching the sorted texts
        ' collected in ShowAndClick.
        Assert.Equal(visible.Split(" "c), seen)
    End Sub

    <Fact>
    Public Sub MessageBoxRightToLeftDocksTheButtonsLeft()
        Using f As New frmMessageBoxBasic With {.ButtonsStyle = frmMessageBoxBasic.Buttons.YesNo}
            ' Setting RightToLeft moves the buttons from right-docked to left-docked at once,
            ' without the form being shown.
            Dim buttons = f.Controls.Find("Panel1", True)(0).Controls.OfType(Of CButton)()
            Assert.All(buttons, Sub(b) Assert.Equal(DockStyle.Right, b.Dock))
            f.RightToLeft = RightToLeft.Yes
            Assert.All(buttons, Sub(b) Assert.Equal(DockStyle.Left, b.Dock))
        End Using
    End Sub
End Class
