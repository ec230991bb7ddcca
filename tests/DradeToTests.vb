Imports DradeTo

''' <summary>The Explorer menu of ImageResizeShellEx as a host drives it.</summary>
Public Class DradeToTests
    Implements IDisposable

    ''' <summary>
    ''' The tests compute each expected first line of the hand-off file with this key, so a test
    ''' passes only when the extension encrypts its mode line with the same key.
    ''' </summary>
    Private Const Key As String = "ENCRYPTION_KEY_PLACEHOLDER"
    ''' <summary>
    ''' Each test instance gets its own temporary folder, so runs never share files; Dispose deletes
    ''' it together with everything the tests put in it.
    ''' </summary>
    Private ReadOnly _dir As String = Path.Combine(Path.GetTempPath(), "shell-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _ext As New ImageResizeShellEx
    ''' <summary>
    ''' The menu's handlers write their request to this file: the encrypted mode on the first line,
    ''' then one path per line, as the assertions below read it back.
    ''' </summary>
    Private ReadOnly _handOff As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "TelvaLin (Contoso Labs)", "TelvaLin Image Resize Basic", "itm.cmd")
    ''' <summary>
    ''' Holds the process StartImageResizeProcess started; Dispose kills it so it never outlives the
    ''' test.
    ''' </summary>
    Private _running As Process

    Sub New()
        ' The theory cases pick from these names: three images with mixed-case extensions, one
        ' text file and one subfolder.
        Directory.CreateDirectory(Path.Combine(_dir, "folder"))
        For Each name As String In {"a.png", "b.JPG", "c.gif", "notes.txt"}
            File.WriteAllText(Path.Combine(_dir, name), "x")
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If _running IsNot Nothing Then _running.Kill()
        Directory.Delete(_dir, True)
    End Sub

    ''' <summary>
    ''' Acts as the host: _dir is the shown folder and the names become full paths under it, so no
    ''' names asks for the folder background's menu; the result is Nothing when the menu does not
    ''' show.
    ''' </summary>
    Private Function Menu(ParamArray names As String()) As ContextMenuStrip
        Return _ext.QueryContextMenu(_dir, names.Select(Function(n) Path.Combine(_dir, n)))
    End Function

    ''' <summary>Starts a program whose process is named ImageResize.</summary>
    Private Sub StartImageResizeProcess()
        Dim program As String = Path.Combine(_dir, "ImageResize")
        ' The copied sleep program runs under the name ImageResize, and its argument of 60 keeps
        ' it alive for the whole test.
        File.Copy("/bin/sleep", program)
        _running = Process.Start(program, "60")
    End Sub

    ''' <summary>
    ''' The menu shows for a single folder, or for files with at least one image and no folder. A
    ''' folder mixed with files hides it, and so do text files alone, even when listed twice.
    ''' </summary>
    <Theory>
    <InlineData(True, "a.png")>
    <InlineData(True, "b.JPG")>
    <InlineData(True, "folder")>
    <InlineData(False, "notes.txt")>
    <InlineData(True, "a.png", "b.JPG", "c.gif", "notes.txt")>
    <InlineData(False, "a.png", "b.JPG", "folder")>
    <InlineData(False, "notes.txt", "notes.txt")>
    Public Sub MenuShowsForOneFolderOrImagesWithoutFolders(shown As Boolean, ParamArray names As String())
        Assert.Equal(shown, Menu(names) IsNot Nothing)
    End Sub

    <Fact>
    Public Sub MenuOffersToOpenTheToolWhileItIsNotRunning()
        ' Single also asserts that the menu has exactly one top-level item.
        Dim item As ToolStripMenuItem = Menu("a.png").Items.OfType(Of ToolStripMenuItem)().Single()
        Assert.Equal("TelvaLin Image Resize Basic", item.Text)
        ' While the tool is not running the item has no submenu; clicking it asks to open the tool
        ' instead (see AnswerOpenDialog).
        Assert.Equal(0, item.DropDownItems.Count)
    End Sub

    <Fact>
    Public Sub MenuHandsRequestsWhileTheToolRuns()
        StartImageResizeProcess()
        Dim item As ToolStripMenuItem = Menu("a.png").Items.OfType(Of ToolStripMenuItem)().Single()
        Assert.Equal({"Resize Image(s)", "Convert Image(s)", "Adjust Image", "Apply Filter"}, item.DropDownItems.OfType(Of ToolStripItem)().Select(Function(i) i.Text))
        ' Index 2 is "Adjust Image" in the order asserted above, so its request line must be the
        ' encryption of "2".
        item.DropDownItems(2).PerformClick()
        Assert.Equal({Security._O_Security.EncryptTextU("2", Key), Path.Combine(_dir, "a.png")}, File.ReadAllLines(_handOff))
    End Sub

    ''' <summary>Clicks the menu's only item and answers the dialog that it shows.</summary>
    Private Function AnswerOpenDialog(language As String, answer As String) As Form
        ' The dialog's language is chosen by the text of lng.dll in the application folder; the
        ' test overwrites it and restores the earlier text in Finally, so later tests see the
        ' original language.
        Dim lng As String = Path.Combine(New ApplicationServices.ApplicationBase().Info.DirectoryPath, "lng.dll")
        Dim before As String = File.ReadAllText(lng)
        Dim shown As Form = Nothing
        ' Application.Idle keeps firing while the modal dialog's message loop runs. The first time
        ' a frmMessageBoxBasic is open, the handler records it and clicks the named button; once
        ' shown is set, it ignores every later idle event.
        Dim answerIt As EventHandler = Sub()
                                           Dim open As Form = Application.OpenForms.OfType(Of GARTALIN.Windows.Forms.frmMessageBoxBasic)().FirstOrDefault()
                                           If open Is Nothing OrElse shown IsNot Nothing Then Return
                                           shown = open
                                           CType(open.Controls.Find(answer, True)(0), Button).PerformClick()
                                       End Sub
        File.WriteAllText(lng, language)
        AddHandler Application.Idle, answerIt
        Try
            ' PerformClick returns only after the dialog has been answered and closed from inside
            ' the idle handler.
            Menu("a.png").Items(0).PerformClick()
        Finally
            RemoveHandler Application.Idle, answerIt
            File.WriteAllText(lng, before)
        End Try
        Return shown
    End Function

    ''' <summary>The processes running ImageResize.exe (under Mono each is named after the runtime).</summary>
    Private Function ToolProcesses() As Process()
        Return Process.GetProcesses().Where(Function(p)
                                                Try
                                                    ' A process that exits, or whose cmdline cannot be
                                                    ' read, raises IOException and counts as no match.
                                                    Return File.ReadAllText("/proc/" & p.Id & "/cmdline").Contains("ImageResize.exe")
                                                Catch ex As IOException
                                                    Return False
                                                End Try
                                            End Function).ToArray()
    End Function

    <Fact>
    Public Sub OpenAsksAndStartsTheToolOnYes()
        ' Answering No must not start the tool; only the Yes answer that follows may start it.
        Assert.IsType(Of frmMessageEn)(AnswerOpenDialog("en", "btnNo"))
        Assert.Empty(ToolProcesses())
        Assert.IsType(Of frmMessageEn)(AnswerOpenDialog("en", "btnYes"))
        Dim started As Process() = Nothing
        ' The tool starts on its own schedule, so this polls up to 50 times at 100 ms, about five
        ' seconds, before asserting.
        For i As Integer = 1 To 50
            started = ToolProcesses()
            If started.Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Single(started)
        started(0).Kill()
    End Sub

    <Fact>
    Public Sub OpenAsksInPersianWhenTheLanguageFileSaysFa()
        Dim dialog As Form = AnswerOpenDialog("fa", "btnNo")
        Assert.IsType(Of frmMessageFa)(dialog)
        Assert.Equal(RightToLeft.Yes, dialog.RightToLeft)
    End Sub

    ''' <summary>
    ''' The extension's five click handlers, in mode order: the handler at index i writes the
    ''' encryption of i as its first line, as EachModeWritesItsLineThenThePaths asserts.
    ''' </summary>
    Private Function Handlers() As Action(Of Object, EventArgs)()
        Return {AddressOf _ext._ImageResize, AddressOf _ext._Convert, AddressOf _ext._Adjust, AddressOf _ext._Filter, AddressOf _ext._CropImage}
    End Function

    Private Sub Chattr(flag As String)
        ' chattr must exit with 0. "+i" makes the hand-off file immutable, so it can be neither
        ' deleted nor rewritten; "-i" undoes that.
        Using run As Process = Process.Start("chattr", flag & " """ & _handOff & """")
            run.WaitForExit()
            Assert.Equal(0, run.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub EachModeDropsItsRequestWhenTheEarlierOneCannotBeDeleted()
        Directory.CreateDirectory(Path.GetDirectoryName(_handOff))
        File.WriteAllText(_handOff, "earlier request")
        ' Queries the menu so that the extension holds a.png as its selection before the handlers
        ' run.
        Menu("a.png")
        Chattr("+i")
        Try
            For Each handler As Action(Of Object, EventArgs) In Handlers()
                ' Each handler runs on a background thread so one that hangs cannot keep the test
                ' process alive; Join fails the test if it still runs after five seconds.
                Dim click As New Threading.Thread(Sub() handler(Nothing, EventArgs.Empty)) With {.IsBackground = True}
                click.Start()
                Assert.True(click.Join(5000), handler.Method.Name & " still runs")
            Next
        Finally
            ' Lifts the immutability even on failure, so Dispose and later tests can delete or
            ' write the file.
            Chattr("-i")
        End Try
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    <InlineData(4)>
    Public Sub EachModeWritesItsLineThenThePaths(mode As Integer)
        Directory.CreateDirectory(Path.GetDirectoryName(_handOff))
        ' An earlier request is already in the file, so the three-line assertion shows that the
        ' handler replaces it and does not append.
        File.WriteAllText(_handOff, "earlier request")
        Menu("a.png", "b.JPG")
        Handlers()(mode)(Nothing, EventArgs.Empty)
        Assert.Equal({Security._O_Security.EncryptTextU(CStr(mode), Key), Path.Combine(_dir, "a.png"), Path.Combine(_dir, "b.JPG")}, File.ReadAllLines(_handOff))
        ' Proves that the encryption changes the text, so the first assertion cannot pass on a
        ' plain mode digit.
        Assert.NotEqual(CStr(mode), Security._O_Security.EncryptTextU(CStr(mode), Key))
    End Sub

    <Fact>
    Public Sub FolderBackgroundWritesTheFolder()
        ' With no selection the menu does not show, yet the handler still runs, and it writes the
        ' shown folder as the only path after mode "3".
        Assert.Null(Menu())
        _ext._Filter(Nothing, EventArgs.Empty)
        Assert.Equal({Security._O_Security.EncryptTextU("3", Key), _dir}, File.ReadAllLines(_handOff))
    End Sub
End Class
