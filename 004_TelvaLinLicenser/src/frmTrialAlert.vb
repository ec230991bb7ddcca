' Declares the controls and components of a DevExpress XtraForm, plus a few private fields, and
' holds no logic of its own. LayoutControl1 and its root group frame a fixed header of pictures,
' labels and a close button around the NavigationFrame nvPages. Four NavigationPage fields and
' LayoutControl2 through LayoutControl5 sit under that frame. Two parallel sets of contact editors
' appear, the second set suffixed Trial, alongside progress bars, picture slots, FileDownloader
' components and Message components. Every field starts as Nothing, so nothing here may be touched
' before the form's initialisation has assigned it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTrialAlert
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Root layout control of the form; each LayoutControlItem wraps one control and sizes it from
    ''' the layout tree, so moving a control means moving its item rather than setting Location or
    ''' Size on the control itself.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents pbCompany As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pbLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' EmptySpaceItem fields hold no control and only take up space inside a layout group, so
    ''' deleting one shifts the neighbouring items to fill the gap.
    ''' </summary>
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblSoftware As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A DevExpress NavigationFrame shows only one of its NavigationPage children at a time, the
    ''' one set as SelectedPage, so the pages below never appear together.
    ''' </summary>
    Friend WithEvents nvPages As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents NavigationPage1 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOnline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' The spelling btnOfline is the field's real name; any Handles clause or reference must use it
    ''' as written.
    ''' </summary>
    Friend WithEvents btnOfline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnTrial As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents NavigationPage2 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' ButtonEdit is a text editor with embedded buttons, and clicking one raises ButtonClick or
    ''' ButtonPressed rather than the Click event a SimpleButton raises.
    ''' </summary>
    Friend WithEvents txtSerialNumber As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' ComboBoxEdit lets the user type free text unless its TextEditStyle is restricted, so the
    ''' value read back need not be one of the listed items.
    ''' </summary>
    Friend WithEvents txtCountry As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtLastName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFirstName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTitle As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkAgreement As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtMobile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCompany As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOnlineActivate As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' ProgressBarControl clamps its Position to the Minimum to Maximum range of its Properties, so
    ''' values outside that range are not shown.
    ''' </summary>
    Friend WithEvents prgProgress As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents btnNote As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOfflineRequest As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NavigationPage3 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnTrialRequest As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnTrialAgreement As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTrialOnline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents prgTrial As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The Trial-suffixed editors from here down mirror the contact editors declared above, and the
    ''' two sets are separate controls that do not share values.
    ''' </summary>
    Friend WithEvents chkTrialAgreement As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmailTrial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCountrytrial As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtLastNameTrial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFirstNameTrial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTitleTrial As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrialSerial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem37 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem13 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem40 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem41 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem42 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem43 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem44 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem45 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem14 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem48 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem49 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem50 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem15 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem51 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem52 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem53 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem54 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem55 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem16 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem56 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NavigationPage4 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LayoutControl5 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnActivate As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' MemoEdit is the multi-line variant of TextEdit, so its Text can hold line breaks that a
    ''' single-line TextEdit would not show.
    ''' </summary>
    Friend WithEvents txtLicenseDetails As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLicense As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem46 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem47 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem17 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem57 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem58 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem59 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem60 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem61 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents pbAd_02 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pbAd_01 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlItem62 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem63 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handler may touch controls
    ''' directly but blocks the form while it runs.
    ''' </summary>
    Friend WithEvents tmrAuto As System.Windows.Forms.Timer
    ''' <summary>
    ''' VB only allows WithEvents on class, interface or class-constrained type parameter types, so
    ''' Message here cannot be the System.Windows.Forms.Message structure and must resolve to a
    ''' class.
    ''' </summary>
    Friend WithEvents msgSubmitted As Message
    Friend WithEvents msgAleadySubmited As Message
    Friend WithEvents msgInvalidSerial As Message
    Friend WithEvents msgActivated As Message
    Friend WithEvents msgAccess As Message
    Friend WithEvents msgAccessDir As Message
    Friend WithEvents msgRequestCreated As Message
    Friend WithEvents msgError As Message
    Friend WithEvents msgSpeed As Message
    ''' <summary>
    ''' A BackgroundWorker runs DoWork on a thread-pool thread, where controls must not be touched;
    ''' ProgressChanged and RunWorkerCompleted come back to the UI thread when RunWorkerAsync is
    ''' started from it.
    ''' </summary>
    Friend WithEvents bgwAdvertisemenrt As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Declared WithEvents so methods can bind to this component's events through Handles clauses;
    ''' four such fields exist, indexed 0 to 3.
    ''' </summary>
    Friend WithEvents fdlDownloader_0 As FileDownloader
    Friend WithEvents fdlDownloader_1 As FileDownloader
    Friend WithEvents fdlDownloader_2 As FileDownloader
    Friend WithEvents EmptySpaceItem18 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem19 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleSeparator1 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents SimpleSeparator2 As DevExpress.XtraLayout.SimpleSeparator
    ''' <summary>
    ''' pbAd_01 to pbAd_03 give three picture slots, while the image fields and downloaders each run
    ''' to four, indexed from 0.
    ''' </summary>
    Friend WithEvents pbAd_03 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlItem64 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents msgSubmittedTrial As Message
    Friend WithEvents msgSent As Message
    Friend WithEvents msgInvalid As Message
    Friend WithEvents fdlDownloader_3 As FileDownloader
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents msgErrorAct As Message
    ''' <summary>
    ''' DefaultLookAndFeel sets the skin for every DevExpress control in the application that uses
    ''' the default look and feel, not only for this form.
    ''' </summary>
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem65 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem67 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkTrial As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem68 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem20 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem21 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup9 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    ''' <summary>
    ''' The field is named like a panel but is typed as uc_Offers, so only uc_Offers members are
    ''' available through it.
    ''' </summary>
    Friend WithEvents PanelControl1 As uc_Offers
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkUpgrade As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnReactivate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    ''' <summary>
    ''' This is a plain WinForms PictureBox, not a DevExpress PictureEdit like pbCompany and pbLogo,
    ''' so it takes its picture through Image rather than EditValue and ignores the DevExpress skin.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' _hardwareID and _hardwareTrialID are separate strings, and each stays Nothing until
    ''' assigned; string comparisons against Nothing treat it as an empty string in VB's = operator
    ''' but not in String.Equals.
    ''' </summary>
    Private _hardwareID As String
    Private _hardwareTrialID As String
    ''' <summary>
    ''' An Integer field starts at 0, so a read before any assignment sees 0 rather than an error.
    ''' </summary>
    Private _val As Integer
    ''' <summary>
    ''' _sec starts as Nothing, and any member call on it before assignment throws a
    ''' NullReferenceException.
    ''' </summary>
    Private _sec As MZSecurity
    Private _secKey As String
    ''' <summary>
    ''' Four Image fields indexed 0 to 3; each starts as Nothing, and any picture editor bound to
    ''' one shows nothing until it is set.
    ''' </summary>
    Private _Advertise_0 As System.Drawing.Image
    Private _Advertise_1 As System.Drawing.Image
    Private _Advertise_2 As System.Drawing.Image
    Private _Advertise_3 As System.Drawing.Image
End Class
