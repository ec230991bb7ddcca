Imports System.Drawing.Imaging
Imports LordaVex

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The batch screen as ImageResize.exe builds it lists and resizes images.</summary>
Public Class ImageResizeTests
    Implements IDisposable

    ''' <summary>
    ''' Each instance works in its own temporary tree: source images under "from" and batch output
    ''' under "to".
    ''' </summary>
    Private ReadOnly _dir As String = Path.Combine(Path.GetTempPath(), "batch-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly _from As String = Path.Combine(_dir, "from")
    Private ReadOnly _to As String = Path.Combine(_dir, "to")
    ''' <summary>
    ''' The batch screen must be the window's only UC_BatchMode child, or Single fails.
    ''' </summary>
    Private ReadOnly _window As Form = Program.CreateMainWindow()
    Private ReadOnly _batch As UC_BatchMode = _window.Controls.OfType(Of UC_BatchMode)().Single()

    Sub New()
        ' Only the source folder is created here; the batch writes into _to, and the check test
        ' accepts that it may not exist at all.
        Directory.CreateDirectory(_from)
        _window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _window.Dispose()
        Directory.Delete(_dir, True)
    End Sub

    ''' <summary>Writes an image whose left half is red and right half blue, top row green.</summary>
    Private Function MakeImage(name As String, w As Integer, h As Integer, format As ImageFormat) As String
        ' The halves split at w \ 2 and the right one takes w - w \ 2 columns, so an odd width
        ' gives the blue side one column more. For 40x30, red covers x 0–19, blue x 20–39, and
        ' lime the top 30 \ 4 = 7 rows.
        Dim file As String = Path.Combine(_from, name)
        Using bmp As New Bitmap(w, h), g As Graphics = Graphics.FromImage(bmp)
            g.FillRectangle(Brushes.Red, 0, 0, w \ 2, h)
            g.FillRectangle(Brushes.Blue, w \ 2, 0, w - w \ 2, h)
            g.FillRectangle(Brushes.Lime, 0, 0, w, h \ 4)
            bmp.Save(file, format)
        End Using
        Return file
    End Function

    Private Sub Search()
        ' Typing the folder and clicking Search fills tlImages with that folder's images.
        _batch.txtFrom.Text = _from
        _batch.btnSearch.PerformClick()
    End Sub

    ''' <summary>Clicks Resize and answers each message box it shows; returns their texts (Mono's
    ''' message box is a form that keeps its text in msgbox_text).</summary>
    Private Function ClickResize() As List(Of String)
        ' Message boxes are modal, but ticks of this WinForms Timer still run in their loop. Every
        ' 50 ms it records the text of each visible message box and closes it; ToList copies the
        ' list first because closing a form changes OpenForms.
        Dim shown As New List(Of String)
        Using answer As New Timer With {.Interval = 50}
            AddHandler answer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToList()
                        shown.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                        box.Close()
                    Next
                End Sub
            answer.Start()
            _batch.btnResize.PerformClick()
        End Using
        Return shown
    End Function

    ''' <summary>Runs the batch into the typed folder; it ends in its closing message, the second
    ''' variant, as the language file holds "en".</summary>
    Private Sub Resize(mode As DevExpress.XtraEditors.CheckEdit, Optional format As String = "PNG")
        ' Ticks the chosen size mode and sets the output folder, the base name "Image" and the
        ' format. The batch must then end in exactly one message box, with the text of id 22540.
        mode.Checked = True
        _batch.cbTo.Text = _to
        _batch.cbName.Text = "Image"
        _batch.cbFormat.Text = format
        Assert.Equal({ResourceStringLookup.GetString(22540)}, ClickResize())
    End Sub

    Private Function Output(name As String) As Bitmap
        Using fs As New FileStream(Path.Combine(_to, name), FileMode.Open, FileAccess.Read)
            Return New Bitmap(fs)
        End Using
    End Function

    <Fact>
    Public Sub SearchListsTheFolderImagesTicked()
        MakeImage("a.png", 40, 30, ImageFormat.Png)
        MakeImage("b.JPG", 60, 20, ImageFormat.Jpeg)
        MakeImage("c.bmp", 10, 50, ImageFormat.Bmp)
        ' The text file is left out of the list, so only the three images become nodes.
        File.WriteAllText(Path.Combine(_from, "notes.txt"), "x")
        Search()
        Dim nodes = _batch.tlImages.Nodes
        Assert.Equal(3, nodes.Count)
        Assert.Equal({"a.png", "b.JPG", "c.bmp"}, Enumerable.Range(0, 3).Select(Function(i) CStr(nodes(i).GetValue(_batch.clmName))))
        Assert.Equal(Path.Combine(_from, "c.bmp"), nodes(2).GetValue(_batch.clmFilePath))
        ' Column 0 holds each node's tick, and every listed image starts ticked.
        Assert.All(Enumerable.Range(0, 3), Sub(i) Assert.Equal(True, nodes(i).GetValue(0)))
    End Sub

    <Fact>
    Public Sub BatchResizesTheTickedImagesByPercentage()
        MakeImage("a.png", 40, 30, ImageFormat.Png)
        MakeImage("b.jpg", 60, 20, ImageFormat.Jpeg)
        MakeImage("c.gif", 10, 50, ImageFormat.Gif)
        Search()
        ' Unticks b.jpg through column 0. The output keeps each image's list position in its
        ' number, so Image_1 and Image_3 are written with no Image_2, all as .png.
        _batch.tlImages.Nodes(1).SetValue(0, False)
        _batch.txtSizePercentage.Text = "50"
        Resize(_batch.rbPercentage)
        Assert.Equal({"Image_1.png", "Image_3.png"}, Directory.GetFiles(_to).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
        ' 50 percent halves each side: 40x30 becomes 20x15 and 10x50 becomes 5x25.
        Assert.Equal(New Size(20, 15), Output("Image_1.png").Size)
        Assert.Equal(New Size(5, 25), Output("Image_3.png").Size)
    End Sub

    ''' <summary>
    ''' FixedWidth 200 on 40x30 gives a height of 30*200/40 = 150. FixedHeight 200 gives a width of
    ''' 40*200/30 = 266.7, rounded to 267. Custom ignores the aspect ratio. Icon uses the picked
    ''' 32x32. Square scales the longer side to 100: 40x20 gives 100x50.
    ''' </summary>
    <Theory>
    <InlineData("FixedWidth", 40, 30, 200, 150)>
    <InlineData("FixedHeight", 40, 30, 267, 200)>
    <InlineData("Custom", 40, 30, 120, 80)>
    <InlineData("Icon", 40, 30, 32, 32)>
    <InlineData("Square", 40, 20, 100, 50)>
    <InlineData("Square", 20, 40, 50, 100)>
    Public Sub EachSizeModeGivesItsSize(mode As String, w As Integer, h As Integer, expectedW As Integer, expectedH As Integer)
        MakeImage("a.png", w, h, ImageFormat.Png)
        Search()
        ' Every size field is filled in each case, so only the ticked radio decides which one the
        ' batch uses.
        _batch.txtFixedWidth.Text = "200"
        _batch.txtFixedHeight.Text = "200"
        _batch.txtWidth.Text = "120"
        _batch.txtHeight.Text = "80"
        _batch.cbIconSize.Text = "32x32"
        _batch.txtSquare.Text = "100"
        Dim radio As New Dictionary(Of String, DevExpress.XtraEditors.CheckEdit) From {
            {"FixedWidth", _batch.rbFixedWidth}, {"FixedHeight", _batch.rbFixedHeight}, {"Custom", _batch.rbCustomSize},
            {"Icon", _batch.rbIconSize}, {"Square", _batch.rbSquare}}
        Resize(radio(mode))
        Assert.Equal(New Size(expectedW, expectedH), Output("Image_1.png").Size)
    End Sub

    ''' <summary>
    ''' The 40x40 source is red on the left, blue on the right, with lime rows 0–9. A horizontal
    ''' flip swaps the halves; a vertical flip moves the lime band to rows 30–39, so (35,37) turns
    ''' lime and (5,2) shows the half's own colour.
    ''' </summary>
    <Theory>
    <InlineData(False, False, &HFFFF0000, &HFF0000FF, &HFF00FF00)>
    <InlineData(True, False, &HFF0000FF, &HFFFF0000, &HFF00FF00)>
    <InlineData(False, True, &HFFFF0000, &HFF00FF00, &HFFFF0000)>
    <InlineData(True, True, &HFF0000FF, &HFF00FF00, &HFF0000FF)>
    Public Sub FlipMirrorsAsSet(horizontal As Boolean, vertical As Boolean, leftMiddle As Integer, rightBottom As Integer, leftTop As Integer)
        MakeImage("a.png", 40, 40, ImageFormat.Png)
        Search()
        _batch.btnHor.Checked = horizontal
        _batch.btnVert.Checked = vertical
        ' 100 percent keeps the size, so the probed points map directly onto the source layout.
        _batch.txtSizePercentage.Text = "100"
        Resize(_batch.rbPercentage)
        Dim result As Bitmap = Output("Image_1.png")
        Assert.Equal(leftMiddle, result.GetPixel(5, 20).ToArgb())
        Assert.Equal(rightBottom, result.GetPixel(35, 37).ToArgb())
        Assert.Equal(leftTop, result.GetPixel(5, 2).ToArgb())
    End Sub

    <Fact>
    Public Sub GrayscaleGivesGreyPixels()
        MakeImage("a.png", 40, 40, ImageFormat.Png)
        Search()
        _batch.chkGrayScale.Checked = True
        _batch.txtSizePercentage.Text = "100"
        Resize(_batch.rbPercentage)
        Dim result As Bitmap = Output("Image_1.png")
        For Each pt As Point In {New Point(5, 20), New Point(35, 20), New Point(5, 2)}
            Dim c As Color = result.GetPixel(pt.X, pt.Y)
            Assert.True(c.R = c.G AndAlso c.G = c.B, c.ToString())
        Next
        ' The red and blue halves must still differ, so the grey result is not one uniform fill.
        Assert.NotEqual(result.GetPixel(5, 20), result.GetPixel(35, 20))
    End Sub

    <Fact>
    Public Sub FormatAndCompressionRateDecideTheFile()
        Dim source As String = Path.Combine(_from, "noise.bmp")
        ' Noise from a fixed seed of 1 is the same on every run and compresses poorly, so the
        ' compression rate visibly changes the file size.
        Dim rnd As New Random(1)
        Using bmp As New Bitmap(64, 64)
            For x As Integer = 0 To 63
                For y As Integer = 0 To 63
                    bmp.SetPixel(x, y, Color.FromArgb(rnd.Next(256), rnd.Next(256), rnd.Next(256)))
                Next
            Next
            bmp.Save(source, ImageFormat.Bmp)
        End Using
        Search()
        _batch.txtSizePercentage.Text = "100"
        _batch.chkCompress.Checked = True
        Dim sizes As New List(Of Long)
        ' Both rates write Image_1.jpg under the same name; each run must still end in the single
        ' closing message, and the lower rate must give the smaller file.
        For Each rate As String In {"10", "95"}
            _batch.txtRate.Text = rate
            Resize(_batch.rbPercentage, "JPG")
            Dim written As String = Path.Combine(_to, "Image_1.jpg")
            Using img As Image = Image.FromFile(written)
                Assert.Equal(ImageFormat.Jpeg, img.RawFormat)
            End Using
            sizes.Add(New FileInfo(written).Length)
        Next
        Assert.True(sizes(0) < sizes(1), String.Join(",", sizes))
        ' Switching the format to BMP writes Image_1.bmp, whose raw format is checked as BMP.
        Resize(_batch.rbPercentage, "BMP")
        Using img As Image = Image.FromFile(Path.Combine(_to, "Image_1.bmp"))
            Assert.Equal(ImageFormat.Bmp, img.RawFormat)
        End Using
    End Sub

    <Fact>
    Public Sub PrefixAndSuffixGetEachImageItsNumber()
        MakeImage("a.png", 10, 10, ImageFormat.Png)
        MakeImage("b.png", 10, 10, ImageFormat.Png)
        Search()
        _batch.cbPrefix.Text = "Small_"
        ' The "#" in the suffix becomes each image's number, giving the prefix, the base name, "
        ' (1)" and the extension.
        _batch.cbSuffix.Text = " (#)"
        _batch.txtSizePercentage.Text = "100"
        Resize(_batch.rbPercentage)
        Assert.Equal({"Small_Image (1).png", "Small_Image (2).png"}, Directory.GetFiles(_to).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
    End Sub

    <Fact>
    Public Sub BatchOfOneImageWorks()
        MakeImage("a.png", 10, 10, ImageFormat.Png)
        Search()
        _batch.txtSizePercentage.Text = "200"
        ' A blank rate is accepted because compression is not ticked; 200 percent doubles 10x10 to
        ' 20x20.
        _batch.txtRate.Text = ""
        Resize(_batch.rbPercentage)
        Assert.Equal(New Size(20, 20), Output("Image_1.png").Size)
    End Sub

    <Theory>
    <InlineData("nothing listed", 39920)>
    <InlineData("nothing ticked", 40388)>
    <InlineData("blank name", 32644)>
    <InlineData("zero percent", 22398)>
    <InlineData("compress rate zero", 22294)>
    <InlineData("compress rate with a unit", 22294)>
    <InlineData("percent with a unit", 22398)>
    <InlineData("negative percent", 22398)>
    <InlineData("width with a unit", 22600)>
    <InlineData("custom width with a unit", 22858)>
    <InlineData("icon size not picked", 22858)>
    Public Sub ChecksStopTheBatchBeforeAnyFile(fault As String, message As Integer)
        ' Sets up a valid batch, then applies exactly one fault from the Select Case. Values with
        ' units such as "50%" or "100px" are refused rather than parsed, and so are negative or
        ' zero percentages and an icon mode with no size picked.
        MakeImage("a.png", 10, 10, ImageFormat.Png)
        Search()
        _batch.txtSizePercentage.Text = "50"
        _batch.rbPercentage.Checked = True
        _batch.cbTo.Text = _to
        _batch.cbName.Text = "Image"
        Select Case fault
            ' Clearing the nodes leaves nothing listed, while unticking the only node leaves
            ' nothing ticked; each case expects its own message id.
            Case "nothing listed" : _batch.tlImages.Nodes.Clear()
            Case "nothing ticked" : _batch.tlImages.Nodes(0).SetValue(0, False)
            Case "blank name" : _batch.cbName.Text = "  "
            Case "zero percent" : _batch.txtSizePercentage.Text = "0"
            Case "compress rate zero" : _batch.chkCompress.Checked = True
            Case "compress rate with a unit" : _batch.chkCompress.Checked = True : _batch.txtRate.Text = "50%"
            Case "percent with a unit" : _batch.txtSizePercentage.Text = "50%"
            Case "negative percent" : _batch.txtSizePercentage.Text = "-50"
            Case "width with a unit" : _batch.rbFixedWidth.Checked = True : _batch.txtFixedWidth.Text = "100px"
            Case "custom width with a unit" : _batch.rbCustomSize.Checked = True : _batch.txtWidth.Text = "120px" : _batch.txtHeight.Text = "80"
            Case "icon size not picked" : _batch.rbIconSize.Checked = True
        End Select
        ' The only message box must carry the text for the expected id, and no file may be
        ' written; _to may not even exist.
        Assert.Equal({ResourceStringLookup.GetString(message)}, ClickResize())
        Assert.Empty(If(Directory.Exists(_to), Directory.GetFiles(_to), {}))
    End Sub
End Class
