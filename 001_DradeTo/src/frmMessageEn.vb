''' <summary>
''' Asks in English whether to start TelvaLin Image Resize Basic: Yes or No.
''' </summary>
Public Class frmMessageEn
    Inherits GARTALIN.Windows.Forms.frmMessageBoxBasic

    Sub New()
        ButtonsStyle = Buttons.YesNo
        Title = "TelvaLin Image Resize Basic"
        Message = "TelvaLin Image Resize Basic is not running. Do you want to start it?"
    End Sub
End Class
