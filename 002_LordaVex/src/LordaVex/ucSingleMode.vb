' Declares the designer-side half of a DevExpress user control: the editor, button, check, combo,
' preview and menu fields that make up its surface, a Dispose override that releases the
' designer's component container, a set of public events, and two integer fields. Because the
' class is Partial, these members merge with any other Partial declaration of ucSingleMode in the
' namespace, so methods there can use the WithEvents fields directly through Handles clauses.
' Nothing here raises the events or assigns the integers, so they keep their default values until
' other code in the class acts on them.
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors

Namespace LordaVex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ucSingleMode
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container exists only when the designer added components that need it, so
        ' the Nothing check keeps disposal from failing on a control that never created one;
        ' managed cleanup is also skipped when disposing is False, as during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs whether or not components was set, so the XtraUserControl and its
        ' child controls are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method of this class attach to these controls' events through a Handles
    ''' clause; if one of these fields is reassigned, those handlers move to the new instance and
    ''' detach from the old one.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' The preview box is an ImageGlass ImageBox rather than a DevExpress editor, so its events and
    ''' properties follow that library's API, not XtraEditors.
    ''' </summary>
    Friend WithEvents pbPreview As ImageGlass.ImageBox
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkClose As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnResize As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbTo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtFrom As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents cbSuffix As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbMain As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cbPrefix As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkCompress As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtRate As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cbFormat As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkGrayScale As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' CheckButton keeps a pressed or released state between clicks, unlike the SimpleButton fields
    ''' above, which only report clicks.
    ''' </summary>
    Friend WithEvents btnVert As DevExpress.XtraEditors.CheckButton
    Friend WithEvents btnHor As DevExpress.XtraEditors.CheckButton
    Friend WithEvents Label9 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Embedded user control of the project's own ucSizeMode type, held like any other child so its
    ''' events can also be handled through Handles clauses.
    ''' </summary>
    Friend WithEvents UcSizeMode1 As ucSizeMode
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents chkPreview As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' The DevExpress SplashScreenManager shows and closes splash or wait forms on request from
    ''' this control.
    ''' </summary>
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    ''' <summary>
    ''' Standard WinForms menu strip; the ToolStripMenuItem fields below are its entries, and the
    ''' separator only splits the list visually.
    ''' </summary>
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents BatchModeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BatchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AdjustToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ConvertToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FilterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpContentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents CheckForUpdateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LicenseDetailsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DeactivateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup

    ''' <summary>
    ''' Each event uses its own named delegate type; only code inside ucSingleMode can raise them
    ''' with RaiseEvent, while a host subscribes through AddHandler or a Handles clause on a
    ''' WithEvents reference to this control.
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
    ''' Dim at class level makes these private instance fields; as Integer they hold zero until
    ''' something assigns them.
    ''' </summary>
    Dim Flip As Integer
    Dim Rota As Integer
End Class
End Namespace
