' Declares the user control's visual parts and its outward interface: a menu bar, a DevExpress
' layout, a tree list of image rows with its columns, spin, combo and check editors, buttons, two
' progress bars, an image viewer and a context menu. Each control field is declared WithEvents, so
' any method in this class with a matching Handles clause is attached to the control when the
' field is assigned and detached when it is replaced. The public events let a subscribing
' container react to requests from this control, since the control only raises them with
' RaiseEvent. Because the class is Partial, its other declarations are combined with these into
' one type, and the fields here are the state they share.
Imports System.ComponentModel
Imports System.Globalization.CultureInfo
Imports Microsoft.Win32
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraEditors
Imports ImageGlass
Imports LordaVex
Namespace LordaVex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucBatchMode_old
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Top menu bar; the menu item fields below are only the entries it can hold, and menu order
    ''' comes from how they are added to it, not from declaration order.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BatchModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpContentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators only divide menu groups visually and carry no click behaviour, though WithEvents
    ''' still allows handlers on them.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeactivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Host for the DevExpress layout: each LayoutControlItem declared further down places one
    ''' control inside it, so moving a control on screen means changing its item, not the control's
    ''' own bounds.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents chkSubDirectories As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' A CheckEdit, like the other rb fields, holds its own Checked state, so keeping only one of
    ''' them checked at a time depends on the code that changes them.
    ''' </summary>
    Friend WithEvents rbSquare As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtSquare As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' Tree list holding the image rows; its values are read and written per column through the
    ''' TreeListColumn fields that follow, so renaming or removing a column field breaks that
    ''' access.
    ''' </summary>
    Friend WithEvents tlImages As DevExpress.XtraTreeList.TreeList
    Friend WithEvents clmSelectImage As DevExpress.XtraTreeList.Columns.TreeListColumn
    ''' <summary>
    ''' Repository items describe in-place editors that a column can reference through its
    ''' ColumnEdit, so a cell shows a check box or picture without a separate control for each row.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents clmThumbnail As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents clmName As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmFilePath As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmImageSize As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmFileSize As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmTarSize As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents clmTarFileSize As DevExpress.XtraTreeList.Columns.TreeListColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Field name is kept exactly as spelled, because any Handles clause or code using it must
    ''' match that spelling.
    ''' </summary>
    Friend WithEvents cbDefaultSizez As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' ImageGlass viewer control, separate from the DevExpress editors, so it follows that
    ''' library's own zoom and display API.
    ''' </summary>
    Friend WithEvents pbOriginal As ImageGlass.ImageBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' One of two progress bars; prgProgress on the other declaration is a separate control, and
    ''' each keeps its own Position within its own Minimum and Maximum.
    ''' </summary>
    Friend WithEvents prgResize As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnSingleImage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnResize As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckButton keeps a pressed state between clicks, unlike the SimpleButton fields, so its
    ''' Checked value can be read later rather than only reacting to a click.
    ''' </summary>
    Friend WithEvents btnHor As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnVert As DevExpress.XtraEditors.CheckButton
    Friend WithEvents chkGrayScale As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' SpinEdit values are Decimal, so code that uses them as pixel counts or percentages has to
    ''' convert them to integer types itself.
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
    ''' ButtonEdit shows buttons inside the text box; pressing them raises ButtonClick rather than
    ''' Click, so a handler must name that event.
    ''' </summary>
    Friend WithEvents txtFrom As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents cbName As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' Layout items and groups are numbered independently of their place on screen; the tree of
    ''' groups and items, not these numbers, decides the arrangement.
    ''' </summary>
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem37 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Tabbed group shows only one of its child groups at a time, so controls on an inactive tab
    ''' stay assigned while hidden.
    ''' </summary>
    Friend WithEvents TabbedControlGroup2 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem40 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup11 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem43 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem42 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Empty space items only take up room in the layout so the neighbouring items keep their
    ''' position when the control is resized.
    ''' </summary>
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem41 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem44 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Separator is a layout element that draws a line and hosts no control.
    ''' </summary>
    Friend WithEvents SimpleSeparator1 As DevExpress.XtraLayout.SimpleSeparator
    ''' <summary>
    ''' Context menu with its own entries below, shown separately from the top menu; its selection
    ''' entries and path entries are grouped by separators.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeselectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectInverseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenPathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenWithWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'Sự kiện để MDI có thể hiểu được sự thay đổi
    Public Event HideMe As HideMeEventHandler
    ''' <summary>
    ''' Each event uses its own delegate type, so handler signatures must match that delegate;
    ''' RaiseEvent with no subscriber attached does nothing and throws nothing.
    ''' </summary>
    Public Event OpenSettings As OpenSettingsEventHandler
    Public Event UpdateCheck As UpdateCheckEventHandler
    Public Event SwitchMode As SwitchModeEventHandler
    ''' <summary>
    ''' Raising this event only notifies a subscriber; what it changes depends on the handler the
    ''' container attaches.
    ''' </summary>
    Public Event Deactivate As DeactivateEventHandler
    Public Event OpenHelp As OpenHelpEventHandler
    Public Event OpenAbout As OpenAboutEventHandler

    ''' <summary>
    ''' Dim at class level makes both fields Private to this class, shared by every part of the
    ''' Partial class, and both start at 0 until code assigns them.
    ''' </summary>
    Dim Flip, Rota As Integer

End Class
End Namespace
