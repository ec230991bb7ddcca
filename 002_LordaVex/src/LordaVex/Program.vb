Namespace LordaVex
    ''' <summary>
    ''' The start of ImageResize.exe: a main window holding the batch screen.
    ''' </summary>
    Public Module Program
        Sub Main()
            Application.EnableVisualStyles()
            Application.Run(CreateMainWindow())
        End Sub

        Public Function CreateMainWindow() As Form
            Dim batch As New UC_BatchMode With {.Dock = DockStyle.Fill}
            Dim main As New Form With {.Text = "TelvaLin Image Resize Basic", .ClientSize = batch.LayoutControl1.Size, .StartPosition = FormStartPosition.CenterScreen}
            main.Controls.Add(batch)
            Return main
        End Function
    End Module
End Namespace
