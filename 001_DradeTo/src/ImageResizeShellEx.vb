' Adds an Explorer context-menu entry for image files and folders, which CanShowMenu shows only
' when _IsValid accepts the selection. _CreateMenu builds one top item whose behaviour depends on
' whether an ImageResize process is running. If none is running, clicking the item offers to
' launch ImageResize.exe elevated through _OpenAgent. Otherwise the item carries sub-items for
' resizing, converting, adjusting and filtering. Each sub-item handler passes its request to that
' tool by rewriting itm.cmd in a per-user AppData folder, with a mode token from Mode on the first
' line and one path on each following line.
Imports SharpShell
Imports SharpShell.Attributes
Imports SharpShell.SharpContextMenu
Imports System.IO
Imports System.Runtime.InteropServices

<ComVisible(True)>
<COMServerAssociation(AssociationType.AllFiles)>
<COMServerAssociation(AssociationType.AllFilesAndFolders)>
Public Class ImageResizeShellEx
    Inherits SharpContextMenu

    ''' <summary>
    ''' Replaced with a new strip on each _CreateMenu call, and UpdateMenu then overwrites it with
    ''' whatever CreateMenu returned, which is Nothing when building fails.
    ''' </summary>
    Private WithEvents _menu As New ContextMenuStrip
    ''' <summary>
    ''' The single top-level entry is rebuilt on every build, so a tool started or closed since the
    ''' last right-click changes what the next menu offers.
    ''' </summary>
    Public _mainMenu As ToolStripMenuItem

    ''' <summary>
    ''' Builds the menu before it is displayed; an exception escaping CreateMenu is shown in a
    ''' message box and leaves _menu as it was.
    ''' </summary>
    Private Sub UpdateMenu()

        Try
            _menu = CreateMenu()
        Catch ex As Exception
            MsgBox("error 31:" & ex.Message)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' The menu is built here, before returning True, so that _menu is current by the time it is
    ''' shown; a rejected selection builds nothing.
    ''' </summary>
    Protected Overrides Function CanShowMenu() As Boolean
        If _IsValid() Then
            UpdateMenu()
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>   Query Function    </summary>
    ''' <param name="_Path">Path</param>
    ''' <returns></returns>
    Public Function IsFolder(ByVal _Path As String) As Boolean

        ' Reads the attributes of the path, and a set Directory flag means folder, so a file path
        ' yields False.
        Dim attr As FileAttributes = File.GetAttributes(_Path)

        If attr.HasFlag(FileAttributes.Directory) Then

            Return True

        Else

            Return False

        End If

    End Function

    ''' <summary>
    ''' Matches the extension against a fixed list without regard to case: Photo.JPG gives .JPG,
    ''' which is lowered to .jpg and matches. A name with no extension gives an empty extension and
    ''' returns False. The parameter has no type, so it arrives as Object.
    ''' </summary>
    Public Function IsImage(ByVal _Path) As Boolean

        Dim ext As String() = {".jpg", ".jpeg", ".png", ".gif", ".tif", ".tiff", ".bmp"}
        Dim extension As String = FileIO.FileSystem.GetFileInfo(_Path).Extension

        If ext.Contains(extension.ToLower) Then

            Return True

        Else

            Return False

        End If

    End Function

    ''' <summary>
    ''' Stops at the first selected item that is a file with an image extension; folders are skipped
    ''' here rather than rejected, because _IsValid tests for folders before calling this.
    ''' </summary>
    Public Function IsImageIncluded() As Boolean

        For i = 0 To SelectedItemPaths.Count - 1

            If Not IsFolder(SelectedItemPaths(i)) Then

                If IsImage(SelectedItemPaths(i)) Then

                    Return True

                End If

            End If

        Next

        Return False

    End Function

    ''' <summary>
    ''' Returns True as soon as any path in the list is a directory; an empty list gives False.
    ''' </summary>
    Private Function IsFolderIncluded(ByVal _SelectedPath As List(Of String)) As Boolean

        For i = 0 To _SelectedPath.Count - 1

            Dim attr As FileAttributes = File.GetAttributes(_SelectedPath(i))

            If attr.HasFlag(FileAttributes.Directory) Then

                Return True

            End If

        Next

        Return False

    End Function

    ''' <summary>
    ''' A single item is accepted if it is a folder or an image; several items are accepted only
    ''' when none is a folder and at least one is an image. For example, a.jpg with notes.txt
    ''' passes, but a.jpg with a folder fails. An empty selection takes the multi-selection branch,
    ''' where both checks return False, so it is rejected.
    ''' </summary>
    Private Function _IsValid() As Boolean

        If SelectedItemPaths.Count = 1 Then

            ' A single file/folder is selected


            If IsFolder(SelectedItemPaths.First) Then

                Return True

            ElseIf IsImage(SelectedItemPaths.First) Then

                Return True

            Else

                Return False

            End If

        Else

            ' Multi-selection

            If IsFolderIncluded(SelectedItemPaths) Then

                Return False

            ElseIf IsImageIncluded() Then

                Return True

            Else

                Return False

            End If

        End If

    End Function

    ''' <summary>
    ''' Wraps _CreateMenu so that a failure is reported in a message box and yields Nothing instead
    ''' of a menu.
    ''' </summary>
    Protected Overrides Function CreateMenu() As ContextMenuStrip

        Try

            Return _CreateMenu()

        Catch ex As Exception
            MsgBox("error 33:" & ex.Message)
            Return Nothing

        End Try

    End Function

    Public Function _CreateMenu() As ContextMenuStrip

        Try

            _menu = New ContextMenuStrip
            _mainMenu = New ToolStripMenuItem

            With _mainMenu
                .Text = "TelvaLin Image Resize Basic"
                .Image = My.Resources.ImageResize

                ' Both process names are checked, so the tool counts as running under either name.
                ' With neither found, the top item opens the tool itself and has no sub-items;
                ' with either found, it only opens its drop-down. And evaluates both lookups every
                ' time.
                If Process.GetProcessesByName("ImageResize").Count = 0 And Process.GetProcessesByName("ImageResize.vshost").Count = 0 Then
                    AddHandler _mainMenu.Click, AddressOf _OpenAgent
                Else
                    ' Each sub-item is wired to a handler that writes itm.cmd for the running tool
                    ' to pick up.
                    .DropDownItems.Add("Resize Image(s)", My.Resources.ImageResize, AddressOf _ImageResize)
                    .DropDownItems.Add("Convert Image(s)", My.Resources.switch_camera_16px, AddressOf _Convert)
                    .DropDownItems.Add("Adjust Image", My.Resources.edit_image_16px, AddressOf _Adjust)
                    .DropDownItems.Add("Apply Filter", My.Resources.shell_and_tube_heat_exchanger_16px, AddressOf _Filter)
                End If

            End With


            _menu.Items.Add(_mainMenu)

            Return _menu

        Catch ex As Exception
            ' After this message the function ends without a Return, so it yields Nothing.
            MsgBox("error 77:" & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' These numbers are what Mode encrypts onto the first line of itm.cmd, so they are shared with
    ''' the tool that reads the file; renumbering changes the tokens written.
    ''' </summary>
    Public Enum ActionMode As UInteger
        Resize = 0
        Convert = 1
        Adjust = 2
        Filter = 3
        Crop = 4
    End Enum

    ''' <summary>
    ''' Launches ImageResize.exe from this assembly's own folder, but only after the user confirms
    ''' in a dialog.
    ''' </summary>
    Public Sub _OpenAgent(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim MyProcess As New Process

        With MyProcess

            .StartInfo.FileName = IO.Path.Combine(My.Application.Info.DirectoryPath, "ImageResize.exe")

            .StartInfo.WorkingDirectory = My.Application.Info.DirectoryPath
            ' The runas verb asks Windows to start the process elevated, which raises the consent
            ' prompt whose refusal is caught below.
            .StartInfo.Verb = "runas"

        End With

        ' lng.dll in the same folder is read as plain text to choose the dialog: any content
        ' containing fa, in any case, selects frmMessageFa, and everything else selects
        ' frmMessageEn.
        Dim _LngRead As String = FileIO.FileSystem.ReadAllText(My.Application.Info.DirectoryPath + "\" + "lng.dll")

        If _LngRead.ToLower.Contains("fa") Then

            Using msg As New frmMessageFa

                ' Only a Yes result starts the process; any other result closes the dialog with
                ' nothing launched.
                If msg.ShowDialog = Windows.Forms.DialogResult.Yes Then
                    Try
                        MyProcess.Start()
                    Catch ex As System.ComponentModel.Win32Exception When ex.NativeErrorCode = 1223
                        ' The user declined the elevation prompt: the tool is not started.
                    End Try
                End If
            End Using
        Else
            Using msg As New frmMessageEn

                If msg.ShowDialog = Windows.Forms.DialogResult.Yes Then
                    Try
                        MyProcess.Start()
                    Catch ex As System.ComponentModel.Win32Exception When ex.NativeErrorCode = 1223
                        ' The user declined the elevation prompt: the tool is not started.
                    End Try
                End If
            End Using

        End If


        ' The Process object is released whether or not it was started.
        MyProcess.Dispose()

    End Sub

    ''' <summary>
    ''' Writes a Resize request for the running tool into the shared AppData folder, creating the
    ''' folder on first use.
    ''' </summary>
    Public Sub _ImageResize(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim _Dir As String = String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "\TelvaLin (Contoso Labs)\TelvaLin Image Resize Basic\")

        If Not FileIO.FileSystem.DirectoryExists(_Dir) Then FileIO.FileSystem.CreateDirectory(_Dir)

        ' Any earlier itm.cmd is removed before writing, so the tool never reads a stale request.
        ' A failed delete drops this request, so a file that cannot be removed never hangs the shell.
        While FileIO.FileSystem.FileExists(_Dir & "itm.cmd")

            If FileIO.FileSystem.FileExists(_Dir & "itm.cmd") Then

                Try
                    FileIO.FileSystem.DeleteFile(_Dir & "itm.cmd", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                Catch ex As Exception
                    Exit Sub
                End Try

            End If


        End While

        ' With nothing selected, FolderPath is written as the only path; otherwise each selected
        ' path gets its own line. For example, two files give three lines: the Resize token,
        ' C:\a.jpg and C:\b.png. The False argument overwrites the file rather than appending to
        ' it.
        If SelectedItemPaths.Count = 0 Then
            FileIO.FileSystem.WriteAllText(_Dir & "itm.cmd", String.Concat(Mode(ActionMode.Resize), vbCrLf, FolderPath), False)
        Else
            FileIO.FileSystem.WriteAllText(_Dir & "itm.cmd", String.Concat(Mode(ActionMode.Resize), vbCrLf, Join(SelectedItemPaths.ToArray, vbCrLf)), False)
        End If

    End Sub

    ''' <summary>
    ''' Follows the same protocol as _ImageResize and differs only in the Convert token on the first
    ''' line.
    ''' </summary>
    Public Sub _Convert(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim _Dir As String = String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "\TelvaLin (Contoso Labs)\TelvaLin Image Resize Basic\")

        If Not FileIO.FileSystem.DirectoryExists(_Dir) Then FileIO.FileSystem.CreateDirectory(_Dir)

        ' Repeats until no itm.cmd remains; a delete that throws ends the handler without writing
        ' anything.
        While FileIO.FileSystem.FileExists(_Dir & "itm.cmd")

            If FileIO.FileSystem.FileExists(_Dir & "itm.cmd") Then

                Try
                    FileIO.FileSystem.DeleteFile(_Dir & "itm.cmd", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                Catch ex As Exception
                    Exit Sub
                End Try

            End If


        End While

        If SelectedItemPaths.Count = 0 Then
            FileIO.FileSystem.WriteAllText(_Dir & "itm.cmd", String.Concat(Mode(ActionMode.Convert), vbCrLf, FolderPath), False)
        Else
            FileIO.FileSystem.WriteAllText(_Dir & "itm.cmd", String.Concat(Mode(ActionMode.Convert), vbCrLf, Join(SelectedItemPaths.ToArray, vbCrLf)), False)
        End If


    End Sub

    ''' <summary>
    ''' Follows the same protocol as _ImageResize, with the Adjust token on the first line.
    ''' </summary>
    Public Sub _Adjust(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim _Dir As String = String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "\TelvaLin (Contoso Labs)\TelvaLin Image Resize Basic\")

        If Not FileIO.FileSystem.DirectoryExists(_Dir) Then FileIO.FileSystem.CreateDirectory(_Dir)

        While FileIO.FileSystem.FileExists(_Dir & "itm.cmd")

            If FileIO.FileSystem.FileExists(_Dir & "itm.cmd") Then

                Try
                    FileIO.FileSystem.DeleteFile(_Dir & "itm.cmd", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                Catch ex As Exception
                    Exit Sub
                End Try

            End If

        End While

        If SelectedItemPaths.Count = 0 Then
            FileIO.FileSystem.WriteAllText(_Dir & "itm.cmd", String.Concat(Mode(ActionMode.Adjust), vbCrLf, FolderPath), False)
        Else
            FileIO.FileSystem.WriteAllText(_Dir & "itm.cmd", String.Concat(Mode(ActionMode.Adjust), vbCrLf, Join(SelectedItemPaths.ToArray, vbCrLf)), False)
        End If


    End Sub

    ''' <summary>
    ''' Follows the same protocol as _ImageResize, with the Filter token on the first line.
    ''' </summary>
    Public Sub _Filter(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim _Dir As String = String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "\TelvaLin (Contoso Labs)\TelvaLin Image Resize Basic\")

        If Not FileIO.FileSystem.DirectoryExists(_Dir) Then FileIO.FileSystem.CreateDirectory(_Dir)

        While FileIO.FileSystem.FileExists(_Dir & "itm.cmd")

            If FileIO.FileSystem.FileExists(_Dir & "itm.cmd") Then

                Try
                    FileIO.FileSystem.DeleteFile(_Dir & "itm.cmd", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                Catch ex As Exception
                    Exit Sub
                End Try

            End If


        End While

        If SelectedItemPaths.Count = 0 Then
            FileIO.FileSystem.WriteAllText(_Dir & "itm.cmd", String.Concat(Mode(ActionMode.Filter), vbCrLf, FolderPath), False)
        Else
            FileIO.FileSystem.WriteAllText(_Dir & "itm.cmd", String.Concat(Mode(ActionMode.Filter), vbCrLf, Join(SelectedItemPaths.ToArray, vbCrLf)), False)
        End If


    End Sub

    ''' <summary>
    ''' Follows the same protocol as _ImageResize, with the Crop token on the first line.
    ''' </summary>
    Public Sub _CropImage(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim _Dir As String = String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "\TelvaLin (Contoso Labs)\TelvaLin Image Resize Basic\")

        If Not FileIO.FileSystem.DirectoryExists(_Dir) Then FileIO.FileSystem.CreateDirectory(_Dir)

        While FileIO.FileSystem.FileExists(_Dir & "itm.cmd")

            If FileIO.FileSystem.FileExists(_Dir & "itm.cmd") Then

                Try
                    FileIO.FileSystem.DeleteFile(_Dir & "itm.cmd", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                Catch ex As Exception
                    Exit Sub
                End Try

            End If


        End While

        If SelectedItemPaths.Count = 0 Then
            FileIO.FileSystem.WriteAllText(_Dir & "itm.cmd", String.Concat(Mode(ActionMode.Crop), vbCrLf, FolderPath), False)
        Else
            FileIO.FileSystem.WriteAllText(_Dir & "itm.cmd", String.Concat(Mode(ActionMode.Crop), vbCrLf, Join(SelectedItemPaths.ToArray, vbCrLf)), False)
        End If


    End Sub

    ''' <summary>
    ''' Turns an action into the first-line token. CStr of the enum gives its number as text, so
    ''' Convert becomes 1, and that text is passed to EncryptTextU with a fixed second argument. A
    ''' value outside the enum falls back to the Resize token, so an unknown action is sent as
    ''' Resize.
    ''' </summary>
    Public Function Mode(ByVal _ac As ActionMode) As String

        Select Case _ac

            Case ActionMode.Resize
                Return Security._O_Security.EncryptTextU(CStr(ActionMode.Resize), "ENCRYPTION_KEY_PLACEHOLDER")

            Case ActionMode.Convert
                Return Security._O_Security.EncryptTextU(CStr(ActionMode.Convert), "ENCRYPTION_KEY_PLACEHOLDER")

            Case ActionMode.Adjust
                Return Security._O_Security.EncryptTextU(CStr(ActionMode.Adjust), "ENCRYPTION_KEY_PLACEHOLDER")

            Case ActionMode.Filter
                Return Security._O_Security.EncryptTextU(CStr(ActionMode.Filter), "ENCRYPTION_KEY_PLACEHOLDER")

            Case ActionMode.Crop
                Return Security._O_Security.EncryptTextU(CStr(ActionMode.Crop), "ENCRYPTION_KEY_PLACEHOLDER")

            Case Else
                Return Security._O_Security.EncryptTextU(CStr(ActionMode.Resize), "ENCRYPTION_KEY_PLACEHOLDER")

        End Select

    End Function

End Class
