' Stand-in for SharpShell (not served by any registry): the base of a shell context-menu extension
' and its association attribute, with the side through which a host (Explorer, here stood in for)
' hands in the selection and asks for the menu.

Namespace Attributes
    Public Enum AssociationType
        AllFiles
        AllFilesAndFolders
    End Enum

    ''' <summary>Names the shell items whose context menu the extension joins.</summary>
    <AttributeUsage(AttributeTargets.Class, AllowMultiple:=True)>
    Public Class COMServerAssociation
        Inherits Attribute
        Sub New(ByVal associationType As AssociationType)
            Me.AssociationType = associationType
        End Sub
        Public ReadOnly Property AssociationType As AssociationType
    End Class
End Namespace

Namespace SharpContextMenu
    Public MustInherit Class SharpContextMenu
        ''' <summary>The selected items; empty when the menu is asked for a folder's background.</summary>
        Public ReadOnly Property SelectedItemPaths As New List(Of String)
        ''' <summary>The folder that is shown.</summary>
        Public Property FolderPath As String

        Protected MustOverride Function CanShowMenu() As Boolean
        Protected MustOverride Function CreateMenu() As ContextMenuStrip

        ''' <summary>
        ''' The host's side: hands in the folder and the selected paths, then asks whether the menu
        ''' shows and, if it does, for the menu itself. Nothing when it does not show.
        ''' </summary>
        Public Function QueryContextMenu(ByVal folderPath As String, ByVal selectedItemPaths As IEnumerable(Of String)) As ContextMenuStrip
            Me.FolderPath = folderPath
            Me.SelectedItemPaths.Clear()
            Me.SelectedItemPaths.AddRange(selectedItemPaths)
            If Not CanShowMenu() Then Return Nothing
            Return CreateMenu()
        End Function
    End Class
End Namespace
