<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlPOutput
    Inherits TelbeNexBaseForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlPOutput))
        Me.imgOutdoorAir = New System.Windows.Forms.PictureBox
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me._lblCoAddr_1 = New DevExpress.XtraEditors.LabelControl
        Me.lblOutdoorAirFlow = New DevExpress.XtraEditors.TextEdit
        Me.lblOAEnthalpy = New DevExpress.XtraEditors.TextEdit
        Me.lblOutdoorWBTemp = New DevExpress.XtraEditors.TextEdit
        Me.lblP1 = New DevExpress.XtraEditors.TextEdit
        Me.lblOutdoorDBTemp = New DevExpress.XtraEditors.TextEdit
        Me.tbcOutput = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgOutput = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.lblPurge = New DevExpress.XtraEditors.TextEdit
        Me.lblEATR = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl
        Me.lblOACF = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.lblExhaustFlow = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl
        Me.lblExhaustEnthalpy = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.lblExhaustWBTemp = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl
        Me.lblExhaustDBTemp = New DevExpress.XtraEditors.TextEdit
        Me.imgExhaustAir = New System.Windows.Forms.PictureBox
        Me.lblP4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.lblReturnAirFlow = New DevExpress.XtraEditors.TextEdit
        Me.lblActualExhaustFlow = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.lblRAEnthalpy = New DevExpress.XtraEditors.TextEdit
        Me.imgReturnAir = New System.Windows.Forms.PictureBox
        Me.lblReturnWBTemp = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl
        Me.lblP3 = New DevExpress.XtraEditors.TextEdit
        Me.lblReturnDBTemp = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.lblFreshFlow = New DevExpress.XtraEditors.TextEdit
        Me.lblSupplyFlow = New DevExpress.XtraEditors.TextEdit
        Me.imgSupplyAir = New System.Windows.Forms.PictureBox
        Me.lblSAEnthalpy = New DevExpress.XtraEditors.TextEdit
        Me.lblSupplyWBTemp = New DevExpress.XtraEditors.TextEdit
        Me.lblSIMetricUnits = New System.Windows.Forms.Label
        Me.lblP2 = New DevExpress.XtraEditors.TextEdit
        Me.lblSupplyTemp = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me._lblCoName_0 = New DevExpress.XtraEditors.LabelControl
        Me.lblModel = New DevExpress.XtraEditors.TextEdit
        Me.lblUnitTag = New DevExpress.XtraEditors.TextEdit
        Me.Image1 = New System.Windows.Forms.PictureBox
        CType(Me.imgOutdoorAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOutdoorAirFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOAEnthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOutdoorWBTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblP1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOutdoorDBTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcOutput.SuspendLayout()
        Me.tbpgOutput.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.lblPurge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEATR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOACF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExhaustEnthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExhaustWBTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblExhaustDBTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgExhaustAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblP4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReturnAirFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblActualExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRAEnthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgReturnAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReturnWBTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblP3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReturnDBTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFreshFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSupplyFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgSupplyAir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSAEnthalpy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSupplyWBTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblP2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSupplyTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUnitTag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgOutdoorAir
        '
        Me.imgOutdoorAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgOutdoorAir.Image = CType(resources.GetObject("imgOutdoorAir.Image"), System.Drawing.Image)
        Me.imgOutdoorAir.Location = New System.Drawing.Point(19, 48)
        Me.imgOutdoorAir.Name = "imgOutdoorAir"
        Me.imgOutdoorAir.Size = New System.Drawing.Size(84, 71)
        Me.imgOutdoorAir.TabIndex = 163
        Me.imgOutdoorAir.TabStop = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl3.Location = New System.Drawing.Point(64, 217)
        Me.LabelControl3.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl3.TabIndex = 140
        Me.LabelControl3.Text = "Outdoor Airflow:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl2.Location = New System.Drawing.Point(55, 197)
        Me.LabelControl2.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl2.TabIndex = 140
        Me.LabelControl2.Text = "Outdoor Enthalpy:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(16, 177)
        Me.LabelControl1.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(128, 13)
        Me.LabelControl1.TabIndex = 140
        Me.LabelControl1.Text = "Outdoor WB Temperature:"
        '
        'LabelControl18
        '
        Me.LabelControl18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl18.Location = New System.Drawing.Point(39, 137)
        Me.LabelControl18.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(105, 13)
        Me.LabelControl18.TabIndex = 140
        Me.LabelControl18.Text = "Outdoor Air Pressure:"
        '
        '_lblCoAddr_1
        '
        Me._lblCoAddr_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoAddr_1.Location = New System.Drawing.Point(19, 157)
        Me._lblCoAddr_1.LookAndFeel.SkinName = "McSkin"
        Me._lblCoAddr_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblCoAddr_1.Name = "_lblCoAddr_1"
        Me._lblCoAddr_1.Size = New System.Drawing.Size(125, 13)
        Me._lblCoAddr_1.TabIndex = 140
        Me._lblCoAddr_1.Text = "Outdoor DB Temperature:"
        '
        'lblOutdoorAirFlow
        '
        Me.lblOutdoorAirFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblOutdoorAirFlow.EditValue = ""
        Me.lblOutdoorAirFlow.Location = New System.Drawing.Point(149, 214)
        Me.lblOutdoorAirFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblOutdoorAirFlow.Name = "lblOutdoorAirFlow"
        Me.lblOutdoorAirFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblOutdoorAirFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblOutdoorAirFlow.Properties.ReadOnly = True
        Me.lblOutdoorAirFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutdoorAirFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblOutdoorAirFlow.TabIndex = 130
        '
        'lblOAEnthalpy
        '
        Me.lblOAEnthalpy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblOAEnthalpy.EditValue = ""
        Me.lblOAEnthalpy.Location = New System.Drawing.Point(149, 194)
        Me.lblOAEnthalpy.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblOAEnthalpy.Name = "lblOAEnthalpy"
        Me.lblOAEnthalpy.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblOAEnthalpy.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblOAEnthalpy.Properties.ReadOnly = True
        Me.lblOAEnthalpy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOAEnthalpy.Size = New System.Drawing.Size(48, 20)
        Me.lblOAEnthalpy.TabIndex = 130
        '
        'lblOutdoorWBTemp
        '
        Me.lblOutdoorWBTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblOutdoorWBTemp.EditValue = ""
        Me.lblOutdoorWBTemp.Location = New System.Drawing.Point(149, 174)
        Me.lblOutdoorWBTemp.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblOutdoorWBTemp.Name = "lblOutdoorWBTemp"
        Me.lblOutdoorWBTemp.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblOutdoorWBTemp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblOutdoorWBTemp.Properties.ReadOnly = True
        Me.lblOutdoorWBTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutdoorWBTemp.Size = New System.Drawing.Size(48, 20)
        Me.lblOutdoorWBTemp.TabIndex = 130
        '
        'lblP1
        '
        Me.lblP1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblP1.EditValue = ""
        Me.lblP1.Location = New System.Drawing.Point(149, 134)
        Me.lblP1.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblP1.Name = "lblP1"
        Me.lblP1.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblP1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblP1.Properties.ReadOnly = True
        Me.lblP1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblP1.Size = New System.Drawing.Size(48, 20)
        Me.lblP1.TabIndex = 130
        '
        'lblOutdoorDBTemp
        '
        Me.lblOutdoorDBTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblOutdoorDBTemp.EditValue = ""
        Me.lblOutdoorDBTemp.Location = New System.Drawing.Point(149, 154)
        Me.lblOutdoorDBTemp.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblOutdoorDBTemp.Name = "lblOutdoorDBTemp"
        Me.lblOutdoorDBTemp.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblOutdoorDBTemp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblOutdoorDBTemp.Properties.ReadOnly = True
        Me.lblOutdoorDBTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblOutdoorDBTemp.Size = New System.Drawing.Size(48, 20)
        Me.lblOutdoorDBTemp.TabIndex = 130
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
        Me.tbcOutput.Size = New System.Drawing.Size(642, 580)
        Me.tbcOutput.TabIndex = 156
        Me.tbcOutput.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgOutput})
        '
        'tbpgOutput
        '
        Me.tbpgOutput.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbpgOutput.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgOutput.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgOutput.Controls.Add(Me.GroupControl6)
        Me.tbpgOutput.Controls.Add(Me.lblEATR)
        Me.tbpgOutput.Controls.Add(Me.LabelControl25)
        Me.tbpgOutput.Controls.Add(Me.lblOACF)
        Me.tbpgOutput.Controls.Add(Me.LabelControl27)
        Me.tbpgOutput.Controls.Add(Me.LabelControl4)
        Me.tbpgOutput.Controls.Add(Me.LabelControl28)
        Me.tbpgOutput.Controls.Add(Me.LabelControl17)
        Me.tbpgOutput.Controls.Add(Me.LabelControl5)
        Me.tbpgOutput.Controls.Add(Me.LabelControl16)
        Me.tbpgOutput.Controls.Add(Me.LabelControl6)
        Me.tbpgOutput.Controls.Add(Me.LabelControl12)
        Me.tbpgOutput.Controls.Add(Me.LabelControl19)
        Me.tbpgOutput.Controls.Add(Me.LabelControl7)
        Me.tbpgOutput.Controls.Add(Me.LabelControl3)
        Me.tbpgOutput.Controls.Add(Me.lblExhaustFlow)
        Me.tbpgOutput.Controls.Add(Me.LabelControl13)
        Me.tbpgOutput.Controls.Add(Me.lblExhaustEnthalpy)
        Me.tbpgOutput.Controls.Add(Me.LabelControl8)
        Me.tbpgOutput.Controls.Add(Me.lblExhaustWBTemp)
        Me.tbpgOutput.Controls.Add(Me.LabelControl14)
        Me.tbpgOutput.Controls.Add(Me.lblExhaustDBTemp)
        Me.tbpgOutput.Controls.Add(Me.imgExhaustAir)
        Me.tbpgOutput.Controls.Add(Me.lblP4)
        Me.tbpgOutput.Controls.Add(Me.LabelControl21)
        Me.tbpgOutput.Controls.Add(Me.LabelControl15)
        Me.tbpgOutput.Controls.Add(Me.LabelControl9)
        Me.tbpgOutput.Controls.Add(Me.lblReturnAirFlow)
        Me.tbpgOutput.Controls.Add(Me.LabelControl2)
        Me.tbpgOutput.Controls.Add(Me.lblActualExhaustFlow)
        Me.tbpgOutput.Controls.Add(Me.LabelControl10)
        Me.tbpgOutput.Controls.Add(Me.lblRAEnthalpy)
        Me.tbpgOutput.Controls.Add(Me.imgReturnAir)
        Me.tbpgOutput.Controls.Add(Me.lblReturnWBTemp)
        Me.tbpgOutput.Controls.Add(Me.LabelControl20)
        Me.tbpgOutput.Controls.Add(Me.lblP3)
        Me.tbpgOutput.Controls.Add(Me.LabelControl1)
        Me.tbpgOutput.Controls.Add(Me.lblReturnDBTemp)
        Me.tbpgOutput.Controls.Add(Me.LabelControl11)
        Me.tbpgOutput.Controls.Add(Me.imgOutdoorAir)
        Me.tbpgOutput.Controls.Add(Me.lblFreshFlow)
        Me.tbpgOutput.Controls.Add(Me.LabelControl18)
        Me.tbpgOutput.Controls.Add(Me.lblSupplyFlow)
        Me.tbpgOutput.Controls.Add(Me.imgSupplyAir)
        Me.tbpgOutput.Controls.Add(Me.lblSAEnthalpy)
        Me.tbpgOutput.Controls.Add(Me._lblCoAddr_1)
        Me.tbpgOutput.Controls.Add(Me.lblSupplyWBTemp)
        Me.tbpgOutput.Controls.Add(Me.lblSIMetricUnits)
        Me.tbpgOutput.Controls.Add(Me.lblP2)
        Me.tbpgOutput.Controls.Add(Me.lblSupplyTemp)
        Me.tbpgOutput.Controls.Add(Me.lblOutdoorAirFlow)
        Me.tbpgOutput.Controls.Add(Me.lblOAEnthalpy)
        Me.tbpgOutput.Controls.Add(Me.lblOutdoorWBTemp)
        Me.tbpgOutput.Controls.Add(Me.lblP1)
        Me.tbpgOutput.Controls.Add(Me.lblOutdoorDBTemp)
        Me.tbpgOutput.Controls.Add(Me.LabelControl30)
        Me.tbpgOutput.Controls.Add(Me.LabelControl29)
        Me.tbpgOutput.Controls.Add(Me._lblCoName_0)
        Me.tbpgOutput.Controls.Add(Me.lblModel)
        Me.tbpgOutput.Controls.Add(Me.lblUnitTag)
        Me.tbpgOutput.Controls.Add(Me.Image1)
        Me.tbpgOutput.Name = "tbpgOutput"
        Me.tbpgOutput.Size = New System.Drawing.Size(636, 553)
        Me.tbpgOutput.Text = "Summertime Process Diagram"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl6.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl6.Controls.Add(Me.lblPurge)
        Me.GroupControl6.Location = New System.Drawing.Point(20, 466)
        Me.GroupControl6.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Padding = New System.Windows.Forms.Padding(3, 15, 3, 0)
        Me.GroupControl6.Size = New System.Drawing.Size(123, 65)
        Me.GroupControl6.TabIndex = 143
        Me.GroupControl6.Text = "Purge Angle (deg)"
        '
        'lblPurge
        '
        Me.lblPurge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblPurge.EditValue = "12"
        Me.lblPurge.Location = New System.Drawing.Point(6, 31)
        Me.lblPurge.Name = "lblPurge"
        Me.lblPurge.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblPurge.Properties.Appearance.Options.UseBackColor = True
        Me.lblPurge.Properties.Appearance.Options.UseTextOptions = True
        Me.lblPurge.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPurge.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblPurge.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblPurge.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblPurge.Properties.ReadOnly = True
        Me.lblPurge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPurge.Size = New System.Drawing.Size(95, 18)
        Me.lblPurge.TabIndex = 130
        '
        'lblEATR
        '
        Me.lblEATR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblEATR.EditValue = ""
        Me.lblEATR.Location = New System.Drawing.Point(390, 470)
        Me.lblEATR.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblEATR.Name = "lblEATR"
        Me.lblEATR.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblEATR.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEATR.Properties.ReadOnly = True
        Me.lblEATR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEATR.Size = New System.Drawing.Size(48, 20)
        Me.lblEATR.TabIndex = 130
        '
        'LabelControl25
        '
        Me.LabelControl25.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl25.Location = New System.Drawing.Point(335, 14)
        Me.LabelControl25.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl25.TabIndex = 174
        Me.LabelControl25.Text = "Model Number:"
        '
        'lblOACF
        '
        Me.lblOACF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblOACF.EditValue = ""
        Me.lblOACF.Location = New System.Drawing.Point(390, 490)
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
        Me.LabelControl27.Location = New System.Drawing.Point(228, 493)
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
        Me.LabelControl4.Location = New System.Drawing.Point(65, 365)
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
        Me.LabelControl28.Location = New System.Drawing.Point(244, 473)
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
        Me.LabelControl17.Location = New System.Drawing.Point(466, 366)
        Me.LabelControl17.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl17.TabIndex = 140
        Me.LabelControl17.Text = "Net Exhaust Airflow:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl5.Location = New System.Drawing.Point(56, 345)
        Me.LabelControl5.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl5.TabIndex = 140
        Me.LabelControl5.Text = "Exhaust Enthalpy:"
        '
        'LabelControl16
        '
        Me.LabelControl16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl16.Location = New System.Drawing.Point(463, 228)
        Me.LabelControl16.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(100, 13)
        Me.LabelControl16.TabIndex = 140
        Me.LabelControl16.Text = "Net Outdoor Airflow:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl6.Location = New System.Drawing.Point(17, 325)
        Me.LabelControl6.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(127, 13)
        Me.LabelControl6.TabIndex = 140
        Me.LabelControl6.Text = "Exhaust WB Temperature:"
        '
        'LabelControl12
        '
        Me.LabelControl12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl12.Location = New System.Drawing.Point(491, 346)
        Me.LabelControl12.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl12.TabIndex = 140
        Me.LabelControl12.Text = "Return Airflow:"
        '
        'LabelControl19
        '
        Me.LabelControl19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl19.Location = New System.Drawing.Point(40, 285)
        Me.LabelControl19.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(104, 13)
        Me.LabelControl19.TabIndex = 140
        Me.LabelControl19.Text = "Exhaust Air Pressure:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl7.Location = New System.Drawing.Point(20, 305)
        Me.LabelControl7.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(124, 13)
        Me.LabelControl7.TabIndex = 140
        Me.LabelControl7.Text = "Exhaust DB Temperature:"
        '
        'lblExhaustFlow
        '
        Me.lblExhaustFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblExhaustFlow.EditValue = ""
        Me.lblExhaustFlow.Location = New System.Drawing.Point(149, 362)
        Me.lblExhaustFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblExhaustFlow.Name = "lblExhaustFlow"
        Me.lblExhaustFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblExhaustFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblExhaustFlow.Properties.ReadOnly = True
        Me.lblExhaustFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExhaustFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblExhaustFlow.TabIndex = 130
        '
        'LabelControl13
        '
        Me.LabelControl13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl13.Location = New System.Drawing.Point(466, 326)
        Me.LabelControl13.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl13.TabIndex = 140
        Me.LabelControl13.Text = "Return Air Enthalpy:"
        '
        'lblExhaustEnthalpy
        '
        Me.lblExhaustEnthalpy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblExhaustEnthalpy.EditValue = ""
        Me.lblExhaustEnthalpy.Location = New System.Drawing.Point(149, 342)
        Me.lblExhaustEnthalpy.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblExhaustEnthalpy.Name = "lblExhaustEnthalpy"
        Me.lblExhaustEnthalpy.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblExhaustEnthalpy.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblExhaustEnthalpy.Properties.ReadOnly = True
        Me.lblExhaustEnthalpy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExhaustEnthalpy.Size = New System.Drawing.Size(48, 20)
        Me.lblExhaustEnthalpy.TabIndex = 130
        '
        'LabelControl8
        '
        Me.LabelControl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl8.Location = New System.Drawing.Point(449, 208)
        Me.LabelControl8.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(114, 13)
        Me.LabelControl8.TabIndex = 140
        Me.LabelControl8.Text = "Supply Air Plenum Flow:"
        '
        'lblExhaustWBTemp
        '
        Me.lblExhaustWBTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblExhaustWBTemp.EditValue = ""
        Me.lblExhaustWBTemp.Location = New System.Drawing.Point(149, 322)
        Me.lblExhaustWBTemp.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblExhaustWBTemp.Name = "lblExhaustWBTemp"
        Me.lblExhaustWBTemp.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblExhaustWBTemp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblExhaustWBTemp.Properties.ReadOnly = True
        Me.lblExhaustWBTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExhaustWBTemp.Size = New System.Drawing.Size(48, 20)
        Me.lblExhaustWBTemp.TabIndex = 130
        '
        'LabelControl14
        '
        Me.LabelControl14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl14.Location = New System.Drawing.Point(427, 306)
        Me.LabelControl14.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(137, 13)
        Me.LabelControl14.TabIndex = 140
        Me.LabelControl14.Text = "Return Air WB Temperature:"
        '
        'lblExhaustDBTemp
        '
        Me.lblExhaustDBTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblExhaustDBTemp.EditValue = ""
        Me.lblExhaustDBTemp.Location = New System.Drawing.Point(149, 302)
        Me.lblExhaustDBTemp.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblExhaustDBTemp.Name = "lblExhaustDBTemp"
        Me.lblExhaustDBTemp.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblExhaustDBTemp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblExhaustDBTemp.Properties.ReadOnly = True
        Me.lblExhaustDBTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblExhaustDBTemp.Size = New System.Drawing.Size(48, 20)
        Me.lblExhaustDBTemp.TabIndex = 130
        '
        'imgExhaustAir
        '
        Me.imgExhaustAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgExhaustAir.Image = CType(resources.GetObject("imgExhaustAir.Image"), System.Drawing.Image)
        Me.imgExhaustAir.Location = New System.Drawing.Point(19, 389)
        Me.imgExhaustAir.Name = "imgExhaustAir"
        Me.imgExhaustAir.Size = New System.Drawing.Size(84, 71)
        Me.imgExhaustAir.TabIndex = 162
        Me.imgExhaustAir.TabStop = False
        '
        'lblP4
        '
        Me.lblP4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblP4.EditValue = ""
        Me.lblP4.Location = New System.Drawing.Point(149, 282)
        Me.lblP4.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblP4.Name = "lblP4"
        Me.lblP4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblP4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblP4.Properties.ReadOnly = True
        Me.lblP4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblP4.Size = New System.Drawing.Size(48, 20)
        Me.lblP4.TabIndex = 130
        '
        'LabelControl21
        '
        Me.LabelControl21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl21.Location = New System.Drawing.Point(466, 268)
        Me.LabelControl21.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl21.TabIndex = 140
        Me.LabelControl21.Text = "Return Air Pressure:"
        '
        'LabelControl15
        '
        Me.LabelControl15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl15.Location = New System.Drawing.Point(430, 286)
        Me.LabelControl15.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(134, 13)
        Me.LabelControl15.TabIndex = 140
        Me.LabelControl15.Text = "Return Air DB Temperature:"
        '
        'LabelControl9
        '
        Me.LabelControl9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl9.Location = New System.Drawing.Point(466, 188)
        Me.LabelControl9.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(97, 13)
        Me.LabelControl9.TabIndex = 140
        Me.LabelControl9.Text = "Supply Air Enthalpy:"
        '
        'lblReturnAirFlow
        '
        Me.lblReturnAirFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblReturnAirFlow.EditValue = ""
        Me.lblReturnAirFlow.Location = New System.Drawing.Point(568, 343)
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
        Me.lblActualExhaustFlow.Location = New System.Drawing.Point(568, 363)
        Me.lblActualExhaustFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblActualExhaustFlow.Name = "lblActualExhaustFlow"
        Me.lblActualExhaustFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblActualExhaustFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblActualExhaustFlow.Properties.ReadOnly = True
        Me.lblActualExhaustFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblActualExhaustFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblActualExhaustFlow.TabIndex = 130
        '
        'LabelControl10
        '
        Me.LabelControl10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl10.Location = New System.Drawing.Point(427, 168)
        Me.LabelControl10.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(136, 13)
        Me.LabelControl10.TabIndex = 140
        Me.LabelControl10.Text = "Supply Air WB Temperature:"
        '
        'lblRAEnthalpy
        '
        Me.lblRAEnthalpy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblRAEnthalpy.EditValue = ""
        Me.lblRAEnthalpy.Location = New System.Drawing.Point(568, 323)
        Me.lblRAEnthalpy.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblRAEnthalpy.Name = "lblRAEnthalpy"
        Me.lblRAEnthalpy.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblRAEnthalpy.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblRAEnthalpy.Properties.ReadOnly = True
        Me.lblRAEnthalpy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRAEnthalpy.Size = New System.Drawing.Size(48, 20)
        Me.lblRAEnthalpy.TabIndex = 130
        '
        'imgReturnAir
        '
        Me.imgReturnAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgReturnAir.Image = CType(resources.GetObject("imgReturnAir.Image"), System.Drawing.Image)
        Me.imgReturnAir.Location = New System.Drawing.Point(532, 389)
        Me.imgReturnAir.Name = "imgReturnAir"
        Me.imgReturnAir.Size = New System.Drawing.Size(84, 71)
        Me.imgReturnAir.TabIndex = 164
        Me.imgReturnAir.TabStop = False
        '
        'lblReturnWBTemp
        '
        Me.lblReturnWBTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblReturnWBTemp.EditValue = ""
        Me.lblReturnWBTemp.Location = New System.Drawing.Point(568, 303)
        Me.lblReturnWBTemp.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblReturnWBTemp.Name = "lblReturnWBTemp"
        Me.lblReturnWBTemp.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblReturnWBTemp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblReturnWBTemp.Properties.ReadOnly = True
        Me.lblReturnWBTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReturnWBTemp.Size = New System.Drawing.Size(48, 20)
        Me.lblReturnWBTemp.TabIndex = 130
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl20.Location = New System.Drawing.Point(466, 128)
        Me.LabelControl20.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(97, 13)
        Me.LabelControl20.TabIndex = 140
        Me.LabelControl20.Text = "Supply Air Pressure:"
        '
        'lblP3
        '
        Me.lblP3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblP3.EditValue = ""
        Me.lblP3.Location = New System.Drawing.Point(568, 263)
        Me.lblP3.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblP3.Name = "lblP3"
        Me.lblP3.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblP3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblP3.Properties.ReadOnly = True
        Me.lblP3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblP3.Size = New System.Drawing.Size(48, 20)
        Me.lblP3.TabIndex = 130
        '
        'lblReturnDBTemp
        '
        Me.lblReturnDBTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblReturnDBTemp.EditValue = ""
        Me.lblReturnDBTemp.Location = New System.Drawing.Point(568, 283)
        Me.lblReturnDBTemp.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblReturnDBTemp.Name = "lblReturnDBTemp"
        Me.lblReturnDBTemp.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblReturnDBTemp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblReturnDBTemp.Properties.ReadOnly = True
        Me.lblReturnDBTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReturnDBTemp.Size = New System.Drawing.Size(48, 20)
        Me.lblReturnDBTemp.TabIndex = 130
        '
        'LabelControl11
        '
        Me.LabelControl11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl11.Location = New System.Drawing.Point(430, 148)
        Me.LabelControl11.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(133, 13)
        Me.LabelControl11.TabIndex = 140
        Me.LabelControl11.Text = "Supply Air DB Temperature:"
        '
        'lblFreshFlow
        '
        Me.lblFreshFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblFreshFlow.EditValue = ""
        Me.lblFreshFlow.Location = New System.Drawing.Point(568, 225)
        Me.lblFreshFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblFreshFlow.Name = "lblFreshFlow"
        Me.lblFreshFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblFreshFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFreshFlow.Properties.ReadOnly = True
        Me.lblFreshFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFreshFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblFreshFlow.TabIndex = 130
        '
        'lblSupplyFlow
        '
        Me.lblSupplyFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblSupplyFlow.EditValue = ""
        Me.lblSupplyFlow.Location = New System.Drawing.Point(568, 205)
        Me.lblSupplyFlow.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblSupplyFlow.Name = "lblSupplyFlow"
        Me.lblSupplyFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblSupplyFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSupplyFlow.Properties.ReadOnly = True
        Me.lblSupplyFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSupplyFlow.Size = New System.Drawing.Size(48, 20)
        Me.lblSupplyFlow.TabIndex = 130
        '
        'imgSupplyAir
        '
        Me.imgSupplyAir.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgSupplyAir.Image = CType(resources.GetObject("imgSupplyAir.Image"), System.Drawing.Image)
        Me.imgSupplyAir.Location = New System.Drawing.Point(532, 48)
        Me.imgSupplyAir.Name = "imgSupplyAir"
        Me.imgSupplyAir.Size = New System.Drawing.Size(84, 71)
        Me.imgSupplyAir.TabIndex = 165
        Me.imgSupplyAir.TabStop = False
        '
        'lblSAEnthalpy
        '
        Me.lblSAEnthalpy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblSAEnthalpy.EditValue = ""
        Me.lblSAEnthalpy.Location = New System.Drawing.Point(568, 185)
        Me.lblSAEnthalpy.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblSAEnthalpy.Name = "lblSAEnthalpy"
        Me.lblSAEnthalpy.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblSAEnthalpy.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSAEnthalpy.Properties.ReadOnly = True
        Me.lblSAEnthalpy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSAEnthalpy.Size = New System.Drawing.Size(48, 20)
        Me.lblSAEnthalpy.TabIndex = 130
        '
        'lblSupplyWBTemp
        '
        Me.lblSupplyWBTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblSupplyWBTemp.EditValue = ""
        Me.lblSupplyWBTemp.Location = New System.Drawing.Point(568, 165)
        Me.lblSupplyWBTemp.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblSupplyWBTemp.Name = "lblSupplyWBTemp"
        Me.lblSupplyWBTemp.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblSupplyWBTemp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSupplyWBTemp.Properties.ReadOnly = True
        Me.lblSupplyWBTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSupplyWBTemp.Size = New System.Drawing.Size(48, 20)
        Me.lblSupplyWBTemp.TabIndex = 130
        '
        'lblSIMetricUnits
        '
        Me.lblSIMetricUnits.BackColor = System.Drawing.Color.White
        Me.lblSIMetricUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSIMetricUnits.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSIMetricUnits.ForeColor = System.Drawing.Color.Black
        Me.lblSIMetricUnits.Location = New System.Drawing.Point(173, 514)
        Me.lblSIMetricUnits.Name = "lblSIMetricUnits"
        Me.lblSIMetricUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSIMetricUnits.Size = New System.Drawing.Size(320, 26)
        Me.lblSIMetricUnits.TabIndex = 164
        Me.lblSIMetricUnits.Text = "Pressure is  in. wc     Flow is CFM"
        Me.lblSIMetricUnits.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblP2
        '
        Me.lblP2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblP2.EditValue = ""
        Me.lblP2.Location = New System.Drawing.Point(568, 125)
        Me.lblP2.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblP2.Name = "lblP2"
        Me.lblP2.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblP2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblP2.Properties.ReadOnly = True
        Me.lblP2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblP2.Size = New System.Drawing.Size(48, 20)
        Me.lblP2.TabIndex = 130
        '
        'lblSupplyTemp
        '
        Me.lblSupplyTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lblSupplyTemp.EditValue = ""
        Me.lblSupplyTemp.Location = New System.Drawing.Point(568, 145)
        Me.lblSupplyTemp.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblSupplyTemp.Name = "lblSupplyTemp"
        Me.lblSupplyTemp.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblSupplyTemp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSupplyTemp.Properties.ReadOnly = True
        Me.lblSupplyTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSupplyTemp.Size = New System.Drawing.Size(48, 20)
        Me.lblSupplyTemp.TabIndex = 130
        '
        'LabelControl30
        '
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl30.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl30.Location = New System.Drawing.Point(466, 257)
        Me.LabelControl30.LookAndFeel.SkinName = "The Asphalt World"
        Me.LabelControl30.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl30.TabIndex = 140
        Me.LabelControl30.Text = "EATR"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl29.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl29.Location = New System.Drawing.Point(123, 242)
        Me.LabelControl29.LookAndFeel.SkinName = "The Asphalt World"
        Me.LabelControl29.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl29.TabIndex = 140
        Me.LabelControl29.Text = "OACF"
        '
        '_lblCoName_0
        '
        Me._lblCoName_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoName_0.Location = New System.Drawing.Point(89, 14)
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
        Me.lblModel.Location = New System.Drawing.Point(415, 11)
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
        Me.lblUnitTag.Location = New System.Drawing.Point(147, 11)
        Me.lblUnitTag.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.lblUnitTag.Name = "lblUnitTag"
        Me.lblUnitTag.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.lblUnitTag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblUnitTag.Properties.ReadOnly = True
        Me.lblUnitTag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUnitTag.Size = New System.Drawing.Size(150, 20)
        Me.lblUnitTag.TabIndex = 145
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = My.Resources.Resources.WheelDual_Purge_Report
        Me.Image1.Location = New System.Drawing.Point(3, 3)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(630, 540)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Image1.TabIndex = 165
        Me.Image1.TabStop = False
        '
        'ctrlPOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcOutput)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlPOutput"
        Me.Size = New System.Drawing.Size(642, 580)
        CType(Me.imgOutdoorAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOutdoorAirFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOAEnthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOutdoorWBTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblP1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOutdoorDBTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcOutput.ResumeLayout(False)
        Me.tbpgOutput.ResumeLayout(False)
        Me.tbpgOutput.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.lblPurge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEATR.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOACF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExhaustEnthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExhaustWBTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblExhaustDBTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgExhaustAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblP4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReturnAirFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblActualExhaustFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRAEnthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgReturnAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReturnWBTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblP3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReturnDBTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFreshFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSupplyFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgSupplyAir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSAEnthalpy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSupplyWBTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblP2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSupplyTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblModel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUnitTag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents _lblCoAddr_1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblOutdoorDBTemp As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbcOutput As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgOutput As DevExpress.XtraTab.XtraTabPage
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblOutdoorWBTemp As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblOAEnthalpy As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblOutdoorAirFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents _lblCoName_0 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblModel As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblUnitTag As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblReturnAirFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblRAEnthalpy As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblReturnWBTemp As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblReturnDBTemp As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblSupplyFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblSAEnthalpy As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblSupplyWBTemp As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblSupplyTemp As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblExhaustFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblExhaustEnthalpy As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblExhaustWBTemp As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblExhaustDBTemp As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblFreshFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblActualExhaustFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblP1 As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblP4 As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblP3 As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblP2 As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblEATR As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblOACF As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Public WithEvents lblPurge As DevExpress.XtraEditors.TextEdit
    Public WithEvents imgOutdoorAir As System.Windows.Forms.PictureBox
    Public WithEvents imgSupplyAir As System.Windows.Forms.PictureBox
    Public WithEvents imgExhaustAir As System.Windows.Forms.PictureBox
    Public WithEvents imgReturnAir As System.Windows.Forms.PictureBox
    Public WithEvents lblSIMetricUnits As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
End Class
