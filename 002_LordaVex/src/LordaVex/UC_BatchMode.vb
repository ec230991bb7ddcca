' Declares the fields of a designer-built WinForms user control. It holds a DevExpress
' LayoutControl with its groups, tabs and items, and editors of several kinds: SpinEdits,
' CheckEdits, ComboBoxEdits, CheckButtons, a ButtonEdit and SimpleButtons. It also holds two
' progress bars, a TreeList with columns, bands and repository editors, two ImageGlass ImageBox
' viewers and two WinForms context menus. Each control is a Friend WithEvents field, so handlers
' in other partial parts of UC_BatchMode can attach with Handles clauses. The class also keeps two
' private integers, Flip and Rota, and exposes one public event, HideMe.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Columns
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns

Namespace LordaVex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UC_BatchMode
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Every other Partial part of UC_BatchMode must sit in the same LordaVex namespace, or it
    ''' becomes a separate class and loses these fields. In the designer pattern this container
    ''' gathers components so they can be disposed together with the control.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The LayoutControlGroup, TabbedControlGroup, LayoutControlItem and EmptySpaceItem fields in
    ''' this list are layout objects of this LayoutControl. They place the editors but carry no
    ''' data. Renaming any WithEvents field breaks every Handles clause that names it, so a rename
    ''' must be carried through the whole class.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    ''' <summary>
    ''' prgResize and prgProgress are two separate ProgressBarControl fields, so code that reports
    ''' progress has to pick the right one explicitly.
    ''' </summary>
    Friend WithEvents prgResize As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnSingleImage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnResize As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' btnHor and btnVert are CheckButtons rather than SimpleButtons, so each click toggles a
    ''' Checked state that stays set until clicked again. Code reading them should test Checked, not
    ''' just react to Click.
    ''' </summary>
    Friend WithEvents btnHor As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnVert As DevExpress.XtraEditors.CheckButton
    Friend WithEvents chkGrayScale As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' SpinEdit returns its number through Value as a Decimal. Code reading txtRate, or any other
    ''' SpinEdit here, must convert it to an integer or floating type itself.
    ''' </summary>
    Friend WithEvents txtRate As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkCompress As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cbFormat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbSuffix As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbPrefix As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtHeight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtFixedHeight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtFixedWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cbIconSize As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtSizePercentage As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' Despite the rb prefix, these are DevExpress CheckEdit controls, not RadioButtons. Whether
    ''' only one can be checked at a time depends on their RadioGroupIndex setting or on handler
    ''' code, not on the control type. rbSquare, declared further down, belongs to the same family.
    ''' </summary>
    Friend WithEvents rbCustomSize As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rbFixedHeight As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rbFixedWidth As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rbIconSize As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rbPercentage As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnClearList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInverseSelection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClearSelection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents prgProgress As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents cbTo As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' txtFrom is a ButtonEdit, a text editor with embedded buttons. Button presses raise
    ''' ButtonClick, separate from the text-change events, so typing a value and pressing a button
    ''' reach different handlers.
    ''' </summary>
    Friend WithEvents txtFrom As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents cbName As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' ContextMenuStrip1 and cmsListBox are two distinct menus. ToolStripSeparator entries count as
    ''' items in a strip's Items collection, so code that reaches menu entries by index must count
    ''' the separators too.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeselectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectInverseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenPathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenWithWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsListBox As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveImageFromListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenContainingFolderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ViewImagePropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' pbFinal and pbOriginal are ImageBox controls from the ImageGlass library, not WinForms
    ''' PictureBoxes, so their members follow that library's API.
    ''' </summary>
    Friend WithEvents pbFinal As ImageGlass.ImageBox
    Friend WithEvents LayoutControlItem44 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents pbOriginal As ImageGlass.ImageBox
    Friend WithEvents TabbedControlGroup2 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem42 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem40 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem41 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' cbDefaultSizez is a ComboBoxEdit. Its selected entry is read through EditValue or
    ''' SelectedIndex, and SelectedIndex is -1 when nothing is selected.
    ''' </summary>
    Friend WithEvents cbDefaultSizez As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem

#Region " Main Treelist "

    ''' <summary>
    ''' tlImages is a DevExpress TreeList. The column fields below are the keys for reading and
    ''' writing cell data, for example node.GetValue(clmFilePath), so removing or renaming a column
    ''' breaks every such lookup.
    ''' </summary>
    Friend WithEvents tlImages As DevExpress.XtraTreeList.TreeList
    Friend WithEvents clmSelectImage As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmThumbnail As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmName As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmFilePath As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmImageSize As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmFileSize As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmTarSize As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmTarFileSize As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents LayoutControlItem37 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Repository items are in-place editor templates that columns use to draw and edit their
    ''' cells. One repository item can be assigned to several columns, so changing its properties
    ''' affects every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit

    ''' <summary>
    ''' TreeListBand objects group columns under shared header rows. A column belongs to at most one
    ''' band, and band order decides the left-to-right order of the column groups.
    ''' </summary>
    Friend WithEvents treeListBand1 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand2 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand3 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand4 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand5 As DevExpress.XtraTreeList.Columns.TreeListBand
#End Region

    ''' <summary>
    ''' rbSquare is another CheckEdit and txtSquare another SpinEdit. The rules given above for the
    ''' rb CheckEdits and for reading SpinEdit values apply to both.
    ''' </summary>
    Friend WithEvents rbSquare As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtSquare As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem43 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Dim at class level makes Flip and Rota Private Integer fields that start at 0. They are
    ''' shared by every method of the partial class, and no member shown here exposes them outside
    ''' the control.
    ''' </summary>
    Dim Flip As Integer, Rota As Integer

    ''' <summary>
    ''' Only code inside UC_BatchMode can raise HideMe, using RaiseEvent. Hosts subscribe with
    ''' AddHandler, or with Handles on a WithEvents variable of this control type. If no handler is
    ''' attached, RaiseEvent does nothing, and the arguments must match the HideMeEventHandler
    ''' delegate's signature.
    ''' </summary>
    Public Event HideMe As HideMeEventHandler

End Class
End Namespace
