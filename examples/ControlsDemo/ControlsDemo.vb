Imports GARTALIN.Windows.Forms
Imports GARTALIN.Windows.Forms.Controls

''' <summary>
''' A window with a TableLayoutControl whose cells are painted, a TextBoxControl that takes digits
''' only and flags more than five, with a side button, and a button that opens frmMessageBoxBasic.
''' </summary>
Module ControlsDemo
    Sub Main()
        Application.EnableVisualStyles()
        Dim window As New Form With {.Text = "GARTALIN controls", .ClientSize = New Size(360, 230)}
        Dim status As New Label With {.Location = New Point(10, 200), .AutoSize = True}

        ' Three 33.3% columns and two 50% rows split the 340 by 90 table into six cells, and each
        ' CellsColor entry names its cell by Row and Column.
        Dim table As New TableLayoutControl With {.Location = New Point(10, 10), .Size = New Size(340, 90), .ColumnCount = 3, .RowCount = 2, .ShowBorder = True, .BorderColor = Color.DimGray}
        For c As Integer = 0 To 2
            table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 33.3!))
        Next
        table.RowStyles.Add(New RowStyle(SizeType.Percent, 50))
        table.RowStyles.Add(New RowStyle(SizeType.Percent, 50))
        table.CellsColor.Add(New CellColor With {.Row = 0, .Column = 0, .Color = Color.Gold, .CellText = "Gold"})
        table.CellsColor.Add(New CellColor With {.Row = 1, .Column = 1, .Color = Color.LightSkyBlue, .CellText = "Sky"})
        ' Only this entry sets HorizontalAlighnment, to Far, which puts its text at the cell's
        ' right side.
        table.CellsColor.Add(New CellColor With {.Row = 0, .Column = 2, .Color = Color.PaleGreen, .CellText = "Green", .HorizontalAlighnment = StringAlignment.Far})

        Dim box As New TextBoxControl With {.Location = New Point(10, 115), .Width = 200, .InputMode = TextBoxControl.InputType.AsInteger, .CheckLength = True, .CheckLengthLimit = 5, .ShowHint = True, .Hint = "Digits, at most 5", .ShowButton = True}
        ' The status line shows ErrorText while CustomError is set and is emptied otherwise.
        AddHandler box.ErrorState, Sub() status.Text = If(box.CustomError, box.ErrorText, "")
        AddHandler box.btn2Click, Sub() status.Text = "Side button: " & box.Text

        Dim ask As New Button With {.Location = New Point(10, 155), .Width = 200, .Text = "Ask Yes, No or Cancel"}
        AddHandler ask.Click, Sub()
                                  ' Using disposes the dialog once ShowDialog returns, and the
                                  ' DialogResult is written by its enum name, for example "Answer:
                                  ' Cancel".
                                  Using msg As New frmMessageBoxBasic With {.ButtonsStyle = frmMessageBoxBasic.Buttons.YesNoCancel, .Title = "Question", .Message = "Keep the changes?"}
                                      status.Text = "Answer: " & msg.ShowDialog().ToString()
                                  End Using
                              End Sub

        window.Controls.AddRange({table, box, ask, status})
        ' Run shows the window and keeps the message loop going until the window closes, so Main
        ' ends only then.
        Application.Run(window)
    End Sub
End Module
