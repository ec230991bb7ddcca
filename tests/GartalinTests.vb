Imports GARTALIN.Windows.Forms

Public Class GartalinTests
    <Fact>
    Public Sub MessageBoxYesNo()
        Dim f As New frmMessageBoxBasic With {.ButtonsStyle = frmMessageBoxBasic.Buttons.YesNo, .Message = "m"}
        Dim seen As New List(Of String)
        AddHandler f.Shown, Sub()
                                For Each b As Control In f.Controls.Find("Panel1", True)(0).Controls
                                    If b.Visible Then seen.Add(b.Name)
                                Next
                                CType(f.Controls.Find("btnNo", True)(0), Button).PerformClick()
                            End Sub
        Assert.Equal(DialogResult.No, f.ShowDialog())
        Assert.Equal({"btnYes", "btnNo"}.OrderBy(Function(x) x), seen.OrderBy(Function(x) x))
    End Sub
End Class
