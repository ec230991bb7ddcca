' Declares the designer-generated half of a partial XtraUserControl class: the layout control, an
' image tree list and its columns, progress bars, buttons, track bars, spin edits, menus and an
' image box that make up the control's surface, plus eight public events and two private fields.
' Every control field is declared WithEvents, so handlers in the class can bind to it with Handles
' clauses. The constructor must call InitializeComponent before any other setup because that call
' creates and wires these fields. Dispose releases the component container before the base control
' tears down its window and children.
#Region " Imports "
Imports LordaVex.DisplayMessage
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports Svg
Imports System.CodeDom.Compiler
Imports TelvaLin.Toolbox
Imports DevExpress.XtraTreeList.Nodes
Imports System.Drawing.Drawing2D
Imports TelvaLin.Message
Imports AForge.Imaging
Imports AForge.Imaging.Filters
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.Security.Permissions
Imports System.Management
Imports DevExpress.Data
#End Region

Namespace LordaVex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucAdjustImage
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The layout control positions the editors; each LayoutControlItem field below wraps one
    ''' editor inside it, and the LayoutControlGroup fields group those items.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents chkSubDirectories As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' The tree list holds one row per image, and its columns are the clm fields that follow.
    ''' Renaming any of these fields must also be done in the Handles clauses that refer to them.
    ''' </summary>
    Friend WithEvents tlImages As DevExpress.XtraTreeList.TreeList
    Friend WithEvents clmSelectImage As DevExpress.XtraTreeList.Columns.TreeListColumn
    ''' <summary>
    ''' Repository items are in-place editors that tree list columns can use to draw and edit their
    ''' cells, and a single repository item can be shared by several columns.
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
    ''' <summary>
    ''' There are two separate progress bars, prgResize and prgProgress, so code updating progress
    ''' has to pick the right one.
    ''' </summary>
    Friend WithEvents prgResize As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnSingleImage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnResize As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents prgProgress As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents cbTo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtFrom As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem44 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' The track bars here and the spin edits further down are independent controls. Any link
    ''' between a slider and a numeric box has to be made by event handlers.
    ''' </summary>
    Friend WithEvents tbSt As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents tbHue As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents tbBr As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents tbCr As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem37 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' The menus use Windows Forms ToolStrip types rather than DevExpress bars, so they follow
    ''' ToolStrip click semantics.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BatchModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpContentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CheckForUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeactivateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The image preview is an ImageGlass.ImageBox rather than a DevExpress picture editor.
    ''' </summary>
    Friend WithEvents pbOriginal As ImageGlass.ImageBox
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents BatchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdjustToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents seSt As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seCr As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents seBr As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' A context menu strip only appears when it is assigned to a control's ContextMenuStrip or
    ''' shown from code.
    ''' </summary>
    Friend WithEvents cmsRightClick As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenPathToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenWithWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RemoveImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite its prefix, this field is a WindowsUIButtonPanel, a panel that can hold several
    ''' buttons. Handlers therefore have to tell its buttons apart rather than reacting to a single
    ''' click.
    ''' </summary>
    Friend WithEvents btnChangeImage As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem

#Region " Events "

    ''' <summary>
    ''' Each of the eight events uses its own named delegate type instead of EventHandler, so
    ''' subscribers must match those delegate signatures. A RaiseEvent with no subscribers does
    ''' nothing.
    ''' </summary>
    Public Event HideMe As HideMeEventHandler
    Public Event OpenSettings As OpenSettingsEventHandler
    Public Event UpdateCheck As UpdateCheckEventHandler
    Public Event SwitchMode As SwitchModeEventHandler
    Public Event Deactivate As DeactivateEventHandler
    Public Event OpenHelp As OpenHelpEventHandler
    Public Event OpenAbout As OpenAboutEventHandler
    Public Event OpenLicenseDetails As OpenLicenseDetailsEventHandler

#End Region

#Region " Variables "
    ''' <summary>
    ''' _Path is initialized at declaration, so it holds a string rather than Nothing until it is
    ''' first assigned.
    ''' </summary>
    Dim _Path As String = ""
    ''' <summary>
    ''' _AfImag has no initializer and stays Nothing until it is assigned, so reads have to allow
    ''' for that.
    ''' </summary>
    Dim _AfImag As Bitmap
#End Region
#Region " Methods "

    ''' <summary>
    ''' InitializeComponent has to run first, because every WithEvents field is Nothing until it
    ''' does, and touching one earlier would throw.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only when disposing is True, meaning an explicit Dispose call
        ' and not finalization. The null check covers the case where the designer added no
        ' components to the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs whether or not disposing is True, so the control's own handle and
        ' child controls are released in every case.
        MyBase.Dispose(disposing)
    End Sub
#End Region
End Class
End Namespace
