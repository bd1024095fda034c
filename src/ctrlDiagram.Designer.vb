<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlDiagram
    Inherits TelbeNexBaseForm

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.lblOutdoorAirFlow = New DevExpress.XtraEditors.TextEdit
        Me.imgOutdoorAir = New System.Windows.Forms.PictureBox
        Me.txtP1 = New DevExpress.XtraEditors.TextEdit
        Me.tbcOutput = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgOutput = New DevExpress.XtraTab.XtraTabPage
        Me.btnSetDefaults = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me._lblCoName_0 = New DevExpress.XtraEditors.LabelControl
        Me.lblModel = New DevExpress.XtraEditors.TextEdit
        Me.lblUnitTag = New DevExpress.XtraEditors.TextEdit
        Me.lblOACF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.lblEATR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.imgSupplyAir = New System.Windows.Forms.PictureBox
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.lblFreshFlow = New DevExpress.XtraEditors.TextEdit
        Me.imgReturnAir = New System.Windows.Forms.PictureBox
        Me.lblSupplyFlow = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.txtP2 = New DevExpress.XtraEditors.TextEdit
        Me.imgExhaustAir = New System.Windows.Forms.PictureBox
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.lblReturnAirFlow = New DevExpress.XtraEditors.TextEdit
        Me.lblActualExhaustFlow = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.txtP3 = New DevExpress.XtraEditors.TextEdit
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton
        Me.lblExhaustFlow = New DevExpress.XtraEditors.TextEdit
        Me.txtP4 = New DevExpress.XtraEditors.TextEdit
        Me.lblSIMetricUnits = New System.Windows.Forms.Label
        Me.btnCalculate = New DevExpress.XtraEditors.SimpleButton
        Me.btnRestoreDefaults = New DevExpress.XtraEditors.SimpleButton
        Me.btnFans = New DevExpress.XtraEditors.SimpleButton
        Me.Image1 = New System.Windows.Forms.PictureBox
        CType(Me.lblOutdoorAirFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgOutdoorAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcOutput.SuspendLayout()
        Me.tbpgOutput.SuspendLayout()
        CType(Me.lblModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUnitTag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOACF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEATR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgSupplyAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFreshFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgReturnAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSupplyFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgExhaustAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReturnAirFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblActualExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl3
        '
        Me.LabelControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl3.Location = New System.Drawing.Point(142, 142)
        Me.LabelControl3.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl3.TabIndex = 140
        Me.LabelControl3.Text = "Outdoor Airflow:"
        '
        'LabelControl18
        '
        Me.LabelControl18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl18.Location = New System.Drawing.Point(117, 116)
        Me.LabelControl18.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(105, 13)
        Me.LabelControl18.TabIndex = 140
        Me.LabelControl18.Text = "Outdoor Air Pressure:"
        '
        'lblOutdoorAirFlow
        '
        Me.lblOutdoorAirFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblOutdoorAirFlow.EditValue = ""
        Me.lblOutdoorAirFlow.Location = New System.Drawing.Point(228, 139)
        Me.lblOutdoorAirFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblOutdoorAirFlow.Name = "lblOutdoorAirFlow"
        Me.lblOutdoorAirFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblOutdoorAirFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblOutdoorAirFlow.Properties.ReadOnly = True
        Me.lblOutdoorAirFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutdoorAirFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblOutdoorAirFlow.TabIndex = 130
        '
        'imgOutdoorAir
        '
        Me.imgOutdoorAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgOutdoorAir.Image = My.Resources.Resources.fanRight
        Me.imgOutdoorAir.Location = New System.Drawing.Point(19, 104)
        Me.imgOutdoorAir.Name = "imgOutdoorAir"
        Me.imgOutdoorAir.Size = New System.Drawing.Size(84, 71)
        Me.imgOutdoorAir.TabIndex = 160
        Me.imgOutdoorAir.TabStop = False
        '
        'txtP1
        '
        Me.txtP1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtP1.EditValue = ""
        Me.txtP1.Location = New System.Drawing.Point(228, 113)
        Me.txtP1.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtP1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtP1.Size = New System.Drawing.Size(48, 20)
        Me.txtP1.TabIndex = 130
        '
        'tbcOutput
        '
        Me.tbcOutput.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcOutput.Appearance.Options.UseBackColor = True
        Me.tbcOutput.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcOutput.Location = New System.Drawing.Point(0, 0)
        Me.tbcOutput.LookAndFeel.SkinName = "Stardust"
        Me.tbcOutput.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcOutput.Name = "tbcOutput"
        Me.tbcOutput.SelectedTabPage = Me.tbpgOutput
        Me.tbcOutput.Size = New System.Drawing.Size(750, 500)
        Me.tbcOutput.TabIndex = 156
        Me.tbcOutput.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgOutput})
        '
        'tbpgOutput
        '
        Me.tbpgOutput.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbpgOutput.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgOutput.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgOutput.Controls.Add(Me.btnSetDefaults)
        Me.tbpgOutput.Controls.Add(Me.LabelControl1)
        Me.tbpgOutput.Controls.Add(Me._lblCoName_0)
        Me.tbpgOutput.Controls.Add(Me.lblModel)
        Me.tbpgOutput.Controls.Add(Me.lblUnitTag)
        Me.tbpgOutput.Controls.Add(Me.lblOACF)
        Me.tbpgOutput.Controls.Add(Me.LabelControl27)
        Me.tbpgOutput.Controls.Add(Me.lblEATR)
        Me.tbpgOutput.Controls.Add(Me.LabelControl16)
        Me.tbpgOutput.Controls.Add(Me.LabelControl17)
        Me.tbpgOutput.Controls.Add(Me.LabelControl28)
        Me.tbpgOutput.Controls.Add(Me.LabelControl8)
        Me.tbpgOutput.Controls.Add(Me.imgSupplyAir)
        Me.tbpgOutput.Controls.Add(Me.LabelControl20)
        Me.tbpgOutput.Controls.Add(Me.lblFreshFlow)
        Me.tbpgOutput.Controls.Add(Me.imgReturnAir)
        Me.tbpgOutput.Controls.Add(Me.lblSupplyFlow)
        Me.tbpgOutput.Controls.Add(Me.LabelControl12)
        Me.tbpgOutput.Controls.Add(Me.txtP2)
        Me.tbpgOutput.Controls.Add(Me.imgExhaustAir)
        Me.tbpgOutput.Controls.Add(Me.LabelControl21)
        Me.tbpgOutput.Controls.Add(Me.LabelControl4)
        Me.tbpgOutput.Controls.Add(Me.lblReturnAirFlow)
        Me.tbpgOutput.Controls.Add(Me.imgOutdoorAir)
        Me.tbpgOutput.Controls.Add(Me.lblActualExhaustFlow)
        Me.tbpgOutput.Controls.Add(Me.LabelControl19)
        Me.tbpgOutput.Controls.Add(Me.txtP3)
        Me.tbpgOutput.Controls.Add(Me.LabelControl3)
        Me.tbpgOutput.Controls.Add(Me.btnClose)
        Me.tbpgOutput.Controls.Add(Me.lblExhaustFlow)
        Me.tbpgOutput.Controls.Add(Me.LabelControl18)
        Me.tbpgOutput.Controls.Add(Me.txtP4)
        Me.tbpgOutput.Controls.Add(Me.lblSIMetricUnits)
        Me.tbpgOutput.Controls.Add(Me.lblOutdoorAirFlow)
        Me.tbpgOutput.Controls.Add(Me.btnCalculate)
        Me.tbpgOutput.Controls.Add(Me.btnRestoreDefaults)
        Me.tbpgOutput.Controls.Add(Me.txtP1)
        Me.tbpgOutput.Controls.Add(Me.btnFans)
        Me.tbpgOutput.Controls.Add(Me.Image1)
        Me.tbpgOutput.Name = "tbpgOutput"
        Me.tbpgOutput.Size = New System.Drawing.Size(744, 474)
        Me.tbpgOutput.Text = "Summertime Process Diagram"
        '
        'btnSetDefaults
        '
        Me.btnSetDefaults.Location = New System.Drawing.Point(44, 359)
        Me.btnSetDefaults.LookAndFeel.SkinName = "McSkin"
        Me.btnSetDefaults.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSetDefaults.Name = "btnSetDefaults"
        Me.btnSetDefaults.Size = New System.Drawing.Size(197, 30)
        Me.btnSetDefaults.TabIndex = 158
        Me.btnSetDefaults.Text = "Use Displayed Pressures As Defaults"
        '
        'LabelControl1
        '
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(379, 39)
        Me.LabelControl1.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl1.TabIndex = 147
        Me.LabelControl1.Text = "Model Number:"
        '
        '_lblCoName_0
        '
        Me._lblCoName_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoName_0.Location = New System.Drawing.Point(133, 39)
        Me._lblCoName_0.LookAndFeel.SkinName = "McSkin"
        Me._lblCoName_0.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblCoName_0.Name = "_lblCoName_0"
        Me._lblCoName_0.Size = New System.Drawing.Size(44, 13)
        Me._lblCoName_0.TabIndex = 147
        Me._lblCoName_0.Text = "Unit Tag:"
        '
        'lblModel
        '
        Me.lblModel.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblModel.EditValue = ""
        Me.lblModel.Location = New System.Drawing.Point(459, 36)
        Me.lblModel.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblModel.Name = "lblModel"
        Me.lblModel.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblModel.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblModel.Properties.ReadOnly = True
        Me.lblModel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblModel.Size = New System.Drawing.Size(150, 20)
        Me.lblModel.TabIndex = 146
        '
        'lblUnitTag
        '
        Me.lblUnitTag.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblUnitTag.EditValue = ""
        Me.lblUnitTag.Location = New System.Drawing.Point(191, 36)
        Me.lblUnitTag.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblUnitTag.Name = "lblUnitTag"
        Me.lblUnitTag.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblUnitTag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblUnitTag.Properties.ReadOnly = True
        Me.lblUnitTag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUnitTag.Size = New System.Drawing.Size(150, 20)
        Me.lblUnitTag.TabIndex = 145
        '
        'lblOACF
        '
        Me.lblOACF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblOACF.EditValue = ""
        Me.lblOACF.Location = New System.Drawing.Point(175, 221)
        Me.lblOACF.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblOACF.Name = "lblOACF"
        Me.lblOACF.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblOACF.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblOACF.Properties.ReadOnly = True
        Me.lblOACF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOACF.Size = New System.Drawing.Size(48, 20)
        Me.lblOACF.TabIndex = 130
        '
        'LabelControl27
        '
        Me.LabelControl27.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl27.Location = New System.Drawing.Point(78, 201)
        Me.LabelControl27.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl27.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(147, 13)
        Me.LabelControl27.TabIndex = 140
        Me.LabelControl27.Text = "Outdoor Air Correction Factor:"
        '
        'lblEATR
        '
        Me.lblEATR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblEATR.EditValue = ""
        Me.lblEATR.Location = New System.Drawing.Point(512, 193)
        Me.lblEATR.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblEATR.Name = "lblEATR"
        Me.lblEATR.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblEATR.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEATR.Properties.ReadOnly = True
        Me.lblEATR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEATR.Size = New System.Drawing.Size(48, 20)
        Me.lblEATR.TabIndex = 130
        '
        'LabelControl16
        '
        Me.LabelControl16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl16.Location = New System.Drawing.Point(474, 157)
        Me.LabelControl16.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl16.TabIndex = 140
        Me.LabelControl16.Text = "Net Outdoor Airflow:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl17.Location = New System.Drawing.Point(475, 305)
        Me.LabelControl17.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl17.TabIndex = 140
        Me.LabelControl17.Text = "Net Exhaust Airflow:"
        '
        'LabelControl28
        '
        Me.LabelControl28.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl28.Location = New System.Drawing.Point(512, 219)
        Me.LabelControl28.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl28.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(131, 13)
        Me.LabelControl28.TabIndex = 140
        Me.LabelControl28.Text = "Exhaust Air Transfer Ratio:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl8.Location = New System.Drawing.Point(475, 131)
        Me.LabelControl8.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl8.TabIndex = 140
        Me.LabelControl8.Text = "Total Supply Airflow:"
        '
        'imgSupplyAir
        '
        Me.imgSupplyAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgSupplyAir.Image = My.Resources.Resources.fanRight
        Me.imgSupplyAir.Location = New System.Drawing.Point(647, 104)
        Me.imgSupplyAir.Name = "imgSupplyAir"
        Me.imgSupplyAir.Size = New System.Drawing.Size(84, 71)
        Me.imgSupplyAir.TabIndex = 158
        Me.imgSupplyAir.TabStop = False
        '
        'LabelControl20
        '
        Me.LabelControl20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl20.Location = New System.Drawing.Point(477, 105)
        Me.LabelControl20.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(97, 13)
        Me.LabelControl20.TabIndex = 140
        Me.LabelControl20.Text = "Supply Air Pressure:"
        '
        'lblFreshFlow
        '
        Me.lblFreshFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblFreshFlow.EditValue = ""
        Me.lblFreshFlow.Location = New System.Drawing.Point(581, 154)
        Me.lblFreshFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblFreshFlow.Name = "lblFreshFlow"
        Me.lblFreshFlow.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblFreshFlow.Properties.Appearance.Options.UseBackColor = True
        Me.lblFreshFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblFreshFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFreshFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreshFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblFreshFlow.TabIndex = 130
        '
        'imgReturnAir
        '
        Me.imgReturnAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgReturnAir.Image = My.Resources.Resources.fanLeft
        Me.imgReturnAir.Location = New System.Drawing.Point(647, 250)
        Me.imgReturnAir.Name = "imgReturnAir"
        Me.imgReturnAir.Size = New System.Drawing.Size(84, 71)
        Me.imgReturnAir.TabIndex = 157
        Me.imgReturnAir.TabStop = False
        '
        'lblSupplyFlow
        '
        Me.lblSupplyFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblSupplyFlow.EditValue = ""
        Me.lblSupplyFlow.Location = New System.Drawing.Point(581, 128)
        Me.lblSupplyFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblSupplyFlow.Name = "lblSupplyFlow"
        Me.lblSupplyFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblSupplyFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSupplyFlow.Properties.ReadOnly = True
        Me.lblSupplyFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSupplyFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblSupplyFlow.TabIndex = 130
        '
        'LabelControl12
        '
        Me.LabelControl12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl12.Location = New System.Drawing.Point(474, 279)
        Me.LabelControl12.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl12.TabIndex = 140
        Me.LabelControl12.Text = "Total Return Airflow:"
        '
        'txtP2
        '
        Me.txtP2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtP2.EditValue = ""
        Me.txtP2.Location = New System.Drawing.Point(581, 102)
        Me.txtP2.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtP2.Name = "txtP2"
        Me.txtP2.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtP2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtP2.Size = New System.Drawing.Size(48, 20)
        Me.txtP2.TabIndex = 130
        '
        'imgExhaustAir
        '
        Me.imgExhaustAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExhaustAir.Image = My.Resources.Resources.fanLeft
        Me.imgExhaustAir.Location = New System.Drawing.Point(19, 250)
        Me.imgExhaustAir.Name = "imgExhaustAir"
        Me.imgExhaustAir.Size = New System.Drawing.Size(84, 71)
        Me.imgExhaustAir.TabIndex = 159
        Me.imgExhaustAir.TabStop = False
        '
        'LabelControl21
        '
        Me.LabelControl21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl21.Location = New System.Drawing.Point(476, 253)
        Me.LabelControl21.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl21.TabIndex = 140
        Me.LabelControl21.Text = "Return Air Pressure:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl4.Location = New System.Drawing.Point(143, 291)
        Me.LabelControl4.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl4.TabIndex = 140
        Me.LabelControl4.Text = "Exhaust Airflow:"
        '
        'lblReturnAirFlow
        '
        Me.lblReturnAirFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblReturnAirFlow.EditValue = ""
        Me.lblReturnAirFlow.Location = New System.Drawing.Point(581, 276)
        Me.lblReturnAirFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblReturnAirFlow.Name = "lblReturnAirFlow"
        Me.lblReturnAirFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblReturnAirFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblReturnAirFlow.Properties.ReadOnly = True
        Me.lblReturnAirFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReturnAirFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblReturnAirFlow.TabIndex = 130
        '
        'lblActualExhaustFlow
        '
        Me.lblActualExhaustFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblActualExhaustFlow.EditValue = ""
        Me.lblActualExhaustFlow.Location = New System.Drawing.Point(581, 302)
        Me.lblActualExhaustFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblActualExhaustFlow.Name = "lblActualExhaustFlow"
        Me.lblActualExhaustFlow.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.lblActualExhaustFlow.Properties.Appearance.Options.UseBackColor = True
        Me.lblActualExhaustFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblActualExhaustFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblActualExhaustFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblActualExhaustFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblActualExhaustFlow.TabIndex = 130
        '
        'LabelControl19
        '
        Me.LabelControl19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl19.Location = New System.Drawing.Point(118, 265)
        Me.LabelControl19.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(104, 13)
        Me.LabelControl19.TabIndex = 140
        Me.LabelControl19.Text = "Exhaust Air Pressure:"
        '
        'txtP3
        '
        Me.txtP3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtP3.EditValue = ""
        Me.txtP3.Location = New System.Drawing.Point(581, 250)
        Me.txtP3.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtP3.Name = "txtP3"
        Me.txtP3.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtP3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtP3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtP3.Size = New System.Drawing.Size(48, 20)
        Me.txtP3.TabIndex = 130
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(298, 398)
        Me.btnClose.LookAndFeel.SkinName = "McSkin"
        Me.btnClose.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(148, 30)
        Me.btnClose.TabIndex = 162
        Me.btnClose.Text = "Done"
        '
        'lblExhaustFlow
        '
        Me.lblExhaustFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblExhaustFlow.EditValue = ""
        Me.lblExhaustFlow.Location = New System.Drawing.Point(228, 288)
        Me.lblExhaustFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblExhaustFlow.Name = "lblExhaustFlow"
        Me.lblExhaustFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblExhaustFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblExhaustFlow.Properties.ReadOnly = True
        Me.lblExhaustFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExhaustFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblExhaustFlow.TabIndex = 130
        '
        'txtP4
        '
        Me.txtP4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtP4.EditValue = ""
        Me.txtP4.Location = New System.Drawing.Point(228, 262)
        Me.txtP4.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtP4.Name = "txtP4"
        Me.txtP4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtP4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtP4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtP4.Size = New System.Drawing.Size(48, 20)
        Me.txtP4.TabIndex = 130
        '
        'lblSIMetricUnits
        '
        Me.lblSIMetricUnits.BackColor = System.Drawing.Color.White
        Me.lblSIMetricUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSIMetricUnits.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSIMetricUnits.ForeColor = System.Drawing.Color.Black
        Me.lblSIMetricUnits.Location = New System.Drawing.Point(242, 365)
        Me.lblSIMetricUnits.Name = "lblSIMetricUnits"
        Me.lblSIMetricUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSIMetricUnits.Size = New System.Drawing.Size(260, 24)
        Me.lblSIMetricUnits.TabIndex = 159
        Me.lblSIMetricUnits.Text = "Pressure is  in. wc     Flow is CFM"
        Me.lblSIMetricUnits.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(556, 398)
        Me.btnCalculate.LookAndFeel.SkinName = "McSkin"
        Me.btnCalculate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(148, 30)
        Me.btnCalculate.TabIndex = 158
        Me.btnCalculate.Text = "Calculate"
        '
        'btnRestoreDefaults
        '
        Me.btnRestoreDefaults.Location = New System.Drawing.Point(44, 398)
        Me.btnRestoreDefaults.LookAndFeel.SkinName = "McSkin"
        Me.btnRestoreDefaults.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRestoreDefaults.Name = "btnRestoreDefaults"
        Me.btnRestoreDefaults.Size = New System.Drawing.Size(197, 30)
        Me.btnRestoreDefaults.TabIndex = 158
        Me.btnRestoreDefaults.Text = "Restore System Default Pressures"
        '
        'btnFans
        '
        Me.btnFans.Location = New System.Drawing.Point(556, 359)
        Me.btnFans.LookAndFeel.SkinName = "McSkin"
        Me.btnFans.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFans.Name = "btnFans"
        Me.btnFans.Size = New System.Drawing.Size(148, 30)
        Me.btnFans.TabIndex = 158
        Me.btnFans.Text = "Toggle Fan Positions"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = My.Resources.Resources.WheelDual
        Me.Image1.Location = New System.Drawing.Point(44, 12)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(660, 432)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Image1.TabIndex = 149
        Me.Image1.TabStop = False
        '
        'ctrlDiagram
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcOutput)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlDiagram"
        Me.Size = New System.Drawing.Size(750, 500)
        CType(Me.lblOutdoorAirFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgOutdoorAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcOutput.ResumeLayout(False)
        Me.tbpgOutput.ResumeLayout(False)
        Me.tbpgOutput.PerformLayout()
        CType(Me.lblModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUnitTag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOACF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEATR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgSupplyAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFreshFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgReturnAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSupplyFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgExhaustAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReturnAirFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblActualExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbcOutput As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgOutput As DevExpress.XtraTab.XtraTabPage
    Public WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblOutdoorAirFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents _lblCoName_0 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblModel As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblUnitTag As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblSupplyFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblExhaustFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblFreshFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtP1 As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtP4 As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtP2 As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblEATR As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblOACF As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblReturnAirFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblActualExhaustFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtP3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCalculate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFans As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRestoreDefaults As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSetDefaults As DevExpress.XtraEditors.SimpleButton
    Public WithEvents imgOutdoorAir As System.Windows.Forms.PictureBox
    Public WithEvents imgReturnAir As System.Windows.Forms.PictureBox
    Public WithEvents imgSupplyAir As System.Windows.Forms.PictureBox
    Public WithEvents imgExhaustAir As System.Windows.Forms.PictureBox
    Public WithEvents lblSIMetricUnits As System.Windows.Forms.Label
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl

End Class
