<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ctrlUnitSelections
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
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.btnReCalc = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.gvwUnits = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitTag = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExh = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFanMotEff = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSupplydP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReturndP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEATR = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOACF = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSensible = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboModels = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnDeleteUnit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddUnits = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.lblSugMaxAirflow = New DevExpress.XtraEditors.LabelControl()
        Me.lblSugMinAirflow = New DevExpress.XtraEditors.LabelControl()
        Me.Label = New DevExpress.XtraEditors.LabelControl()
        Me.txtMaxSugAirflow = New DevExpress.XtraEditors.TextEdit()
        Me.txtMinSugAirflow = New DevExpress.XtraEditors.TextEdit()
        Me.txtUnitsCount = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkSensible = New DevExpress.XtraEditors.CheckEdit()
        Me.btnListAllowableUnits = New DevExpress.XtraEditors.SimpleButton()
        Me._Label3a_2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSupplyRate = New DevExpress.XtraEditors.LabelControl()
        Me.txtUnitTag = New DevExpress.XtraEditors.TextEdit()
        Me.lblExhaustRate = New DevExpress.XtraEditors.LabelControl()
        Me.txtPressureDrop = New DevExpress.XtraEditors.TextEdit()
        Me._Label3a_7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEffectiveness = New DevExpress.XtraEditors.TextEdit()
        Me.lblEffectiveness = New DevExpress.XtraEditors.LabelControl()
        Me.txtFanEff = New DevExpress.XtraEditors.TextEdit()
        Me.lblPressureDrop = New DevExpress.XtraEditors.LabelControl()
        Me.txtFAFlow = New DevExpress.XtraEditors.TextEdit()
        Me.txtExhAF = New DevExpress.XtraEditors.TextEdit()
        Me.lblgrpSelectionMethod = New DevExpress.XtraEditors.GroupControl()
        Me.grpSelectionMethod = New DevExpress.XtraEditors.RadioGroup()
        Me.lblgrpPurge = New DevExpress.XtraEditors.GroupControl()
        Me.grpPurge = New DevExpress.XtraEditors.RadioGroup()
        Me.tbcUnitInfo = New DevExpress.XtraTab.XtraTabControl()
        Me.tbpgUnitInfo = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelOuterMost = New System.Windows.Forms.Panel()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvwUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboModels.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtMaxSugAirflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinSugAirflow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnitsCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkSensible.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnitTag.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPressureDrop.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEffectiveness.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFanEff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFAFlow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExhAF.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblgrpSelectionMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblgrpSelectionMethod.SuspendLayout()
        CType(Me.grpSelectionMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblgrpPurge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblgrpPurge.SuspendLayout()
        CType(Me.grpPurge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcUnitInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcUnitInfo.SuspendLayout()
        Me.tbpgUnitInfo.SuspendLayout()
        Me.PanelOuterMost.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GroupControl2)
        Me.GroupControl3.Controls.Add(Me.GroupControl4)
        Me.GroupControl3.Controls.Add(Me.GroupControl1)
        Me.GroupControl3.Controls.Add(Me.lblgrpSelectionMethod)
        Me.GroupControl3.Controls.Add(Me.lblgrpPurge)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(815, 520)
        Me.GroupControl3.TabIndex = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.btnReCalc)
        Me.GroupControl2.Controls.Add(Me.GridControl1)
        Me.GroupControl2.Controls.Add(Me.cboModels)
        Me.GroupControl2.Controls.Add(Me.btnDeleteUnit)
        Me.GroupControl2.Controls.Add(Me.btnAddUnits)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(10, 278)
        Me.GroupControl2.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(795, 231)
        Me.GroupControl2.TabIndex = 4
        '
        'btnReCalc
        '
        Me.btnReCalc.Location = New System.Drawing.Point(424, 8)
        Me.btnReCalc.LookAndFeel.SkinName = "McSkin"
        Me.btnReCalc.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnReCalc.Name = "btnReCalc"
        Me.btnReCalc.Size = New System.Drawing.Size(75, 22)
        Me.btnReCalc.TabIndex = 5
        Me.btnReCalc.Text = "ReCalculate"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(6, 36)
        Me.GridControl1.LookAndFeel.SkinName = "iMaginary"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.gvwUnits
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(782, 190)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvwUnits})
        '
        'gvwUnits
        '
        Me.gvwUnits.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.gvwUnits.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.gvwUnits.ColumnPanelRowHeight = 40
        Me.gvwUnits.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitNo, Me.colUnitTag, Me.colModel, Me.colSup, Me.colExh, Me.colFanMotEff, Me.colSupplydP, Me.colReturndP, Me.colEATR, Me.colOACF, Me.colSensible})
        Me.gvwUnits.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.gvwUnits.GridControl = Me.GridControl1
        Me.gvwUnits.Name = "gvwUnits"
        Me.gvwUnits.OptionsBehavior.Editable = False
        Me.gvwUnits.OptionsCustomization.AllowFilter = False
        Me.gvwUnits.OptionsCustomization.AllowGroup = False
        Me.gvwUnits.OptionsNavigation.AutoFocusNewRow = True
        Me.gvwUnits.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.gvwUnits.OptionsView.ShowGroupPanel = False
        '
        'colUnitNo
        '
        Me.colUnitNo.Caption = "No."
        Me.colUnitNo.FieldName = "UnitNo"
        Me.colUnitNo.Name = "colUnitNo"
        Me.colUnitNo.OptionsColumn.AllowEdit = False
        Me.colUnitNo.Visible = True
        Me.colUnitNo.VisibleIndex = 0
        '
        'colUnitTag
        '
        Me.colUnitTag.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitTag.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colUnitTag.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colUnitTag.Caption = "Tag"
        Me.colUnitTag.FieldName = "UnitTag"
        Me.colUnitTag.Name = "colUnitTag"
        Me.colUnitTag.Visible = True
        Me.colUnitTag.VisibleIndex = 1
        '
        'colModel
        '
        Me.colModel.AppearanceHeader.Options.UseTextOptions = True
        Me.colModel.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colModel.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colModel.Caption = "Model"
        Me.colModel.FieldName = "OEMmodelName"
        Me.colModel.Name = "colModel"
        Me.colModel.Visible = True
        Me.colModel.VisibleIndex = 2
        '
        'colSup
        '
        Me.colSup.AppearanceHeader.Options.UseTextOptions = True
        Me.colSup.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSup.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colSup.Caption = "Sup cu. m/h"
        Me.colSup.FieldName = "FreshSupplyFlow"
        Me.colSup.Name = "colSup"
        Me.colSup.Visible = True
        Me.colSup.VisibleIndex = 3
        '
        'colExh
        '
        Me.colExh.AppearanceHeader.Options.UseTextOptions = True
        Me.colExh.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colExh.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colExh.Caption = "Exh cu. m/h"
        Me.colExh.FieldName = "ExhaustReturnFlow"
        Me.colExh.Name = "colExh"
        Me.colExh.Visible = True
        Me.colExh.VisibleIndex = 4
        '
        'colFanMotEff
        '
        Me.colFanMotEff.AppearanceHeader.Options.UseTextOptions = True
        Me.colFanMotEff.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colFanMotEff.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colFanMotEff.Caption = "Fan/Mot Eff."
        Me.colFanMotEff.FieldName = "FanEfficiency"
        Me.colFanMotEff.Name = "colFanMotEff"
        Me.colFanMotEff.Visible = True
        Me.colFanMotEff.VisibleIndex = 5
        '
        'colSupplydP
        '
        Me.colSupplydP.AppearanceHeader.Options.UseTextOptions = True
        Me.colSupplydP.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colSupplydP.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colSupplydP.Caption = "Supply dP"
        Me.colSupplydP.FieldName = "SupplyPressureDrop"
        Me.colSupplydP.Name = "colSupplydP"
        Me.colSupplydP.Visible = True
        Me.colSupplydP.VisibleIndex = 6
        '
        'colReturndP
        '
        Me.colReturndP.AppearanceHeader.Options.UseTextOptions = True
        Me.colReturndP.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colReturndP.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colReturndP.Caption = "Return dP"
        Me.colReturndP.FieldName = "ExhaustPressureDrop"
        Me.colReturndP.Name = "colReturndP"
        Me.colReturndP.Visible = True
        Me.colReturndP.VisibleIndex = 7
        '
        'colEATR
        '
        Me.colEATR.AppearanceHeader.Options.UseTextOptions = True
        Me.colEATR.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colEATR.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colEATR.Caption = "EATR"
        Me.colEATR.FieldName = "EATR"
        Me.colEATR.Name = "colEATR"
        Me.colEATR.Visible = True
        Me.colEATR.VisibleIndex = 8
        '
        'colOACF
        '
        Me.colOACF.AppearanceHeader.Options.UseTextOptions = True
        Me.colOACF.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colOACF.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colOACF.Caption = "OACF"
        Me.colOACF.FieldName = "OACF"
        Me.colOACF.Name = "colOACF"
        Me.colOACF.Visible = True
        Me.colOACF.VisibleIndex = 9
        '
        'colSensible
        '
        Me.colSensible.Caption = "Sensible"
        Me.colSensible.FieldName = "Sensible"
        Me.colSensible.Name = "colSensible"
        Me.colSensible.OptionsColumn.ShowInCustomizationForm = False
        '
        'cboModels
        '
        Me.cboModels.Location = New System.Drawing.Point(42, 10)
        Me.cboModels.Name = "cboModels"
        Me.cboModels.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboModels.Properties.LookAndFeel.SkinName = "McSkin"
        Me.cboModels.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboModels.Size = New System.Drawing.Size(176, 20)
        Me.cboModels.TabIndex = 1
        '
        'btnDeleteUnit
        '
        Me.btnDeleteUnit.Location = New System.Drawing.Point(715, 8)
        Me.btnDeleteUnit.LookAndFeel.SkinName = "McSkin"
        Me.btnDeleteUnit.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDeleteUnit.Name = "btnDeleteUnit"
        Me.btnDeleteUnit.Size = New System.Drawing.Size(75, 22)
        Me.btnDeleteUnit.TabIndex = 4
        Me.btnDeleteUnit.Text = "Delete"
        '
        'btnAddUnits
        '
        Me.btnAddUnits.Enabled = False
        Me.btnAddUnits.Location = New System.Drawing.Point(227, 8)
        Me.btnAddUnits.LookAndFeel.SkinName = "McSkin"
        Me.btnAddUnits.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAddUnits.Name = "btnAddUnits"
        Me.btnAddUnits.Size = New System.Drawing.Size(75, 22)
        Me.btnAddUnits.TabIndex = 2
        Me.btnAddUnits.Text = "Add"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(10, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(26, 14)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Unit:"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.lblSugMaxAirflow)
        Me.GroupControl4.Controls.Add(Me.lblSugMinAirflow)
        Me.GroupControl4.Controls.Add(Me.Label)
        Me.GroupControl4.Controls.Add(Me.txtMaxSugAirflow)
        Me.GroupControl4.Controls.Add(Me.txtMinSugAirflow)
        Me.GroupControl4.Controls.Add(Me.txtUnitsCount)
        Me.GroupControl4.Location = New System.Drawing.Point(575, 10)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(230, 262)
        Me.GroupControl4.TabIndex = 3
        '
        'lblSugMaxAirflow
        '
        Me.lblSugMaxAirflow.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSugMaxAirflow.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSugMaxAirflow.Location = New System.Drawing.Point(5, 78)
        Me.lblSugMaxAirflow.Name = "lblSugMaxAirflow"
        Me.lblSugMaxAirflow.Size = New System.Drawing.Size(135, 13)
        Me.lblSugMaxAirflow.TabIndex = 4
        Me.lblSugMaxAirflow.Text = "Suggested MAX Airflow, cfm"
        '
        'lblSugMinAirflow
        '
        Me.lblSugMinAirflow.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSugMinAirflow.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSugMinAirflow.Location = New System.Drawing.Point(5, 54)
        Me.lblSugMinAirflow.Name = "lblSugMinAirflow"
        Me.lblSugMinAirflow.Size = New System.Drawing.Size(133, 13)
        Me.lblSugMinAirflow.TabIndex = 2
        Me.lblSugMinAirflow.Text = "Suggested MIN Airflow, cfm"
        '
        'Label
        '
        Me.Label.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label.Location = New System.Drawing.Point(5, 30)
        Me.Label.Name = "Label"
        Me.Label.Size = New System.Drawing.Size(125, 13)
        Me.Label.TabIndex = 0
        Me.Label.Text = "Number of Units in Project"
        '
        'txtMaxSugAirflow
        '
        Me.txtMaxSugAirflow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMaxSugAirflow.Location = New System.Drawing.Point(175, 75)
        Me.txtMaxSugAirflow.Name = "txtMaxSugAirflow"
        Me.txtMaxSugAirflow.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMaxSugAirflow.Properties.Appearance.Options.UseFont = True
        Me.txtMaxSugAirflow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtMaxSugAirflow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMaxSugAirflow.Properties.ReadOnly = True
        Me.txtMaxSugAirflow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMaxSugAirflow.Size = New System.Drawing.Size(50, 20)
        Me.txtMaxSugAirflow.TabIndex = 5
        '
        'txtMinSugAirflow
        '
        Me.txtMinSugAirflow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMinSugAirflow.Location = New System.Drawing.Point(175, 51)
        Me.txtMinSugAirflow.Name = "txtMinSugAirflow"
        Me.txtMinSugAirflow.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMinSugAirflow.Properties.Appearance.Options.UseFont = True
        Me.txtMinSugAirflow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtMinSugAirflow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMinSugAirflow.Properties.ReadOnly = True
        Me.txtMinSugAirflow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtMinSugAirflow.Size = New System.Drawing.Size(50, 20)
        Me.txtMinSugAirflow.TabIndex = 3
        '
        'txtUnitsCount
        '
        Me.txtUnitsCount.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUnitsCount.Location = New System.Drawing.Point(175, 27)
        Me.txtUnitsCount.Name = "txtUnitsCount"
        Me.txtUnitsCount.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtUnitsCount.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUnitsCount.Properties.ReadOnly = True
        Me.txtUnitsCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUnitsCount.Size = New System.Drawing.Size(50, 20)
        Me.txtUnitsCount.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chkSensible)
        Me.GroupControl1.Controls.Add(Me.btnListAllowableUnits)
        Me.GroupControl1.Controls.Add(Me._Label3a_2)
        Me.GroupControl1.Controls.Add(Me.lblSupplyRate)
        Me.GroupControl1.Controls.Add(Me.txtUnitTag)
        Me.GroupControl1.Controls.Add(Me.lblExhaustRate)
        Me.GroupControl1.Controls.Add(Me.txtPressureDrop)
        Me.GroupControl1.Controls.Add(Me._Label3a_7)
        Me.GroupControl1.Controls.Add(Me.txtEffectiveness)
        Me.GroupControl1.Controls.Add(Me.lblEffectiveness)
        Me.GroupControl1.Controls.Add(Me.txtFanEff)
        Me.GroupControl1.Controls.Add(Me.lblPressureDrop)
        Me.GroupControl1.Controls.Add(Me.txtFAFlow)
        Me.GroupControl1.Controls.Add(Me.txtExhAF)
        Me.GroupControl1.Location = New System.Drawing.Point(291, 10)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(280, 262)
        Me.GroupControl1.TabIndex = 0
        '
        'chkSensible
        '
        Me.chkSensible.Location = New System.Drawing.Point(4, 169)
        Me.chkSensible.Name = "chkSensible"
        Me.chkSensible.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSensible.Properties.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.chkSensible.Properties.AutoHeight = False
        Me.chkSensible.Properties.Caption = "Run as sensible-only"
        Me.chkSensible.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSensible.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkSensible.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkSensible.Size = New System.Drawing.Size(272, 39)
        Me.chkSensible.TabIndex = 11
        Me.chkSensible.Visible = False
        '
        'btnListAllowableUnits
        '
        Me.btnListAllowableUnits.Location = New System.Drawing.Point(125, 214)
        Me.btnListAllowableUnits.LookAndFeel.SkinName = "McSkin"
        Me.btnListAllowableUnits.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnListAllowableUnits.Name = "btnListAllowableUnits"
        Me.btnListAllowableUnits.Size = New System.Drawing.Size(148, 30)
        Me.btnListAllowableUnits.TabIndex = 12
        Me.btnListAllowableUnits.Text = "List Allowable Units"
        '
        '_Label3a_2
        '
        Me._Label3a_2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3a_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3a_2.Location = New System.Drawing.Point(5, 29)
        Me._Label3a_2.Name = "_Label3a_2"
        Me._Label3a_2.Size = New System.Drawing.Size(91, 13)
        Me._Label3a_2.TabIndex = 0
        Me._Label3a_2.Text = "Unit Tag (Optional)"
        '
        'lblSupplyRate
        '
        Me.lblSupplyRate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupplyRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSupplyRate.Location = New System.Drawing.Point(5, 54)
        Me.lblSupplyRate.Name = "lblSupplyRate"
        Me.lblSupplyRate.Size = New System.Drawing.Size(146, 13)
        Me.lblSupplyRate.TabIndex = 2
        Me.lblSupplyRate.Text = "Net Outside Airflow Rate, cfm "
        '
        'txtUnitTag
        '
        Me.txtUnitTag.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUnitTag.Location = New System.Drawing.Point(223, 27)
        Me.txtUnitTag.Name = "txtUnitTag"
        Me.txtUnitTag.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtUnitTag.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnitTag.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUnitTag.Properties.Appearance.Options.UseBackColor = True
        Me.txtUnitTag.Properties.Appearance.Options.UseFont = True
        Me.txtUnitTag.Properties.Appearance.Options.UseForeColor = True
        Me.txtUnitTag.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtUnitTag.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUnitTag.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUnitTag.Size = New System.Drawing.Size(50, 20)
        Me.txtUnitTag.TabIndex = 1
        '
        'lblExhaustRate
        '
        Me.lblExhaustRate.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExhaustRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblExhaustRate.Location = New System.Drawing.Point(5, 78)
        Me.lblExhaustRate.Name = "lblExhaustRate"
        Me.lblExhaustRate.Size = New System.Drawing.Size(148, 13)
        Me.lblExhaustRate.TabIndex = 4
        Me.lblExhaustRate.Text = "Net Exhaust Airflow Rate, cfm "
        '
        'txtPressureDrop
        '
        Me.txtPressureDrop.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPressureDrop.EditValue = "0.5"
        Me.txtPressureDrop.Location = New System.Drawing.Point(223, 147)
        Me.txtPressureDrop.Name = "txtPressureDrop"
        Me.txtPressureDrop.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtPressureDrop.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPressureDrop.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPressureDrop.Properties.Appearance.Options.UseBackColor = True
        Me.txtPressureDrop.Properties.Appearance.Options.UseFont = True
        Me.txtPressureDrop.Properties.Appearance.Options.UseForeColor = True
        Me.txtPressureDrop.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtPressureDrop.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPressureDrop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPressureDrop.Size = New System.Drawing.Size(50, 20)
        Me.txtPressureDrop.TabIndex = 10
        Me.txtPressureDrop.Tag = "0.5"
        '
        '_Label3a_7
        '
        Me._Label3a_7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3a_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3a_7.Location = New System.Drawing.Point(5, 102)
        Me._Label3a_7.Name = "_Label3a_7"
        Me._Label3a_7.Size = New System.Drawing.Size(120, 13)
        Me._Label3a_7.TabIndex = 6
        Me._Label3a_7.Text = "Fan/Motor Efficiency, % "
        '
        'txtEffectiveness
        '
        Me.txtEffectiveness.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEffectiveness.EditValue = "70"
        Me.txtEffectiveness.Location = New System.Drawing.Point(223, 123)
        Me.txtEffectiveness.Name = "txtEffectiveness"
        Me.txtEffectiveness.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtEffectiveness.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEffectiveness.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEffectiveness.Properties.Appearance.Options.UseBackColor = True
        Me.txtEffectiveness.Properties.Appearance.Options.UseFont = True
        Me.txtEffectiveness.Properties.Appearance.Options.UseForeColor = True
        Me.txtEffectiveness.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEffectiveness.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEffectiveness.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEffectiveness.Size = New System.Drawing.Size(50, 20)
        Me.txtEffectiveness.TabIndex = 8
        '
        'lblEffectiveness
        '
        Me.lblEffectiveness.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEffectiveness.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEffectiveness.Location = New System.Drawing.Point(5, 126)
        Me.lblEffectiveness.Name = "lblEffectiveness"
        Me.lblEffectiveness.Size = New System.Drawing.Size(174, 13)
        Me.lblEffectiveness.TabIndex = 13
        Me.lblEffectiveness.Text = "Minimum Enthalpy Effectiveness, % "
        '
        'txtFanEff
        '
        Me.txtFanEff.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFanEff.EditValue = "40"
        Me.txtFanEff.Location = New System.Drawing.Point(223, 99)
        Me.txtFanEff.Name = "txtFanEff"
        Me.txtFanEff.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtFanEff.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFanEff.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFanEff.Properties.Appearance.Options.UseBackColor = True
        Me.txtFanEff.Properties.Appearance.Options.UseFont = True
        Me.txtFanEff.Properties.Appearance.Options.UseForeColor = True
        Me.txtFanEff.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtFanEff.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFanEff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFanEff.Size = New System.Drawing.Size(50, 20)
        Me.txtFanEff.TabIndex = 7
        '
        'lblPressureDrop
        '
        Me.lblPressureDrop.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressureDrop.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPressureDrop.Location = New System.Drawing.Point(5, 150)
        Me.lblPressureDrop.Name = "lblPressureDrop"
        Me.lblPressureDrop.Size = New System.Drawing.Size(157, 13)
        Me.lblPressureDrop.TabIndex = 9
        Me.lblPressureDrop.Text = "Maximum Pressure Drop, in. wc. "
        '
        'txtFAFlow
        '
        Me.txtFAFlow.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFAFlow.EditValue = "400"
        Me.txtFAFlow.Location = New System.Drawing.Point(223, 51)
        Me.txtFAFlow.Name = "txtFAFlow"
        Me.txtFAFlow.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtFAFlow.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFAFlow.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFAFlow.Properties.Appearance.Options.UseBackColor = True
        Me.txtFAFlow.Properties.Appearance.Options.UseFont = True
        Me.txtFAFlow.Properties.Appearance.Options.UseForeColor = True
        Me.txtFAFlow.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtFAFlow.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFAFlow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFAFlow.Size = New System.Drawing.Size(50, 20)
        Me.txtFAFlow.TabIndex = 3
        '
        'txtExhAF
        '
        Me.txtExhAF.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtExhAF.EditValue = "400"
        Me.txtExhAF.Location = New System.Drawing.Point(223, 75)
        Me.txtExhAF.Name = "txtExhAF"
        Me.txtExhAF.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtExhAF.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExhAF.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtExhAF.Properties.Appearance.Options.UseBackColor = True
        Me.txtExhAF.Properties.Appearance.Options.UseFont = True
        Me.txtExhAF.Properties.Appearance.Options.UseForeColor = True
        Me.txtExhAF.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtExhAF.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtExhAF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtExhAF.Size = New System.Drawing.Size(50, 20)
        Me.txtExhAF.TabIndex = 5
        '
        'lblgrpSelectionMethod
        '
        Me.lblgrpSelectionMethod.Controls.Add(Me.grpSelectionMethod)
        Me.lblgrpSelectionMethod.Location = New System.Drawing.Point(10, 135)
        Me.lblgrpSelectionMethod.LookAndFeel.SkinName = "The Asphalt World"
        Me.lblgrpSelectionMethod.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblgrpSelectionMethod.Name = "lblgrpSelectionMethod"
        Me.lblgrpSelectionMethod.Size = New System.Drawing.Size(275, 137)
        Me.lblgrpSelectionMethod.TabIndex = 1
        Me.lblgrpSelectionMethod.Text = "Choose Selection Method"
        '
        'grpSelectionMethod
        '
        Me.grpSelectionMethod.Location = New System.Drawing.Point(5, 23)
        Me.grpSelectionMethod.Name = "grpSelectionMethod"
        Me.grpSelectionMethod.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpSelectionMethod.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Select from list of all available units"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Select based on airflow"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Select based on effectiveness"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Select based on pressure drop"), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Select based on pressure drop and effectiveness")})
        Me.grpSelectionMethod.Properties.LookAndFeel.SkinName = "McSkin"
        Me.grpSelectionMethod.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpSelectionMethod.Size = New System.Drawing.Size(265, 113)
        Me.grpSelectionMethod.TabIndex = 0
        '
        'lblgrpPurge
        '
        Me.lblgrpPurge.Controls.Add(Me.grpPurge)
        Me.lblgrpPurge.Location = New System.Drawing.Point(10, 10)
        Me.lblgrpPurge.LookAndFeel.SkinName = "The Asphalt World"
        Me.lblgrpPurge.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblgrpPurge.Name = "lblgrpPurge"
        Me.lblgrpPurge.Size = New System.Drawing.Size(275, 119)
        Me.lblgrpPurge.TabIndex = 0
        Me.lblgrpPurge.Text = "Select Wheel Type"
        '
        'grpPurge
        '
        Me.grpPurge.Location = New System.Drawing.Point(5, 23)
        Me.grpPurge.Name = "grpPurge"
        Me.grpPurge.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpPurge.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Standard Matrix"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Channel Matrix"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2-Wheel Standard Matrix"), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "2-Wheel Channel Matrix")})
        Me.grpPurge.Properties.LookAndFeel.SkinName = "McSkin"
        Me.grpPurge.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpPurge.Size = New System.Drawing.Size(256, 94)
        Me.grpPurge.TabIndex = 0
        '
        'tbcUnitInfo
        '
        Me.tbcUnitInfo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcUnitInfo.Appearance.Options.UseBackColor = True
        Me.tbcUnitInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcUnitInfo.Location = New System.Drawing.Point(0, 0)
        Me.tbcUnitInfo.LookAndFeel.SkinName = "Black"
        Me.tbcUnitInfo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcUnitInfo.Name = "tbcUnitInfo"
        Me.tbcUnitInfo.SelectedTabPage = Me.tbpgUnitInfo
        Me.tbcUnitInfo.Size = New System.Drawing.Size(820, 545)
        Me.tbcUnitInfo.TabIndex = 0
        Me.tbcUnitInfo.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgUnitInfo})
        '
        'tbpgUnitInfo
        '
        Me.tbpgUnitInfo.Appearance.PageClient.BackColor = System.Drawing.Color.DimGray
        Me.tbpgUnitInfo.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgUnitInfo.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgUnitInfo.Controls.Add(Me.GroupControl3)
        Me.tbpgUnitInfo.Name = "tbpgUnitInfo"
        Me.tbpgUnitInfo.Size = New System.Drawing.Size(815, 520)
        Me.tbpgUnitInfo.Text = "Unit Info"
        '
        'PanelOuterMost
        '
        Me.PanelOuterMost.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelOuterMost.Controls.Add(Me.tbcUnitInfo)
        Me.PanelOuterMost.Location = New System.Drawing.Point(0, 9)
        Me.PanelOuterMost.Name = "PanelOuterMost"
        Me.PanelOuterMost.Size = New System.Drawing.Size(820, 545)
        Me.PanelOuterMost.TabIndex = 1
        '
        'ctrlUnitSelections
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelOuterMost)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlUnitSelections"
        Me.Size = New System.Drawing.Size(820, 554)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvwUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboModels.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtMaxSugAirflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinSugAirflow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnitsCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkSensible.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnitTag.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPressureDrop.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEffectiveness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFanEff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFAFlow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtExhAF.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblgrpSelectionMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblgrpSelectionMethod.ResumeLayout(False)
        CType(Me.grpSelectionMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblgrpPurge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblgrpPurge.ResumeLayout(False)
        CType(Me.grpPurge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcUnitInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcUnitInfo.ResumeLayout(False)
        Me.tbpgUnitInfo.ResumeLayout(False)
        Me.PanelOuterMost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcUnitInfo As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgUnitInfo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grpPurge As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblgrpPurge As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblgrpSelectionMethod As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpSelectionMethod As DevExpress.XtraEditors.RadioGroup
    Public WithEvents lblSupplyRate As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblExhaustRate As DevExpress.XtraEditors.LabelControl
    Public WithEvents _Label3a_7 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblEffectiveness As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblPressureDrop As DevExpress.XtraEditors.LabelControl
    Public WithEvents _Label3a_2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtExhAF As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtFAFlow As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtFanEff As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtEffectiveness As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtPressureDrop As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtUnitTag As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkSensible As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboModels As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnAddUnits As DevExpress.XtraEditors.SimpleButton
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnListAllowableUnits As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Public WithEvents Label As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblSugMaxAirflow As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblSugMinAirflow As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvwUnits As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnDeleteUnit As DevExpress.XtraEditors.SimpleButton
    Public WithEvents txtMaxSugAirflow As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtMinSugAirflow As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtUnitsCount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colUnitNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitTag As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFanMotEff As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSupplydP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReturndP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEATR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOACF As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSensible As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelOuterMost As System.Windows.Forms.Panel
    Friend WithEvents btnReCalc As DevExpress.XtraEditors.SimpleButton
End Class
