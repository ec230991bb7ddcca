<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMessageBoxBasic
    Inherits GARTALIN.Windows.Forms.FormBasic

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMessageBoxBasic))
        Dim BlendItems1 As GARTALIN.Windows.Forms.cBlendItems = New GARTALIN.Windows.Forms.cBlendItems
        Dim DesignerRectTracker2 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim DesignerRectTracker1 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim BlendItems2 As GARTALIN.Windows.Forms.cBlendItems = New GARTALIN.Windows.Forms.cBlendItems
        Dim DesignerRectTracker4 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim DesignerRectTracker3 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim BlendItems3 As GARTALIN.Windows.Forms.cBlendItems = New GARTALIN.Windows.Forms.cBlendItems
        Dim DesignerRectTracker6 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim DesignerRectTracker5 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim BlendItems4 As GARTALIN.Windows.Forms.cBlendItems = New GARTALIN.Windows.Forms.cBlendItems
        Dim DesignerRectTracker8 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim DesignerRectTracker7 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim BlendItems5 As GARTALIN.Windows.Forms.cBlendItems = New GARTALIN.Windows.Forms.cBlendItems
        Dim DesignerRectTracker10 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim DesignerRectTracker9 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim BlendItems6 As GARTALIN.Windows.Forms.cBlendItems = New GARTALIN.Windows.Forms.cBlendItems
        Dim DesignerRectTracker11 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim DesignerRectTracker12 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim BlendItems7 As GARTALIN.Windows.Forms.cBlendItems = New GARTALIN.Windows.Forms.cBlendItems
        Dim DesignerRectTracker14 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Dim DesignerRectTracker13 As GARTALIN.Windows.Forms.DesignerRectTracker = New GARTALIN.Windows.Forms.DesignerRectTracker
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnIgnore = New GARTALIN.Windows.Forms.CButton
        Me.btnRetry = New GARTALIN.Windows.Forms.CButton
        Me.btnAbort = New GARTALIN.Windows.Forms.CButton
        Me.btnYes = New GARTALIN.Windows.Forms.CButton
        Me.btnNo = New GARTALIN.Windows.Forms.CButton
        Me.btnOK = New GARTALIN.Windows.Forms.CButton
        Me.btnCancel = New GARTALIN.Windows.Forms.CButton
        Me.lblMessage = New System.Windows.Forms.Label
        Me.LabelControl1 = New GARTALIN.Windows.Forms.Controls.LabelControl
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMessage, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 25)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(5)
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(340, 80)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnIgnore)
        Me.Panel1.Controls.Add(Me.btnRetry)
        Me.Panel1.Controls.Add(Me.btnAbort)
        Me.Panel1.Controls.Add(Me.btnYes)
        Me.Panel1.Controls.Add(Me.btnNo)
        Me.Panel1.Controls.Add(Me.btnOK)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(5, 45)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 30)
        Me.Panel1.TabIndex = 0
        '
        'btnIgnore
        '
        Me.btnIgnore.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DesignerRectTracker2.IsActive = False
        DesignerRectTracker2.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker1.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnIgnore.CenterPtTracker = DesignerRectTracker2
        BlendItems1.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        BlendItems1.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.btnIgnore.ColorFillBlend = BlendItems1
        Me.btnIgnore.ColorFillSolid = System.Drawing.Color.Orange
        Me.btnIgnore.Corners.All = CType(1, Short)
        Me.btnIgnore.Corners.LowerLeft = CType(1, Short)
        Me.btnIgnore.Corners.LowerRight = CType(1, Short)
        Me.btnIgnore.Corners.UpperLeft = CType(1, Short)
        Me.btnIgnore.Corners.UpperRight = CType(1, Short)
        Me.btnIgnore.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnIgnore.FillType = GARTALIN.Windows.Forms.CButton.eFillType.Solid
        Me.btnIgnore.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnIgnore.FocalPoints.CenterPtX = 0.5333334!
        Me.btnIgnore.FocalPoints.CenterPtY = 0.5333334!
        Me.btnIgnore.FocalPoints.FocusPtX = 0.0!
        Me.btnIgnore.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker1.IsActive = False
        DesignerRectTracker1.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker2.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnIgnore.FocusPtTracker = DesignerRectTracker1
        Me.btnIgnore.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnIgnore.ForeColor = System.Drawing.Color.Black
        Me.btnIgnore.Image = Nothing
        Me.btnIgnore.ImageIndex = 0
        Me.btnIgnore.ImageSize = New System.Drawing.Size(16, 16)
        Me.btnIgnore.Location = New System.Drawing.Point(-300, 0)
        Me.btnIgnore.Name = "btnIgnore"
        Me.btnIgnore.Padding = New System.Windows.Forms.Padding(2)
        Me.btnIgnore.Shape = GARTALIN.Windows.Forms.CButton.eShape.Rectangle
        Me.btnIgnore.SideImage = Nothing
        Me.btnIgnore.SideImageSize = New System.Drawing.Size(48, 48)
        Me.btnIgnore.Size = New System.Drawing.Size(90, 30)
        Me.btnIgnore.TabIndex = 1
        Me.btnIgnore.Text = "Ignore"
        Me.btnIgnore.TextMargin = New System.Windows.Forms.Padding(2)
        Me.btnIgnore.TextShadowShow = False
        Me.btnIgnore.UseMnemonic = True
        '
        'btnRetry
        '
        Me.btnRetry.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DesignerRectTracker4.IsActive = False
        DesignerRectTracker4.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker3.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnRetry.CenterPtTracker = DesignerRectTracker4
        BlendItems2.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        BlendItems2.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.btnRetry.ColorFillBlend = BlendItems2
        Me.btnRetry.ColorFillSolid = System.Drawing.Color.GreenYellow
        Me.btnRetry.Corners.All = CType(1, Short)
        Me.btnRetry.Corners.LowerLeft = CType(1, Short)
        Me.btnRetry.Corners.LowerRight = CType(1, Short)
        Me.btnRetry.Corners.UpperLeft = CType(1, Short)
        Me.btnRetry.Corners.UpperRight = CType(1, Short)
        Me.btnRetry.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnRetry.FillType = GARTALIN.Windows.Forms.CButton.eFillType.Solid
        Me.btnRetry.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnRetry.FocalPoints.CenterPtX = 0.4333333!
        Me.btnRetry.FocalPoints.CenterPtY = 0.4!
        Me.btnRetry.FocalPoints.FocusPtX = 0.0!
        Me.btnRetry.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker3.IsActive = False
        DesignerRectTracker3.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker4.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnRetry.FocusPtTracker = DesignerRectTracker3
        Me.btnRetry.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnRetry.ForeColor = System.Drawing.Color.Black
        Me.btnRetry.Image = Nothing
        Me.btnRetry.ImageIndex = 0
        Me.btnRetry.ImageSize = New System.Drawing.Size(16, 16)
        Me.btnRetry.Location = New System.Drawing.Point(-210, 0)
        Me.btnRetry.Name = "btnRetry"
        Me.btnRetry.Padding = New System.Windows.Forms.Padding(2)
        Me.btnRetry.Shape = GARTALIN.Windows.Forms.CButton.eShape.Rectangle
        Me.btnRetry.SideImage = Nothing
        Me.btnRetry.SideImageSize = New System.Drawing.Size(48, 48)
        Me.btnRetry.Size = New System.Drawing.Size(90, 30)
        Me.btnRetry.TabIndex = 0
        Me.btnRetry.Text = "Retry"
        Me.btnRetry.TextMargin = New System.Windows.Forms.Padding(2)
        Me.btnRetry.TextShadowShow = False
        Me.btnRetry.UseMnemonic = True
        '
        'btnAbort
        '
        Me.btnAbort.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DesignerRectTracker6.IsActive = False
        DesignerRectTracker6.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker5.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnAbort.CenterPtTracker = DesignerRectTracker6
        BlendItems3.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        BlendItems3.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.btnAbort.ColorFillBlend = BlendItems3
        Me.btnAbort.ColorFillSolid = System.Drawing.Color.Tomato
        Me.btnAbort.Corners.All = CType(1, Short)
        Me.btnAbort.Corners.LowerLeft = CType(1, Short)
        Me.btnAbort.Corners.LowerRight = CType(1, Short)
        Me.btnAbort.Corners.UpperLeft = CType(1, Short)
        Me.btnAbort.Corners.UpperRight = CType(1, Short)
        Me.btnAbort.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnAbort.FillType = GARTALIN.Windows.Forms.CButton.eFillType.Solid
        Me.btnAbort.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnAbort.FocalPoints.CenterPtX = 0.4111111!
        Me.btnAbort.FocalPoints.CenterPtY = 0.5666667!
        Me.btnAbort.FocalPoints.FocusPtX = 0.0!
        Me.btnAbort.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker5.IsActive = False
        DesignerRectTracker5.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker6.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnAbort.FocusPtTracker = DesignerRectTracker5
        Me.btnAbort.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnAbort.ForeColor = System.Drawing.Color.Black
        Me.btnAbort.Image = Nothing
        Me.btnAbort.ImageIndex = 0
        Me.btnAbort.ImageSize = New System.Drawing.Size(16, 16)
        Me.btnAbort.Location = New System.Drawing.Point(-120, 0)
        Me.btnAbort.Name = "btnAbort"
        Me.btnAbort.Padding = New System.Windows.Forms.Padding(2)
        Me.btnAbort.Shape = GARTALIN.Windows.Forms.CButton.eShape.Rectangle
        Me.btnAbort.SideImage = Nothing
        Me.btnAbort.SideImageSize = New System.Drawing.Size(48, 48)
        Me.btnAbort.Size = New System.Drawing.Size(90, 30)
        Me.btnAbort.TabIndex = 0
        Me.btnAbort.Text = "Abort"
        Me.btnAbort.TextMargin = New System.Windows.Forms.Padding(2)
        Me.btnAbort.TextShadowShow = False
        Me.btnAbort.UseMnemonic = True
        '
        'btnYes
        '
        Me.btnYes.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DesignerRectTracker8.IsActive = False
        DesignerRectTracker8.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker7.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnYes.CenterPtTracker = DesignerRectTracker8
        BlendItems4.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        BlendItems4.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.btnYes.ColorFillBlend = BlendItems4
        Me.btnYes.ColorFillSolid = System.Drawing.Color.GreenYellow
        Me.btnYes.Corners.All = CType(1, Short)
        Me.btnYes.Corners.LowerLeft = CType(1, Short)
        Me.btnYes.Corners.LowerRight = CType(1, Short)
        Me.btnYes.Corners.UpperLeft = CType(1, Short)
        Me.btnYes.Corners.UpperRight = CType(1, Short)
        Me.btnYes.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnYes.FillType = GARTALIN.Windows.Forms.CButton.eFillType.Solid
        Me.btnYes.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnYes.FocalPoints.CenterPtX = 0.5444444!
        Me.btnYes.FocalPoints.CenterPtY = 0.3666667!
        Me.btnYes.FocalPoints.FocusPtX = 0.0!
        Me.btnYes.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker7.IsActive = False
        DesignerRectTracker7.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker8.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnYes.FocusPtTracker = DesignerRectTracker7
        Me.btnYes.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnYes.ForeColor = System.Drawing.Color.Black
        Me.btnYes.Image = Nothing
        Me.btnYes.ImageIndex = 0
        Me.btnYes.ImageSize = New System.Drawing.Size(16, 16)
        Me.btnYes.Location = New System.Drawing.Point(-30, 0)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Padding = New System.Windows.Forms.Padding(2)
        Me.btnYes.Shape = GARTALIN.Windows.Forms.CButton.eShape.Rectangle
        Me.btnYes.SideImage = Nothing
        Me.btnYes.SideImageSize = New System.Drawing.Size(48, 48)
        Me.btnYes.Size = New System.Drawing.Size(90, 30)
        Me.btnYes.TabIndex = 0
        Me.btnYes.Text = "Yes"
        Me.btnYes.TextMargin = New System.Windows.Forms.Padding(2)
        Me.btnYes.TextShadowShow = False
        Me.btnYes.UseMnemonic = True
        '
        'btnNo
        '
        Me.btnNo.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DesignerRectTracker10.IsActive = False
        DesignerRectTracker10.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker9.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnNo.CenterPtTracker = DesignerRectTracker10
        BlendItems6.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        BlendItems6.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.btnNo.ColorFillBlend = BlendItems6
        Me.btnNo.ColorFillSolid = System.Drawing.Color.Orange
        Me.btnNo.Corners.All = CType(1, Short)
        Me.btnNo.Corners.LowerLeft = CType(1, Short)
        Me.btnNo.Corners.LowerRight = CType(1, Short)
        Me.btnNo.Corners.UpperLeft = CType(1, Short)
        Me.btnNo.Corners.UpperRight = CType(1, Short)
        Me.btnNo.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnNo.FillType = GARTALIN.Windows.Forms.CButton.eFillType.Solid
        Me.btnNo.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnNo.FocalPoints.CenterPtX = 0.5444444!
        Me.btnNo.FocalPoints.CenterPtY = 0.4!
        Me.btnNo.FocalPoints.FocusPtX = 0.0!
        Me.btnNo.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker9.IsActive = False
        DesignerRectTracker9.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker10.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnNo.FocusPtTracker = DesignerRectTracker9
        Me.btnNo.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnNo.ForeColor = System.Drawing.Color.Black
        Me.btnNo.Image = Nothing
        Me.btnNo.ImageIndex = 0
        Me.btnNo.ImageSize = New System.Drawing.Size(16, 16)
        Me.btnNo.Location = New System.Drawing.Point(60, 0)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Padding = New System.Windows.Forms.Padding(2)
        Me.btnNo.Shape = GARTALIN.Windows.Forms.CButton.eShape.Rectangle
        Me.btnNo.SideImage = Nothing
        Me.btnNo.SideImageSize = New System.Drawing.Size(48, 48)
        Me.btnNo.Size = New System.Drawing.Size(90, 30)
        Me.btnNo.TabIndex = 0
        Me.btnNo.Text = "No"
        Me.btnNo.TextMargin = New System.Windows.Forms.Padding(2)
        Me.btnNo.TextShadowShow = False
        Me.btnNo.UseMnemonic = True
        '
        'btnOK
        '
        Me.btnOK.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DesignerRectTracker11.IsActive = False
        DesignerRectTracker11.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker11.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnOK.CenterPtTracker = DesignerRectTracker11
        BlendItems7.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        BlendItems7.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.btnOK.ColorFillBlend = BlendItems7
        Me.btnOK.ColorFillSolid = System.Drawing.Color.GreenYellow
        Me.btnOK.Corners.All = CType(1, Short)
        Me.btnOK.Corners.LowerLeft = CType(1, Short)
        Me.btnOK.Corners.LowerRight = CType(1, Short)
        Me.btnOK.Corners.UpperLeft = CType(1, Short)
        Me.btnOK.Corners.UpperRight = CType(1, Short)
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.FillType = GARTALIN.Windows.Forms.CButton.eFillType.Solid
        Me.btnOK.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnOK.FocalPoints.CenterPtX = 0.5888889!
        Me.btnOK.FocalPoints.CenterPtY = 0.4666667!
        Me.btnOK.FocalPoints.FocusPtX = 0.0!
        Me.btnOK.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker12.IsActive = False
        DesignerRectTracker12.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker12.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnOK.FocusPtTracker = DesignerRectTracker12
        Me.btnOK.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnOK.ForeColor = System.Drawing.Color.Black
        Me.btnOK.Image = Nothing
        Me.btnOK.ImageIndex = 0
        Me.btnOK.ImageSize = New System.Drawing.Size(16, 16)
        Me.btnOK.Location = New System.Drawing.Point(150, 0)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Padding = New System.Windows.Forms.Padding(2)
        Me.btnOK.Shape = GARTALIN.Windows.Forms.CButton.eShape.Rectangle
        Me.btnOK.SideImage = Nothing
        Me.btnOK.SideImageSize = New System.Drawing.Size(48, 48)
        Me.btnOK.Size = New System.Drawing.Size(90, 30)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.TextMargin = New System.Windows.Forms.Padding(2)
        Me.btnOK.TextShadowShow = False
        Me.btnOK.UseMnemonic = True
        '
        'btnCancel
        '
        Me.btnCancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        DesignerRectTracker14.IsActive = False
        DesignerRectTracker14.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker13.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnCancel.CenterPtTracker = DesignerRectTracker14
        BlendItems5.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        BlendItems5.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.btnCancel.ColorFillBlend = BlendItems5
        Me.btnCancel.ColorFillSolid = System.Drawing.Color.Tomato
        Me.btnCancel.Corners.All = CType(1, Short)
        Me.btnCancel.Corners.LowerLeft = CType(1, Short)
        Me.btnCancel.Corners.LowerRight = CType(1, Short)
        Me.btnCancel.Corners.UpperLeft = CType(1, Short)
        Me.btnCancel.Corners.UpperRight = CType(1, Short)
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.FillType = GARTALIN.Windows.Forms.CButton.eFillType.Solid
        Me.btnCancel.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnCancel.FocalPoints.CenterPtX = 0.4!
        Me.btnCancel.FocalPoints.CenterPtY = 0.4666667!
        Me.btnCancel.FocalPoints.FocusPtX = 0.0!
        Me.btnCancel.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker13.IsActive = False
        DesignerRectTracker13.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker14.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btnCancel.FocusPtTracker = DesignerRectTracker13
        Me.btnCancel.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Image = Nothing
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageSize = New System.Drawing.Size(16, 16)
        Me.btnCancel.Location = New System.Drawing.Point(240, 0)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Padding = New System.Windows.Forms.Padding(2)
        Me.btnCancel.Shape = GARTALIN.Windows.Forms.CButton.eShape.Rectangle
        Me.btnCancel.SideImage = Nothing
        Me.btnCancel.SideImageSize = New System.Drawing.Size(48, 48)
        Me.btnCancel.Size = New System.Drawing.Size(90, 30)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextMargin = New System.Windows.Forms.Padding(2)
        Me.btnCancel.TextShadowShow = False
        Me.btnCancel.UseMnemonic = True
        '
        'lblMessage
        '
        Me.lblMessage.AutoSize = True
        Me.lblMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMessage.Location = New System.Drawing.Point(8, 8)
        Me.lblMessage.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(324, 24)
        Me.lblMessage.TabIndex = 1
        Me.lblMessage.Text = "Message"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelControl1
        '
        Me.LabelControl1.AutoSized = False
        Me.LabelControl1.BorderColor = System.Drawing.Color.DimGray
        Me.LabelControl1.BorderThickness = 1.0!
        Me.LabelControl1.BottomBorder = True
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.DrawMode = System.Drawing.Text.TextRenderingHint.AntiAlias
        Me.LabelControl1.Image = Nothing
        Me.LabelControl1.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.LabelControl1.LabelBorderStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.LabelControl1.Location = New System.Drawing.Point(5, 38)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(330, 4)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LabelControl1.TextDirection = GARTALIN.Windows.Forms.Controls.LabelControl.Direction.Horizontal
        '
        'frmMessageBoxBasic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(350, 110)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DefaultFormSize = New System.Drawing.Size(650, 381)
        Me.Font = New System.Drawing.Font("Tahoma", 9.25!)
        Me.HeaderFont = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.MaximumSize = New System.Drawing.Size(660, 700)
        Me.MinimumSize = New System.Drawing.Size(350, 110)
        Me.Name = "frmMessageBoxBasic"
        Me.ShowCloseButton = False
        Me.ShowCotrolPanel = False
        Me.ShowHelpButton = False
        Me.ShowMaximizeButton = False
        Me.ShowMinimizeButton = False
        Me.Text = "Title"
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents btnRetry As GARTALIN.Windows.Forms.CButton
    Friend WithEvents btnAbort As GARTALIN.Windows.Forms.CButton
    Friend WithEvents btnYes As GARTALIN.Windows.Forms.CButton
    Friend WithEvents btnNo As GARTALIN.Windows.Forms.CButton
    Friend WithEvents btnOK As GARTALIN.Windows.Forms.CButton
    Friend WithEvents btnCancel As GARTALIN.Windows.Forms.CButton
    Friend WithEvents btnIgnore As GARTALIN.Windows.Forms.CButton
    Friend WithEvents LabelControl1 As GARTALIN.Windows.Forms.Controls.LabelControl
End Class
