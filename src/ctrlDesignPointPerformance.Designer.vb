Partial Class ctrlDesignPointPerformance
    Inherits TelbeNexBaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl
        Me.Label4c8 = New DevExpress.XtraEditors.LabelControl
        Me.Label4c9 = New DevExpress.XtraEditors.LabelControl
        Me.Label4c12 = New DevExpress.XtraEditors.LabelControl
        Me.Label4c11 = New DevExpress.XtraEditors.LabelControl
        Me.Label4c16 = New DevExpress.XtraEditors.LabelControl
        Me.Label4c17 = New DevExpress.XtraEditors.LabelControl
        Me.Label4c10 = New DevExpress.XtraEditors.LabelControl
        Me.txtOATsum = New DevExpress.XtraEditors.TextEdit
        Me.txtNETsum = New DevExpress.XtraEditors.TextEdit
        Me.txtTOTwin = New DevExpress.XtraEditors.TextEdit
        Me.txtRECsum = New DevExpress.XtraEditors.TextEdit
        Me.txtRLsum = New DevExpress.XtraEditors.TextEdit
        Me.txtNETwin = New DevExpress.XtraEditors.TextEdit
        Me.txtOASsum = New DevExpress.XtraEditors.TextEdit
        Me.txtRECwin = New DevExpress.XtraEditors.TextEdit
        Me.txtRSsum = New DevExpress.XtraEditors.TextEdit
        Me.txtRLwin = New DevExpress.XtraEditors.TextEdit
        Me.txtOASwin = New DevExpress.XtraEditors.TextEdit
        Me.txtRSwin = New DevExpress.XtraEditors.TextEdit
        Me.txtOALsum = New DevExpress.XtraEditors.TextEdit
        Me.txtOALwin = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl
        Me.Label4c3 = New DevExpress.XtraEditors.LabelControl
        Me.Label4c1 = New DevExpress.XtraEditors.LabelControl
        Me.Label4c4 = New DevExpress.XtraEditors.LabelControl
        Me.Label4c2 = New DevExpress.XtraEditors.LabelControl
        Me.txtEnthsups = New DevExpress.XtraEditors.TextEdit
        Me.txtEnthsupw = New DevExpress.XtraEditors.TextEdit
        Me.txtDbsups = New DevExpress.XtraEditors.TextEdit
        Me.txtRhsups = New DevExpress.XtraEditors.TextEdit
        Me.txtDbsupw = New DevExpress.XtraEditors.TextEdit
        Me.txtRhsupw = New DevExpress.XtraEditors.TextEdit
        Me.txtWbsups = New DevExpress.XtraEditors.TextEdit
        Me.txtWbsupw = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl
        Me.grp4c13 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl
        Me.txtHTGsav = New DevExpress.XtraEditors.TextEdit
        Me.Label4c14 = New DevExpress.XtraEditors.LabelControl
        Me.txtCLGsav = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.txtDbwino4 = New DevExpress.XtraEditors.TextEdit
        Me.txtNetEffWin = New DevExpress.XtraEditors.TextEdit
        Me.txtEnthwino = New DevExpress.XtraEditors.TextEdit
        Me.txtWbwino4 = New DevExpress.XtraEditors.TextEdit
        Me.txtDbwini4 = New DevExpress.XtraEditors.TextEdit
        Me.txtWbwini4 = New DevExpress.XtraEditors.TextEdit
        Me.txtEnthwini = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.txtDbsumo4 = New DevExpress.XtraEditors.TextEdit
        Me.txtNetEffSum = New DevExpress.XtraEditors.TextEdit
        Me.txtEnthsumo = New DevExpress.XtraEditors.TextEdit
        Me.txtWbsumo4 = New DevExpress.XtraEditors.TextEdit
        Me.txtDbsumi4 = New DevExpress.XtraEditors.TextEdit
        Me.txtEnthsumi = New DevExpress.XtraEditors.TextEdit
        Me.txtWbsumi4 = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl
        Me.Label4a12 = New DevExpress.XtraEditors.LabelControl
        Me.txtMeasEffWin = New DevExpress.XtraEditors.TextEdit
        Me.txtMeasEffSum = New DevExpress.XtraEditors.TextEdit
        Me.txtPreDesign = New DevExpress.XtraEditors.TextEdit
        Me.txtSetPoint = New DevExpress.XtraEditors.TextEdit
        Me.txtPreheater = New DevExpress.XtraEditors.TextEdit
        Me.Label4a11 = New DevExpress.XtraEditors.LabelControl
        Me.Label4a10 = New DevExpress.XtraEditors.LabelControl
        Me.Label4a13 = New DevExpress.XtraEditors.LabelControl
        Me.Label4a5 = New DevExpress.XtraEditors.LabelControl
        Me.Label4a4 = New DevExpress.XtraEditors.LabelControl
        Me.Label4a3 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.grpDiagram = New DevExpress.XtraEditors.RadioGroup
        Me.cmdPlot = New DevExpress.XtraEditors.SimpleButton
        Me.cmdPrAll = New DevExpress.XtraEditors.SimpleButton
        Me.cmdDiagram = New DevExpress.XtraEditors.SimpleButton
        Me.cmdPrDPP = New DevExpress.XtraEditors.SimpleButton
        Me.cmdCalcdes = New DevExpress.XtraEditors.SimpleButton
        Me.cboUnit2 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.Label4b2 = New DevExpress.XtraEditors.LabelControl
        Me.Label4b1 = New DevExpress.XtraEditors.LabelControl
        Me.txtFlowexh = New DevExpress.XtraEditors.TextEdit
        Me.txtFlowsup = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.txtNoUnits = New DevExpress.XtraEditors.TextEdit
        Me.txtUnit0 = New DevExpress.XtraEditors.TextEdit
        Me.tbcDesignPointPerformance = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgDesignPointPerformance = New DevExpress.XtraTab.XtraTabPage
        Me.PanelOuterMost = New System.Windows.Forms.Panel
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.txtOATsum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNETsum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTOTwin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRECsum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRLsum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNETwin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOASsum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRECwin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRSsum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRLwin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOASwin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRSwin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOALsum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOALwin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.txtEnthsups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnthsupw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDbsups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRhsups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDbsupw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRhsupw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWbsups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWbsupw.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grp4c13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp4c13.SuspendLayout()
        CType(Me.txtHTGsav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCLGsav.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtDbwino4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNetEffWin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnthwino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWbwino4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDbwini4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWbwini4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnthwini.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtDbsumo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNetEffSum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnthsumo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWbsumo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDbsumi4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEnthsumi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWbsumi4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMeasEffWin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMeasEffSum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreDesign.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetPoint.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPreheater.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.grpDiagram.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUnit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFlowexh.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFlowsup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnit0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcDesignPointPerformance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcDesignPointPerformance.SuspendLayout()
        Me.tbpgDesignPointPerformance.SuspendLayout()
        Me.PanelOuterMost.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GroupControl7)
        Me.GroupControl3.Controls.Add(Me.GroupControl8)
        Me.GroupControl3.Controls.Add(Me.LabelControl28)
        Me.GroupControl3.Controls.Add(Me.LabelControl29)
        Me.GroupControl3.Controls.Add(Me.grp4c13)
        Me.GroupControl3.Controls.Add(Me.GroupControl2)
        Me.GroupControl3.Controls.Add(Me.GroupControl4)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(780, 529)
        Me.GroupControl3.TabIndex = 143
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl7.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl7.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl7.Controls.Add(Me.Label4c8)
        Me.GroupControl7.Controls.Add(Me.Label4c9)
        Me.GroupControl7.Controls.Add(Me.Label4c12)
        Me.GroupControl7.Controls.Add(Me.Label4c11)
        Me.GroupControl7.Controls.Add(Me.Label4c16)
        Me.GroupControl7.Controls.Add(Me.Label4c17)
        Me.GroupControl7.Controls.Add(Me.Label4c10)
        Me.GroupControl7.Controls.Add(Me.txtOATsum)
        Me.GroupControl7.Controls.Add(Me.txtNETsum)
        Me.GroupControl7.Controls.Add(Me.txtTOTwin)
        Me.GroupControl7.Controls.Add(Me.txtRECsum)
        Me.GroupControl7.Controls.Add(Me.txtRLsum)
        Me.GroupControl7.Controls.Add(Me.txtNETwin)
        Me.GroupControl7.Controls.Add(Me.txtOASsum)
        Me.GroupControl7.Controls.Add(Me.txtRECwin)
        Me.GroupControl7.Controls.Add(Me.txtRSsum)
        Me.GroupControl7.Controls.Add(Me.txtRLwin)
        Me.GroupControl7.Controls.Add(Me.txtOASwin)
        Me.GroupControl7.Controls.Add(Me.txtRSwin)
        Me.GroupControl7.Controls.Add(Me.txtOALsum)
        Me.GroupControl7.Controls.Add(Me.txtOALwin)
        Me.GroupControl7.Location = New System.Drawing.Point(316, 287)
        Me.GroupControl7.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(454, 138)
        Me.GroupControl7.TabIndex = 156
        Me.GroupControl7.Text = "Design"
        '
        'Label4c8
        '
        Me.Label4c8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label4c8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c8.Location = New System.Drawing.Point(9, 45)
        Me.Label4c8.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c8.Name = "Label4c8"
        Me.Label4c8.Size = New System.Drawing.Size(61, 26)
        Me.Label4c8.TabIndex = 210
        Me.Label4c8.Text = "OA Sensible, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BTU/h"
        '
        'Label4c9
        '
        Me.Label4c9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c9.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label4c9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c9.Location = New System.Drawing.Point(73, 45)
        Me.Label4c9.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c9.Name = "Label4c9"
        Me.Label4c9.Size = New System.Drawing.Size(53, 26)
        Me.Label4c9.TabIndex = 210
        Me.Label4c9.Text = "OA Latent, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BTU/h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label4c12
        '
        Me.Label4c12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label4c12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c12.Location = New System.Drawing.Point(382, 32)
        Me.Label4c12.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c12.Name = "Label4c12"
        Me.Label4c12.Size = New System.Drawing.Size(35, 39)
        Me.Label4c12.TabIndex = 210
        Me.Label4c12.Text = "Net OA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Load, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BTU/h"
        '
        'Label4c11
        '
        Me.Label4c11.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label4c11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c11.Location = New System.Drawing.Point(312, 32)
        Me.Label4c11.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c11.Name = "Label4c11"
        Me.Label4c11.Size = New System.Drawing.Size(56, 39)
        Me.Label4c11.TabIndex = 210
        Me.Label4c11.Text = "Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Recovered, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BTU/h"
        '
        'Label4c16
        '
        Me.Label4c16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c16.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label4c16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c16.Location = New System.Drawing.Point(255, 32)
        Me.Label4c16.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c16.Name = "Label4c16"
        Me.Label4c16.Size = New System.Drawing.Size(52, 39)
        Me.Label4c16.TabIndex = 210
        Me.Label4c16.Text = "Recovered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Latent, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BTU/h"
        '
        'Label4c17
        '
        Me.Label4c17.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label4c17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c17.Location = New System.Drawing.Point(194, 32)
        Me.Label4c17.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c17.Name = "Label4c17"
        Me.Label4c17.Size = New System.Drawing.Size(52, 39)
        Me.Label4c17.TabIndex = 210
        Me.Label4c17.Text = "Recovered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sensible, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BTU/h"
        '
        'Label4c10
        '
        Me.Label4c10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label4c10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c10.Location = New System.Drawing.Point(136, 45)
        Me.Label4c10.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c10.Name = "Label4c10"
        Me.Label4c10.Size = New System.Drawing.Size(46, 26)
        Me.Label4c10.TabIndex = 210
        Me.Label4c10.Text = "OA Total, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BTU/h"
        '
        'txtOATsum
        '
        Me.txtOATsum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOATsum.Location = New System.Drawing.Point(134, 81)
        Me.txtOATsum.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtOATsum.Name = "txtOATsum"
        Me.txtOATsum.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtOATsum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOATsum.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOATsum.Properties.Appearance.Options.UseBackColor = True
        Me.txtOATsum.Properties.Appearance.Options.UseFont = True
        Me.txtOATsum.Properties.Appearance.Options.UseForeColor = True
        Me.txtOATsum.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtOATsum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtOATsum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOATsum.Size = New System.Drawing.Size(55, 20)
        Me.txtOATsum.TabIndex = 209
        '
        'txtNETsum
        '
        Me.txtNETsum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNETsum.Location = New System.Drawing.Point(375, 81)
        Me.txtNETsum.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtNETsum.Name = "txtNETsum"
        Me.txtNETsum.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtNETsum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNETsum.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNETsum.Properties.Appearance.Options.UseBackColor = True
        Me.txtNETsum.Properties.Appearance.Options.UseFont = True
        Me.txtNETsum.Properties.Appearance.Options.UseForeColor = True
        Me.txtNETsum.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtNETsum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNETsum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNETsum.Size = New System.Drawing.Size(55, 20)
        Me.txtNETsum.TabIndex = 209
        '
        'txtTOTwin
        '
        Me.txtTOTwin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTOTwin.Location = New System.Drawing.Point(134, 107)
        Me.txtTOTwin.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtTOTwin.Name = "txtTOTwin"
        Me.txtTOTwin.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtTOTwin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTOTwin.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTOTwin.Properties.Appearance.Options.UseBackColor = True
        Me.txtTOTwin.Properties.Appearance.Options.UseFont = True
        Me.txtTOTwin.Properties.Appearance.Options.UseForeColor = True
        Me.txtTOTwin.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtTOTwin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTOTwin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTOTwin.Size = New System.Drawing.Size(55, 20)
        Me.txtTOTwin.TabIndex = 209
        '
        'txtRECsum
        '
        Me.txtRECsum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRECsum.Location = New System.Drawing.Point(314, 81)
        Me.txtRECsum.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtRECsum.Name = "txtRECsum"
        Me.txtRECsum.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtRECsum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRECsum.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRECsum.Properties.Appearance.Options.UseBackColor = True
        Me.txtRECsum.Properties.Appearance.Options.UseFont = True
        Me.txtRECsum.Properties.Appearance.Options.UseForeColor = True
        Me.txtRECsum.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtRECsum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRECsum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRECsum.Size = New System.Drawing.Size(55, 20)
        Me.txtRECsum.TabIndex = 209
        '
        'txtRLsum
        '
        Me.txtRLsum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRLsum.Location = New System.Drawing.Point(254, 81)
        Me.txtRLsum.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtRLsum.Name = "txtRLsum"
        Me.txtRLsum.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtRLsum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRLsum.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRLsum.Properties.Appearance.Options.UseBackColor = True
        Me.txtRLsum.Properties.Appearance.Options.UseFont = True
        Me.txtRLsum.Properties.Appearance.Options.UseForeColor = True
        Me.txtRLsum.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtRLsum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRLsum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRLsum.Size = New System.Drawing.Size(55, 20)
        Me.txtRLsum.TabIndex = 209
        '
        'txtNETwin
        '
        Me.txtNETwin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNETwin.Location = New System.Drawing.Point(375, 107)
        Me.txtNETwin.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtNETwin.Name = "txtNETwin"
        Me.txtNETwin.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtNETwin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNETwin.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNETwin.Properties.Appearance.Options.UseBackColor = True
        Me.txtNETwin.Properties.Appearance.Options.UseFont = True
        Me.txtNETwin.Properties.Appearance.Options.UseForeColor = True
        Me.txtNETwin.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtNETwin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNETwin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNETwin.Size = New System.Drawing.Size(55, 20)
        Me.txtNETwin.TabIndex = 209
        '
        'txtOASsum
        '
        Me.txtOASsum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOASsum.Location = New System.Drawing.Point(14, 81)
        Me.txtOASsum.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtOASsum.Name = "txtOASsum"
        Me.txtOASsum.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtOASsum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOASsum.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOASsum.Properties.Appearance.Options.UseBackColor = True
        Me.txtOASsum.Properties.Appearance.Options.UseFont = True
        Me.txtOASsum.Properties.Appearance.Options.UseForeColor = True
        Me.txtOASsum.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtOASsum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtOASsum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOASsum.Size = New System.Drawing.Size(55, 20)
        Me.txtOASsum.TabIndex = 209
        '
        'txtRECwin
        '
        Me.txtRECwin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRECwin.Location = New System.Drawing.Point(314, 107)
        Me.txtRECwin.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtRECwin.Name = "txtRECwin"
        Me.txtRECwin.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtRECwin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRECwin.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRECwin.Properties.Appearance.Options.UseBackColor = True
        Me.txtRECwin.Properties.Appearance.Options.UseFont = True
        Me.txtRECwin.Properties.Appearance.Options.UseForeColor = True
        Me.txtRECwin.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtRECwin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRECwin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRECwin.Size = New System.Drawing.Size(55, 20)
        Me.txtRECwin.TabIndex = 209
        '
        'txtRSsum
        '
        Me.txtRSsum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRSsum.Location = New System.Drawing.Point(194, 81)
        Me.txtRSsum.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtRSsum.Name = "txtRSsum"
        Me.txtRSsum.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtRSsum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRSsum.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRSsum.Properties.Appearance.Options.UseBackColor = True
        Me.txtRSsum.Properties.Appearance.Options.UseFont = True
        Me.txtRSsum.Properties.Appearance.Options.UseForeColor = True
        Me.txtRSsum.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtRSsum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRSsum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRSsum.Size = New System.Drawing.Size(55, 20)
        Me.txtRSsum.TabIndex = 209
        '
        'txtRLwin
        '
        Me.txtRLwin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRLwin.Location = New System.Drawing.Point(254, 107)
        Me.txtRLwin.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtRLwin.Name = "txtRLwin"
        Me.txtRLwin.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtRLwin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRLwin.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRLwin.Properties.Appearance.Options.UseBackColor = True
        Me.txtRLwin.Properties.Appearance.Options.UseFont = True
        Me.txtRLwin.Properties.Appearance.Options.UseForeColor = True
        Me.txtRLwin.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtRLwin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRLwin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRLwin.Size = New System.Drawing.Size(55, 20)
        Me.txtRLwin.TabIndex = 209
        '
        'txtOASwin
        '
        Me.txtOASwin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOASwin.Location = New System.Drawing.Point(14, 107)
        Me.txtOASwin.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtOASwin.Name = "txtOASwin"
        Me.txtOASwin.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtOASwin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOASwin.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOASwin.Properties.Appearance.Options.UseBackColor = True
        Me.txtOASwin.Properties.Appearance.Options.UseFont = True
        Me.txtOASwin.Properties.Appearance.Options.UseForeColor = True
        Me.txtOASwin.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtOASwin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtOASwin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOASwin.Size = New System.Drawing.Size(55, 20)
        Me.txtOASwin.TabIndex = 209
        '
        'txtRSwin
        '
        Me.txtRSwin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRSwin.Location = New System.Drawing.Point(194, 107)
        Me.txtRSwin.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtRSwin.Name = "txtRSwin"
        Me.txtRSwin.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtRSwin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRSwin.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRSwin.Properties.Appearance.Options.UseBackColor = True
        Me.txtRSwin.Properties.Appearance.Options.UseFont = True
        Me.txtRSwin.Properties.Appearance.Options.UseForeColor = True
        Me.txtRSwin.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtRSwin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRSwin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRSwin.Size = New System.Drawing.Size(55, 20)
        Me.txtRSwin.TabIndex = 209
        '
        'txtOALsum
        '
        Me.txtOALsum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOALsum.Location = New System.Drawing.Point(74, 81)
        Me.txtOALsum.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtOALsum.Name = "txtOALsum"
        Me.txtOALsum.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtOALsum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOALsum.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOALsum.Properties.Appearance.Options.UseBackColor = True
        Me.txtOALsum.Properties.Appearance.Options.UseFont = True
        Me.txtOALsum.Properties.Appearance.Options.UseForeColor = True
        Me.txtOALsum.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtOALsum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtOALsum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOALsum.Size = New System.Drawing.Size(55, 20)
        Me.txtOALsum.TabIndex = 209
        '
        'txtOALwin
        '
        Me.txtOALwin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOALwin.Location = New System.Drawing.Point(74, 107)
        Me.txtOALwin.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtOALwin.Name = "txtOALwin"
        Me.txtOALwin.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtOALwin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOALwin.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOALwin.Properties.Appearance.Options.UseBackColor = True
        Me.txtOALwin.Properties.Appearance.Options.UseFont = True
        Me.txtOALwin.Properties.Appearance.Options.UseForeColor = True
        Me.txtOALwin.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtOALwin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtOALwin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOALwin.Size = New System.Drawing.Size(55, 20)
        Me.txtOALwin.TabIndex = 209
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl8.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl8.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl8.Controls.Add(Me.Label4c3)
        Me.GroupControl8.Controls.Add(Me.Label4c1)
        Me.GroupControl8.Controls.Add(Me.Label4c4)
        Me.GroupControl8.Controls.Add(Me.Label4c2)
        Me.GroupControl8.Controls.Add(Me.txtEnthsups)
        Me.GroupControl8.Controls.Add(Me.txtEnthsupw)
        Me.GroupControl8.Controls.Add(Me.txtDbsups)
        Me.GroupControl8.Controls.Add(Me.txtRhsups)
        Me.GroupControl8.Controls.Add(Me.txtDbsupw)
        Me.GroupControl8.Controls.Add(Me.txtRhsupw)
        Me.GroupControl8.Controls.Add(Me.txtWbsups)
        Me.GroupControl8.Controls.Add(Me.txtWbsupw)
        Me.GroupControl8.Location = New System.Drawing.Point(66, 287)
        Me.GroupControl8.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(244, 138)
        Me.GroupControl8.TabIndex = 156
        Me.GroupControl8.Text = "Supply Air Conditions"
        '
        'Label4c3
        '
        Me.Label4c3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.Label4c3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c3.Location = New System.Drawing.Point(130, 45)
        Me.Label4c3.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c3.Name = "Label4c3"
        Me.Label4c3.Size = New System.Drawing.Size(46, 26)
        Me.Label4c3.TabIndex = 210
        Me.Label4c3.Text = "Enthalpy, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BTU/lb"
        '
        'Label4c1
        '
        Me.Label4c1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c1.Location = New System.Drawing.Point(17, 58)
        Me.Label4c1.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c1.Name = "Label4c1"
        Me.Label4c1.Size = New System.Drawing.Size(31, 13)
        Me.Label4c1.TabIndex = 210
        Me.Label4c1.Text = "Tdb, F"
        '
        'Label4c4
        '
        Me.Label4c4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c4.Location = New System.Drawing.Point(193, 58)
        Me.Label4c4.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c4.Name = "Label4c4"
        Me.Label4c4.Size = New System.Drawing.Size(28, 13)
        Me.Label4c4.TabIndex = 210
        Me.Label4c4.Text = "rh, %"
        '
        'Label4c2
        '
        Me.Label4c2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c2.Location = New System.Drawing.Point(73, 58)
        Me.Label4c2.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.Label4c2.Name = "Label4c2"
        Me.Label4c2.Size = New System.Drawing.Size(33, 13)
        Me.Label4c2.TabIndex = 210
        Me.Label4c2.Text = "Twb, F"
        '
        'txtEnthsups
        '
        Me.txtEnthsups.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnthsups.Location = New System.Drawing.Point(128, 81)
        Me.txtEnthsups.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtEnthsups.Name = "txtEnthsups"
        Me.txtEnthsups.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnthsups.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnthsups.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnthsups.Properties.Appearance.Options.UseBackColor = True
        Me.txtEnthsups.Properties.Appearance.Options.UseFont = True
        Me.txtEnthsups.Properties.Appearance.Options.UseForeColor = True
        Me.txtEnthsups.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEnthsups.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEnthsups.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnthsups.Size = New System.Drawing.Size(50, 20)
        Me.txtEnthsups.TabIndex = 209
        '
        'txtEnthsupw
        '
        Me.txtEnthsupw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnthsupw.Location = New System.Drawing.Point(128, 107)
        Me.txtEnthsupw.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtEnthsupw.Name = "txtEnthsupw"
        Me.txtEnthsupw.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnthsupw.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnthsupw.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnthsupw.Properties.Appearance.Options.UseBackColor = True
        Me.txtEnthsupw.Properties.Appearance.Options.UseFont = True
        Me.txtEnthsupw.Properties.Appearance.Options.UseForeColor = True
        Me.txtEnthsupw.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEnthsupw.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEnthsupw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnthsupw.Size = New System.Drawing.Size(50, 20)
        Me.txtEnthsupw.TabIndex = 209
        '
        'txtDbsups
        '
        Me.txtDbsups.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDbsups.Location = New System.Drawing.Point(8, 81)
        Me.txtDbsups.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtDbsups.Name = "txtDbsups"
        Me.txtDbsups.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDbsups.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbsups.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDbsups.Properties.Appearance.Options.UseBackColor = True
        Me.txtDbsups.Properties.Appearance.Options.UseFont = True
        Me.txtDbsups.Properties.Appearance.Options.UseForeColor = True
        Me.txtDbsups.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDbsups.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDbsups.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDbsups.Size = New System.Drawing.Size(50, 20)
        Me.txtDbsups.TabIndex = 209
        '
        'txtRhsups
        '
        Me.txtRhsups.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRhsups.Location = New System.Drawing.Point(188, 81)
        Me.txtRhsups.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtRhsups.Name = "txtRhsups"
        Me.txtRhsups.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtRhsups.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRhsups.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRhsups.Properties.Appearance.Options.UseBackColor = True
        Me.txtRhsups.Properties.Appearance.Options.UseFont = True
        Me.txtRhsups.Properties.Appearance.Options.UseForeColor = True
        Me.txtRhsups.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtRhsups.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRhsups.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRhsups.Size = New System.Drawing.Size(50, 20)
        Me.txtRhsups.TabIndex = 209
        '
        'txtDbsupw
        '
        Me.txtDbsupw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDbsupw.Location = New System.Drawing.Point(8, 107)
        Me.txtDbsupw.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtDbsupw.Name = "txtDbsupw"
        Me.txtDbsupw.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDbsupw.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbsupw.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDbsupw.Properties.Appearance.Options.UseBackColor = True
        Me.txtDbsupw.Properties.Appearance.Options.UseFont = True
        Me.txtDbsupw.Properties.Appearance.Options.UseForeColor = True
        Me.txtDbsupw.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDbsupw.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDbsupw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDbsupw.Size = New System.Drawing.Size(50, 20)
        Me.txtDbsupw.TabIndex = 209
        '
        'txtRhsupw
        '
        Me.txtRhsupw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRhsupw.Location = New System.Drawing.Point(188, 107)
        Me.txtRhsupw.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtRhsupw.Name = "txtRhsupw"
        Me.txtRhsupw.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtRhsupw.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRhsupw.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRhsupw.Properties.Appearance.Options.UseBackColor = True
        Me.txtRhsupw.Properties.Appearance.Options.UseFont = True
        Me.txtRhsupw.Properties.Appearance.Options.UseForeColor = True
        Me.txtRhsupw.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtRhsupw.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRhsupw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRhsupw.Size = New System.Drawing.Size(50, 20)
        Me.txtRhsupw.TabIndex = 209
        '
        'txtWbsups
        '
        Me.txtWbsups.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWbsups.Location = New System.Drawing.Point(68, 81)
        Me.txtWbsups.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtWbsups.Name = "txtWbsups"
        Me.txtWbsups.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWbsups.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbsups.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWbsups.Properties.Appearance.Options.UseBackColor = True
        Me.txtWbsups.Properties.Appearance.Options.UseFont = True
        Me.txtWbsups.Properties.Appearance.Options.UseForeColor = True
        Me.txtWbsups.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWbsups.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWbsups.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWbsups.Size = New System.Drawing.Size(50, 20)
        Me.txtWbsups.TabIndex = 209
        '
        'txtWbsupw
        '
        Me.txtWbsupw.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWbsupw.Location = New System.Drawing.Point(68, 107)
        Me.txtWbsupw.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtWbsupw.Name = "txtWbsupw"
        Me.txtWbsupw.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWbsupw.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbsupw.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWbsupw.Properties.Appearance.Options.UseBackColor = True
        Me.txtWbsupw.Properties.Appearance.Options.UseFont = True
        Me.txtWbsupw.Properties.Appearance.Options.UseForeColor = True
        Me.txtWbsupw.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWbsupw.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWbsupw.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWbsupw.Size = New System.Drawing.Size(50, 20)
        Me.txtWbsupw.TabIndex = 209
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl28.Location = New System.Drawing.Point(18, 377)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(37, 14)
        Me.LabelControl28.TabIndex = 210
        Me.LabelControl28.Text = "Winter"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl29.Location = New System.Drawing.Point(10, 351)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(45, 14)
        Me.LabelControl29.TabIndex = 210
        Me.LabelControl29.Text = "Summer"
        '
        'grp4c13
        '
        Me.grp4c13.AppearanceCaption.Options.UseTextOptions = True
        Me.grp4c13.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.grp4c13.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.grp4c13.Controls.Add(Me.LabelControl33)
        Me.grp4c13.Controls.Add(Me.txtHTGsav)
        Me.grp4c13.Controls.Add(Me.Label4c14)
        Me.grp4c13.Controls.Add(Me.txtCLGsav)
        Me.grp4c13.Location = New System.Drawing.Point(272, 431)
        Me.grp4c13.LookAndFeel.SkinName = "The Asphalt World"
        Me.grp4c13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grp4c13.Name = "grp4c13"
        Me.grp4c13.Size = New System.Drawing.Size(251, 90)
        Me.grp4c13.TabIndex = 156
        Me.grp4c13.Text = "System Capacity Saved"
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl33.Location = New System.Drawing.Point(20, 31)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(74, 14)
        Me.LabelControl33.TabIndex = 210
        Me.LabelControl33.Text = "Cooling, Tons"
        '
        'txtHTGsav
        '
        Me.txtHTGsav.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHTGsav.Location = New System.Drawing.Point(107, 55)
        Me.txtHTGsav.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtHTGsav.Name = "txtHTGsav"
        Me.txtHTGsav.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtHTGsav.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHTGsav.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHTGsav.Properties.Appearance.Options.UseBackColor = True
        Me.txtHTGsav.Properties.Appearance.Options.UseFont = True
        Me.txtHTGsav.Properties.Appearance.Options.UseForeColor = True
        Me.txtHTGsav.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtHTGsav.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtHTGsav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHTGsav.Size = New System.Drawing.Size(134, 20)
        Me.txtHTGsav.TabIndex = 209
        '
        'Label4c14
        '
        Me.Label4c14.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4c14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4c14.Location = New System.Drawing.Point(5, 57)
        Me.Label4c14.Name = "Label4c14"
        Me.Label4c14.Size = New System.Drawing.Size(89, 14)
        Me.Label4c14.TabIndex = 210
        Me.Label4c14.Text = "Heating, BTU/hr"
        '
        'txtCLGsav
        '
        Me.txtCLGsav.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCLGsav.Location = New System.Drawing.Point(107, 29)
        Me.txtCLGsav.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtCLGsav.Name = "txtCLGsav"
        Me.txtCLGsav.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtCLGsav.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCLGsav.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCLGsav.Properties.Appearance.Options.UseBackColor = True
        Me.txtCLGsav.Properties.Appearance.Options.UseFont = True
        Me.txtCLGsav.Properties.Appearance.Options.UseForeColor = True
        Me.txtCLGsav.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCLGsav.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCLGsav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCLGsav.Size = New System.Drawing.Size(134, 20)
        Me.txtCLGsav.TabIndex = 209
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.GroupControl6)
        Me.GroupControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl2.Controls.Add(Me.LabelControl18)
        Me.GroupControl2.Controls.Add(Me.Label4a12)
        Me.GroupControl2.Controls.Add(Me.txtMeasEffWin)
        Me.GroupControl2.Controls.Add(Me.txtMeasEffSum)
        Me.GroupControl2.Controls.Add(Me.txtPreDesign)
        Me.GroupControl2.Controls.Add(Me.txtSetPoint)
        Me.GroupControl2.Controls.Add(Me.txtPreheater)
        Me.GroupControl2.Controls.Add(Me.Label4a11)
        Me.GroupControl2.Controls.Add(Me.Label4a10)
        Me.GroupControl2.Controls.Add(Me.Label4a13)
        Me.GroupControl2.Controls.Add(Me.Label4a5)
        Me.GroupControl2.Controls.Add(Me.Label4a4)
        Me.GroupControl2.Controls.Add(Me.Label4a3)
        Me.GroupControl2.Location = New System.Drawing.Point(317, 10)
        Me.GroupControl2.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(453, 271)
        Me.GroupControl2.TabIndex = 156
        Me.GroupControl2.Text = "Design Conditions"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl6.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl6.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl6.Controls.Add(Me.LabelControl6)
        Me.GroupControl6.Controls.Add(Me.LabelControl7)
        Me.GroupControl6.Controls.Add(Me.txtDbwino4)
        Me.GroupControl6.Controls.Add(Me.txtNetEffWin)
        Me.GroupControl6.Controls.Add(Me.txtEnthwino)
        Me.GroupControl6.Controls.Add(Me.txtWbwino4)
        Me.GroupControl6.Controls.Add(Me.txtDbwini4)
        Me.GroupControl6.Controls.Add(Me.txtWbwini4)
        Me.GroupControl6.Controls.Add(Me.txtEnthwini)
        Me.GroupControl6.Location = New System.Drawing.Point(308, 27)
        Me.GroupControl6.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(134, 138)
        Me.GroupControl6.TabIndex = 156
        Me.GroupControl6.Text = "Winter"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl6.Location = New System.Drawing.Point(22, 25)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl6.TabIndex = 210
        Me.LabelControl6.Text = "Outdoor"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl7.Location = New System.Drawing.Point(78, 25)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl7.TabIndex = 210
        Me.LabelControl7.Text = "Indoor"
        '
        'txtDbwino4
        '
        Me.txtDbwino4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDbwino4.Location = New System.Drawing.Point(12, 42)
        Me.txtDbwino4.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtDbwino4.Name = "txtDbwino4"
        Me.txtDbwino4.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDbwino4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbwino4.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDbwino4.Properties.Appearance.Options.UseBackColor = True
        Me.txtDbwino4.Properties.Appearance.Options.UseFont = True
        Me.txtDbwino4.Properties.Appearance.Options.UseForeColor = True
        Me.txtDbwino4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDbwino4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDbwino4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDbwino4.Size = New System.Drawing.Size(50, 20)
        Me.txtDbwino4.TabIndex = 209
        '
        'txtNetEffWin
        '
        Me.txtNetEffWin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNetEffWin.Location = New System.Drawing.Point(43, 112)
        Me.txtNetEffWin.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtNetEffWin.Name = "txtNetEffWin"
        Me.txtNetEffWin.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtNetEffWin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetEffWin.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNetEffWin.Properties.Appearance.Options.UseBackColor = True
        Me.txtNetEffWin.Properties.Appearance.Options.UseFont = True
        Me.txtNetEffWin.Properties.Appearance.Options.UseForeColor = True
        Me.txtNetEffWin.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtNetEffWin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNetEffWin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNetEffWin.Size = New System.Drawing.Size(50, 20)
        Me.txtNetEffWin.TabIndex = 209
        '
        'txtEnthwino
        '
        Me.txtEnthwino.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnthwino.Location = New System.Drawing.Point(12, 88)
        Me.txtEnthwino.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtEnthwino.Name = "txtEnthwino"
        Me.txtEnthwino.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnthwino.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnthwino.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnthwino.Properties.Appearance.Options.UseBackColor = True
        Me.txtEnthwino.Properties.Appearance.Options.UseFont = True
        Me.txtEnthwino.Properties.Appearance.Options.UseForeColor = True
        Me.txtEnthwino.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEnthwino.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEnthwino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnthwino.Size = New System.Drawing.Size(50, 20)
        Me.txtEnthwino.TabIndex = 209
        '
        'txtWbwino4
        '
        Me.txtWbwino4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWbwino4.Location = New System.Drawing.Point(12, 65)
        Me.txtWbwino4.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtWbwino4.Name = "txtWbwino4"
        Me.txtWbwino4.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWbwino4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbwino4.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWbwino4.Properties.Appearance.Options.UseBackColor = True
        Me.txtWbwino4.Properties.Appearance.Options.UseFont = True
        Me.txtWbwino4.Properties.Appearance.Options.UseForeColor = True
        Me.txtWbwino4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWbwino4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWbwino4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWbwino4.Size = New System.Drawing.Size(50, 20)
        Me.txtWbwino4.TabIndex = 209
        '
        'txtDbwini4
        '
        Me.txtDbwini4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDbwini4.Location = New System.Drawing.Point(72, 42)
        Me.txtDbwini4.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtDbwini4.Name = "txtDbwini4"
        Me.txtDbwini4.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDbwini4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbwini4.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDbwini4.Properties.Appearance.Options.UseBackColor = True
        Me.txtDbwini4.Properties.Appearance.Options.UseFont = True
        Me.txtDbwini4.Properties.Appearance.Options.UseForeColor = True
        Me.txtDbwini4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDbwini4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDbwini4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDbwini4.Size = New System.Drawing.Size(50, 20)
        Me.txtDbwini4.TabIndex = 209
        '
        'txtWbwini4
        '
        Me.txtWbwini4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWbwini4.Location = New System.Drawing.Point(72, 65)
        Me.txtWbwini4.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtWbwini4.Name = "txtWbwini4"
        Me.txtWbwini4.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWbwini4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbwini4.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWbwini4.Properties.Appearance.Options.UseBackColor = True
        Me.txtWbwini4.Properties.Appearance.Options.UseFont = True
        Me.txtWbwini4.Properties.Appearance.Options.UseForeColor = True
        Me.txtWbwini4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWbwini4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWbwini4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWbwini4.Size = New System.Drawing.Size(50, 20)
        Me.txtWbwini4.TabIndex = 209
        '
        'txtEnthwini
        '
        Me.txtEnthwini.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnthwini.Location = New System.Drawing.Point(72, 88)
        Me.txtEnthwini.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtEnthwini.Name = "txtEnthwini"
        Me.txtEnthwini.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnthwini.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnthwini.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnthwini.Properties.Appearance.Options.UseBackColor = True
        Me.txtEnthwini.Properties.Appearance.Options.UseFont = True
        Me.txtEnthwini.Properties.Appearance.Options.UseForeColor = True
        Me.txtEnthwini.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEnthwini.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEnthwini.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnthwini.Size = New System.Drawing.Size(50, 20)
        Me.txtEnthwini.TabIndex = 209
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl5.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl5.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl5.Controls.Add(Me.LabelControl8)
        Me.GroupControl5.Controls.Add(Me.LabelControl9)
        Me.GroupControl5.Controls.Add(Me.txtDbsumo4)
        Me.GroupControl5.Controls.Add(Me.txtNetEffSum)
        Me.GroupControl5.Controls.Add(Me.txtEnthsumo)
        Me.GroupControl5.Controls.Add(Me.txtWbsumo4)
        Me.GroupControl5.Controls.Add(Me.txtDbsumi4)
        Me.GroupControl5.Controls.Add(Me.txtEnthsumi)
        Me.GroupControl5.Controls.Add(Me.txtWbsumi4)
        Me.GroupControl5.Location = New System.Drawing.Point(167, 27)
        Me.GroupControl5.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(134, 138)
        Me.GroupControl5.TabIndex = 156
        Me.GroupControl5.Text = "Summer"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl8.Location = New System.Drawing.Point(22, 25)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl8.TabIndex = 210
        Me.LabelControl8.Text = "Outdoor"
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl9.Location = New System.Drawing.Point(78, 25)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl9.TabIndex = 210
        Me.LabelControl9.Text = "Indoor"
        '
        'txtDbsumo4
        '
        Me.txtDbsumo4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDbsumo4.Location = New System.Drawing.Point(12, 42)
        Me.txtDbsumo4.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtDbsumo4.Name = "txtDbsumo4"
        Me.txtDbsumo4.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDbsumo4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbsumo4.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDbsumo4.Properties.Appearance.Options.UseBackColor = True
        Me.txtDbsumo4.Properties.Appearance.Options.UseFont = True
        Me.txtDbsumo4.Properties.Appearance.Options.UseForeColor = True
        Me.txtDbsumo4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDbsumo4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDbsumo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDbsumo4.Size = New System.Drawing.Size(50, 20)
        Me.txtDbsumo4.TabIndex = 209
        '
        'txtNetEffSum
        '
        Me.txtNetEffSum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNetEffSum.Location = New System.Drawing.Point(42, 112)
        Me.txtNetEffSum.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtNetEffSum.Name = "txtNetEffSum"
        Me.txtNetEffSum.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtNetEffSum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNetEffSum.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNetEffSum.Properties.Appearance.Options.UseBackColor = True
        Me.txtNetEffSum.Properties.Appearance.Options.UseFont = True
        Me.txtNetEffSum.Properties.Appearance.Options.UseForeColor = True
        Me.txtNetEffSum.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtNetEffSum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNetEffSum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNetEffSum.Size = New System.Drawing.Size(50, 20)
        Me.txtNetEffSum.TabIndex = 209
        '
        'txtEnthsumo
        '
        Me.txtEnthsumo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnthsumo.Location = New System.Drawing.Point(12, 88)
        Me.txtEnthsumo.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtEnthsumo.Name = "txtEnthsumo"
        Me.txtEnthsumo.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnthsumo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnthsumo.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnthsumo.Properties.Appearance.Options.UseBackColor = True
        Me.txtEnthsumo.Properties.Appearance.Options.UseFont = True
        Me.txtEnthsumo.Properties.Appearance.Options.UseForeColor = True
        Me.txtEnthsumo.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEnthsumo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEnthsumo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnthsumo.Size = New System.Drawing.Size(50, 20)
        Me.txtEnthsumo.TabIndex = 209
        '
        'txtWbsumo4
        '
        Me.txtWbsumo4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWbsumo4.Location = New System.Drawing.Point(12, 65)
        Me.txtWbsumo4.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtWbsumo4.Name = "txtWbsumo4"
        Me.txtWbsumo4.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWbsumo4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbsumo4.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWbsumo4.Properties.Appearance.Options.UseBackColor = True
        Me.txtWbsumo4.Properties.Appearance.Options.UseFont = True
        Me.txtWbsumo4.Properties.Appearance.Options.UseForeColor = True
        Me.txtWbsumo4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWbsumo4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWbsumo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWbsumo4.Size = New System.Drawing.Size(50, 20)
        Me.txtWbsumo4.TabIndex = 209
        '
        'txtDbsumi4
        '
        Me.txtDbsumi4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDbsumi4.Location = New System.Drawing.Point(72, 42)
        Me.txtDbsumi4.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtDbsumi4.Name = "txtDbsumi4"
        Me.txtDbsumi4.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDbsumi4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbsumi4.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDbsumi4.Properties.Appearance.Options.UseBackColor = True
        Me.txtDbsumi4.Properties.Appearance.Options.UseFont = True
        Me.txtDbsumi4.Properties.Appearance.Options.UseForeColor = True
        Me.txtDbsumi4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDbsumi4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDbsumi4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDbsumi4.Size = New System.Drawing.Size(50, 20)
        Me.txtDbsumi4.TabIndex = 209
        '
        'txtEnthsumi
        '
        Me.txtEnthsumi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEnthsumi.Location = New System.Drawing.Point(72, 88)
        Me.txtEnthsumi.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtEnthsumi.Name = "txtEnthsumi"
        Me.txtEnthsumi.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtEnthsumi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnthsumi.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEnthsumi.Properties.Appearance.Options.UseBackColor = True
        Me.txtEnthsumi.Properties.Appearance.Options.UseFont = True
        Me.txtEnthsumi.Properties.Appearance.Options.UseForeColor = True
        Me.txtEnthsumi.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEnthsumi.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEnthsumi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEnthsumi.Size = New System.Drawing.Size(50, 20)
        Me.txtEnthsumi.TabIndex = 209
        '
        'txtWbsumi4
        '
        Me.txtWbsumi4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWbsumi4.Location = New System.Drawing.Point(72, 65)
        Me.txtWbsumi4.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtWbsumi4.Name = "txtWbsumi4"
        Me.txtWbsumi4.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWbsumi4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbsumi4.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWbsumi4.Properties.Appearance.Options.UseBackColor = True
        Me.txtWbsumi4.Properties.Appearance.Options.UseFont = True
        Me.txtWbsumi4.Properties.Appearance.Options.UseForeColor = True
        Me.txtWbsumi4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWbsumi4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWbsumi4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWbsumi4.Size = New System.Drawing.Size(50, 20)
        Me.txtWbsumi4.TabIndex = 209
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl18.Location = New System.Drawing.Point(210, 244)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(27, 14)
        Me.LabelControl18.TabIndex = 210
        Me.LabelControl18.Text = "Meas"
        Me.LabelControl18.Visible = False
        '
        'Label4a12
        '
        Me.Label4a12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4a12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4a12.Location = New System.Drawing.Point(76, 220)
        Me.Label4a12.Name = "Label4a12"
        Me.Label4a12.Size = New System.Drawing.Size(161, 14)
        Me.Label4a12.TabIndex = 210
        Me.Label4a12.Text = "Preheat Used at Design Point"
        '
        'txtMeasEffWin
        '
        Me.txtMeasEffWin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMeasEffWin.Location = New System.Drawing.Point(320, 242)
        Me.txtMeasEffWin.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtMeasEffWin.Name = "txtMeasEffWin"
        Me.txtMeasEffWin.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtMeasEffWin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMeasEffWin.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMeasEffWin.Properties.Appearance.Options.UseBackColor = True
        Me.txtMeasEffWin.Properties.Appearance.Options.UseFont = True
        Me.txtMeasEffWin.Properties.Appearance.Options.UseForeColor = True
        Me.txtMeasEffWin.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtMeasEffWin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMeasEffWin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMeasEffWin.Size = New System.Drawing.Size(64, 20)
        Me.txtMeasEffWin.TabIndex = 209
        Me.txtMeasEffWin.Visible = False
        '
        'txtMeasEffSum
        '
        Me.txtMeasEffSum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMeasEffSum.Location = New System.Drawing.Point(250, 242)
        Me.txtMeasEffSum.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtMeasEffSum.Name = "txtMeasEffSum"
        Me.txtMeasEffSum.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtMeasEffSum.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMeasEffSum.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtMeasEffSum.Properties.Appearance.Options.UseBackColor = True
        Me.txtMeasEffSum.Properties.Appearance.Options.UseFont = True
        Me.txtMeasEffSum.Properties.Appearance.Options.UseForeColor = True
        Me.txtMeasEffSum.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtMeasEffSum.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMeasEffSum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMeasEffSum.Size = New System.Drawing.Size(64, 20)
        Me.txtMeasEffSum.TabIndex = 209
        Me.txtMeasEffSum.Visible = False
        '
        'txtPreDesign
        '
        Me.txtPreDesign.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreDesign.Location = New System.Drawing.Point(250, 218)
        Me.txtPreDesign.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtPreDesign.Name = "txtPreDesign"
        Me.txtPreDesign.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtPreDesign.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreDesign.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreDesign.Properties.Appearance.Options.UseBackColor = True
        Me.txtPreDesign.Properties.Appearance.Options.UseFont = True
        Me.txtPreDesign.Properties.Appearance.Options.UseForeColor = True
        Me.txtPreDesign.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtPreDesign.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPreDesign.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreDesign.Size = New System.Drawing.Size(134, 20)
        Me.txtPreDesign.TabIndex = 209
        '
        'txtSetPoint
        '
        Me.txtSetPoint.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetPoint.Location = New System.Drawing.Point(250, 194)
        Me.txtSetPoint.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtSetPoint.Name = "txtSetPoint"
        Me.txtSetPoint.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetPoint.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetPoint.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetPoint.Properties.Appearance.Options.UseBackColor = True
        Me.txtSetPoint.Properties.Appearance.Options.UseFont = True
        Me.txtSetPoint.Properties.Appearance.Options.UseForeColor = True
        Me.txtSetPoint.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtSetPoint.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSetPoint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetPoint.Size = New System.Drawing.Size(134, 20)
        Me.txtSetPoint.TabIndex = 209
        '
        'txtPreheater
        '
        Me.txtPreheater.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPreheater.Location = New System.Drawing.Point(250, 170)
        Me.txtPreheater.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtPreheater.Name = "txtPreheater"
        Me.txtPreheater.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtPreheater.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPreheater.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPreheater.Properties.Appearance.Options.UseBackColor = True
        Me.txtPreheater.Properties.Appearance.Options.UseFont = True
        Me.txtPreheater.Properties.Appearance.Options.UseForeColor = True
        Me.txtPreheater.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtPreheater.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPreheater.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPreheater.Size = New System.Drawing.Size(134, 20)
        Me.txtPreheater.TabIndex = 209
        '
        'Label4a11
        '
        Me.Label4a11.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4a11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4a11.Location = New System.Drawing.Point(102, 196)
        Me.Label4a11.Name = "Label4a11"
        Me.Label4a11.Size = New System.Drawing.Size(135, 14)
        Me.Label4a11.TabIndex = 210
        Me.Label4a11.Text = "Frost Control Setpoint, F"
        '
        'Label4a10
        '
        Me.Label4a10.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4a10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4a10.Location = New System.Drawing.Point(62, 172)
        Me.Label4a10.Name = "Label4a10"
        Me.Label4a10.Size = New System.Drawing.Size(175, 14)
        Me.Label4a10.TabIndex = 210
        Me.Label4a10.Text = "Preheater Requirement, BTU/hr"
        '
        'Label4a13
        '
        Me.Label4a13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4a13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4a13.Location = New System.Drawing.Point(38, 138)
        Me.Label4a13.Name = "Label4a13"
        Me.Label4a13.Size = New System.Drawing.Size(124, 14)
        Me.Label4a13.TabIndex = 210
        Me.Label4a13.Text = "Total Effectiveness, %"
        '
        'Label4a5
        '
        Me.Label4a5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4a5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4a5.Location = New System.Drawing.Point(70, 115)
        Me.Label4a5.Name = "Label4a5"
        Me.Label4a5.Size = New System.Drawing.Size(92, 14)
        Me.Label4a5.TabIndex = 210
        Me.Label4a5.Text = "Enthalpy, BTU/lb"
        '
        'Label4a4
        '
        Me.Label4a4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4a4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4a4.Location = New System.Drawing.Point(21, 93)
        Me.Label4a4.Name = "Label4a4"
        Me.Label4a4.Size = New System.Drawing.Size(141, 14)
        Me.Label4a4.TabIndex = 210
        Me.Label4a4.Text = "Wet Bulb Temperature, F"
        '
        'Label4a3
        '
        Me.Label4a3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4a3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4a3.Location = New System.Drawing.Point(26, 71)
        Me.Label4a3.Name = "Label4a3"
        Me.Label4a3.Size = New System.Drawing.Size(135, 14)
        Me.Label4a3.TabIndex = 210
        Me.Label4a3.Text = "Dry Bulb Temperature, F"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.grpDiagram)
        Me.GroupControl4.Controls.Add(Me.cmdPlot)
        Me.GroupControl4.Controls.Add(Me.cmdPrAll)
        Me.GroupControl4.Controls.Add(Me.cmdDiagram)
        Me.GroupControl4.Controls.Add(Me.cmdPrDPP)
        Me.GroupControl4.Controls.Add(Me.cmdCalcdes)
        Me.GroupControl4.Controls.Add(Me.cboUnit2)
        Me.GroupControl4.Controls.Add(Me.LabelControl4)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.Label4b2)
        Me.GroupControl4.Controls.Add(Me.Label4b1)
        Me.GroupControl4.Controls.Add(Me.txtFlowexh)
        Me.GroupControl4.Controls.Add(Me.txtFlowsup)
        Me.GroupControl4.Controls.Add(Me.LabelControl10)
        Me.GroupControl4.Controls.Add(Me.txtNoUnits)
        Me.GroupControl4.Controls.Add(Me.txtUnit0)
        Me.GroupControl4.Location = New System.Drawing.Point(10, 10)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(300, 271)
        Me.GroupControl4.TabIndex = 156
        Me.GroupControl4.Text = "Select Units"
        '
        'grpDiagram
        '
        Me.grpDiagram.Location = New System.Drawing.Point(86, 75)
        Me.grpDiagram.Name = "grpDiagram"
        Me.grpDiagram.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpDiagram.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Summer Diagam"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Winter Diagram")})
        Me.grpDiagram.Properties.LookAndFeel.SkinName = "McSkin"
        Me.grpDiagram.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpDiagram.Size = New System.Drawing.Size(210, 39)
        Me.grpDiagram.TabIndex = 216
        '
        'cmdPlot
        '
        Me.cmdPlot.Enabled = False
        Me.cmdPlot.Location = New System.Drawing.Point(237, 138)
        Me.cmdPlot.LookAndFeel.SkinName = "McSkin"
        Me.cmdPlot.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPlot.Name = "cmdPlot"
        Me.cmdPlot.Size = New System.Drawing.Size(59, 37)
        Me.cmdPlot.TabIndex = 213
        Me.cmdPlot.Text = "Summer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Plot"
        Me.cmdPlot.Visible = False
        '
        'cmdPrAll
        '
        Me.cmdPrAll.Enabled = False
        Me.cmdPrAll.Location = New System.Drawing.Point(144, 160)
        Me.cmdPrAll.LookAndFeel.SkinName = "McSkin"
        Me.cmdPrAll.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPrAll.Name = "cmdPrAll"
        Me.cmdPrAll.Size = New System.Drawing.Size(120, 30)
        Me.cmdPrAll.TabIndex = 157
        Me.cmdPrAll.Text = "Summary Report"
        '
        'cmdDiagram
        '
        Me.cmdDiagram.Enabled = False
        Me.cmdDiagram.Location = New System.Drawing.Point(144, 115)
        Me.cmdDiagram.LookAndFeel.SkinName = "McSkin"
        Me.cmdDiagram.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdDiagram.Name = "cmdDiagram"
        Me.cmdDiagram.Size = New System.Drawing.Size(120, 37)
        Me.cmdDiagram.TabIndex = 157
        Me.cmdDiagram.Text = "Summer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diagram"
        '
        'cmdPrDPP
        '
        Me.cmdPrDPP.Enabled = False
        Me.cmdPrDPP.Location = New System.Drawing.Point(9, 158)
        Me.cmdPrDPP.LookAndFeel.SkinName = "McSkin"
        Me.cmdPrDPP.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPrDPP.Name = "cmdPrDPP"
        Me.cmdPrDPP.Size = New System.Drawing.Size(120, 30)
        Me.cmdPrDPP.TabIndex = 157
        Me.cmdPrDPP.Text = "This Unit Report"
        '
        'cmdCalcdes
        '
        Me.cmdCalcdes.Location = New System.Drawing.Point(9, 115)
        Me.cmdCalcdes.LookAndFeel.SkinName = "McSkin"
        Me.cmdCalcdes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdCalcdes.Name = "cmdCalcdes"
        Me.cmdCalcdes.Size = New System.Drawing.Size(120, 37)
        Me.cmdCalcdes.TabIndex = 157
        Me.cmdCalcdes.Text = "Ca&lculate"
        '
        'cboUnit2
        '
        Me.cboUnit2.Location = New System.Drawing.Point(10, 49)
        Me.cboUnit2.Name = "cboUnit2"
        Me.cboUnit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUnit2.Properties.LookAndFeel.SkinName = "McSkin"
        Me.cboUnit2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboUnit2.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboUnit2.Size = New System.Drawing.Size(63, 20)
        Me.cboUnit2.TabIndex = 158
        '
        'LabelControl4
        '
        Me.LabelControl4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl4.Location = New System.Drawing.Point(10, 72)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(10, 13)
        Me.LabelControl4.TabIndex = 208
        Me.LabelControl4.Text = "of"
        '
        'LabelControl2
        '
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl2.Location = New System.Drawing.Point(9, 30)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl2.TabIndex = 208
        Me.LabelControl2.Text = "Unit #:"
        '
        'Label4b2
        '
        Me.Label4b2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4b2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4b2.Location = New System.Drawing.Point(13, 225)
        Me.Label4b2.Name = "Label4b2"
        Me.Label4b2.Size = New System.Drawing.Size(123, 13)
        Me.Label4b2.TabIndex = 207
        Me.Label4b2.Text = "Net Exhaust Airflow, cfm:"
        '
        'Label4b1
        '
        Me.Label4b1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4b1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4b1.Location = New System.Drawing.Point(13, 199)
        Me.Label4b1.Name = "Label4b1"
        Me.Label4b1.Size = New System.Drawing.Size(121, 13)
        Me.Label4b1.TabIndex = 207
        Me.Label4b1.Text = "Net Outside Airflow, cfm:"
        '
        'txtFlowexh
        '
        Me.txtFlowexh.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFlowexh.EditValue = "70"
        Me.txtFlowexh.Location = New System.Drawing.Point(163, 222)
        Me.txtFlowexh.Name = "txtFlowexh"
        Me.txtFlowexh.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtFlowexh.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowexh.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFlowexh.Properties.Appearance.Options.UseBackColor = True
        Me.txtFlowexh.Properties.Appearance.Options.UseFont = True
        Me.txtFlowexh.Properties.Appearance.Options.UseForeColor = True
        Me.txtFlowexh.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtFlowexh.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFlowexh.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlowexh.Size = New System.Drawing.Size(49, 20)
        Me.txtFlowexh.TabIndex = 202
        '
        'txtFlowsup
        '
        Me.txtFlowsup.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFlowsup.EditValue = "70"
        Me.txtFlowsup.Location = New System.Drawing.Point(163, 196)
        Me.txtFlowsup.Name = "txtFlowsup"
        Me.txtFlowsup.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtFlowsup.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlowsup.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFlowsup.Properties.Appearance.Options.UseBackColor = True
        Me.txtFlowsup.Properties.Appearance.Options.UseFont = True
        Me.txtFlowsup.Properties.Appearance.Options.UseForeColor = True
        Me.txtFlowsup.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtFlowsup.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFlowsup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFlowsup.Size = New System.Drawing.Size(49, 20)
        Me.txtFlowsup.TabIndex = 202
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl10.Location = New System.Drawing.Point(90, 30)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl10.TabIndex = 207
        Me.LabelControl10.Text = "Model:"
        '
        'txtNoUnits
        '
        Me.txtNoUnits.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNoUnits.EditValue = "70"
        Me.txtNoUnits.Location = New System.Drawing.Point(10, 89)
        Me.txtNoUnits.Name = "txtNoUnits"
        Me.txtNoUnits.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtNoUnits.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoUnits.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNoUnits.Properties.Appearance.Options.UseBackColor = True
        Me.txtNoUnits.Properties.Appearance.Options.UseFont = True
        Me.txtNoUnits.Properties.Appearance.Options.UseForeColor = True
        Me.txtNoUnits.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtNoUnits.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtNoUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtNoUnits.Size = New System.Drawing.Size(64, 20)
        Me.txtNoUnits.TabIndex = 202
        '
        'txtUnit0
        '
        Me.txtUnit0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUnit0.EditValue = ""
        Me.txtUnit0.Location = New System.Drawing.Point(90, 49)
        Me.txtUnit0.Name = "txtUnit0"
        Me.txtUnit0.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtUnit0.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit0.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUnit0.Properties.Appearance.Options.UseBackColor = True
        Me.txtUnit0.Properties.Appearance.Options.UseFont = True
        Me.txtUnit0.Properties.Appearance.Options.UseForeColor = True
        Me.txtUnit0.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtUnit0.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUnit0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUnit0.Size = New System.Drawing.Size(200, 20)
        Me.txtUnit0.TabIndex = 202
        '
        'tbcDesignPointPerformance
        '
        Me.tbcDesignPointPerformance.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcDesignPointPerformance.Appearance.Options.UseBackColor = True
        Me.tbcDesignPointPerformance.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcDesignPointPerformance.Location = New System.Drawing.Point(0, 0)
        Me.tbcDesignPointPerformance.LookAndFeel.SkinName = "Black"
        Me.tbcDesignPointPerformance.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcDesignPointPerformance.Name = "tbcDesignPointPerformance"
        Me.tbcDesignPointPerformance.SelectedTabPage = Me.tbpgDesignPointPerformance
        Me.tbcDesignPointPerformance.Size = New System.Drawing.Size(785, 554)
        Me.tbcDesignPointPerformance.TabIndex = 156
        Me.tbcDesignPointPerformance.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgDesignPointPerformance})
        '
        'tbpgDesignPointPerformance
        '
        Me.tbpgDesignPointPerformance.Appearance.PageClient.BackColor = System.Drawing.Color.DimGray
        Me.tbpgDesignPointPerformance.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgDesignPointPerformance.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgDesignPointPerformance.Controls.Add(Me.GroupControl3)
        Me.tbpgDesignPointPerformance.Name = "tbpgDesignPointPerformance"
        Me.tbpgDesignPointPerformance.Size = New System.Drawing.Size(780, 529)
        Me.tbpgDesignPointPerformance.Text = "Design Point Performance"
        '
        'PanelOuterMost
        '
        Me.PanelOuterMost.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelOuterMost.Controls.Add(Me.tbcDesignPointPerformance)
        Me.PanelOuterMost.Location = New System.Drawing.Point(0, 0)
        Me.PanelOuterMost.Name = "PanelOuterMost"
        Me.PanelOuterMost.Size = New System.Drawing.Size(785, 554)
        Me.PanelOuterMost.TabIndex = 157
        '
        'ctrlDesignPointPerformance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelOuterMost)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlDesignPointPerformance"
        Me.Size = New System.Drawing.Size(785, 554)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.txtOATsum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNETsum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTOTwin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRECsum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRLsum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNETwin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOASsum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRECwin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRSsum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRLwin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOASwin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRSwin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOALsum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOALwin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.txtEnthsups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnthsupw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDbsups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRhsups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDbsupw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRhsupw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWbsups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWbsupw.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grp4c13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp4c13.ResumeLayout(False)
        Me.grp4c13.PerformLayout()
        CType(Me.txtHTGsav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCLGsav.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.txtDbwino4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNetEffWin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnthwino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWbwino4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDbwini4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWbwini4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnthwini.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.txtDbsumo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNetEffSum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnthsumo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWbsumo4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDbsumi4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEnthsumi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWbsumi4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeasEffWin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeasEffSum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreDesign.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetPoint.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPreheater.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.grpDiagram.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUnit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFlowexh.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFlowsup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnit0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcDesignPointPerformance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcDesignPointPerformance.ResumeLayout(False)
        Me.tbpgDesignPointPerformance.ResumeLayout(False)
        Me.PanelOuterMost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
