<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlPurge
    Inherits DALVIVIO.TelbeNexBaseForm

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlPurge))
        Me.imgOutdoorAir = New System.Windows.Forms.PictureBox
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.lblOutdoorAirFlow = New DevExpress.XtraEditors.TextEdit
        Me.txtP1 = New DevExpress.XtraEditors.TextEdit
        Me.tbcOutput = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgOutput = New DevExpress.XtraTab.XtraTabPage
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.cmdSetDefaults = New DevExpress.XtraEditors.SimpleButton
        Me.lblEATR = New DevExpress.XtraEditors.TextEdit
        Me.lblOACF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.imgReturnAir = New System.Windows.Forms.PictureBox
        Me.imgExhaustAir = New System.Windows.Forms.PictureBox
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.txtP4 = New DevExpress.XtraEditors.TextEdit
        Me.imgSupplyAir = New System.Windows.Forms.PictureBox
        Me.lblExhaustFlow = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.txtP3 = New DevExpress.XtraEditors.TextEdit
        Me.lblFreshFlow = New DevExpress.XtraEditors.TextEdit
        Me.lblReturnAirFlow = New DevExpress.XtraEditors.TextEdit
        Me.lblActualExhaustFlow = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.lblPurge = New DevExpress.XtraEditors.GroupControl
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.txtP2 = New DevExpress.XtraEditors.TextEdit
        Me.lblSIMetricUnits = New System.Windows.Forms.Label
        Me.lblSupplyFlow = New DevExpress.XtraEditors.TextEdit
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCalculate = New DevExpress.XtraEditors.SimpleButton
        Me.cmdRestoreDefaults = New DevExpress.XtraEditors.SimpleButton
        Me.cmdFans = New DevExpress.XtraEditors.SimpleButton
        Me._lblCoName_0 = New DevExpress.XtraEditors.LabelControl
        Me.lblModel = New DevExpress.XtraEditors.TextEdit
        Me.lblUnitTag = New DevExpress.XtraEditors.TextEdit
        Me.lblgrpPurge = New DevExpress.XtraEditors.GroupControl
        Me.optPurge = New DevExpress.XtraEditors.RadioGroup
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.txtPurge = New DevExpress.XtraEditors.TextEdit
        Me.lblMethod = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        CType(Me.imgOutdoorAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOutdoorAirFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcOutput.SuspendLayout()
        Me.tbpgOutput.SuspendLayout()
        CType(Me.lblEATR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOACF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgReturnAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgExhaustAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgSupplyAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFreshFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReturnAirFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblActualExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblPurge.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtP2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSupplyFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUnitTag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblgrpPurge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblgrpPurge.SuspendLayout()
        CType(Me.optPurge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtPurge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgOutdoorAir
        '
        Me.imgOutdoorAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgOutdoorAir.Image = CType(resources.GetObject("imgOutdoorAir.Image"), System.Drawing.Image)
        Me.imgOutdoorAir.Location = New System.Drawing.Point(19, 104)
        Me.imgOutdoorAir.Name = "imgOutdoorAir"
        Me.imgOutdoorAir.Size = New System.Drawing.Size(84, 71)
        Me.imgOutdoorAir.TabIndex = 162
        Me.imgOutdoorAir.TabStop = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl2.Location = New System.Drawing.Point(142, 142)
        Me.LabelControl2.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl2.TabIndex = 140
        Me.LabelControl2.Text = "Outdoor Airflow:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl3.Location = New System.Drawing.Point(117, 116)
        Me.LabelControl3.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(105, 13)
        Me.LabelControl3.TabIndex = 140
        Me.LabelControl3.Text = "Outdoor Air Pressure:"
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
        Me.tbcOutput.Size = New System.Drawing.Size(750, 650)
        Me.tbcOutput.TabIndex = 156
        Me.tbcOutput.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgOutput})
        '
        'tbpgOutput
        '
        Me.tbpgOutput.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbpgOutput.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgOutput.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgOutput.Controls.Add(Me.LabelControl11)
        Me.tbpgOutput.Controls.Add(Me.cmdSetDefaults)
        Me.tbpgOutput.Controls.Add(Me.lblEATR)
        Me.tbpgOutput.Controls.Add(Me.lblOACF)
        Me.tbpgOutput.Controls.Add(Me.LabelControl10)
        Me.tbpgOutput.Controls.Add(Me.LabelControl6)
        Me.tbpgOutput.Controls.Add(Me.imgReturnAir)
        Me.tbpgOutput.Controls.Add(Me.imgExhaustAir)
        Me.tbpgOutput.Controls.Add(Me.LabelControl27)
        Me.tbpgOutput.Controls.Add(Me.LabelControl4)
        Me.tbpgOutput.Controls.Add(Me.LabelControl28)
        Me.tbpgOutput.Controls.Add(Me.LabelControl17)
        Me.tbpgOutput.Controls.Add(Me.txtP4)
        Me.tbpgOutput.Controls.Add(Me.imgSupplyAir)
        Me.tbpgOutput.Controls.Add(Me.lblExhaustFlow)
        Me.tbpgOutput.Controls.Add(Me.LabelControl7)
        Me.tbpgOutput.Controls.Add(Me.LabelControl1)
        Me.tbpgOutput.Controls.Add(Me.LabelControl12)
        Me.tbpgOutput.Controls.Add(Me.imgOutdoorAir)
        Me.tbpgOutput.Controls.Add(Me.txtP3)
        Me.tbpgOutput.Controls.Add(Me.lblFreshFlow)
        Me.tbpgOutput.Controls.Add(Me.lblReturnAirFlow)
        Me.tbpgOutput.Controls.Add(Me.LabelControl2)
        Me.tbpgOutput.Controls.Add(Me.lblActualExhaustFlow)
        Me.tbpgOutput.Controls.Add(Me.LabelControl5)
        Me.tbpgOutput.Controls.Add(Me.lblPurge)
        Me.tbpgOutput.Controls.Add(Me.LabelControl16)
        Me.tbpgOutput.Controls.Add(Me.LabelControl3)
        Me.tbpgOutput.Controls.Add(Me.txtP2)
        Me.tbpgOutput.Controls.Add(Me.lblSIMetricUnits)
        Me.tbpgOutput.Controls.Add(Me.lblSupplyFlow)
        Me.tbpgOutput.Controls.Add(Me.lblOutdoorAirFlow)
        Me.tbpgOutput.Controls.Add(Me.btnClose)
        Me.tbpgOutput.Controls.Add(Me.txtP1)
        Me.tbpgOutput.Controls.Add(Me.cmdCalculate)
        Me.tbpgOutput.Controls.Add(Me.cmdRestoreDefaults)
        Me.tbpgOutput.Controls.Add(Me.cmdFans)
        Me.tbpgOutput.Controls.Add(Me._lblCoName_0)
        Me.tbpgOutput.Controls.Add(Me.lblModel)
        Me.tbpgOutput.Controls.Add(Me.lblUnitTag)
        Me.tbpgOutput.Controls.Add(Me.lblgrpPurge)
        Me.tbpgOutput.Controls.Add(Me.GroupControl5)
        Me.tbpgOutput.Controls.Add(Me.PictureBox3)
        Me.tbpgOutput.Name = "tbpgOutput"
        Me.tbpgOutput.Size = New System.Drawing.Size(744, 624)
        Me.tbpgOutput.Text = "Summertime Process Diagram"
        '
        'LabelControl11
        '
        Me.LabelControl11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl11.Location = New System.Drawing.Point(212, 181)
        Me.LabelControl11.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl11.TabIndex = 166
        Me.LabelControl11.Text = "Purge Airflow"
        '
        'cmdSetDefaults
        '
        Me.cmdSetDefaults.Location = New System.Drawing.Point(44, 359)
        Me.cmdSetDefaults.LookAndFeel.SkinName = "McSkin"
        Me.cmdSetDefaults.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdSetDefaults.Name = "cmdSetDefaults"
        Me.cmdSetDefaults.Size = New System.Drawing.Size(197, 30)
        Me.cmdSetDefaults.TabIndex = 159
        Me.cmdSetDefaults.Text = "Use Displayed Pressures As Defaults"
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
        'LabelControl10
        '
        Me.LabelControl10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl10.Location = New System.Drawing.Point(379, 39)
        Me.LabelControl10.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl10.TabIndex = 165
        Me.LabelControl10.Text = "Model Number:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl6.Location = New System.Drawing.Point(118, 265)
        Me.LabelControl6.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(104, 13)
        Me.LabelControl6.TabIndex = 140
        Me.LabelControl6.Text = "Exhaust Air Pressure:"
        '
        'imgReturnAir
        '
        Me.imgReturnAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgReturnAir.Image = CType(resources.GetObject("imgReturnAir.Image"), System.Drawing.Image)
        Me.imgReturnAir.Location = New System.Drawing.Point(647, 250)
        Me.imgReturnAir.Name = "imgReturnAir"
        Me.imgReturnAir.Size = New System.Drawing.Size(84, 71)
        Me.imgReturnAir.TabIndex = 163
        Me.imgReturnAir.TabStop = False
        '
        'imgExhaustAir
        '
        Me.imgExhaustAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExhaustAir.Image = CType(resources.GetObject("imgExhaustAir.Image"), System.Drawing.Image)
        Me.imgExhaustAir.Location = New System.Drawing.Point(19, 250)
        Me.imgExhaustAir.Name = "imgExhaustAir"
        Me.imgExhaustAir.Size = New System.Drawing.Size(84, 71)
        Me.imgExhaustAir.TabIndex = 161
        Me.imgExhaustAir.TabStop = False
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
        'imgSupplyAir
        '
        Me.imgSupplyAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgSupplyAir.Image = CType(resources.GetObject("imgSupplyAir.Image"), System.Drawing.Image)
        Me.imgSupplyAir.Location = New System.Drawing.Point(647, 104)
        Me.imgSupplyAir.Name = "imgSupplyAir"
        Me.imgSupplyAir.Size = New System.Drawing.Size(84, 71)
        Me.imgSupplyAir.TabIndex = 164
        Me.imgSupplyAir.TabStop = False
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
        'LabelControl7
        '
        Me.LabelControl7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl7.Location = New System.Drawing.Point(476, 253)
        Me.LabelControl7.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl7.TabIndex = 140
        Me.LabelControl7.Text = "Return Air Pressure:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(474, 157)
        Me.LabelControl1.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl1.TabIndex = 140
        Me.LabelControl1.Text = "Net Outdoor Airflow:"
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
        'lblFreshFlow
        '
        Me.lblFreshFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblFreshFlow.EditValue = ""
        Me.lblFreshFlow.Location = New System.Drawing.Point(581, 154)
        Me.lblFreshFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblFreshFlow.Name = "lblFreshFlow"
        Me.lblFreshFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblFreshFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFreshFlow.Properties.ReadOnly = True
        Me.lblFreshFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreshFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblFreshFlow.TabIndex = 130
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
        Me.lblActualExhaustFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblActualExhaustFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblActualExhaustFlow.Properties.ReadOnly = True
        Me.lblActualExhaustFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblActualExhaustFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblActualExhaustFlow.TabIndex = 130
        '
        'LabelControl5
        '
        Me.LabelControl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl5.Location = New System.Drawing.Point(477, 105)
        Me.LabelControl5.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(97, 13)
        Me.LabelControl5.TabIndex = 140
        Me.LabelControl5.Text = "Supply Air Pressure:"
        '
        'lblPurge
        '
        Me.lblPurge.AppearanceCaption.Options.UseTextOptions = True
        Me.lblPurge.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPurge.Controls.Add(Me.PictureBox2)
        Me.lblPurge.Controls.Add(Me.LabelControl9)
        Me.lblPurge.Controls.Add(Me.LabelControl8)
        Me.lblPurge.Location = New System.Drawing.Point(535, 450)
        Me.lblPurge.LookAndFeel.SkinName = "The Asphalt World"
        Me.lblPurge.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPurge.Name = "lblPurge"
        Me.lblPurge.Padding = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Me.lblPurge.Size = New System.Drawing.Size(150, 116)
        Me.lblPurge.TabIndex = 144
        Me.lblPurge.Text = "Purge Angle (deg)"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.circle_128
        Me.PictureBox2.Location = New System.Drawing.Point(43, 23)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 164
        Me.PictureBox2.TabStop = False
        '
        'LabelControl9
        '
        Me.LabelControl9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl9.Location = New System.Drawing.Point(100, 98)
        Me.LabelControl9.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl9.TabIndex = 140
        Me.LabelControl9.Text = "Air Out"
        '
        'LabelControl8
        '
        Me.LabelControl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl8.Location = New System.Drawing.Point(16, 98)
        Me.LabelControl8.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl8.TabIndex = 140
        Me.LabelControl8.Text = "Air In"
        '
        'LabelControl16
        '
        Me.LabelControl16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl16.Location = New System.Drawing.Point(475, 131)
        Me.LabelControl16.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl16.TabIndex = 140
        Me.LabelControl16.Text = "Total Supply Airflow:"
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
        Me.lblSIMetricUnits.TabIndex = 163
        Me.lblSIMetricUnits.Text = "Pressure is  in. wc     Flow is CFM"
        Me.lblSIMetricUnits.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(298, 398)
        Me.btnClose.LookAndFeel.SkinName = "McSkin"
        Me.btnClose.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(148, 30)
        Me.btnClose.TabIndex = 161
        Me.btnClose.Text = "Done"
        '
        'cmdCalculate
        '
        Me.cmdCalculate.Location = New System.Drawing.Point(556, 398)
        Me.cmdCalculate.LookAndFeel.SkinName = "McSkin"
        Me.cmdCalculate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdCalculate.Name = "cmdCalculate"
        Me.cmdCalculate.Size = New System.Drawing.Size(148, 30)
        Me.cmdCalculate.TabIndex = 161
        Me.cmdCalculate.Text = "Calculate"
        '
        'cmdRestoreDefaults
        '
        Me.cmdRestoreDefaults.Location = New System.Drawing.Point(44, 398)
        Me.cmdRestoreDefaults.LookAndFeel.SkinName = "McSkin"
        Me.cmdRestoreDefaults.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdRestoreDefaults.Name = "cmdRestoreDefaults"
        Me.cmdRestoreDefaults.Size = New System.Drawing.Size(197, 30)
        Me.cmdRestoreDefaults.TabIndex = 162
        Me.cmdRestoreDefaults.Text = "Restore System Default Pressures"
        '
        'cmdFans
        '
        Me.cmdFans.Location = New System.Drawing.Point(556, 359)
        Me.cmdFans.LookAndFeel.SkinName = "McSkin"
        Me.cmdFans.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdFans.Name = "cmdFans"
        Me.cmdFans.Size = New System.Drawing.Size(148, 30)
        Me.cmdFans.TabIndex = 160
        Me.cmdFans.Text = "Toggle Fan Positions"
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
        'lblgrpPurge
        '
        Me.lblgrpPurge.AppearanceCaption.Options.UseTextOptions = True
        Me.lblgrpPurge.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblgrpPurge.Controls.Add(Me.optPurge)
        Me.lblgrpPurge.Location = New System.Drawing.Point(60, 450)
        Me.lblgrpPurge.LookAndFeel.SkinName = "The Asphalt World"
        Me.lblgrpPurge.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblgrpPurge.Name = "lblgrpPurge"
        Me.lblgrpPurge.Padding = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Me.lblgrpPurge.Size = New System.Drawing.Size(137, 116)
        Me.lblgrpPurge.TabIndex = 143
        Me.lblgrpPurge.Text = "Purge Options"
        '
        'optPurge
        '
        Me.optPurge.Location = New System.Drawing.Point(3, 23)
        Me.optPurge.Name = "optPurge"
        Me.optPurge.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.optPurge.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Calculate Purge Angle"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Set Purge Angle")})
        Me.optPurge.Properties.LookAndFeel.SkinName = "McSkin"
        Me.optPurge.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.optPurge.Size = New System.Drawing.Size(131, 65)
        Me.optPurge.TabIndex = 163
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.txtPurge)
        Me.GroupControl5.Controls.Add(Me.lblMethod)
        Me.GroupControl5.Location = New System.Drawing.Point(213, 451)
        Me.GroupControl5.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Padding = New System.Windows.Forms.Padding(25, 15, 25, 0)
        Me.GroupControl5.Size = New System.Drawing.Size(307, 115)
        Me.GroupControl5.TabIndex = 143
        '
        'txtPurge
        '
        Me.txtPurge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPurge.EditValue = "1"
        Me.txtPurge.Location = New System.Drawing.Point(249, 31)
        Me.txtPurge.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtPurge.Name = "txtPurge"
        Me.txtPurge.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtPurge.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPurge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPurge.Size = New System.Drawing.Size(48, 20)
        Me.txtPurge.TabIndex = 130
        '
        'lblMethod
        '
        Me.lblMethod.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblMethod.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblMethod.Location = New System.Drawing.Point(15, 32)
        Me.lblMethod.LookAndFeel.SkinName = "McSkin"
        Me.lblMethod.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMethod.Name = "lblMethod"
        Me.lblMethod.Size = New System.Drawing.Size(228, 18)
        Me.lblMethod.TabIndex = 140
        Me.lblMethod.Text = "label"
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox3.Image = My.Resources.Resources.WheelSingle_Purge
        Me.PictureBox3.Location = New System.Drawing.Point(44, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(660, 432)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox3.TabIndex = 164
        Me.PictureBox3.TabStop = False
        '
        'ctrlPurge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcOutput)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlPurge"
        Me.Size = New System.Drawing.Size(750, 650)
        CType(Me.imgOutdoorAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOutdoorAirFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcOutput.ResumeLayout(False)
        Me.tbpgOutput.ResumeLayout(False)
        Me.tbpgOutput.PerformLayout()
        CType(Me.lblEATR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOACF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgReturnAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgExhaustAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgSupplyAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFreshFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReturnAirFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblActualExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPurge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblPurge.ResumeLayout(False)
        Me.lblPurge.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtP2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSupplyFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUnitTag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblgrpPurge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblgrpPurge.ResumeLayout(False)
        CType(Me.optPurge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.txtPurge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbcOutput As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgOutput As DevExpress.XtraTab.XtraTabPage
    Public WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtP1 As DevExpress.XtraEditors.TextEdit
    Public WithEvents _lblCoName_0 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblModel As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblUnitTag As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblReturnAirFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblExhaustFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblSupplyFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblActualExhaustFlow As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Public WithEvents lblEATR As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblOACF As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblFreshFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblOutdoorAirFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtP4 As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtP2 As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtP3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdCalculate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRestoreDefaults As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSetDefaults As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdFans As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblgrpPurge As DevExpress.XtraEditors.GroupControl
    Friend WithEvents optPurge As DevExpress.XtraEditors.RadioGroup
    Public WithEvents imgSupplyAir As System.Windows.Forms.PictureBox
    Public WithEvents imgOutdoorAir As System.Windows.Forms.PictureBox
    Public WithEvents imgExhaustAir As System.Windows.Forms.PictureBox
    Public WithEvents imgReturnAir As System.Windows.Forms.PictureBox
    Public WithEvents lblSIMetricUnits As System.Windows.Forms.Label
    Friend WithEvents lblPurge As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtPurge As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblMethod As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Public WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Public WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
End Class
