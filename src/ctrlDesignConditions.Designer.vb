<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlDesignConditions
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
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.txtDbwini = New DevExpress.XtraEditors.TextEdit
        Me.txtWbwini = New DevExpress.XtraEditors.TextEdit
        Me.txtDbwino = New DevExpress.XtraEditors.TextEdit
        Me.txtWbwino = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.txtDbsumi = New DevExpress.XtraEditors.TextEdit
        Me.txtWbsumi = New DevExpress.XtraEditors.TextEdit
        Me.txtDbsumo = New DevExpress.XtraEditors.TextEdit
        Me.txtWbsumo = New DevExpress.XtraEditors.TextEdit
        Me.lblWBTemp = New DevExpress.XtraEditors.LabelControl
        Me.lblWBTempUnits = New DevExpress.XtraEditors.LabelControl
        Me.lblDBTempUnits = New DevExpress.XtraEditors.LabelControl
        Me.lblDBTemp = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton
        Me.cboCity = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.cboState = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.lblElevUnits = New DevExpress.XtraEditors.LabelControl
        Me.lblElev = New DevExpress.XtraEditors.LabelControl
        Me.txtElevation = New DevExpress.XtraEditors.TextEdit
        Me.lblgrpFrostControl = New DevExpress.XtraEditors.GroupControl
        Me.grpFrostControl = New DevExpress.XtraEditors.RadioGroup
        Me.btnFrost = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.txtCapacityValue = New DevExpress.XtraEditors.TextEdit
        Me.lblCapacity = New DevExpress.XtraEditors.LabelControl
        Me.txtSetTempValue = New DevExpress.XtraEditors.TextEdit
        Me.lblSetTemp = New DevExpress.XtraEditors.LabelControl
        Me.tbcDesignConditions = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgDesignConditions = New DevExpress.XtraTab.XtraTabPage
        Me.PanelOuterMost = New System.Windows.Forms.Panel
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.txtDbwini.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWbwini.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDbwino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWbwino.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtDbsumi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWbsumi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDbsumo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWbsumo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cboCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtElevation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblgrpFrostControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblgrpFrostControl.SuspendLayout()
        CType(Me.grpFrostControl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCapacityValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSetTempValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcDesignConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcDesignConditions.SuspendLayout()
        Me.tbpgDesignConditions.SuspendLayout()
        Me.PanelOuterMost.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GroupControl2)
        Me.GroupControl3.Controls.Add(Me.GroupControl4)
        Me.GroupControl3.Controls.Add(Me.lblgrpFrostControl)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.Size = New System.Drawing.Size(482, 494)
        Me.GroupControl3.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.GroupControl6)
        Me.GroupControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl2.Controls.Add(Me.lblWBTemp)
        Me.GroupControl2.Controls.Add(Me.lblWBTempUnits)
        Me.GroupControl2.Controls.Add(Me.lblDBTempUnits)
        Me.GroupControl2.Controls.Add(Me.lblDBTemp)
        Me.GroupControl2.Location = New System.Drawing.Point(8, 312)
        Me.GroupControl2.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(456, 162)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Design Conditions"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl6.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl6.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl6.Controls.Add(Me.LabelControl6)
        Me.GroupControl6.Controls.Add(Me.LabelControl7)
        Me.GroupControl6.Controls.Add(Me.txtDbwini)
        Me.GroupControl6.Controls.Add(Me.txtWbwini)
        Me.GroupControl6.Controls.Add(Me.txtDbwino)
        Me.GroupControl6.Controls.Add(Me.txtWbwino)
        Me.GroupControl6.Location = New System.Drawing.Point(304, 29)
        Me.GroupControl6.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(134, 117)
        Me.GroupControl6.TabIndex = 1
        Me.GroupControl6.Text = "Winter"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl6.Location = New System.Drawing.Point(21, 30)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "Indoor"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl7.Location = New System.Drawing.Point(77, 30)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Outdoor"
        '
        'txtDbwini
        '
        Me.txtDbwini.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDbwini.Location = New System.Drawing.Point(12, 53)
        Me.txtDbwini.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtDbwini.Name = "txtDbwini"
        Me.txtDbwini.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDbwini.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbwini.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDbwini.Properties.Appearance.Options.UseBackColor = True
        Me.txtDbwini.Properties.Appearance.Options.UseFont = True
        Me.txtDbwini.Properties.Appearance.Options.UseForeColor = True
        Me.txtDbwini.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDbwini.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDbwini.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDbwini.Size = New System.Drawing.Size(50, 20)
        Me.txtDbwini.TabIndex = 5
        '
        'txtWbwini
        '
        Me.txtWbwini.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWbwini.Location = New System.Drawing.Point(12, 79)
        Me.txtWbwini.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtWbwini.Name = "txtWbwini"
        Me.txtWbwini.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWbwini.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbwini.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWbwini.Properties.Appearance.Options.UseBackColor = True
        Me.txtWbwini.Properties.Appearance.Options.UseFont = True
        Me.txtWbwini.Properties.Appearance.Options.UseForeColor = True
        Me.txtWbwini.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWbwini.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWbwini.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWbwini.Size = New System.Drawing.Size(50, 20)
        Me.txtWbwini.TabIndex = 6
        '
        'txtDbwino
        '
        Me.txtDbwino.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDbwino.Location = New System.Drawing.Point(72, 53)
        Me.txtDbwino.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtDbwino.Name = "txtDbwino"
        Me.txtDbwino.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDbwino.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbwino.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDbwino.Properties.Appearance.Options.UseBackColor = True
        Me.txtDbwino.Properties.Appearance.Options.UseFont = True
        Me.txtDbwino.Properties.Appearance.Options.UseForeColor = True
        Me.txtDbwino.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDbwino.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDbwino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDbwino.Size = New System.Drawing.Size(50, 20)
        Me.txtDbwino.TabIndex = 7
        '
        'txtWbwino
        '
        Me.txtWbwino.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWbwino.Location = New System.Drawing.Point(72, 79)
        Me.txtWbwino.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtWbwino.Name = "txtWbwino"
        Me.txtWbwino.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWbwino.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbwino.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWbwino.Properties.Appearance.Options.UseBackColor = True
        Me.txtWbwino.Properties.Appearance.Options.UseFont = True
        Me.txtWbwino.Properties.Appearance.Options.UseForeColor = True
        Me.txtWbwino.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWbwino.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWbwino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWbwino.Size = New System.Drawing.Size(50, 20)
        Me.txtWbwino.TabIndex = 8
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl5.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl5.AppearanceCaption.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.GroupControl5.Controls.Add(Me.LabelControl8)
        Me.GroupControl5.Controls.Add(Me.LabelControl9)
        Me.GroupControl5.Controls.Add(Me.txtDbsumi)
        Me.GroupControl5.Controls.Add(Me.txtWbsumi)
        Me.GroupControl5.Controls.Add(Me.txtDbsumo)
        Me.GroupControl5.Controls.Add(Me.txtWbsumo)
        Me.GroupControl5.Location = New System.Drawing.Point(163, 29)
        Me.GroupControl5.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(134, 117)
        Me.GroupControl5.TabIndex = 0
        Me.GroupControl5.Text = "Summer"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl8.Location = New System.Drawing.Point(21, 30)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl8.TabIndex = 0
        Me.LabelControl8.Text = "Indoor"
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl9.Location = New System.Drawing.Point(77, 30)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl9.TabIndex = 1
        Me.LabelControl9.Text = "Outdoor"
        '
        'txtDbsumi
        '
        Me.txtDbsumi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDbsumi.Location = New System.Drawing.Point(12, 53)
        Me.txtDbsumi.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtDbsumi.Name = "txtDbsumi"
        Me.txtDbsumi.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDbsumi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbsumi.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDbsumi.Properties.Appearance.Options.UseBackColor = True
        Me.txtDbsumi.Properties.Appearance.Options.UseFont = True
        Me.txtDbsumi.Properties.Appearance.Options.UseForeColor = True
        Me.txtDbsumi.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDbsumi.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDbsumi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDbsumi.Size = New System.Drawing.Size(50, 20)
        Me.txtDbsumi.TabIndex = 1
        '
        'txtWbsumi
        '
        Me.txtWbsumi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWbsumi.Location = New System.Drawing.Point(12, 79)
        Me.txtWbsumi.Margin = New System.Windows.Forms.Padding(10, 3, 10, 3)
        Me.txtWbsumi.Name = "txtWbsumi"
        Me.txtWbsumi.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWbsumi.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbsumi.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWbsumi.Properties.Appearance.Options.UseBackColor = True
        Me.txtWbsumi.Properties.Appearance.Options.UseFont = True
        Me.txtWbsumi.Properties.Appearance.Options.UseForeColor = True
        Me.txtWbsumi.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWbsumi.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWbsumi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWbsumi.Size = New System.Drawing.Size(50, 20)
        Me.txtWbsumi.TabIndex = 2
        '
        'txtDbsumo
        '
        Me.txtDbsumo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDbsumo.Location = New System.Drawing.Point(72, 53)
        Me.txtDbsumo.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtDbsumo.Name = "txtDbsumo"
        Me.txtDbsumo.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDbsumo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDbsumo.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDbsumo.Properties.Appearance.Options.UseBackColor = True
        Me.txtDbsumo.Properties.Appearance.Options.UseFont = True
        Me.txtDbsumo.Properties.Appearance.Options.UseForeColor = True
        Me.txtDbsumo.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDbsumo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDbsumo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDbsumo.Size = New System.Drawing.Size(50, 20)
        Me.txtDbsumo.TabIndex = 3
        '
        'txtWbsumo
        '
        Me.txtWbsumo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWbsumo.Location = New System.Drawing.Point(72, 79)
        Me.txtWbsumo.Margin = New System.Windows.Forms.Padding(0, 3, 10, 3)
        Me.txtWbsumo.Name = "txtWbsumo"
        Me.txtWbsumo.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWbsumo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWbsumo.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWbsumo.Properties.Appearance.Options.UseBackColor = True
        Me.txtWbsumo.Properties.Appearance.Options.UseFont = True
        Me.txtWbsumo.Properties.Appearance.Options.UseForeColor = True
        Me.txtWbsumo.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWbsumo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWbsumo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWbsumo.Size = New System.Drawing.Size(50, 20)
        Me.txtWbsumo.TabIndex = 4
        '
        'lblWBTemp
        '
        Me.lblWBTemp.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWBTemp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWBTemp.Location = New System.Drawing.Point(9, 110)
        Me.lblWBTemp.Name = "lblWBTemp"
        Me.lblWBTemp.Size = New System.Drawing.Size(135, 14)
        Me.lblWBTemp.TabIndex = 3
        Me.lblWBTemp.Text = "Wet Bulb Temperature, "
        '
        'lblWBTempUnits
        '
        Me.lblWBTempUnits.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWBTempUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWBTempUnits.Location = New System.Drawing.Point(150, 110)
        Me.lblWBTempUnits.Name = "lblWBTempUnits"
        Me.lblWBTempUnits.Size = New System.Drawing.Size(6, 14)
        Me.lblWBTempUnits.TabIndex = 5
        Me.lblWBTempUnits.Text = "F"
        '
        'lblDBTempUnits
        '
        Me.lblDBTempUnits.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDBTempUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDBTempUnits.Location = New System.Drawing.Point(150, 85)
        Me.lblDBTempUnits.Name = "lblDBTempUnits"
        Me.lblDBTempUnits.Size = New System.Drawing.Size(6, 14)
        Me.lblDBTempUnits.TabIndex = 4
        Me.lblDBTempUnits.Text = "F"
        '
        'lblDBTemp
        '
        Me.lblDBTemp.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDBTemp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDBTemp.Location = New System.Drawing.Point(15, 85)
        Me.lblDBTemp.Name = "lblDBTemp"
        Me.lblDBTemp.Size = New System.Drawing.Size(129, 14)
        Me.lblDBTemp.TabIndex = 2
        Me.lblDBTemp.Text = "Dry Bulb Temperature, "
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.btnSave)
        Me.GroupControl4.Controls.Add(Me.cboCity)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.cboState)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.lblElevUnits)
        Me.GroupControl4.Controls.Add(Me.lblElev)
        Me.GroupControl4.Controls.Add(Me.txtElevation)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 26)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(225, 280)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Weather Data"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(10, 153)
        Me.btnSave.LookAndFeel.SkinName = "McSkin"
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(148, 30)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save As Defaults"
        '
        'cboCity
        '
        Me.cboCity.Location = New System.Drawing.Point(10, 94)
        Me.cboCity.Name = "cboCity"
        Me.cboCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCity.Properties.LookAndFeel.SkinName = "McSkin"
        Me.cboCity.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboCity.Size = New System.Drawing.Size(200, 20)
        Me.cboCity.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl3.Location = New System.Drawing.Point(10, 75)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "City:"
        '
        'cboState
        '
        Me.cboState.Location = New System.Drawing.Point(10, 49)
        Me.cboState.Name = "cboState"
        Me.cboState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboState.Properties.LookAndFeel.SkinName = "McSkin"
        Me.cboState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboState.Size = New System.Drawing.Size(200, 20)
        Me.cboState.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl2.Location = New System.Drawing.Point(10, 30)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(114, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Sate/Province/Country:"
        '
        'lblElevUnits
        '
        Me.lblElevUnits.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElevUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElevUnits.Location = New System.Drawing.Point(61, 130)
        Me.lblElevUnits.Name = "lblElevUnits"
        Me.lblElevUnits.Size = New System.Drawing.Size(12, 13)
        Me.lblElevUnits.TabIndex = 5
        Me.lblElevUnits.Text = "ft:"
        '
        'lblElev
        '
        Me.lblElev.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElev.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElev.Location = New System.Drawing.Point(10, 130)
        Me.lblElev.Name = "lblElev"
        Me.lblElev.Size = New System.Drawing.Size(51, 13)
        Me.lblElev.TabIndex = 4
        Me.lblElev.Text = "Elevation, "
        '
        'txtElevation
        '
        Me.txtElevation.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElevation.EditValue = "70"
        Me.txtElevation.Location = New System.Drawing.Point(79, 127)
        Me.txtElevation.Name = "txtElevation"
        Me.txtElevation.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtElevation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElevation.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElevation.Properties.Appearance.Options.UseBackColor = True
        Me.txtElevation.Properties.Appearance.Options.UseFont = True
        Me.txtElevation.Properties.Appearance.Options.UseForeColor = True
        Me.txtElevation.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtElevation.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtElevation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElevation.Size = New System.Drawing.Size(49, 20)
        Me.txtElevation.TabIndex = 3
        '
        'lblgrpFrostControl
        '
        Me.lblgrpFrostControl.Controls.Add(Me.grpFrostControl)
        Me.lblgrpFrostControl.Controls.Add(Me.btnFrost)
        Me.lblgrpFrostControl.Controls.Add(Me.LabelControl4)
        Me.lblgrpFrostControl.Controls.Add(Me.txtCapacityValue)
        Me.lblgrpFrostControl.Controls.Add(Me.lblCapacity)
        Me.lblgrpFrostControl.Controls.Add(Me.txtSetTempValue)
        Me.lblgrpFrostControl.Controls.Add(Me.lblSetTemp)
        Me.lblgrpFrostControl.Location = New System.Drawing.Point(242, 26)
        Me.lblgrpFrostControl.LookAndFeel.SkinName = "The Asphalt World"
        Me.lblgrpFrostControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblgrpFrostControl.Name = "lblgrpFrostControl"
        Me.lblgrpFrostControl.Size = New System.Drawing.Size(225, 280)
        Me.lblgrpFrostControl.TabIndex = 1
        Me.lblgrpFrostControl.Text = "Frost Control"
        '
        'grpFrostControl
        '
        Me.grpFrostControl.Location = New System.Drawing.Point(5, 23)
        Me.grpFrostControl.Name = "grpFrostControl"
        Me.grpFrostControl.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpFrostControl.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "No Frost Control"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Preheat Frost Control")})
        Me.grpFrostControl.Properties.LookAndFeel.SkinName = "McSkin"
        Me.grpFrostControl.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpFrostControl.Size = New System.Drawing.Size(210, 65)
        Me.grpFrostControl.TabIndex = 1
        '
        'btnFrost
        '
        Me.btnFrost.Location = New System.Drawing.Point(11, 191)
        Me.btnFrost.LookAndFeel.SkinName = "McSkin"
        Me.btnFrost.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFrost.Name = "btnFrost"
        Me.btnFrost.Size = New System.Drawing.Size(148, 30)
        Me.btnFrost.TabIndex = 2
        Me.btnFrost.Text = "Edit Settings"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelControl4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl4.Location = New System.Drawing.Point(10, 156)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(146, 26)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Selecting preheat frost control " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "resets to default values."
        '
        'txtCapacityValue
        '
        Me.txtCapacityValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCapacityValue.EditValue = "70"
        Me.txtCapacityValue.Location = New System.Drawing.Point(183, 254)
        Me.txtCapacityValue.Name = "txtCapacityValue"
        Me.txtCapacityValue.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtCapacityValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCapacityValue.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCapacityValue.Properties.Appearance.Options.UseBackColor = True
        Me.txtCapacityValue.Properties.Appearance.Options.UseFont = True
        Me.txtCapacityValue.Properties.Appearance.Options.UseForeColor = True
        Me.txtCapacityValue.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCapacityValue.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCapacityValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCapacityValue.Size = New System.Drawing.Size(33, 20)
        Me.txtCapacityValue.TabIndex = 4
        Me.txtCapacityValue.Visible = False
        '
        'lblCapacity
        '
        Me.lblCapacity.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCapacity.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCapacity.Location = New System.Drawing.Point(6, 257)
        Me.lblCapacity.Name = "lblCapacity"
        Me.lblCapacity.Size = New System.Drawing.Size(52, 13)
        Me.lblCapacity.TabIndex = 5
        Me.lblCapacity.Text = "lblCapacity"
        '
        'txtSetTempValue
        '
        Me.txtSetTempValue.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSetTempValue.EditValue = "70"
        Me.txtSetTempValue.Location = New System.Drawing.Point(183, 228)
        Me.txtSetTempValue.Name = "txtSetTempValue"
        Me.txtSetTempValue.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtSetTempValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSetTempValue.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSetTempValue.Properties.Appearance.Options.UseBackColor = True
        Me.txtSetTempValue.Properties.Appearance.Options.UseFont = True
        Me.txtSetTempValue.Properties.Appearance.Options.UseForeColor = True
        Me.txtSetTempValue.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtSetTempValue.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtSetTempValue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSetTempValue.Size = New System.Drawing.Size(33, 20)
        Me.txtSetTempValue.TabIndex = 3
        Me.txtSetTempValue.Visible = False
        '
        'lblSetTemp
        '
        Me.lblSetTemp.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSetTemp.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSetTemp.Location = New System.Drawing.Point(6, 231)
        Me.lblSetTemp.Name = "lblSetTemp"
        Me.lblSetTemp.Size = New System.Drawing.Size(52, 13)
        Me.lblSetTemp.TabIndex = 3
        Me.lblSetTemp.Text = "lblSetTemp"
        '
        'tbcDesignConditions
        '
        Me.tbcDesignConditions.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcDesignConditions.Appearance.Options.UseBackColor = True
        Me.tbcDesignConditions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcDesignConditions.Location = New System.Drawing.Point(0, 0)
        Me.tbcDesignConditions.LookAndFeel.SkinName = "Black"
        Me.tbcDesignConditions.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcDesignConditions.Name = "tbcDesignConditions"
        Me.tbcDesignConditions.SelectedTabPage = Me.tbpgDesignConditions
        Me.tbcDesignConditions.Size = New System.Drawing.Size(487, 519)
        Me.tbcDesignConditions.TabIndex = 0
        Me.tbcDesignConditions.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgDesignConditions})
        '
        'tbpgDesignConditions
        '
        Me.tbpgDesignConditions.Appearance.PageClient.BackColor = System.Drawing.Color.DimGray
        Me.tbpgDesignConditions.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgDesignConditions.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgDesignConditions.Controls.Add(Me.GroupControl3)
        Me.tbpgDesignConditions.Name = "tbpgDesignConditions"
        Me.tbpgDesignConditions.Size = New System.Drawing.Size(482, 494)
        Me.tbpgDesignConditions.Text = "Design Conditions"
        '
        'PanelOuterMost
        '
        Me.PanelOuterMost.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelOuterMost.Controls.Add(Me.tbcDesignConditions)
        Me.PanelOuterMost.Location = New System.Drawing.Point(0, 0)
        Me.PanelOuterMost.Name = "PanelOuterMost"
        Me.PanelOuterMost.Size = New System.Drawing.Size(487, 519)
        Me.PanelOuterMost.TabIndex = 1
        '
        'ctrlDesignConditions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelOuterMost)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlDesignConditions"
        Me.Size = New System.Drawing.Size(487, 519)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.txtDbwini.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWbwini.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDbwino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWbwino.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.txtDbsumi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWbsumi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDbsumo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWbsumo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.cboCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtElevation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblgrpFrostControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblgrpFrostControl.ResumeLayout(False)
        Me.lblgrpFrostControl.PerformLayout()
        CType(Me.grpFrostControl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCapacityValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSetTempValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcDesignConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcDesignConditions.ResumeLayout(False)
        Me.tbpgDesignConditions.ResumeLayout(False)
        Me.PanelOuterMost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcDesignConditions As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgDesignConditions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblgrpFrostControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpFrostControl As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Public WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFrost As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboCity As DevExpress.XtraEditors.ComboBoxEdit
    Public WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboState As DevExpress.XtraEditors.ComboBoxEdit
    Public WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblElev As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtElevation As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblDBTemp As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtDbsumi As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblWBTemp As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtWbsumo As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtDbsumo As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtWbsumi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Public WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtDbwini As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtWbwini As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtDbwino As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtWbwino As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblWBTempUnits As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblDBTempUnits As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblElevUnits As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtCapacityValue As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblCapacity As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtSetTempValue As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblSetTemp As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelOuterMost As System.Windows.Forms.Panel

End Class
