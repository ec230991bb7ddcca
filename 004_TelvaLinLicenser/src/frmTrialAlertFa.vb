' Declares the controls, components and private state of a DevExpress XtraForm. The fields include
' a NavigationFrame with four NavigationPage fields, five LayoutControls with their groups, items
' and spacers, labels, text, combo, memo and button editors, check boxes and progress bars. Beside
' them sit a Windows Forms timer, a BackgroundWorker, four FileDownloader fields and a set of
' Message fields. Every control and component field is Friend WithEvents, so Handles clauses
' anywhere in the class can bind to its events. The private fields at the end carry strings, an
' integer, a MZSecurity reference and four images between event handlers; each starts as Nothing
' or zero until code assigns it.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraEditors
Imports System.Management
Imports System.Net.Mail
Imports System.ServiceModel.Dispatcher
Imports System.Net.WebRequestMethods

''' <summary>
'''  Form quản lý chọn sản phẩm dùng thử
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmTrialAlertFa
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields rewire their handlers whenever a new instance is assigned to them, so
    ''' replacing any of these controls at run time keeps Handles-bound code working, while
    ''' assigning Nothing detaches it.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents pbAd_02 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pbAd_01 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnBack As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A DevExpress NavigationFrame shows one NavigationPage at a time; the four NavigationPage
    ''' fields declared below are the pages it can switch between.
    ''' </summary>
    Friend WithEvents nvPages As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents NavigationPage1 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents pbAd_03 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents btnTrial As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOfline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOnline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' LayoutControlGroup, LayoutControlItem and EmptySpaceItem fields only place and size the
    ''' hosted controls; they hold no data, and removing one changes the arrangement of the controls
    ''' it wraps.
    ''' </summary>
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem64 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NavigationPage2 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnOfflineRequest As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnNote As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOnlineActivate As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' ProgressBarControl shows its position within its own minimum and maximum, so any code that
    ''' moves it must keep the value inside that range.
    ''' </summary>
    Friend WithEvents prgProgress As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkAgreement As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtMobile As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCompany As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCountry As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtLastName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFirstName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTitle As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' As a ButtonEdit, this field raises ButtonClick for its embedded buttons in addition to the
    ''' usual text events, and a Handles clause can bind to that event.
    ''' </summary>
    Friend WithEvents txtSerialNumber As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem22 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem32 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem34 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem31 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem30 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem36 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NavigationPage3 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LayoutControl4 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnTrialRequest As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnTrialAgreement As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTrialOnline As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' prgTrial is a second, separate progress bar; its position is independent of prgProgress.
    ''' </summary>
    Friend WithEvents prgTrial As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkTrialAgreement As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmailTrial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCountrytrial As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtLastNameTrial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFirstNameTrial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTitleTrial As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTrialSerial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup4 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem37 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem13 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem41 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem42 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem43 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem44 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem45 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem48 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem49 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem50 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem51 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem52 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem53 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem54 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem55 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem16 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem56 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents NavigationPage4 As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LayoutControl5 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnActivate As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' MemoEdit takes multi-line text, unlike the single-line TextEdit fields above.
    ''' </summary>
    Friend WithEvents txtLicenseDetails As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLicense As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem46 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem47 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem17 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem57 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem58 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem59 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem60 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem61 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblSoftware As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDescription As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pbCompany As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pbLogo As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem35 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem62 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem63 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem18 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem19 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleSeparator1 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents SimpleSeparator2 As DevExpress.XtraLayout.SimpleSeparator
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch controls
    ''' directly, but a long-running handler blocks the form while it runs.
    ''' </summary>
    Friend WithEvents tmrAuto As System.Windows.Forms.Timer
    ''' <summary>
    ''' BackgroundWorker runs DoWork on a thread-pool thread, so that handler must not touch
    ''' controls; ProgressChanged and RunWorkerCompleted are raised through the synchronization
    ''' context captured when the work starts, which is the UI thread when it is started from form
    ''' code.
    ''' </summary>
    Friend WithEvents bgwAdvertisemenrt As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Message is a project type; each field below is a separate WithEvents instance, so a handler
    ''' has to name the exact field whose event it serves.
    ''' </summary>
    Friend WithEvents msgSubmitted As Message
    Friend WithEvents msgAleadySubmited As Message
    Friend WithEvents msgInvalidSerial As Message
    Friend WithEvents msgActivated As Message
    Friend WithEvents msgAccess As Message
    Friend WithEvents msgRequestCreated As Message
    Friend WithEvents msgError As Message
    Friend WithEvents msgSpeed As Message
    ''' <summary>
    ''' Four FileDownloader fields, numbered 0 to 3, are each declared WithEvents, so every
    ''' instance's events need their own Handles binding.
    ''' </summary>
    Friend WithEvents fdlDownloader_0 As FileDownloader
    Friend WithEvents fdlDownloader_1 As FileDownloader
    Friend WithEvents fdlDownloader_2 As FileDownloader
    Friend WithEvents msgSent As Message
    Friend WithEvents msgInvalid As Message
    Friend WithEvents fdlDownloader_3 As FileDownloader
    Friend WithEvents msgSubmittedTrial As Message
    Friend WithEvents msgAccessDir As Message
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LayoutControlItem40 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents msgErrorAct As Message
    ''' <summary>
    ''' DefaultLookAndFeel sets the default skin for DevExpress controls in the application, so
    ''' changing it affects every DevExpress control that has no look-and-feel of its own.
    ''' </summary>
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents FormAssistant1 As DevExpress.XtraBars.FormAssistant
    Friend WithEvents LayoutControlGroup6 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnOffline As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup10 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkTrial As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Although named like a panel, this field is declared as uc_Offers, not a DevExpress
    ''' PanelControl, so only the members of uc_Offers are available through it.
    ''' </summary>
    Friend WithEvents PanelControl1 As uc_Offers
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkUpgrade As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnReactivate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem33 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' This is a standard Windows Forms PictureBox, unlike the DevExpress PictureEdit fields, so it
    ''' offers PictureBox members such as Image and SizeMode rather than PictureEdit properties.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem

#Region "Biến toàn cục"
    ''' <summary>
    ''' The fields in this region are plain private state shared between the form's handlers; none
    ''' is initialised here, so each String and reference field is Nothing until assigned.
    ''' </summary>
    Private _hardwareID As String
    Private _hardwareTrialID As String
    ''' <summary>
    ''' _val starts at zero, the Integer default, until code assigns it.
    ''' </summary>
    Private _val As Integer
    ''' <summary>
    ''' _Sec holds a MZSecurity reference that stays Nothing until code assigns one, so any member
    ''' access before that assignment raises a NullReferenceException.
    ''' </summary>
    Private _Sec As MZSecurity
    Private _SecStr As String
    ''' <summary>
    ''' In this one declaration, As String applies to all three names, so _PriceOffer, _PriceNormal
    ''' and _DiscDesck are all Strings and all begin as Nothing, not as empty strings.
    ''' </summary>
    Private _PriceOffer, _PriceNormal, _DiscDesck As String
    ''' <summary>
    ''' The four _Advertise fields, numbered 0 to 3, are Image references that start as Nothing, so
    ''' code that shows them must allow for an image not yet being set; Image is IDisposable, and
    ''' replacing one without disposing the old instance keeps its resources until collection.
    ''' </summary>
    Private _Advertise_0 As Image
    Private _Advertise_1 As Image
    Private _Advertise_2 As Image

    Private _Advertise_3 As Image

#End Region

End Class
