' Stand-in for DevExpress WinForms (not served by any registry): the utility types and the editors
' that the product's files name, each editor being the Windows Forms control that does its work.
' Appearance, Options*, Mask and like settings are plain holders.

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum

    ''' <summary>Plain holder of the option switches that the files set.</summary>
    Public Class BaseOptions
        Public Property AllowBandMoving As Boolean = True
        Public Property AllowBandResizing As Boolean = True
        Public Property AllowColumnMoving As Boolean = True
        Public Property AllowQuickHideColumns As Boolean = True
        Public Property CustomizationFormSearchBoxVisible As Boolean
        Public Property ShowBandsInCustomizationForm As Boolean = True
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowMRUFilterList As Boolean = True
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property AllowBandColumnsMultiRow As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property ShowBandsMode As DefaultBoolean = DefaultBoolean.Default
        Public Property ShowIndicator As Boolean = True
        Public Property ShowRoot As Boolean = True
        Public Property AllowSize As Boolean = True
        Public Property FixedWidth As Boolean
        Public Property AllowFocus As Boolean = True
        Public Property UseFont As Boolean
        Public Property DesignTimeCustomizationFormPositionAndSize As Rectangle
        Public Property RightToLeftMirroringApplied As Boolean
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public ReadOnly Property Options As New BaseOptions
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class KeyShortcut
        Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Class SuperToolTip
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    ''' <summary>
    ''' This enum has only three kinds, while DevExpress's MaskType has more, such as DateTime,
    ''' Simple and Regular.
    ''' </summary>
    Public Enum MaskType
        None
        Numeric
        RegEx
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String
        Public Property MaskType As MaskType
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Controls
    Public Enum ButtonPredefines
        Ellipsis
        Combo
        SpinUp
        Glyph
    End Enum

    Public Enum CheckStyles
        Standard
        Radio
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Class EditorButton
        Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal imageLocation As ImageLocation, ByVal image As Image, ByVal shortcut As Utils.KeyShortcut, ByVal appearance As Utils.AppearanceObject, ByVal toolTip As String, ByVal tag As Object, ByVal superTip As Utils.SuperToolTip, ByVal enableImageTransparency As Boolean)
            Me.New(kind)
            Me.Caption = caption
        End Sub
        Public Property Kind As ButtonPredefines
        Public Property Caption As String
    End Class

    ''' <summary>The items of a ComboBoxEdit; items given as Nothing are left out.</summary>
    Public Class ComboBoxItemCollection
        Private ReadOnly _combo As ComboBox
        Sub New(ByVal combo As ComboBox)
            _combo = combo
        End Sub
        Public Sub AddRange(ByVal items As Object())
            For Each item As Object In items
                If item IsNot Nothing Then _combo.Items.Add(item)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    ''' <summary>The settings of an editor (its Properties), held for the editor that owns them.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize
        Friend Owner As Control
        Private _Items As Controls.ComboBoxItemCollection
        Public Property Name As String
        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)
        Public ReadOnly Property Mask As New Mask.MaskProperties
        Public Property MaxValue As Decimal
        Public Property MinValue As Decimal
        Public Property TextEditStyle As Controls.TextEditStyles
        Public Property [ReadOnly] As Boolean
        Public ReadOnly Property Items As Controls.ComboBoxItemCollection
            Get
                If _Items Is Nothing Then _Items = New Controls.ComboBoxItemCollection(CType(Owner, ComboBox))
                Return _Items
            End Get
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        ''' <summary>The text of the owning CheckEdit.</summary>
        Public Property Caption As String
            Get
                Return If(Owner Is Nothing, "", Owner.Text)
            End Get
            Set(value As String)
                If Owner IsNot Nothing Then Owner.Text = value
            End Set
        End Property
        Public Property CheckStyle As Controls.CheckStyles
        ''' <summary>Radio-style CheckEdits with the same index in one container exclude each other.</summary>
        Public Property RadioGroupIndex As Integer = -1
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Public Property SizeMode As Controls.PictureSizeMode
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Enum ImageLocation
        [Default]
        MiddleCenter
        MiddleLeft
        MiddleRight
        TopCenter
        BottomCenter
    End Enum

    Public Class XtraUserControl
        Inherits UserControl
    End Class

    Public Class XtraForm
        Inherits Form
    End Class

    Public NotInheritable Class XtraMessageBox
        Public Shared Function Show(ByVal text As String) As DialogResult
            ' This shows the standard Windows Forms message box with no caption, unlike
            ' DevExpress, whose XtraMessageBox shows its own skinned dialog.
            Return MessageBox.Show(text)
        End Function
    End Class

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New Utils.AppearanceObject
        Public Property ImageLocation As ImageLocation
        Public Property StyleController As Object
    End Class

    ''' <summary>A toggle button: it stays pressed (Checked) until clicked again.</summary>
    Public Class CheckButton
        Inherits CheckBox
        Sub New()
            MyBase.Appearance = System.Windows.Forms.Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
        End Sub
        Public Shadows ReadOnly Property Appearance As New Utils.AppearanceObject
        Public Property ImageLocation As ImageLocation
        Public Property StyleController As Object
    End Class

    ''' <summary>
    ''' A check box whose Properties.Caption is its text. In the Radio style it is not unticked by a
    ''' click, and ticking it unticks the other CheckEdits of its RadioGroupIndex in its container.
    ''' </summary>
    Public Class CheckEdit
        Inherits CheckBox
        Sub New()
            Properties = New Repository.RepositoryItemCheckEdit With {.Owner = Me}
        End Sub
        Public ReadOnly Property Properties As Repository.RepositoryItemCheckEdit
        Public Property StyleController As Object

        Protected Overrides Sub OnClick(e As EventArgs)
            If Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio AndAlso Checked Then Return
            MyBase.OnClick(e)
        End Sub

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            If Not Checked OrElse Properties.RadioGroupIndex < 0 OrElse Parent Is Nothing Then Return
            For Each other As CheckEdit In Parent.Controls.OfType(Of CheckEdit)()
                If other IsNot Me AndAlso other.Properties.RadioGroupIndex = Properties.RadioGroupIndex Then other.Checked = False
            Next
        End Sub
    End Class

    Public Class TextEdit
        Inherits TextBox
        Sub New()
            Properties = New Repository.RepositoryItem With {.Owner = Me}
        End Sub
        Public ReadOnly Property Properties As Repository.RepositoryItem
        Public Property StyleController As Object
    End Class

    Public Class ButtonEdit
        Inherits TextEdit
    End Class

    ''' <summary>A numeric edit; like the editor it stands for, it starts at 0.</summary>
    Public Class SpinEdit
        Inherits ButtonEdit
        Sub New()
            Text = "0"
            TextAlign = HorizontalAlignment.Right
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Sub New()
            Multiline = True
        End Sub
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox
        Sub New()
            Properties = New Repository.RepositoryItem With {.Owner = Me}
        End Sub
        Public ReadOnly Property Properties As Repository.RepositoryItem
        Public Property StyleController As Object
    End Class

    ''' <summary>A progress bar driven by EditValue; a value that is no number leaves it empty.</summary>
    Public Class ProgressBarControl
        Inherits ProgressBar
        Private _EditValue As Object = 0
        Public ReadOnly Property Properties As New Repository.RepositoryItem
        Public Property StyleController As Object
        Public Property EditValue As Object
            Get
                Return _EditValue
            End Get
            Set(value As Object)
                _EditValue = value
                Dim v As Double = If(value Is Nothing, 0, Convert.ToDouble(value))
                If Double.IsNaN(v) Then v = Minimum
                Me.Value = CInt(Math.Max(Minimum, Math.Min(Maximum, v)))
            End Set
        End Property
    End Class

    Public Class LabelControl
        Inherits Label
    End Class

    Public Class PictureEdit
        Inherits PictureBox
    End Class
End Namespace
