Namespace LordaVex
Partial Class UC_BatchMode
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure Is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_BatchMode))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.rbSquare = New DevExpress.XtraEditors.CheckEdit()
        Me.txtSquare = New DevExpress.XtraEditors.SpinEdit()
        Me.tlImages = New DevExpress.XtraTreeList.TreeList()
        Me.treeListBand1 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.clmSelectImage = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.treeListBand2 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.clmThumbnail = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.RepositoryItemPictureEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.treeListBand3 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.clmName = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.clmFilePath = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.treeListBand4 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.clmImageSize = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.clmFileSize = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.treeListBand5 = New DevExpress.XtraTreeList.Columns.TreeListBand()
        Me.clmTarSize = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.clmTarFileSize = New DevExpress.XtraTreeList.Columns.TreeListColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeselectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectInverseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenPathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenWithWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbDefaultSizez = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.pbOriginal = New ImageGlass.ImageBox()
        Me.pbFinal = New ImageGlass.ImageBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.prgResize = New DevExpress.XtraEditors.ProgressBarControl()
        Me.btnSingleImage = New DevExpress.XtraEditors.SimpleButton()
        Me.btnResize = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnHor = New DevExpress.XtraEditors.CheckButton()
        Me.btnVert = New DevExpress.XtraEditors.CheckButton()
        Me.chkGrayScale = New DevExpress.XtraEditors.CheckEdit()
        Me.txtRate = New DevExpress.XtraEditors.SpinEdit()
        Me.chkCompress = New DevExpress.XtraEditors.CheckEdit()
        Me.cbFormat = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbSuffix = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbPrefix = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.txtWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.txtFixedHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.txtFixedWidth = New DevExpress.XtraEditors.SpinEdit()
        Me.cbIconSize = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtSizePercentage = New DevExpress.XtraEditors.SpinEdit()
        Me.rbCustomSize = New DevExpress.XtraEditors.CheckEdit()
        Me.rbFixedHeight = New DevExpress.XtraEditors.CheckEdit()
        Me.rbFixedWidth = New DevExpress.XtraEditors.CheckEdit()
        Me.rbIconSize = New DevExpress.XtraEditors.CheckEdit()
        Me.rbPercentage = New DevExpress.XtraEditors.CheckEdit()
        Me.btnClearList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInverseSelection = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClearSelection = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAll = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.prgProgress = New DevExpress.XtraEditors.ProgressBarControl()
        Me.cbTo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtFrom = New DevExpress.XtraEditors.ButtonEdit()
        Me.cbName = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem37 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem22 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem24 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup2 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup9 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem29 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem31 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem33 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem34 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem40 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup11 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem28 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem41 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup10 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem44 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem35 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem36 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem39 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem32 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem30 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem38 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem43 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem42 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem26 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem27 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem25 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.cmsListBox = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveImageFromListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenContainingFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewImagePropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.rbSquare.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSquare.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tlImages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.cbDefaultSizez.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prgResize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGrayScale.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCompress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbFormat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbSuffix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPrefix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFixedWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbIconSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSizePercentage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbCustomSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbFixedHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbFixedWidth.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbIconSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbPercentage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prgProgress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsListBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.AllowCustomization = False
        Me.LayoutControl1.Controls.Add(Me.rbSquare)
        Me.LayoutControl1.Controls.Add(Me.txtSquare)
        Me.LayoutControl1.Controls.Add(Me.tlImages)
        Me.LayoutControl1.Controls.Add(Me.Label3)
        Me.LayoutControl1.Controls.Add(Me.cbDefaultSizez)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton3)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton2)
        Me.LayoutControl1.Controls.Add(Me.pbOriginal)
        Me.LayoutControl1.Controls.Add(Me.pbFinal)
        Me.LayoutControl1.Controls.Add(Me.SimpleButton1)
        Me.LayoutControl1.Controls.Add(Me.prgResize)
        Me.LayoutControl1.Controls.Add(Me.btnSingleImage)
        Me.LayoutControl1.Controls.Add(Me.btnResize)
        Me.LayoutControl1.Controls.Add(Me.Label2)
        Me.LayoutControl1.Controls.Add(Me.Label1)
        Me.LayoutControl1.Controls.Add(Me.btnHor)
        Me.LayoutControl1.Controls.Add(Me.btnVert)
        Me.LayoutControl1.Controls.Add(Me.chkGrayScale)
        Me.LayoutControl1.Controls.Add(Me.txtRate)
        Me.LayoutControl1.Controls.Add(Me.chkCompress)
        Me.LayoutControl1.Controls.Add(Me.cbFormat)
        Me.LayoutControl1.Controls.Add(Me.cbSuffix)
        Me.LayoutControl1.Controls.Add(Me.cbPrefix)
        Me.LayoutControl1.Controls.Add(Me.txtHeight)
        Me.LayoutControl1.Controls.Add(Me.txtWidth)
        Me.LayoutControl1.Controls.Add(Me.txtFixedHeight)
        Me.LayoutControl1.Controls.Add(Me.txtFixedWidth)
        Me.LayoutControl1.Controls.Add(Me.cbIconSize)
        Me.LayoutControl1.Controls.Add(Me.txtSizePercentage)
        Me.LayoutControl1.Controls.Add(Me.rbCustomSize)
        Me.LayoutControl1.Controls.Add(Me.rbFixedHeight)
        Me.LayoutControl1.Controls.Add(Me.rbFixedWidth)
        Me.LayoutControl1.Controls.Add(Me.rbIconSize)
        Me.LayoutControl1.Controls.Add(Me.rbPercentage)
        Me.LayoutControl1.Controls.Add(Me.btnClearList)
        Me.LayoutControl1.Controls.Add(Me.btnInverseSelection)
        Me.LayoutControl1.Controls.Add(Me.btnClearSelection)
        Me.LayoutControl1.Controls.Add(Me.btnSelectAll)
        Me.LayoutControl1.Controls.Add(Me.btnSearch)
        Me.LayoutControl1.Controls.Add(Me.prgProgress)
        Me.LayoutControl1.Controls.Add(Me.cbTo)
        Me.LayoutControl1.Controls.Add(Me.txtFrom)
        Me.LayoutControl1.Controls.Add(Me.cbName)
        resources.ApplyResources(Me.LayoutControl1, "LayoutControl1")
        Me.LayoutControl1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6})
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(354, 391, 250, 350)
        Me.LayoutControl1.OptionsView.RightToLeftMirroringApplied = True
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        '
        'rbSquare
        '
        resources.ApplyResources(Me.rbSquare, "rbSquare")
        Me.rbSquare.Name = "rbSquare"
        Me.rbSquare.Properties.Caption = resources.GetString("rbSquare.Properties.Caption")
        Me.rbSquare.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.rbSquare.Properties.RadioGroupIndex = 1
        Me.rbSquare.StyleController = Me.LayoutControl1
        Me.rbSquare.TabStop = False
        '
        'txtSquare
        '
        resources.ApplyResources(Me.txtSquare, "txtSquare")
        Me.txtSquare.Name = "txtSquare"
        Me.txtSquare.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("txtSquare.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtSquare.Properties.Mask.EditMask = resources.GetString("txtSquare.Properties.Mask.EditMask")
        Me.txtSquare.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtSquare.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSquare.StyleController = Me.LayoutControl1
        '
        'tlImages
        '
        Me.tlImages.Appearance.EvenRow.Font = CType(resources.GetObject("tlImages.Appearance.EvenRow.Font"), System.Drawing.Font)
        Me.tlImages.Appearance.EvenRow.Options.UseFont = True
        Me.tlImages.Appearance.HeaderPanel.Font = CType(resources.GetObject("tlImages.Appearance.HeaderPanel.Font"), System.Drawing.Font)
        Me.tlImages.Appearance.HeaderPanel.Options.UseFont = True
        Me.tlImages.Appearance.OddRow.Font = CType(resources.GetObject("tlImages.Appearance.OddRow.Font"), System.Drawing.Font)
        Me.tlImages.Appearance.OddRow.Options.UseFont = True
        Me.tlImages.Bands.AddRange(New DevExpress.XtraTreeList.Columns.TreeListBand() {Me.treeListBand1, Me.treeListBand2, Me.treeListBand3, Me.treeListBand4, Me.treeListBand5})
        Me.tlImages.Columns.AddRange(New DevExpress.XtraTreeList.Columns.TreeListColumn() {Me.clmSelectImage, Me.clmThumbnail, Me.clmName, Me.clmFilePath, Me.clmImageSize, Me.clmFileSize, Me.clmTarSize, Me.clmTarFileSize})
        Me.tlImages.ContextMenuStrip = Me.ContextMenuStrip1
        Me.tlImages.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.tlImages, "tlImages")
        Me.tlImages.Name = "tlImages"
        Me.tlImages.OptionsCustomization.AllowBandMoving = False
        Me.tlImages.OptionsCustomization.AllowBandResizing = False
        Me.tlImages.OptionsCustomization.AllowColumnMoving = False
        Me.tlImages.OptionsCustomization.AllowQuickHideColumns = False
        Me.tlImages.OptionsCustomization.CustomizationFormSearchBoxVisible = True
        Me.tlImages.OptionsCustomization.ShowBandsInCustomizationForm = False
        Me.tlImages.OptionsFilter.AllowColumnMRUFilterList = False
        Me.tlImages.OptionsFilter.AllowFilterEditor = False
        Me.tlImages.OptionsFilter.AllowMRUFilterList = False
        Me.tlImages.OptionsMenu.EnableColumnMenu = False
        Me.tlImages.OptionsMenu.EnableFooterMenu = False
        Me.tlImages.OptionsMenu.ShowAutoFilterRowItem = False
        Me.tlImages.OptionsView.AllowBandColumnsMultiRow = True
        Me.tlImages.OptionsView.EnableAppearanceEvenRow = True
        Me.tlImages.OptionsView.EnableAppearanceOddRow = True
        Me.tlImages.OptionsView.ShowBandsMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.tlImages.OptionsView.ShowIndicator = False
        Me.tlImages.OptionsView.ShowRoot = False
        Me.tlImages.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemPictureEdit1})
        '
        'treeListBand1
        '
        resources.ApplyResources(Me.treeListBand1, "treeListBand1")
        Me.treeListBand1.Columns.Add(Me.clmSelectImage)
        Me.treeListBand1.OptionsBand.AllowSize = False
        Me.treeListBand1.OptionsBand.FixedWidth = True
        '
        'clmSelectImage
        '
        resources.ApplyResources(Me.clmSelectImage, "clmSelectImage")
        Me.clmSelectImage.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.clmSelectImage.FieldName = "IsCheck"
        Me.clmSelectImage.Name = "clmSelectImage"
        Me.clmSelectImage.OptionsColumn.AllowSize = False
        Me.clmSelectImage.OptionsColumn.FixedWidth = True
        '
        'RepositoryItemCheckEdit1
        '
        resources.ApplyResources(Me.RepositoryItemCheckEdit1, "RepositoryItemCheckEdit1")
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'treeListBand2
        '
        resources.ApplyResources(Me.treeListBand2, "treeListBand2")
        Me.treeListBand2.Columns.Add(Me.clmThumbnail)
        Me.treeListBand2.OptionsBand.AllowSize = False
        Me.treeListBand2.OptionsBand.FixedWidth = True
        '
        'clmThumbnail
        '
        resources.ApplyResources(Me.clmThumbnail, "clmThumbnail")
        Me.clmThumbnail.ColumnEdit = Me.RepositoryItemPictureEdit1
        Me.clmThumbnail.FieldName = "Thumbnail"
        Me.clmThumbnail.Name = "clmThumbnail"
        Me.clmThumbnail.OptionsColumn.AllowFocus = False
        Me.clmThumbnail.OptionsColumn.AllowSize = False
        Me.clmThumbnail.OptionsColumn.FixedWidth = True
        '
        'RepositoryItemPictureEdit1
        '
        Me.RepositoryItemPictureEdit1.Name = "RepositoryItemPictureEdit1"
        Me.RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        '
        'treeListBand3
        '
        resources.ApplyResources(Me.treeListBand3, "treeListBand3")
        Me.treeListBand3.Columns.Add(Me.clmName)
        Me.treeListBand3.Columns.Add(Me.clmFilePath)
        '
        'clmName
        '
        resources.ApplyResources(Me.clmName, "clmName")
        Me.clmName.FieldName = "Name"
        Me.clmName.Name = "clmName"
        Me.clmName.OptionsColumn.AllowFocus = False
        '
        'clmFilePath
        '
        resources.ApplyResources(Me.clmFilePath, "clmFilePath")
        Me.clmFilePath.FieldName = "FilePath"
        Me.clmFilePath.Name = "clmFilePath"
        Me.clmFilePath.OptionsColumn.AllowFocus = False
        Me.clmFilePath.RowIndex = 1
        '
        'treeListBand4
        '
        resources.ApplyResources(Me.treeListBand4, "treeListBand4")
        Me.treeListBand4.Columns.Add(Me.clmImageSize)
        Me.treeListBand4.Columns.Add(Me.clmFileSize)
        Me.treeListBand4.OptionsBand.AllowSize = False
        Me.treeListBand4.OptionsBand.FixedWidth = True
        '
        'clmImageSize
        '
        resources.ApplyResources(Me.clmImageSize, "clmImageSize")
        Me.clmImageSize.FieldName = "ImageSize"
        Me.clmImageSize.Name = "clmImageSize"
        Me.clmImageSize.OptionsColumn.AllowFocus = False
        Me.clmImageSize.OptionsColumn.AllowSize = False
        Me.clmImageSize.OptionsColumn.FixedWidth = True
        '
        'clmFileSize
        '
        resources.ApplyResources(Me.clmFileSize, "clmFileSize")
        Me.clmFileSize.FieldName = "FileSize"
        Me.clmFileSize.Name = "clmFileSize"
        Me.clmFileSize.OptionsColumn.AllowFocus = False
        Me.clmFileSize.OptionsColumn.AllowSize = False
        Me.clmFileSize.OptionsColumn.FixedWidth = True
        Me.clmFileSize.RowIndex = 1
        '
        'treeListBand5
        '
        resources.ApplyResources(Me.treeListBand5, "treeListBand5")
        Me.treeListBand5.Columns.Add(Me.clmTarSize)
        Me.treeListBand5.Columns.Add(Me.clmTarFileSize)
        '
        'clmTarSize
        '
        resources.ApplyResources(Me.clmTarSize, "clmTarSize")
        Me.clmTarSize.FieldName = "clmTarSize"
        Me.clmTarSize.Name = "clmTarSize"
        Me.clmTarSize.OptionsColumn.AllowFocus = False
        Me.clmTarSize.OptionsColumn.AllowSize = False
        Me.clmTarSize.OptionsColumn.FixedWidth = True
        '
        'clmTarFileSize
        '
        resources.ApplyResources(Me.clmTarFileSize, "clmTarFileSize")
        Me.clmTarFileSize.FieldName = "FileSize"
        Me.clmTarFileSize.Name = "clmTarFileSize"
        Me.clmTarFileSize.OptionsColumn.AllowFocus = False
        Me.clmTarFileSize.OptionsColumn.AllowSize = False
        Me.clmTarFileSize.OptionsColumn.FixedWidth = True
        Me.clmTarFileSize.RowIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectAllToolStripMenuItem, Me.DeselectAllToolStripMenuItem, Me.ToolStripMenuItem3, Me.SelectInverseToolStripMenuItem, Me.ToolStripMenuItem4, Me.OpenPathToolStripMenuItem, Me.OpenWithWindowsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'SelectAllToolStripMenuItem
        '
        resources.ApplyResources(Me.SelectAllToolStripMenuItem, "SelectAllToolStripMenuItem")
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        '
        'DeselectAllToolStripMenuItem
        '
        resources.ApplyResources(Me.DeselectAllToolStripMenuItem, "DeselectAllToolStripMenuItem")
        Me.DeselectAllToolStripMenuItem.Name = "DeselectAllToolStripMenuItem"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'SelectInverseToolStripMenuItem
        '
        resources.ApplyResources(Me.SelectInverseToolStripMenuItem, "SelectInverseToolStripMenuItem")
        Me.SelectInverseToolStripMenuItem.Name = "SelectInverseToolStripMenuItem"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'OpenPathToolStripMenuItem
        '
        resources.ApplyResources(Me.OpenPathToolStripMenuItem, "OpenPathToolStripMenuItem")
        Me.OpenPathToolStripMenuItem.Name = "OpenPathToolStripMenuItem"
        '
        'OpenWithWindowsToolStripMenuItem
        '
        resources.ApplyResources(Me.OpenWithWindowsToolStripMenuItem, "OpenWithWindowsToolStripMenuItem")
        Me.OpenWithWindowsToolStripMenuItem.Name = "OpenWithWindowsToolStripMenuItem"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'cbDefaultSizez
        '
        resources.ApplyResources(Me.cbDefaultSizez, "cbDefaultSizez")
        Me.cbDefaultSizez.Name = "cbDefaultSizez"
        Me.cbDefaultSizez.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cbDefaultSizez.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cbDefaultSizez.Properties.Items.AddRange(New Object() {resources.GetString("cbDefaultSizez.Properties.Items"), resources.GetString("cbDefaultSizez.Properties.Items1"), resources.GetString("cbDefaultSizez.Properties.Items2"), resources.GetString("cbDefaultSizez.Properties.Items3"), resources.GetString("cbDefaultSizez.Properties.Items4"), resources.GetString("cbDefaultSizez.Properties.Items5"), resources.GetString("cbDefaultSizez.Properties.Items6"), resources.GetString("cbDefaultSizez.Properties.Items7"), resources.GetString("cbDefaultSizez.Properties.Items8"), resources.GetString("cbDefaultSizez.Properties.Items9"), resources.GetString("cbDefaultSizez.Properties.Items10"), resources.GetString("cbDefaultSizez.Properties.Items11"), resources.GetString("cbDefaultSizez.Properties.Items12"), resources.GetString("cbDefaultSizez.Properties.Items13")})
        Me.cbDefaultSizez.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbDefaultSizez.StyleController = Me.LayoutControl1
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        resources.ApplyResources(Me.SimpleButton3, "SimpleButton3")
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.StyleController = Me.LayoutControl1
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        resources.ApplyResources(Me.SimpleButton2, "SimpleButton2")
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.StyleController = Me.LayoutControl1
        '
        'pbOriginal
        '
        resources.ApplyResources(Me.pbOriginal, "pbOriginal")
        Me.pbOriginal.Name = "pbOriginal"
        '
        'pbFinal
        '
        resources.ApplyResources(Me.pbFinal, "pbFinal")
        Me.pbFinal.Name = "pbFinal"
        '
        'SimpleButton1
        '
        resources.ApplyResources(Me.SimpleButton1, "SimpleButton1")
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.StyleController = Me.LayoutControl1
        '
        'prgResize
        '
        resources.ApplyResources(Me.prgResize, "prgResize")
        Me.prgResize.Name = "prgResize"
        Me.prgResize.StyleController = Me.LayoutControl1
        '
        'btnSingleImage
        '
        resources.ApplyResources(Me.btnSingleImage, "btnSingleImage")
        Me.btnSingleImage.Name = "btnSingleImage"
        Me.btnSingleImage.StyleController = Me.LayoutControl1
        '
        'btnResize
        '
        resources.ApplyResources(Me.btnResize, "btnResize")
        Me.btnResize.Name = "btnResize"
        Me.btnResize.StyleController = Me.LayoutControl1
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'btnHor
        '
        Me.btnHor.Appearance.Font = CType(resources.GetObject("btnHor.Appearance.Font"), System.Drawing.Font)
        Me.btnHor.Appearance.Options.UseFont = True
        Me.btnHor.Image = CType(resources.GetObject("btnHor.Image"), System.Drawing.Image)
        Me.btnHor.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        resources.ApplyResources(Me.btnHor, "btnHor")
        Me.btnHor.Name = "btnHor"
        Me.btnHor.StyleController = Me.LayoutControl1
        '
        'btnVert
        '
        Me.btnVert.Appearance.Font = CType(resources.GetObject("btnVert.Appearance.Font"), System.Drawing.Font)
        Me.btnVert.Appearance.Options.UseFont = True
        Me.btnVert.Image = CType(resources.GetObject("btnVert.Image"), System.Drawing.Image)
        Me.btnVert.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        resources.ApplyResources(Me.btnVert, "btnVert")
        Me.btnVert.Name = "btnVert"
        Me.btnVert.StyleController = Me.LayoutControl1
        '
        'chkGrayScale
        '
        resources.ApplyResources(Me.chkGrayScale, "chkGrayScale")
        Me.chkGrayScale.Name = "chkGrayScale"
        Me.chkGrayScale.Properties.Caption = resources.GetString("chkGrayScale.Properties.Caption")
        Me.chkGrayScale.StyleController = Me.LayoutControl1
        '
        'txtRate
        '
        resources.ApplyResources(Me.txtRate, "txtRate")
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("txtRate.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtRate.Properties.Mask.EditMask = resources.GetString("txtRate.Properties.Mask.EditMask")
        Me.txtRate.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtRate.Properties.MinValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtRate.StyleController = Me.LayoutControl1
        '
        'chkCompress
        '
        resources.ApplyResources(Me.chkCompress, "chkCompress")
        Me.chkCompress.Name = "chkCompress"
        Me.chkCompress.Properties.Caption = resources.GetString("chkCompress.Properties.Caption")
        Me.chkCompress.StyleController = Me.LayoutControl1
        '
        'cbFormat
        '
        resources.ApplyResources(Me.cbFormat, "cbFormat")
        Me.cbFormat.Name = "cbFormat"
        Me.cbFormat.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cbFormat.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cbFormat.Properties.Items.AddRange(New Object() {resources.GetString("cbFormat.Properties.Items"), resources.GetString("cbFormat.Properties.Items1"), resources.GetString("cbFormat.Properties.Items2"), resources.GetString("cbFormat.Properties.Items3"), resources.GetString("cbFormat.Properties.Items4"), resources.GetString("cbFormat.Properties.Items5")})
        Me.cbFormat.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbFormat.StyleController = Me.LayoutControl1
        '
        'cbSuffix
        '
        resources.ApplyResources(Me.cbSuffix, "cbSuffix")
        Me.cbSuffix.Name = "cbSuffix"
        Me.cbSuffix.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cbSuffix.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cbSuffix.Properties.Items.AddRange(New Object() {resources.GetString("cbSuffix.Properties.Items"), resources.GetString("cbSuffix.Properties.Items1"), resources.GetString("cbSuffix.Properties.Items2"), resources.GetString("cbSuffix.Properties.Items3"), resources.GetString("cbSuffix.Properties.Items4"), resources.GetString("cbSuffix.Properties.Items5"), resources.GetString("cbSuffix.Properties.Items6"), resources.GetString("cbSuffix.Properties.Items7"), resources.GetString("cbSuffix.Properties.Items8"), resources.GetString("cbSuffix.Properties.Items9"), resources.GetString("cbSuffix.Properties.Items10")})
        Me.cbSuffix.StyleController = Me.LayoutControl1
        '
        'cbPrefix
        '
        resources.ApplyResources(Me.cbPrefix, "cbPrefix")
        Me.cbPrefix.Name = "cbPrefix"
        Me.cbPrefix.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cbPrefix.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cbPrefix.Properties.Items.AddRange(New Object() {resources.GetString("cbPrefix.Properties.Items"), resources.GetString("cbPrefix.Properties.Items1"), resources.GetString("cbPrefix.Properties.Items2"), resources.GetString("cbPrefix.Properties.Items3"), resources.GetString("cbPrefix.Properties.Items4"), resources.GetString("cbPrefix.Properties.Items5"), resources.GetString("cbPrefix.Properties.Items6"), resources.GetString("cbPrefix.Properties.Items7"), resources.GetString("cbPrefix.Properties.Items8"), resources.GetString("cbPrefix.Properties.Items9"), resources.GetString("cbPrefix.Properties.Items10")})
        Me.cbPrefix.StyleController = Me.LayoutControl1
        '
        'txtHeight
        '
        resources.ApplyResources(Me.txtHeight, "txtHeight")
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("txtHeight.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtHeight.Properties.Mask.MaskType = CType(resources.GetObject("txtHeight.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.txtHeight.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtHeight.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtHeight.StyleController = Me.LayoutControl1
        '
        'txtWidth
        '
        resources.ApplyResources(Me.txtWidth, "txtWidth")
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("txtWidth.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtWidth.Properties.Mask.MaskType = CType(resources.GetObject("txtWidth.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.txtWidth.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtWidth.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtWidth.StyleController = Me.LayoutControl1
        '
        'txtFixedHeight
        '
        resources.ApplyResources(Me.txtFixedHeight, "txtFixedHeight")
        Me.txtFixedHeight.Name = "txtFixedHeight"
        Me.txtFixedHeight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("txtFixedHeight.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtFixedHeight.Properties.Mask.EditMask = resources.GetString("txtFixedHeight.Properties.Mask.EditMask")
        Me.txtFixedHeight.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtFixedHeight.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtFixedHeight.StyleController = Me.LayoutControl1
        '
        'txtFixedWidth
        '
        resources.ApplyResources(Me.txtFixedWidth, "txtFixedWidth")
        Me.txtFixedWidth.Name = "txtFixedWidth"
        Me.txtFixedWidth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("txtFixedWidth.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtFixedWidth.Properties.Mask.EditMask = resources.GetString("txtFixedWidth.Properties.Mask.EditMask")
        Me.txtFixedWidth.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtFixedWidth.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtFixedWidth.StyleController = Me.LayoutControl1
        '
        'cbIconSize
        '
        resources.ApplyResources(Me.cbIconSize, "cbIconSize")
        Me.cbIconSize.Name = "cbIconSize"
        Me.cbIconSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cbIconSize.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cbIconSize.Properties.Items.AddRange(New Object() {resources.GetString("cbIconSize.Properties.Items"), resources.GetString("cbIconSize.Properties.Items1"), resources.GetString("cbIconSize.Properties.Items2"), resources.GetString("cbIconSize.Properties.Items3"), resources.GetString("cbIconSize.Properties.Items4"), resources.GetString("cbIconSize.Properties.Items5"), resources.GetString("cbIconSize.Properties.Items6"), resources.GetString("cbIconSize.Properties.Items7"), resources.GetString("cbIconSize.Properties.Items8"), resources.GetString("cbIconSize.Properties.Items9"), resources.GetString("cbIconSize.Properties.Items10"), resources.GetString("cbIconSize.Properties.Items11")})
        Me.cbIconSize.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbIconSize.StyleController = Me.LayoutControl1
        '
        'txtSizePercentage
        '
        resources.ApplyResources(Me.txtSizePercentage, "txtSizePercentage")
        Me.txtSizePercentage.Name = "txtSizePercentage"
        Me.txtSizePercentage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("txtSizePercentage.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtSizePercentage.Properties.Mask.EditMask = resources.GetString("txtSizePercentage.Properties.Mask.EditMask")
        Me.txtSizePercentage.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.txtSizePercentage.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtSizePercentage.StyleController = Me.LayoutControl1
        '
        'rbCustomSize
        '
        resources.ApplyResources(Me.rbCustomSize, "rbCustomSize")
        Me.rbCustomSize.Name = "rbCustomSize"
        Me.rbCustomSize.Properties.Caption = resources.GetString("rbCustomSize.Properties.Caption")
        Me.rbCustomSize.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.rbCustomSize.Properties.RadioGroupIndex = 1
        Me.rbCustomSize.StyleController = Me.LayoutControl1
        Me.rbCustomSize.TabStop = False
        '
        'rbFixedHeight
        '
        resources.ApplyResources(Me.rbFixedHeight, "rbFixedHeight")
        Me.rbFixedHeight.Name = "rbFixedHeight"
        Me.rbFixedHeight.Properties.Caption = resources.GetString("rbFixedHeight.Properties.Caption")
        Me.rbFixedHeight.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.rbFixedHeight.Properties.RadioGroupIndex = 1
        Me.rbFixedHeight.StyleController = Me.LayoutControl1
        Me.rbFixedHeight.TabStop = False
        '
        'rbFixedWidth
        '
        resources.ApplyResources(Me.rbFixedWidth, "rbFixedWidth")
        Me.rbFixedWidth.Name = "rbFixedWidth"
        Me.rbFixedWidth.Properties.Caption = resources.GetString("rbFixedWidth.Properties.Caption")
        Me.rbFixedWidth.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.rbFixedWidth.Properties.RadioGroupIndex = 1
        Me.rbFixedWidth.StyleController = Me.LayoutControl1
        Me.rbFixedWidth.TabStop = False
        '
        'rbIconSize
        '
        resources.ApplyResources(Me.rbIconSize, "rbIconSize")
        Me.rbIconSize.Name = "rbIconSize"
        Me.rbIconSize.Properties.Caption = resources.GetString("rbIconSize.Properties.Caption")
        Me.rbIconSize.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.rbIconSize.Properties.RadioGroupIndex = 1
        Me.rbIconSize.StyleController = Me.LayoutControl1
        Me.rbIconSize.TabStop = False
        '
        'rbPercentage
        '
        resources.ApplyResources(Me.rbPercentage, "rbPercentage")
        Me.rbPercentage.Name = "rbPercentage"
        Me.rbPercentage.Properties.Caption = resources.GetString("rbPercentage.Properties.Caption")
        Me.rbPercentage.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.rbPercentage.Properties.RadioGroupIndex = 1
        Me.rbPercentage.StyleController = Me.LayoutControl1
        '
        'btnClearList
        '
        resources.ApplyResources(Me.btnClearList, "btnClearList")
        Me.btnClearList.Name = "btnClearList"
        Me.btnClearList.StyleController = Me.LayoutControl1
        '
        'btnInverseSelection
        '
        resources.ApplyResources(Me.btnInverseSelection, "btnInverseSelection")
        Me.btnInverseSelection.Name = "btnInverseSelection"
        Me.btnInverseSelection.StyleController = Me.LayoutControl1
        '
        'btnClearSelection
        '
        resources.ApplyResources(Me.btnClearSelection, "btnClearSelection")
        Me.btnClearSelection.Name = "btnClearSelection"
        Me.btnClearSelection.StyleController = Me.LayoutControl1
        '
        'btnSelectAll
        '
        resources.ApplyResources(Me.btnSelectAll, "btnSelectAll")
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.StyleController = Me.LayoutControl1
        '
        'btnSearch
        '
        resources.ApplyResources(Me.btnSearch, "btnSearch")
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.StyleController = Me.LayoutControl1
        '
        'prgProgress
        '
        resources.ApplyResources(Me.prgProgress, "prgProgress")
        Me.prgProgress.Name = "prgProgress"
        Me.prgProgress.StyleController = Me.LayoutControl1
        '
        'cbTo
        '
        resources.ApplyResources(Me.cbTo, "cbTo")
        Me.cbTo.Name = "cbTo"
        SerializableAppearanceObject2.Options.UseFont = True
        Me.cbTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cbTo.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines), resources.GetString("cbTo.Properties.Buttons1"), CType(resources.GetObject("cbTo.Properties.Buttons2"), Integer), CType(resources.GetObject("cbTo.Properties.Buttons3"), Boolean), CType(resources.GetObject("cbTo.Properties.Buttons4"), Boolean), CType(resources.GetObject("cbTo.Properties.Buttons5"), Boolean), CType(resources.GetObject("cbTo.Properties.Buttons6"), DevExpress.XtraEditors.ImageLocation), CType(resources.GetObject("cbTo.Properties.Buttons7"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, resources.GetString("cbTo.Properties.Buttons8"), resources.GetObject("cbTo.Properties.Buttons9"), CType(resources.GetObject("cbTo.Properties.Buttons10"), DevExpress.Utils.SuperToolTip), CType(resources.GetObject("cbTo.Properties.Buttons11"), Boolean)), New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cbTo.Properties.Buttons12"), DevExpress.XtraEditors.Controls.ButtonPredefines), resources.GetString("cbTo.Properties.Buttons13"), CType(resources.GetObject("cbTo.Properties.Buttons14"), Integer), CType(resources.GetObject("cbTo.Properties.Buttons15"), Boolean), CType(resources.GetObject("cbTo.Properties.Buttons16"), Boolean), CType(resources.GetObject("cbTo.Properties.Buttons17"), Boolean), CType(resources.GetObject("cbTo.Properties.Buttons18"), DevExpress.XtraEditors.ImageLocation), CType(resources.GetObject("cbTo.Properties.Buttons19"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, resources.GetString("cbTo.Properties.Buttons20"), resources.GetObject("cbTo.Properties.Buttons21"), CType(resources.GetObject("cbTo.Properties.Buttons22"), DevExpress.Utils.SuperToolTip), CType(resources.GetObject("cbTo.Properties.Buttons23"), Boolean))})
        Me.cbTo.Properties.Items.AddRange(New Object() {resources.GetString("cbTo.Properties.Items"), resources.GetString("cbTo.Properties.Items1"), resources.GetString("cbTo.Properties.Items2"), resources.GetString("cbTo.Properties.Items3")})
        Me.cbTo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbTo.StyleController = Me.LayoutControl1
        '
        'txtFrom
        '
        resources.ApplyResources(Me.txtFrom, "txtFrom")
        Me.txtFrom.Name = "txtFrom"
        SerializableAppearanceObject3.Options.UseFont = True
        Me.txtFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("txtFrom.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines), resources.GetString("txtFrom.Properties.Buttons1"), CType(resources.GetObject("txtFrom.Properties.Buttons2"), Integer), CType(resources.GetObject("txtFrom.Properties.Buttons3"), Boolean), CType(resources.GetObject("txtFrom.Properties.Buttons4"), Boolean), CType(resources.GetObject("txtFrom.Properties.Buttons5"), Boolean), CType(resources.GetObject("txtFrom.Properties.Buttons6"), DevExpress.XtraEditors.ImageLocation), CType(resources.GetObject("txtFrom.Properties.Buttons7"), System.Drawing.Image), New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, resources.GetString("txtFrom.Properties.Buttons8"), resources.GetObject("txtFrom.Properties.Buttons9"), CType(resources.GetObject("txtFrom.Properties.Buttons10"), DevExpress.Utils.SuperToolTip), CType(resources.GetObject("txtFrom.Properties.Buttons11"), Boolean))})
        Me.txtFrom.Properties.ReadOnly = True
        Me.txtFrom.StyleController = Me.LayoutControl1
        '
        'cbName
        '
        resources.ApplyResources(Me.cbName, "cbName")
        Me.cbName.Name = "cbName"
        Me.cbName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cbName.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cbName.Properties.Items.AddRange(New Object() {resources.GetString("cbName.Properties.Items")})
        Me.cbName.StyleController = Me.LayoutControl1
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(563, 80)
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.AppearanceItemCaption.Font = CType(resources.GetObject("LayoutControlGroup1.AppearanceItemCaption.Font"), System.Drawing.Font)
        Me.LayoutControlGroup1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.LayoutControlGroup6, Me.TabbedControlGroup2, Me.TabbedControlGroup1, Me.LayoutControlItem35, Me.LayoutControlItem36, Me.LayoutControlItem39, Me.LayoutControlGroup5, Me.LayoutControlItem42, Me.EmptySpaceItem1, Me.LayoutControlGroup8, Me.EmptySpaceItem2, Me.LayoutControlGroup7})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(966, 622)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.AppearanceGroup.Font = CType(resources.GetObject("LayoutControlGroup2.AppearanceGroup.Font"), System.Drawing.Font)
        Me.LayoutControlGroup2.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem4, Me.LayoutControlItem2, Me.LayoutControlItem1, Me.LayoutControlItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(964, 107)
        resources.ApplyResources(Me.LayoutControlGroup2, "LayoutControlGroup2")
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnSearch
        Me.LayoutControlItem4.Location = New System.Drawing.Point(855, 52)
        Me.LayoutControlItem4.MaxSize = New System.Drawing.Size(101, 27)
        Me.LayoutControlItem4.MinSize = New System.Drawing.Size(101, 27)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(101, 27)
        Me.LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.cbTo
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(956, 26)
        resources.ApplyResources(Me.LayoutControlItem2, "LayoutControlItem2")
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(85, 14)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtFrom
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(956, 26)
        resources.ApplyResources(Me.LayoutControlItem1, "LayoutControlItem1")
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(85, 14)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.prgProgress
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 52)
        Me.LayoutControlItem3.MinSize = New System.Drawing.Size(54, 20)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(855, 27)
        Me.LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        resources.ApplyResources(Me.LayoutControlItem3, "LayoutControlItem3")
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(85, 14)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.AppearanceGroup.Font = CType(resources.GetObject("LayoutControlGroup3.AppearanceGroup.Font"), System.Drawing.Font)
        Me.LayoutControlGroup3.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.LayoutControlItem37})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 107)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(571, 239)
        resources.ApplyResources(Me.LayoutControlGroup3, "LayoutControlGroup3")
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnSelectAll
        Me.LayoutControlItem7.Location = New System.Drawing.Point(410, 0)
        Me.LayoutControlItem7.MaxSize = New System.Drawing.Size(152, 26)
        Me.LayoutControlItem7.MinSize = New System.Drawing.Size(152, 26)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(153, 26)
        Me.LayoutControlItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnClearSelection
        Me.LayoutControlItem8.Location = New System.Drawing.Point(137, 0)
        Me.LayoutControlItem8.MaxSize = New System.Drawing.Size(136, 26)
        Me.LayoutControlItem8.MinSize = New System.Drawing.Size(136, 26)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(136, 26)
        Me.LayoutControlItem8.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnInverseSelection
        Me.LayoutControlItem9.Location = New System.Drawing.Point(273, 0)
        Me.LayoutControlItem9.MaxSize = New System.Drawing.Size(137, 26)
        Me.LayoutControlItem9.MinSize = New System.Drawing.Size(137, 26)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(137, 26)
        Me.LayoutControlItem9.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnClearList
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.MaxSize = New System.Drawing.Size(137, 26)
        Me.LayoutControlItem10.MinSize = New System.Drawing.Size(137, 26)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(137, 26)
        Me.LayoutControlItem10.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem37
        '
        Me.LayoutControlItem37.Control = Me.tlImages
        Me.LayoutControlItem37.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem37.Name = "LayoutControlItem37"
        Me.LayoutControlItem37.Size = New System.Drawing.Size(563, 185)
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem37.TextVisible = False
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.AppearanceGroup.Font = CType(resources.GetObject("LayoutControlGroup6.AppearanceGroup.Font"), System.Drawing.Font)
        Me.LayoutControlGroup6.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem23, Me.LayoutControlItem22, Me.LayoutControlItem24})
        Me.LayoutControlGroup6.Location = New System.Drawing.Point(278, 398)
        Me.LayoutControlGroup6.Name = "LayoutControlGroup6"
        Me.LayoutControlGroup6.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(293, 69)
        resources.ApplyResources(Me.LayoutControlGroup6, "LayoutControlGroup6")
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.Control = Me.cbName
        Me.LayoutControlItem23.Location = New System.Drawing.Point(90, 0)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(98, 41)
        resources.ApplyResources(Me.LayoutControlItem23, "LayoutControlItem23")
        Me.LayoutControlItem23.TextLocation = DevExpress.Utils.Locations.Bottom
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(85, 14)
        '
        'LayoutControlItem22
        '
        Me.LayoutControlItem22.Control = Me.cbPrefix
        Me.LayoutControlItem22.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem22.Name = "LayoutControlItem22"
        Me.LayoutControlItem22.Size = New System.Drawing.Size(90, 41)
        resources.ApplyResources(Me.LayoutControlItem22, "LayoutControlItem22")
        Me.LayoutControlItem22.TextLocation = DevExpress.Utils.Locations.Bottom
        Me.LayoutControlItem22.TextSize = New System.Drawing.Size(85, 14)
        '
        'LayoutControlItem24
        '
        Me.LayoutControlItem24.Control = Me.cbSuffix
        Me.LayoutControlItem24.Location = New System.Drawing.Point(188, 0)
        Me.LayoutControlItem24.Name = "LayoutControlItem24"
        Me.LayoutControlItem24.Size = New System.Drawing.Size(97, 41)
        resources.ApplyResources(Me.LayoutControlItem24, "LayoutControlItem24")
        Me.LayoutControlItem24.TextLocation = DevExpress.Utils.Locations.Bottom
        Me.LayoutControlItem24.TextSize = New System.Drawing.Size(85, 14)
        '
        'TabbedControlGroup2
        '
        Me.TabbedControlGroup2.AppearanceTabPage.Header.Font = CType(resources.GetObject("TabbedControlGroup2.AppearanceTabPage.Header.Font"), System.Drawing.Font)
        Me.TabbedControlGroup2.AppearanceTabPage.Header.Options.UseFont = True
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderActive.Font = CType(resources.GetObject("TabbedControlGroup2.AppearanceTabPage.HeaderActive.Font"), System.Drawing.Font)
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderDisabled.Font = CType(resources.GetObject("TabbedControlGroup2.AppearanceTabPage.HeaderDisabled.Font"), System.Drawing.Font)
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderHotTracked.Font = CType(resources.GetObject("TabbedControlGroup2.AppearanceTabPage.HeaderHotTracked.Font"), System.Drawing.Font)
        Me.TabbedControlGroup2.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.TabbedControlGroup2.Location = New System.Drawing.Point(278, 467)
        Me.TabbedControlGroup2.Name = "TabbedControlGroup2"
        Me.TabbedControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.TabbedControlGroup2.SelectedTabPage = Me.LayoutControlGroup9
        Me.TabbedControlGroup2.SelectedTabPageIndex = 0
        Me.TabbedControlGroup2.Size = New System.Drawing.Size(293, 81)
        Me.TabbedControlGroup2.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup9, Me.LayoutControlGroup11})
        '
        'LayoutControlGroup9
        '
        Me.LayoutControlGroup9.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem29, Me.LayoutControlItem31, Me.LayoutControlItem33, Me.LayoutControlItem34, Me.LayoutControlItem5, Me.LayoutControlItem40})
        Me.LayoutControlGroup9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup9.Name = "LayoutControlGroup9"
        Me.LayoutControlGroup9.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup9.Size = New System.Drawing.Size(283, 50)
        resources.ApplyResources(Me.LayoutControlGroup9, "LayoutControlGroup9")
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.btnVert
        Me.LayoutControlItem29.Location = New System.Drawing.Point(209, 24)
        Me.LayoutControlItem29.MaxSize = New System.Drawing.Size(0, 26)
        Me.LayoutControlItem29.MinSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(74, 26)
        Me.LayoutControlItem29.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextVisible = False
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.btnHor
        Me.LayoutControlItem31.Location = New System.Drawing.Point(134, 24)
        Me.LayoutControlItem31.MinSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(75, 26)
        Me.LayoutControlItem31.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextVisible = False
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.Label1
        Me.LayoutControlItem33.Location = New System.Drawing.Point(134, 0)
        Me.LayoutControlItem33.MaxSize = New System.Drawing.Size(149, 24)
        Me.LayoutControlItem33.MinSize = New System.Drawing.Size(149, 24)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(149, 24)
        Me.LayoutControlItem33.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem33.TextVisible = False
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.Label2
        Me.LayoutControlItem34.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem34.MaxSize = New System.Drawing.Size(134, 24)
        Me.LayoutControlItem34.MinSize = New System.Drawing.Size(134, 24)
        Me.LayoutControlItem34.Name = "LayoutControlItem34"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(134, 24)
        Me.LayoutControlItem34.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem34.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.SimpleButton2
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem5.MinSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(67, 26)
        Me.LayoutControlItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem40
        '
        Me.LayoutControlItem40.Control = Me.SimpleButton3
        Me.LayoutControlItem40.Location = New System.Drawing.Point(67, 24)
        Me.LayoutControlItem40.MinSize = New System.Drawing.Size(28, 26)
        Me.LayoutControlItem40.Name = "LayoutControlItem40"
        Me.LayoutControlItem40.Size = New System.Drawing.Size(67, 26)
        Me.LayoutControlItem40.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem40.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem40.TextVisible = False
        '
        'LayoutControlGroup11
        '
        Me.LayoutControlGroup11.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem28})
        Me.LayoutControlGroup11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup11.Name = "LayoutControlGroup11"
        Me.LayoutControlGroup11.Size = New System.Drawing.Size(283, 50)
        resources.ApplyResources(Me.LayoutControlGroup11, "LayoutControlGroup11")
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.chkGrayScale
        Me.LayoutControlItem28.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem28.MinSize = New System.Drawing.Size(74, 23)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(283, 50)
        Me.LayoutControlItem28.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextVisible = False
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.AppearanceTabPage.Header.Font = CType(resources.GetObject("TabbedControlGroup1.AppearanceTabPage.Header.Font"), System.Drawing.Font)
        Me.TabbedControlGroup1.AppearanceTabPage.Header.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderActive.Font = CType(resources.GetObject("TabbedControlGroup1.AppearanceTabPage.HeaderActive.Font"), System.Drawing.Font)
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderActive.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderDisabled.Font = CType(resources.GetObject("TabbedControlGroup1.AppearanceTabPage.HeaderDisabled.Font"), System.Drawing.Font)
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderDisabled.Options.UseFont = True
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderHotTracked.Font = CType(resources.GetObject("TabbedControlGroup1.AppearanceTabPage.HeaderHotTracked.Font"), System.Drawing.Font)
        Me.TabbedControlGroup1.AppearanceTabPage.HeaderHotTracked.Options.UseFont = True
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(571, 107)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.TabbedControlGroup1.SelectedTabPage = Me.LayoutControlGroup4
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(393, 467)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4, Me.LayoutControlGroup10})
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem41})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(383, 436)
        resources.ApplyResources(Me.LayoutControlGroup4, "LayoutControlGroup4")
        '
        'LayoutControlItem41
        '
        Me.LayoutControlItem41.Control = Me.pbOriginal
        Me.LayoutControlItem41.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem41.Name = "LayoutControlItem41"
        Me.LayoutControlItem41.Size = New System.Drawing.Size(383, 436)
        Me.LayoutControlItem41.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem41.TextVisible = False
        '
        'LayoutControlGroup10
        '
        Me.LayoutControlGroup10.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem44})
        Me.LayoutControlGroup10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup10.Name = "LayoutControlGroup10"
        Me.LayoutControlGroup10.Size = New System.Drawing.Size(383, 436)
        resources.ApplyResources(Me.LayoutControlGroup10, "LayoutControlGroup10")
        '
        'LayoutControlItem44
        '
        Me.LayoutControlItem44.Control = Me.pbFinal
        Me.LayoutControlItem44.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem44.Name = "LayoutControlItem44"
        Me.LayoutControlItem44.Size = New System.Drawing.Size(383, 436)
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem44.TextVisible = False
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.btnResize
        Me.LayoutControlItem35.Location = New System.Drawing.Point(697, 594)
        Me.LayoutControlItem35.MaxSize = New System.Drawing.Size(135, 26)
        Me.LayoutControlItem35.MinSize = New System.Drawing.Size(135, 26)
        Me.LayoutControlItem35.Name = "LayoutControlItem35"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(135, 26)
        Me.LayoutControlItem35.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem35.TextVisible = False
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.btnSingleImage
        Me.LayoutControlItem36.Location = New System.Drawing.Point(832, 594)
        Me.LayoutControlItem36.MaxSize = New System.Drawing.Size(132, 26)
        Me.LayoutControlItem36.MinSize = New System.Drawing.Size(132, 26)
        Me.LayoutControlItem36.Name = "LayoutControlItem36"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(132, 26)
        Me.LayoutControlItem36.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem36.TextVisible = False
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.prgResize
        Me.LayoutControlItem39.Location = New System.Drawing.Point(571, 574)
        Me.LayoutControlItem39.Name = "LayoutControlItem39"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(393, 20)
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem39.TextVisible = False
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.AppearanceGroup.Font = CType(resources.GetObject("LayoutControlGroup5.AppearanceGroup.Font"), System.Drawing.Font)
        Me.LayoutControlGroup5.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem32, Me.LayoutControlItem11, Me.LayoutControlItem16, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.LayoutControlItem19, Me.LayoutControlItem20, Me.LayoutControlItem21, Me.LayoutControlItem30, Me.LayoutControlItem38, Me.LayoutControlItem43})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 346)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(278, 196)
        resources.ApplyResources(Me.LayoutControlGroup5, "LayoutControlGroup5")
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.rbIconSize
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(87, 24)
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.rbFixedWidth
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(88, 24)
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.rbFixedHeight
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(87, 24)
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.rbCustomSize
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(83, 24)
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.Label3
        Me.LayoutControlItem32.Location = New System.Drawing.Point(0, 120)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(83, 24)
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem32.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.rbPercentage
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(87, 24)
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.txtSizePercentage
        Me.LayoutControlItem16.Location = New System.Drawing.Point(87, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(183, 24)
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.cbIconSize
        Me.LayoutControlItem17.Location = New System.Drawing.Point(87, 24)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(183, 24)
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.txtFixedWidth
        Me.LayoutControlItem18.Location = New System.Drawing.Point(88, 48)
        Me.LayoutControlItem18.MaxSize = New System.Drawing.Size(182, 24)
        Me.LayoutControlItem18.MinSize = New System.Drawing.Size(182, 24)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(182, 24)
        Me.LayoutControlItem18.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.txtFixedHeight
        Me.LayoutControlItem19.Location = New System.Drawing.Point(87, 72)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(183, 24)
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.txtWidth
        Me.LayoutControlItem20.Location = New System.Drawing.Point(178, 96)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(92, 24)
        resources.ApplyResources(Me.LayoutControlItem20, "LayoutControlItem20")
        Me.LayoutControlItem20.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(33, 14)
        Me.LayoutControlItem20.TextToControlDistance = 5
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.txtHeight
        Me.LayoutControlItem21.Location = New System.Drawing.Point(83, 96)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(95, 24)
        resources.ApplyResources(Me.LayoutControlItem21, "LayoutControlItem21")
        Me.LayoutControlItem21.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(36, 14)
        Me.LayoutControlItem21.TextToControlDistance = 5
        '
        'LayoutControlItem30
        '
        Me.LayoutControlItem30.Control = Me.cbDefaultSizez
        Me.LayoutControlItem30.Location = New System.Drawing.Point(83, 120)
        Me.LayoutControlItem30.Name = "LayoutControlItem30"
        Me.LayoutControlItem30.Size = New System.Drawing.Size(187, 24)
        Me.LayoutControlItem30.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem30.TextVisible = False
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.txtSquare
        Me.LayoutControlItem38.Location = New System.Drawing.Point(83, 144)
        Me.LayoutControlItem38.MaxSize = New System.Drawing.Size(187, 24)
        Me.LayoutControlItem38.MinSize = New System.Drawing.Size(187, 24)
        Me.LayoutControlItem38.Name = "LayoutControlItem38"
        Me.LayoutControlItem38.Size = New System.Drawing.Size(187, 24)
        Me.LayoutControlItem38.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem38.TextVisible = False
        '
        'LayoutControlItem43
        '
        Me.LayoutControlItem43.Control = Me.rbSquare
        Me.LayoutControlItem43.Location = New System.Drawing.Point(0, 144)
        Me.LayoutControlItem43.Name = "LayoutControlItem43"
        Me.LayoutControlItem43.Size = New System.Drawing.Size(83, 24)
        Me.LayoutControlItem43.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem43.TextVisible = False
        '
        'LayoutControlItem42
        '
        Me.LayoutControlItem42.Control = Me.SimpleButton1
        Me.LayoutControlItem42.Location = New System.Drawing.Point(433, 548)
        Me.LayoutControlItem42.MaxSize = New System.Drawing.Size(138, 30)
        Me.LayoutControlItem42.MinSize = New System.Drawing.Size(138, 30)
        Me.LayoutControlItem42.Name = "LayoutControlItem42"
        Me.LayoutControlItem42.Size = New System.Drawing.Size(138, 46)
        Me.LayoutControlItem42.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem42.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem42.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(278, 548)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(155, 46)
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.AppearanceGroup.Font = CType(resources.GetObject("LayoutControlGroup8.AppearanceGroup.Font"), System.Drawing.Font)
        Me.LayoutControlGroup8.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem27, Me.LayoutControlItem26})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 542)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(278, 52)
        resources.ApplyResources(Me.LayoutControlGroup8, "LayoutControlGroup8")
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.chkCompress
        Me.LayoutControlItem26.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(135, 24)
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem26.TextVisible = False
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.txtRate
        Me.LayoutControlItem27.Location = New System.Drawing.Point(135, 0)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(135, 24)
        resources.ApplyResources(Me.LayoutControlItem27, "LayoutControlItem27")
        Me.LayoutControlItem27.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(48, 14)
        Me.LayoutControlItem27.TextToControlDistance = 5
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 594)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(697, 26)
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.AppearanceGroup.Font = CType(resources.GetObject("LayoutControlGroup7.AppearanceGroup.Font"), System.Drawing.Font)
        Me.LayoutControlGroup7.AppearanceGroup.Options.UseFont = True
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem25})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(278, 346)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(293, 52)
        resources.ApplyResources(Me.LayoutControlGroup7, "LayoutControlGroup7")
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.cbFormat
        Me.LayoutControlItem25.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(285, 24)
        resources.ApplyResources(Me.LayoutControlItem25, "LayoutControlItem25")
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(85, 14)
        '
        'cmsListBox
        '
        Me.cmsListBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddImageToolStripMenuItem, Me.RemoveImageFromListToolStripMenuItem, Me.ToolStripMenuItem1, Me.OpenContainingFolderToolStripMenuItem, Me.ToolStripMenuItem2, Me.ViewImagePropertiesToolStripMenuItem})
        Me.cmsListBox.Name = "cmsListBox"
        resources.ApplyResources(Me.cmsListBox, "cmsListBox")
        '
        'AddImageToolStripMenuItem
        '
        Me.AddImageToolStripMenuItem.Name = "AddImageToolStripMenuItem"
        resources.ApplyResources(Me.AddImageToolStripMenuItem, "AddImageToolStripMenuItem")
        '
        'RemoveImageFromListToolStripMenuItem
        '
        Me.RemoveImageFromListToolStripMenuItem.Name = "RemoveImageFromListToolStripMenuItem"
        resources.ApplyResources(Me.RemoveImageFromListToolStripMenuItem, "RemoveImageFromListToolStripMenuItem")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'OpenContainingFolderToolStripMenuItem
        '
        Me.OpenContainingFolderToolStripMenuItem.Name = "OpenContainingFolderToolStripMenuItem"
        resources.ApplyResources(Me.OpenContainingFolderToolStripMenuItem, "OpenContainingFolderToolStripMenuItem")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'ViewImagePropertiesToolStripMenuItem
        '
        Me.ViewImagePropertiesToolStripMenuItem.Name = "ViewImagePropertiesToolStripMenuItem"
        resources.ApplyResources(Me.ViewImagePropertiesToolStripMenuItem, "ViewImagePropertiesToolStripMenuItem")
        '
        'UC_BatchMode
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "UC_BatchMode"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.rbSquare.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSquare.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tlImages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.cbDefaultSizez.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prgResize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGrayScale.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCompress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbFormat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbSuffix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbPrefix.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFixedHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFixedWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbIconSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSizePercentage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbCustomSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbFixedHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbFixedWidth.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbIconSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbPercentage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prgProgress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsListBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
