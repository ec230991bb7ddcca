''' <summary>
''' Asks in Persian, right to left, whether to start TelvaLin Image Resize Basic: Yes or No.
''' </summary>
Public Class frmMessageFa
    Inherits GARTALIN.Windows.Forms.frmMessageBoxBasic

    Sub New()
        ButtonsStyle = Buttons.YesNo
        RightToLeft = RightToLeft.Yes
        Title = "TelvaLin Image Resize Basic"
        Message = "برنامه TelvaLin Image Resize Basic در حال اجرا نیست. آیا می‌خواهید آن را اجرا کنید؟"
    End Sub
End Class
