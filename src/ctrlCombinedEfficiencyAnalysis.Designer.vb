<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlCombinedEfficiencyAnalysis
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlCombinedEfficiencyAnalysis))
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.cmdCalcEER = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.imgWheel2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me._Image1_0 = New System.Windows.Forms.PictureBox()
        Me.cmdPrintSelection = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPrintAll = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.grdEERData = New DevExpress.XtraGrid.GridControl()
        Me.GridViewEERData = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colERVRER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitaryModel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitaryCap = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitaryEER = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colERVCap = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCEF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.cboUnit0 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEER = New DevExpress.XtraEditors.TextEdit()
        Me.lblEERUnits = New DevExpress.XtraEditors.LabelControl()
        Me.Label55 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCapacity = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.tbcCombinedEfficiencyAnalysis = New DevExpress.XtraTab.XtraTabControl()
        Me.tbpgCombinedEfficiencyAnalysis = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelOuterMost = New System.Windows.Forms.Panel()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgWheel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me._Image1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.grdEERData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewEERData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cboUnit0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCapacity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcCombinedEfficiencyAnalysis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcCombinedEfficiencyAnalysis.SuspendLayout()
        Me.tbpgCombinedEfficiencyAnalysis.SuspendLayout()
        Me.PanelOuterMost.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.cmdCalcEER)
        Me.GroupControl3.Controls.Add(Me.LabelControl3)
        Me.GroupControl3.Controls.Add(Me.LabelControl7)
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Controls.Add(Me.LabelControl9)
        Me.GroupControl3.Controls.Add(Me.LabelControl8)
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Controls.Add(Me.PictureBox2)
        Me.GroupControl3.Controls.Add(Me.imgWheel2)
        Me.GroupControl3.Controls.Add(Me.PictureBox1)
        Me.GroupControl3.Controls.Add(Me._Image1_0)
        Me.GroupControl3.Controls.Add(Me.cmdPrintSelection)
        Me.GroupControl3.Controls.Add(Me.cmdPrintAll)
        Me.GroupControl3.Controls.Add(Me.GroupControl1)
        Me.GroupControl3.Controls.Add(Me.GroupControl4)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(780, 526)
        Me.GroupControl3.TabIndex = 143
        '
        'cmdCalcEER
        '
        Me.cmdCalcEER.Location = New System.Drawing.Point(39, 262)
        Me.cmdCalcEER.LookAndFeel.SkinName = "McSkin"
        Me.cmdCalcEER.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdCalcEER.Name = "cmdCalcEER"
        Me.cmdCalcEER.Size = New System.Drawing.Size(100, 30)
        Me.cmdCalcEER.TabIndex = 157
        Me.cmdCalcEER.Text = "Calculate"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl3.Location = New System.Drawing.Point(357, 233)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(26, 39)
        Me.LabelControl3.TabIndex = 207
        Me.LabelControl3.Text = "+"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl7.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl7.Location = New System.Drawing.Point(23, 27)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(163, 104)
        Me.LabelControl7.TabIndex = 207
        Me.LabelControl7.Text = resources.GetString("LabelControl7.Text")
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(581, 35)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(180, 52)
        Me.LabelControl1.TabIndex = 207
        Me.LabelControl1.Text = "* Confirm that unitary equipment size " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   is based on the reduced load with " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   the addition of the ERV component " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   (see Help for details)"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl9.Location = New System.Drawing.Point(417, 5)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(144, 19)
        Me.LabelControl9.TabIndex = 213
        Me.LabelControl9.Text = "Unitary Component:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl8.Location = New System.Drawing.Point(188, 5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(172, 19)
        Me.LabelControl8.TabIndex = 213
        Me.LabelControl8.Text = "Meldalor Component:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl2.Location = New System.Drawing.Point(581, 234)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(92, 39)
        Me.LabelControl2.TabIndex = 207
        Me.LabelControl2.Text = "   Calculations must " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   be completed " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   before printing"
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Image = My.Resources.TelbenexComponent
        Me.PictureBox2.Location = New System.Drawing.Point(207, 31)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(129, 97)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 159
        Me.PictureBox2.TabStop = False
        '
        'imgWheel2
        '
        Me.imgWheel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgWheel2.Image = My.Resources.TelbenexComponent
        Me.imgWheel2.Location = New System.Drawing.Point(207, 229)
        Me.imgWheel2.Name = "imgWheel2"
        Me.imgWheel2.Size = New System.Drawing.Size(129, 97)
        Me.imgWheel2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgWheel2.TabIndex = 159
        Me.imgWheel2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(409, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(161, 97)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 161
        Me.PictureBox1.TabStop = False
        '
        '_Image1_0
        '
        Me._Image1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Image1_0.Image = CType(resources.GetObject("_Image1_0.Image"), System.Drawing.Image)
        Me._Image1_0.Location = New System.Drawing.Point(409, 229)
        Me._Image1_0.Name = "_Image1_0"
        Me._Image1_0.Size = New System.Drawing.Size(161, 97)
        Me._Image1_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me._Image1_0.TabIndex = 161
        Me._Image1_0.TabStop = False
        '
        'cmdPrintSelection
        '
        Me.cmdPrintSelection.Location = New System.Drawing.Point(393, 485)
        Me.cmdPrintSelection.LookAndFeel.SkinName = "McSkin"
        Me.cmdPrintSelection.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPrintSelection.Name = "cmdPrintSelection"
        Me.cmdPrintSelection.Size = New System.Drawing.Size(148, 30)
        Me.cmdPrintSelection.TabIndex = 157
        Me.cmdPrintSelection.Text = "Print Selection"
        '
        'cmdPrintAll
        '
        Me.cmdPrintAll.Location = New System.Drawing.Point(239, 485)
        Me.cmdPrintAll.LookAndFeel.SkinName = "McSkin"
        Me.cmdPrintAll.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPrintAll.Name = "cmdPrintAll"
        Me.cmdPrintAll.Size = New System.Drawing.Size(148, 30)
        Me.cmdPrintAll.TabIndex = 157
        Me.cmdPrintAll.Text = "Print All"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.grdEERData)
        Me.GroupControl1.Location = New System.Drawing.Point(10, 332)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(760, 147)
        Me.GroupControl1.TabIndex = 156
        '
        'grdEERData
        '
        Me.grdEERData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdEERData.Location = New System.Drawing.Point(2, 2)
        Me.grdEERData.LookAndFeel.SkinName = "iMaginary"
        Me.grdEERData.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdEERData.MainView = Me.GridViewEERData
        Me.grdEERData.Name = "grdEERData"
        Me.grdEERData.Size = New System.Drawing.Size(756, 143)
        Me.grdEERData.TabIndex = 0
        Me.grdEERData.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewEERData})
        '
        'GridViewEERData
        '
        Me.GridViewEERData.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnit, Me.colModel, Me.colERVRER, Me.colUnitaryModel, Me.colUnitaryCap, Me.colUnitaryEER, Me.colERVCap, Me.colCEF})
        Me.GridViewEERData.GridControl = Me.grdEERData
        Me.GridViewEERData.Name = "GridViewEERData"
        Me.GridViewEERData.OptionsCustomization.AllowFilter = False
        Me.GridViewEERData.OptionsView.ShowGroupPanel = False
        '
        'colUnit
        '
        Me.colUnit.Caption = "Unit"
        Me.colUnit.FieldName = "Unit"
        Me.colUnit.Name = "colUnit"
        Me.colUnit.Visible = True
        Me.colUnit.VisibleIndex = 0
        '
        'colModel
        '
        Me.colModel.Caption = "Model"
        Me.colModel.FieldName = "Model"
        Me.colModel.Name = "colModel"
        Me.colModel.Visible = True
        Me.colModel.VisibleIndex = 1
        '
        'colERVRER
        '
        Me.colERVRER.Caption = "ERV RER"
        Me.colERVRER.FieldName = "ERVRER"
        Me.colERVRER.Name = "colERVRER"
        Me.colERVRER.Visible = True
        Me.colERVRER.VisibleIndex = 2
        '
        'colUnitaryModel
        '
        Me.colUnitaryModel.Caption = "Unitary Model"
        Me.colUnitaryModel.FieldName = "UnitaryModel"
        Me.colUnitaryModel.Name = "colUnitaryModel"
        Me.colUnitaryModel.Visible = True
        Me.colUnitaryModel.VisibleIndex = 3
        '
        'colUnitaryCap
        '
        Me.colUnitaryCap.Caption = "Unitary Cap."
        Me.colUnitaryCap.FieldName = "UnitaryCap"
        Me.colUnitaryCap.Name = "colUnitaryCap"
        Me.colUnitaryCap.Visible = True
        Me.colUnitaryCap.VisibleIndex = 4
        '
        'colUnitaryEER
        '
        Me.colUnitaryEER.Caption = "Unitary EER"
        Me.colUnitaryEER.FieldName = "UnitaryEER"
        Me.colUnitaryEER.Name = "colUnitaryEER"
        Me.colUnitaryEER.Visible = True
        Me.colUnitaryEER.VisibleIndex = 5
        '
        'colERVCap
        '
        Me.colERVCap.Caption = "ERV Cap.(Y), %"
        Me.colERVCap.FieldName = "ERVCap"
        Me.colERVCap.Name = "colERVCap"
        Me.colERVCap.Visible = True
        Me.colERVCap.VisibleIndex = 6
        '
        'colCEF
        '
        Me.colCEF.Caption = "CEF"
        Me.colCEF.FieldName = "CEF"
        Me.colCEF.Name = "colCEF"
        Me.colCEF.Visible = True
        Me.colCEF.VisibleIndex = 7
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.cboUnit0)
        Me.GroupControl4.Controls.Add(Me.txtName)
        Me.GroupControl4.Controls.Add(Me.LabelControl4)
        Me.GroupControl4.Controls.Add(Me.txtEER)
        Me.GroupControl4.Controls.Add(Me.lblEERUnits)
        Me.GroupControl4.Controls.Add(Me.Label55)
        Me.GroupControl4.Controls.Add(Me.txtCapacity)
        Me.GroupControl4.Controls.Add(Me.LabelControl5)
        Me.GroupControl4.Controls.Add(Me.LabelControl10)
        Me.GroupControl4.Location = New System.Drawing.Point(10, 137)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.ShowCaption = False
        Me.GroupControl4.Size = New System.Drawing.Size(760, 84)
        Me.GroupControl4.TabIndex = 156
        '
        'cboUnit0
        '
        Me.cboUnit0.Location = New System.Drawing.Point(174, 31)
        Me.cboUnit0.Name = "cboUnit0"
        Me.cboUnit0.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUnit0.Properties.LookAndFeel.SkinName = "McSkin"
        Me.cboUnit0.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboUnit0.Size = New System.Drawing.Size(78, 20)
        Me.cboUnit0.TabIndex = 210
        '
        'txtName
        '
        Me.txtName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtName.EditValue = ""
        Me.txtName.Location = New System.Drawing.Point(401, 5)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtName.Properties.Appearance.Options.UseBackColor = True
        Me.txtName.Properties.Appearance.Options.UseFont = True
        Me.txtName.Properties.Appearance.Options.UseForeColor = True
        Me.txtName.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtName.Size = New System.Drawing.Size(200, 20)
        Me.txtName.TabIndex = 212
        '
        'LabelControl4
        '
        Me.LabelControl4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl4.Location = New System.Drawing.Point(134, 34)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl4.TabIndex = 214
        Me.LabelControl4.Text = "Unit #:"
        '
        'txtEER
        '
        Me.txtEER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEER.EditValue = ""
        Me.txtEER.Location = New System.Drawing.Point(401, 31)
        Me.txtEER.Name = "txtEER"
        Me.txtEER.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtEER.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEER.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEER.Properties.Appearance.Options.UseBackColor = True
        Me.txtEER.Properties.Appearance.Options.UseFont = True
        Me.txtEER.Properties.Appearance.Options.UseForeColor = True
        Me.txtEER.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEER.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEER.Size = New System.Drawing.Size(200, 20)
        Me.txtEER.TabIndex = 212
        '
        'lblEERUnits
        '
        Me.lblEERUnits.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEERUnits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEERUnits.Location = New System.Drawing.Point(362, 60)
        Me.lblEERUnits.Name = "lblEERUnits"
        Me.lblEERUnits.Size = New System.Drawing.Size(33, 13)
        Me.lblEERUnits.TabIndex = 213
        Me.lblEERUnits.Text = "BTU/h:"
        '
        'Label55
        '
        Me.Label55.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Location = New System.Drawing.Point(275, 60)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(87, 13)
        Me.Label55.TabIndex = 213
        Me.Label55.Text = "Unitary Capacity, "
        '
        'txtCapacity
        '
        Me.txtCapacity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCapacity.EditValue = ""
        Me.txtCapacity.Location = New System.Drawing.Point(401, 57)
        Me.txtCapacity.Name = "txtCapacity"
        Me.txtCapacity.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtCapacity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCapacity.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtCapacity.Properties.Appearance.Options.UseBackColor = True
        Me.txtCapacity.Properties.Appearance.Options.UseFont = True
        Me.txtCapacity.Properties.Appearance.Options.UseForeColor = True
        Me.txtCapacity.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCapacity.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCapacity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCapacity.Size = New System.Drawing.Size(200, 20)
        Me.txtCapacity.TabIndex = 212
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl5.Location = New System.Drawing.Point(372, 34)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl5.TabIndex = 213
        Me.LabelControl5.Text = "EER:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl10.Location = New System.Drawing.Point(363, 8)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl10.TabIndex = 213
        Me.LabelControl10.Text = "Model:"
        '
        'tbcCombinedEfficiencyAnalysis
        '
        Me.tbcCombinedEfficiencyAnalysis.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcCombinedEfficiencyAnalysis.Appearance.Options.UseBackColor = True
        Me.tbcCombinedEfficiencyAnalysis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcCombinedEfficiencyAnalysis.Location = New System.Drawing.Point(0, 0)
        Me.tbcCombinedEfficiencyAnalysis.LookAndFeel.SkinName = "Black"
        Me.tbcCombinedEfficiencyAnalysis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcCombinedEfficiencyAnalysis.Name = "tbcCombinedEfficiencyAnalysis"
        Me.tbcCombinedEfficiencyAnalysis.SelectedTabPage = Me.tbpgCombinedEfficiencyAnalysis
        Me.tbcCombinedEfficiencyAnalysis.Size = New System.Drawing.Size(785, 551)
        Me.tbcCombinedEfficiencyAnalysis.TabIndex = 156
        Me.tbcCombinedEfficiencyAnalysis.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgCombinedEfficiencyAnalysis})
        '
        'tbpgCombinedEfficiencyAnalysis
        '
        Me.tbpgCombinedEfficiencyAnalysis.Appearance.PageClient.BackColor = System.Drawing.Color.DimGray
        Me.tbpgCombinedEfficiencyAnalysis.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgCombinedEfficiencyAnalysis.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgCombinedEfficiencyAnalysis.Controls.Add(Me.GroupControl3)
        Me.tbpgCombinedEfficiencyAnalysis.Name = "tbpgCombinedEfficiencyAnalysis"
        Me.tbpgCombinedEfficiencyAnalysis.Size = New System.Drawing.Size(780, 526)
        Me.tbpgCombinedEfficiencyAnalysis.Text = "Combined Efficiency Analysis"
        '
        'PanelOuterMost
        '
        Me.PanelOuterMost.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelOuterMost.Controls.Add(Me.tbcCombinedEfficiencyAnalysis)
        Me.PanelOuterMost.Location = New System.Drawing.Point(0, 0)
        Me.PanelOuterMost.Name = "PanelOuterMost"
        Me.PanelOuterMost.Size = New System.Drawing.Size(785, 551)
        Me.PanelOuterMost.TabIndex = 157
        '
        'ctrlCombinedEfficiencyAnalysis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelOuterMost)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlCombinedEfficiencyAnalysis"
        Me.Size = New System.Drawing.Size(785, 554)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgWheel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me._Image1_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.grdEERData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewEERData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.cboUnit0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCapacity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcCombinedEfficiencyAnalysis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcCombinedEfficiencyAnalysis.ResumeLayout(False)
        Me.tbpgCombinedEfficiencyAnalysis.ResumeLayout(False)
        Me.PanelOuterMost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcCombinedEfficiencyAnalysis As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgCombinedEfficiencyAnalysis As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdPrintAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdEERData As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewEERData As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cmdPrintSelection As DevExpress.XtraEditors.SimpleButton
    Public WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents imgWheel2 As System.Windows.Forms.PictureBox
    Public WithEvents _Image1_0 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCalcEER As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboUnit0 As DevExpress.XtraEditors.ComboBoxEdit
    Public WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtEER As DevExpress.XtraEditors.TextEdit
    Public WithEvents Label55 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtCapacity As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblEERUnits As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colERVRER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitaryModel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitaryCap As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitaryEER As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colERVCap As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCEF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelOuterMost As System.Windows.Forms.Panel

End Class
