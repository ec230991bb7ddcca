''' <summary>
''' Explorer's part for DradeTo.dll: hands the given paths to ImageResizeShellEx, prints whether the
''' menu shows and its items, and clicks the item whose text follows --click.
''' Usage: ShellHost PATH... [--click TEXT]
''' </summary>
Module ShellHost
    Sub Main(ByVal args As String())
        Dim paths As String() = args.TakeWhile(Function(a) a <> "--click").Select(Function(p) IO.Path.GetFullPath(p)).ToArray()
        Dim click As String = args.SkipWhile(Function(a) a <> "--click").Skip(1).FirstOrDefault()
        Dim folder As String = If(paths.Length > 0, IO.Path.GetDirectoryName(paths(0)), Environment.CurrentDirectory)

        Dim menu As ContextMenuStrip = New DradeTo.ImageResizeShellEx().QueryContextMenu(folder, paths)
        If menu Is Nothing Then
            Console.WriteLine("menu hidden")
            Return
        End If
        Console.WriteLine("menu shown")
        Dim items = menu.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(i) {i}.Concat(i.DropDownItems.OfType(Of ToolStripMenuItem)())).ToList()
        For Each item As ToolStripMenuItem In items
            Console.WriteLine(If(item.OwnerItem Is Nothing, "", "  ") & item.Text)
        Next
        If click IsNot Nothing Then
            Console.WriteLine("click " & click)
            items.First(Function(i) i.Text = click).PerformClick()
        End If
    End Sub
End Module
