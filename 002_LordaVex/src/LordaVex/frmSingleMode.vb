' Declares the designer-managed half of a user control that arranges its editors inside a
' DevExpress layout control and shows an image in an ImageGlass image box. It also exposes a
' HideMe event, holds two integer fields and releases its components on disposal. The fields are
' declared WithEvents, so other parts of this partial class can attach handlers to them with
' Handles clauses. Each editor sits inside a LayoutControlItem, and the items are grouped by
' LayoutControlGroups. Dispose frees the designer's component container before handing control to
' the base UserControl.
Imports LordaVex.DevFuncs
Imports LordaVex.BatchCls

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Imports DevExpress.XtraWizard
Imports DevExpress.Utils
Imports DevExpress.Utils.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Imports Svg
Imports DevExpress.Utils.Drawing.Helpers
Imports System.Drawing.Image
Imports AForge.Imaging.Filters

Namespace LordaVex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSingleMode
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Root layout container for this control; every LayoutControlGroup, LayoutControlItem and
    ''' EmptySpaceItem declared below takes part in its arrangement.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents chkClose As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnResize As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbTo As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' A ButtonEdit is a text box with embedded buttons, so clicks on those buttons are raised
    ''' separately from text edits.
    ''' </summary>
    Friend WithEvents txtFrom As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents cbSuffix As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbMain As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbPrefix As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkCompress As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' SpinEdit fields hold numeric values that are adjusted by typing or by the spin buttons.
    ''' </summary>
    Friend WithEvents txtRate As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtSizePercentage As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cbIconSize As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtFixedWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtFixedHeight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtWidth As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtHeight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cbFormat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkGrayScale As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' CheckButtons keep a pressed or released state, unlike the SimpleButtons, which only raise
    ''' clicks.
    ''' </summary>
    Friend WithEvents btnVert As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnHor As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' LayoutControlItems are the layout cells that position and caption a single editor; each one
    ''' here is kept in a named field rather than left anonymous.
    ''' </summary>
    Friend WithEvents lci_00_Percentage As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci_01_IconSize As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci_02_FixedWidth As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci_03_FixedHeight As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci_04_Width As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci_04_Height As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' EmptySpaceItems take up layout space without hosting a control, padding the arrangement
    ''' around the real items.
    ''' </summary>
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' ImageGlass.ImageBox is the only image-display control declared in this part of the class.
    ''' </summary>
    Friend WithEvents pbPreview As ImageGlass.ImageBox
    ''' <summary>
    ''' A TabbedControlGroup shows its child layout groups as tab pages inside the layout control.
    ''' </summary>
    Friend WithEvents TabbedControlGroup2 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' The name cbDefaultSizez is used as it stands, and its layout cell is lci_05_DefaultSizes.
    ''' </summary>
    Friend WithEvents cbDefaultSizez As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lci_05_DefaultSizes As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cbResizeMode As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lci_04_Empty As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents txtSquare As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lci_06_Square As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Public event typed by the HideMeEventHandler delegate; the container subscribes to it, and
    ''' raising it invokes every attached handler in turn.
    ''' </summary>
    Public Event HideMe As HideMeEventHandler

    ''' <summary>
    ''' Dim at class level makes both fields Private to this class; they start at 0 and are shared
    ''' by every method of the partial class.
    ''' </summary>
    Dim Flip As Int32, Rota As Int32

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base class is disposed even when disposing the components
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects must
            ' not be touched; components stays Nothing if the designer never created the
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal releases the control's window handle and child controls, and it runs
            ' on both the disposing and the finalizer path.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
