' Batch resizing handlers for a user control: one button checks the settings and runs
' ImageResizer._Resize on every ticked image in the tlImages list, and another fills that list
' from a folder. The list must be filled before resizing, since the resize handler stops with a
' message when it is empty or nothing is ticked; btnSearch_Click is one way to fill it. Checks run
' in a fixed order (list, destination folder, name, compression rate, then the size fields of the
' chosen mode), and any failed check shows a message and ends the click. Each ticked image gets
' its own prefix and suffix from ChangePrePost. The Flip field set here is passed with Rota to
' every resize call.
Imports DevExpress.XtraEditors

Namespace LordaVex
Partial Public Class UC_BatchMode
    Inherits UserControl

#Region "Events"

    ''' <summary>
    ''' Every failed check shows a message and exits before any image is written, but the
    ''' destination folder may already have been created by the time a later check on the name, rate
    ''' or size fails.
    ''' </summary>
    Private Sub btnResize_Click(sender As Object, e As EventArgs) Handles btnResize.Click
        If tlImages.Nodes.Count = 0 Then
            ' Each message in this handler comes as a pair. The whole text of a file under the
            ' application folder is compared with a looked-up string, and the first message of the
            ' pair is shown only on an exact match.
            If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                MsgBox(ResourceStringLookup.GetString(39802), MsgBoxStyle.Exclamation, ResourceStringLookup.GetString(39884))
            Else
                MsgBox(ResourceStringLookup.GetString(39920), MsgBoxStyle.Exclamation, ResourceStringLookup.GetString(40064))
            End If

            Exit Sub
        Else
            Dim checked As Boolean = False
            ' Stops at the first row whose first column is True; one ticked image is enough to go
            ' on.
            For i As Integer = 0 To tlImages.Nodes.Count - 1
                If tlImages.Nodes(i).GetValue(0) = True Then
                    checked = True
                    Exit For
                End If
            Next

            If checked = False Then
                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    XtraMessageBox.Show(ResourceStringLookup.GetString(40096))
                Else
                    XtraMessageBox.Show(ResourceStringLookup.GetString(40388))
                End If

                Exit Sub
            End If
        End If

        'Kiểm tra thư mục lưu ảnh có tồn tại hay không
        Dim ThuMuc_Luu_Anh As String = cbTo.Text
        ' The chosen destination may begin with a placeholder. The matching branch swaps it for a
        ' real folder and creates that folder if it is missing, and a creation error is shown and
        ' ends the click.
        If cbTo.Text.StartsWith(ResourceStringLookup.GetString(19396)) Then
            'MyDocuments
            ThuMuc_Luu_Anh = cbTo.Text.Replace(ResourceStringLookup.GetString(19396), My.Computer.FileSystem.SpecialDirectories.MyDocuments)
            If FileIO.FileSystem.DirectoryExists(ThuMuc_Luu_Anh.Trim) = False Then
                Try
                    FileIO.FileSystem.CreateDirectory(ThuMuc_Luu_Anh.Trim)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End If
        ElseIf cbTo.Text.StartsWith(ResourceStringLookup.GetString(19428)) Then
            'Pictures
            ThuMuc_Luu_Anh = cbTo.Text.Replace(ResourceStringLookup.GetString(19428), My.Computer.FileSystem.SpecialDirectories.MyPictures)
            If FileIO.FileSystem.DirectoryExists(ThuMuc_Luu_Anh.Trim) = False Then
                Try
                    FileIO.FileSystem.CreateDirectory(ThuMuc_Luu_Anh.Trim)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End If
        ElseIf cbTo.Text.StartsWith(ResourceStringLookup.GetString(40596)) Then
            'Current Folder
            ThuMuc_Luu_Anh = cbTo.Text.Replace(ResourceStringLookup.GetString(40596), txtFrom.Text)
            ' ThuMuc_Luu_Anh here holds the From folder text in place of the placeholder.
            ' CreateDirectory is called without an existence check, and it does nothing when the
            ' folder already exists.
            Try
                FileIO.FileSystem.CreateDirectory(ThuMuc_Luu_Anh.Trim)
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try
        ElseIf cbTo.Text.StartsWith(ResourceStringLookup.GetString(19458)) Then
            'Choose Folder    
        Else
            'Người dùng nhập thư mục
            ThuMuc_Luu_Anh = cbTo.Text.Trim
            ' A typed folder is used as written, trimmed, and created if it does not exist.
            If FileIO.FileSystem.DirectoryExists(ThuMuc_Luu_Anh.Trim) = False Then
                Try
                    FileIO.FileSystem.CreateDirectory(ThuMuc_Luu_Anh.Trim)
                Catch ex As Exception
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End If
        End If

        ' A blank or spaces-only name stops the batch; the name is later passed untrimmed to every
        ' resize call.
        If cbName.Text.Trim = "" Then
            'Check name
            If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                MsgBox(ResourceStringLookup.GetString(40650))
            Else
                MsgBox(ResourceStringLookup.GetString(32644))
            End If

            Exit Sub
        End If

        If chkCompress.Checked = True Then
            ' Empty or non-numeric text fails this check along with anything below 1. The check
            ' runs only when compression is ticked.
            If Not IsNumeric(txtRate.Text) OrElse CDbl(txtRate.Text) < 1 Then
                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    MsgBox(ResourceStringLookup.GetString(40828))
                Else
                    MsgBox(ResourceStringLookup.GetString(22294))
                End If

                Exit Sub
            End If
        End If

        'Xoay, lật và đảo hình ảnh
        If (btnVert.Checked = True) And (btnHor.Checked = True) Then
            'Đảo ngược ả tất cả chiều
            Flip = 3
        ElseIf (btnVert.Checked = True) And (btnHor.Checked = False) Then
            'Đảo ngược theo chiều dọc
            Flip = 2
        ElseIf (btnVert.Checked = False) And (btnHor.Checked = True) Then
            'Đảo ngược theo chiều ngang
            Flip = 1
        Else
            'Không đảo
            Flip = 0
        End If

        ' Flip now holds 0 to 3 from the two flip buttons and stays on the class. The first
        ' checked size-mode radio button, in the order below, picks the branch; with none checked
        ' the click ends with no resize and no message.
        If rbPercentage.Checked = True Then

            Dim resizeMode As ImageResizer.SizeMode
            ' Percentage mode passes the percent as the scale value and 0 for width and height.
            resizeMode = ImageResizer.SizeMode.Percentage
            ' Empty or non-numeric text, or a percent of 0 or less, stops the batch here.
            If Not IsNumeric(txtSizePercentage.Text) OrElse CDbl(txtSizePercentage.Text) <= 0 Then
                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    MsgBox(ResourceStringLookup.GetString(40950))
                Else
                    MsgBox(ResourceStringLookup.GetString(22398))
                End If

                Exit Sub
            Else

                'Do featching
                For i As Integer = 0 To tlImages.Nodes.Count - 1
                    ' Only ticked rows are resized, but the index still counts every row, so
                    ' ChangePrePost numbers follow row position: if rows 1 and 3 are ticked they
                    ' get numbers 1 and 3, not 1 and 2.
                    If tlImages.Nodes(i).GetValue(0) = True Then
                        Dim strPre As String = cbPrefix.Text
                        Dim strPost As String = cbSuffix.Text
                        ChangePrePost(strPre, strPost, i)
                        ' The rate is sent only when compression is ticked, otherwise 0; the
                        ' source path comes from the row's clmFilePath column.
                        ImageResizer._Resize(tlImages.Nodes(i).GetValue(clmFilePath), ThuMuc_Luu_Anh, strPre, cbName.Text, strPost, cbFormat.Text, resizeMode, CDbl(txtSizePercentage.Text), 0, 0, If(chkCompress.Checked, CDbl(txtRate.Text), 0), chkGrayScale.Checked, Flip, Rota)
                        ' Progress is the row index over the last index: with five rows, row index
                        ' 2 sets 2 / 4 * 100 = 50, and the last row sets 100.
                        prgResize.EditValue = i / (tlImages.Nodes.Count - 1) * 100
                        ' DoEvents lets the progress bar repaint between images, since the loop
                        ' runs on the UI thread; clicks queued meanwhile are handled too.
                        Application.DoEvents()
                    End If
                Next

                ' The done message appears once after the loop, whichever rows were ticked.
                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    MsgBox(ResourceStringLookup.GetString(33130))
                Else
                    MsgBox(ResourceStringLookup.GetString(22540))
                End If
            End If

        ElseIf rbFixedWidth.Checked = True Then
            Dim resizeMode As ImageResizer.SizeMode
            resizeMode = ImageResizer.SizeMode.FixedWidth
            ' OrElse keeps CDbl from running on empty or non-numeric text.
            If Not IsNumeric(txtFixedWidth.Text) OrElse CDbl(txtFixedWidth.Text) < 1 Then
                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    MsgBox(ResourceStringLookup.GetString(41068))
                Else
                    MsgBox(ResourceStringLookup.GetString(22600))
                End If

                Exit Sub
            Else

                'Do featching
                For i As Integer = 0 To tlImages.Nodes.Count - 1
                    If tlImages.Nodes(i).GetValue(0) = True Then
                        Dim strPre As String = cbPrefix.Text
                        Dim strPost As String = cbSuffix.Text
                        ChangePrePost(strPre, strPost, i)
                        ' Fixed width sends the width, rounded to a whole number by CInt, and 0
                        ' for the percent and the height; 640.5 becomes 640.
                        ImageResizer._Resize(tlImages.Nodes(i).GetValue(clmFilePath), ThuMuc_Luu_Anh, strPre, cbName.Text, strPost, cbFormat.Text, resizeMode, 0, CInt(txtFixedWidth.Text), 0, If(chkCompress.Checked, CDbl(txtRate.Text), 0), chkGrayScale.Checked, Flip, Rota)
                        prgResize.EditValue = i / (tlImages.Nodes.Count - 1) * 100
                        Application.DoEvents()
                    End If
                Next

                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    MsgBox(ResourceStringLookup.GetString(33130))
                Else
                    MsgBox(ResourceStringLookup.GetString(22540))
                End If
            End If
        ElseIf rbFixedHeight.Checked = True Then
            Dim resizeMode As ImageResizer.SizeMode
            resizeMode = ImageResizer.SizeMode.FixedHeight
            If Not IsNumeric(txtFixedHeight.Text) OrElse CDbl(txtFixedHeight.Text) < 1 Then
                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    MsgBox(ResourceStringLookup.GetString(41170))
                Else
                    MsgBox(ResourceStringLookup.GetString(22728))
                End If

                Exit Sub
            Else

                'Do featching
                For i As Integer = 0 To tlImages.Nodes.Count - 1
                    If tlImages.Nodes(i).GetValue(0) = True Then
                        Dim strPre As String = cbPrefix.Text
                        Dim strPost As String = cbSuffix.Text
                        ChangePrePost(strPre, strPost, i)
                        ' Fixed height mirrors the width branch, with the height in the last size
                        ' slot.
                        ImageResizer._Resize(tlImages.Nodes(i).GetValue(clmFilePath), ThuMuc_Luu_Anh, strPre, cbName.Text, strPost, cbFormat.Text, resizeMode, 0, 0, CInt(txtFixedHeight.Text), If(chkCompress.Checked, CDbl(txtRate.Text), 0), chkGrayScale.Checked, Flip, Rota)
                        prgResize.EditValue = i / (tlImages.Nodes.Count - 1) * 100
                        Application.DoEvents()
                    End If
                Next

                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    MsgBox(ResourceStringLookup.GetString(33130))
                Else
                    MsgBox(ResourceStringLookup.GetString(22540))
                End If
            End If
        ElseIf rbCustomSize.Checked = True Or rbIconSize.Checked = True Then
            Dim resizeMode As ImageResizer.SizeMode
            resizeMode = ImageResizer.SizeMode.FixedSize
            ' Custom size checks its width and height. Icon sizes come from the combo list, so an
            ' icon size only has to be picked; none picked stops the batch with the same message.
            If rbCustomSize.Checked = True Then
                ' OrElse stops at the first failing test, so CDbl never sees non-numeric width or
                ' height text.
                If Not IsNumeric(txtWidth.Text) OrElse Not IsNumeric(txtHeight.Text) OrElse CDbl(txtWidth.Text) < 1 OrElse CDbl(txtHeight.Text) < 1 Then
                    If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                        MsgBox(ResourceStringLookup.GetString(41278))
                    Else
                        MsgBox(ResourceStringLookup.GetString(22858))
                    End If

                    Exit Sub
                End If
            ElseIf cbIconSize.Text = "" Then
                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    MsgBox(ResourceStringLookup.GetString(41278))
                Else
                    MsgBox(ResourceStringLookup.GetString(22858))
                End If

                Exit Sub
            End If

            Dim w As Integer = 0
            Dim h As Integer = 0
            If rbCustomSize.Checked = True Then
                ' The text is converted to Integer on assignment, and fractions round, so 99.5
                ' becomes 100.
                w = txtWidth.Text
                h = txtHeight.Text
            Else
                ' The picked icon size is split at the x, and its first part sets the size; 48x48
                ' gives 48.
                Dim sz() As String = cbIconSize.Text.Split("x"c)
                w = sz(0)
                h = sz(0)
            End If

            'Do featching
            For i As Integer = 0 To tlImages.Nodes.Count - 1
                If tlImages.Nodes(i).GetValue(0) = True Then
                    Dim strPre As String = cbPrefix.Text
                    Dim strPost As String = cbSuffix.Text
                    ChangePrePost(strPre, strPost, i)
                    ' Fixed-size mode gets a width and a height, and the percent is 0.
                    ImageResizer._Resize(tlImages.Nodes(i).GetValue(clmFilePath), ThuMuc_Luu_Anh, strPre, cbName.Text, strPost, cbFormat.Text, resizeMode, 0, w, h, If(chkCompress.Checked, CDbl(txtRate.Text), 0), chkGrayScale.Checked, Flip, Rota)
                    prgResize.EditValue = i / (tlImages.Nodes.Count - 1) * 100
                    Application.DoEvents()
                End If
            Next

            If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                MsgBox(ResourceStringLookup.GetString(33130))
            Else
                MsgBox(ResourceStringLookup.GetString(22540))
            End If

        ElseIf rbSquare.Checked = True Then
            Dim resizeMode As ImageResizer.SizeMode
            ' Square mode also uses the fixed-size path, with a size worked out for each image.
            resizeMode = ImageResizer.SizeMode.FixedSize
            If Not IsNumeric(txtSquare.Text) OrElse CDbl(txtSquare.Text) < 1 Then
                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    MsgBox(ResourceStringLookup.GetString(41170))
                Else
                    MsgBox(ResourceStringLookup.GetString(22728))
                End If

                Exit Sub
            Else

                'Do featching
                For i As Integer = 0 To tlImages.Nodes.Count - 1
                    If tlImages.Nodes(i).GetValue(0) = True Then
                        Dim strPre As String = cbPrefix.Text
                        Dim strPost As String = cbSuffix.Text
                        ChangePrePost(strPre, strPost, i)

                        ' image_info is called once per ticked image to get its pixel size before
                        ' scaling.
                        Dim sz As Size = ImageResizer.image_info(tlImages.Nodes(i).GetValue(clmFilePath))
                        Dim h, w As Integer
                        ' The longer side becomes the square value and the other side keeps the
                        ' ratio. For 800 x 600 with 200, w = 200 and h = 600 * 200 / 800 = 150. A
                        ' square or taller image sets the height first, so 600 x 900 gives h = 200
                        ' and w = 133.
                        If sz.Width > sz.Height Then
                            w = txtSquare.Text
                            h = sz.Height * w / sz.Width
                        Else
                            h = txtSquare.Text
                            w = sz.Width * h / sz.Height
                        End If

                        ImageResizer._Resize(tlImages.Nodes(i).GetValue(clmFilePath), ThuMuc_Luu_Anh, strPre, cbName.Text, strPost, cbFormat.Text, resizeMode, 0, w, h, If(chkCompress.Checked, CDbl(txtRate.Text), 0), chkGrayScale.Checked, Flip, Rota)
                        prgResize.EditValue = i / (tlImages.Nodes.Count - 1) * 100
                        Application.DoEvents()
                    End If
                Next

                If FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & ResourceStringLookup.GetString(32304)) = ResourceStringLookup.GetString(32324) Then
                    MsgBox(ResourceStringLookup.GetString(33130))
                Else
                    MsgBox(ResourceStringLookup.GetString(22540))
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Gives the prefix and suffix of the image at index its own part: each # in them becomes the
    ''' image's number (index + 1); where neither holds a #, the suffix ends in _ and the number, so
    ''' that the images of one batch never share a file name.
    ''' </summary>
    Private Sub ChangePrePost(ByRef prefix As String, ByRef suffix As String, ByVal index As Integer)
        Dim number As String = CStr(index + 1)
        ' With prefix img and an empty suffix, index 0 gives suffix _1. With prefix #- and index
        ' 4, the prefix becomes 5- and the suffix is left alone.
        If Not (prefix & suffix).Contains("#") Then suffix &= "_#"
        prefix = prefix.Replace("#", number)
        suffix = suffix.Replace("#", number)
    End Sub

    ''' <summary>
    ''' Lists the image files of the folder typed in From, ticked, with their name and path.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' A missing folder leaves the current list untouched; otherwise the list is cleared and
        ' refilled.
        If Not IO.Directory.Exists(txtFrom.Text.Trim) Then Exit Sub
        ' Extensions are compared after lower-casing, so PHOTO.JPG matches. Files in subfolders
        ' are not read.
        Dim ext As String() = {".jpg", ".jpeg", ".png", ".gif", ".tif", ".tiff", ".bmp"}
        tlImages.Nodes.Clear()
        ' Files come in order of full path, which sets the row order and so the numbers the resize
        ' handler gives them.
        For Each file As String In IO.Directory.GetFiles(txtFrom.Text.Trim).OrderBy(Function(f) f)
            If ext.Contains(IO.Path.GetExtension(file).ToLower) Then
                Dim node As DevExpress.XtraTreeList.Nodes.TreeListNode = tlImages.AppendNode(Nothing, Nothing)
                ' Each new row starts ticked, so a fresh search selects every listed image.
                node.SetValue(clmSelectImage.FieldName, True)
                node.SetValue(clmName.FieldName, IO.Path.GetFileName(file))
                node.SetValue(clmFilePath.FieldName, file)
            End If
        Next
    End Sub

#End Region

End Class
End Namespace
