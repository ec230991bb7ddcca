' Declares the controls, menus, events and private state of a UserControl that lists images in a
' TreeList, previews one in an ImageBox, and surrounds them with editors, buttons, progress bars
' and menus, all placed inside a DevExpress layout. Every control field is Friend WithEvents, so
' event handlers in the class can bind to them with Handles clauses, and any code in the same
' assembly can reach the controls directly. The control talks to its host through eight Public
' events, which the host subscribes to. Apart from the designer's components container, the only
' private state is the two Integer fields Flip and Rota.
Imports TelvaLin.Lang
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraTreeList.Nodes
Imports DevExpress.Utils
Imports DevExpress.XtraTreeList

Namespace LordaVex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucBatchMode
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Root of the layout tree: the LayoutControlGroup, TabbedControlGroup, LayoutControlItem and
    ''' EmptySpaceItem fields below position the hosted controls through this control rather than
    ''' through their own Location and Size, so moving a control means editing its layout item.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    ''' <summary>
    ''' One of two ProgressBarControl fields, the other being prgProgress; each has its own
    ''' Position, so updating one does not move the other.
    ''' </summary>
    Friend WithEvents prgResize As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnSingleImage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnResize As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A CheckButton stays pressed or released between clicks and exposes that state through
    ''' Checked, unlike the SimpleButton fields, which carry no state of their own.
    ''' </summary>
    Friend WithEvents btnHor As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnVert As DevExpress.XtraEditors.CheckButton
    Friend WithEvents chkGrayScale As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' SpinEdit.Value is a Decimal, so code that stores it in an Integer such as Flip or Rota needs
    ''' an explicit or implicit conversion, and under Option Strict that must be explicit.
    ''' </summary>
    Friend WithEvents txtRate As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkCompress As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' The three ComboBoxEdit fields cbFormat, cbSuffix and cbPrefix each hold their own item list
    ''' and EditValue; an entry typed by the user is accepted only if the editor's TextEditStyle
    ''' allows free text.
    ''' </summary>
    Friend WithEvents cbFormat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbSuffix As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbPrefix As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnClearList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInverseSelection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClearSelection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents prgProgress As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents cbTo As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' A ButtonEdit is a text box with embedded buttons; clicking a button raises ButtonClick,
    ''' which is a separate event from a change of the typed text.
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
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Two separate context menus, ContextMenuStrip1 and cmsListBox, each with its own items; a
    ''' control shows whichever one is assigned to its ContextMenuStrip property, or neither.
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
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Preview surface from the ImageGlass library; it is declared with its full type name, so no
    ''' Imports line is needed for it.
    ''' </summary>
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
    ''' <summary>
    ''' Image list shown as a TreeList; the clm fields below are its columns, and a column only
    ''' shows data once its FieldName matches a data field or values are set per node.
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
    ''' Repository items are editor templates assigned to columns through ColumnEdit; one instance
    ''' can serve several columns, and the grid paints cells with it instead of creating a control
    ''' for each cell.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    ''' <summary>
    ''' Bands group column headers under shared captions when the TreeList uses banded layout; a
    ''' column appears under a band only after it is added to that band's Columns.
    ''' </summary>
    Friend WithEvents treeListBand1 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand2 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand3 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand4 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents treeListBand5 As DevExpress.XtraTreeList.Columns.TreeListBand
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem41 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' CheckEdit.Checked is a Boolean, but EditValue can also hold an indeterminate value when the
    ''' editor allows three states, so code that reads EditValue should expect more than True and
    ''' False.
    ''' </summary>
    Friend WithEvents chkSubDirectories As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem44 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' The type is qualified with the namespace even though this class already sits in LordaVex;
    ''' both spellings name the same type.
    ''' </summary>
    Friend WithEvents UcSizeMode1 As LordaVex.ucSizeModeH
    Friend WithEvents LayoutControlItem45 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' A WindowsUIButtonPanel holds a collection of buttons and reports clicks through one
    ''' ButtonClick event, so handlers must tell the buttons apart from the event arguments.
    ''' </summary>
    Friend WithEvents btnChangeImage As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents chkFinalPreview As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Wait forms shown by a SplashScreenManager run on their own thread, so they keep painting
    ''' while the UI thread is busy; talking to them has to go through the manager rather than
    ''' direct control calls.
    ''' </summary>
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    ''' <summary>
    ''' The MenuStrip's items mirror the host-facing events declared below, such as settings, update
    ''' check, help, license details, deactivate and about, so a menu click can be passed on as one
    ''' of those events.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BatchModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpContentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeactivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Each event uses its own named delegate type; RaiseEvent with no subscriber does nothing, so
    ''' the control needs no null check before raising any of these, and a host receives them only
    ''' after AddHandler or a Handles clause on a WithEvents reference.
    ''' </summary>
    Public Event HideMe As HideMeEventHandler
    Public Event OpenSettings As OpenSettingsEventHandler
    Public Event UpdateCheck As UpdateCheckEventHandler
    Public Event SwitchMode As SwitchModeEventHandler
    Public Event Deactivate As DeactivateEventHandler
    Public Event OpenHelp As OpenHelpEventHandler
    Public Event OpenAbout As OpenAboutEventHandler
    Public Event OpenLicenseDetails As OpenLicenseDetailsEventHandler

    ''' <summary>
    ''' Private Integer with a default of 0 until assigned; it lives for the life of the control
    ''' instance, so its value carries over between calls rather than being reset per operation.
    ''' </summary>
    Private Flip As Integer
    ''' <summary>
    ''' Private Integer that starts at 0 like Flip; both are plain fields, not properties, so a
    ''' change to either raises no event and refreshes no control by itself.
    ''' </summary>
    Private Rota As Integer

End Class
End Namespace
