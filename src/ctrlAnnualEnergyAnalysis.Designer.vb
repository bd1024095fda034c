<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlAnnualEnergyAnalysis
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
        Me.cmdPrint = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.Grid1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colDryBulb = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colMCWB = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAnnual = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colEnthalpy = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colVentilation = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRecovered = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNetVent = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colPreheater = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.cmdCalcEn = New DevExpress.XtraEditors.SimpleButton
        Me.cboUnit1 = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.txtUnits = New DevExpress.XtraEditors.TextEdit
        Me.txtWeather = New DevExpress.XtraEditors.TextEdit
        Me.txtUnit1 = New DevExpress.XtraEditors.TextEdit
        Me.tbcAnnualEnergyAnalysis = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgAnnualEnergyAnalysis = New DevExpress.XtraTab.XtraTabPage
        Me.PanelOuterMost = New System.Windows.Forms.Panel
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cboUnit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnits.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeather.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUnit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcAnnualEnergyAnalysis, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcAnnualEnergyAnalysis.SuspendLayout()
        Me.tbpgAnnualEnergyAnalysis.SuspendLayout()
        Me.PanelOuterMost.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.cmdPrint)
        Me.GroupControl3.Controls.Add(Me.GroupControl1)
        Me.GroupControl3.Controls.Add(Me.GroupControl4)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(780, 531)
        Me.GroupControl3.TabIndex = 143
        '
        'cmdPrint
        '
        Me.cmdPrint.Location = New System.Drawing.Point(316, 490)
        Me.cmdPrint.LookAndFeel.SkinName = "McSkin"
        Me.cmdPrint.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(148, 30)
        Me.cmdPrint.TabIndex = 157
        Me.cmdPrint.Text = "Print Table"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.Grid1)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 128)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(765, 356)
        Me.GroupControl1.TabIndex = 156
        '
        'Grid1
        '
        Me.Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid1.Location = New System.Drawing.Point(2, 2)
        Me.Grid1.LookAndFeel.SkinName = "iMaginary"
        Me.Grid1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Grid1.MainView = Me.GridView1
        Me.Grid1.Name = "Grid1"
        Me.Grid1.Size = New System.Drawing.Size(761, 352)
        Me.Grid1.TabIndex = 0
        Me.Grid1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 40
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDryBulb, Me.colMCWB, Me.colAnnual, Me.colEnthalpy, Me.colVentilation, Me.colRecovered, Me.colNetVent, Me.colPreheater})
        Me.GridView1.GridControl = Me.Grid1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colDryBulb
        '
        Me.colDryBulb.Caption = "Dry Bulb"
        Me.colDryBulb.FieldName = "DryBulb"
        Me.colDryBulb.Name = "colDryBulb"
        Me.colDryBulb.Visible = True
        Me.colDryBulb.VisibleIndex = 0
        '
        'colMCWB
        '
        Me.colMCWB.Caption = "MCWB"
        Me.colMCWB.FieldName = "MCWB"
        Me.colMCWB.Name = "colMCWB"
        Me.colMCWB.Visible = True
        Me.colMCWB.VisibleIndex = 1
        '
        'colAnnual
        '
        Me.colAnnual.Caption = "Annual"
        Me.colAnnual.FieldName = "Annual"
        Me.colAnnual.Name = "colAnnual"
        Me.colAnnual.Visible = True
        Me.colAnnual.VisibleIndex = 2
        '
        'colEnthalpy
        '
        Me.colEnthalpy.Caption = "Enthalpy"
        Me.colEnthalpy.FieldName = "Enthalpy"
        Me.colEnthalpy.Name = "colEnthalpy"
        Me.colEnthalpy.Visible = True
        Me.colEnthalpy.VisibleIndex = 3
        '
        'colVentilation
        '
        Me.colVentilation.Caption = "Ventilation"
        Me.colVentilation.FieldName = "Ventilation"
        Me.colVentilation.Name = "colVentilation"
        Me.colVentilation.Visible = True
        Me.colVentilation.VisibleIndex = 4
        '
        'colRecovered
        '
        Me.colRecovered.Caption = "Recovered"
        Me.colRecovered.FieldName = "Recovered"
        Me.colRecovered.Name = "colRecovered"
        Me.colRecovered.Visible = True
        Me.colRecovered.VisibleIndex = 5
        '
        'colNetVent
        '
        Me.colNetVent.Caption = "Net Vent."
        Me.colNetVent.FieldName = "NetVent"
        Me.colNetVent.Name = "colNetVent"
        Me.colNetVent.Visible = True
        Me.colNetVent.VisibleIndex = 6
        '
        'colPreheater
        '
        Me.colPreheater.Caption = "Preheater"
        Me.colPreheater.FieldName = "Preheater"
        Me.colPreheater.Name = "colPreheater"
        Me.colPreheater.Visible = True
        Me.colPreheater.VisibleIndex = 7
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.cmdCalcEn)
        Me.GroupControl4.Controls.Add(Me.cboUnit1)
        Me.GroupControl4.Controls.Add(Me.LabelControl4)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.LabelControl10)
        Me.GroupControl4.Controls.Add(Me.txtUnits)
        Me.GroupControl4.Controls.Add(Me.txtWeather)
        Me.GroupControl4.Controls.Add(Me.txtUnit1)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 10)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(765, 112)
        Me.GroupControl4.TabIndex = 156
        Me.GroupControl4.Text = "Select Units for Annual Energy Analysis"
        '
        'cmdCalcEn
        '
        Me.cmdCalcEn.Location = New System.Drawing.Point(9, 75)
        Me.cmdCalcEn.LookAndFeel.SkinName = "McSkin"
        Me.cmdCalcEn.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdCalcEn.Name = "cmdCalcEn"
        Me.cmdCalcEn.Size = New System.Drawing.Size(148, 30)
        Me.cmdCalcEn.TabIndex = 157
        Me.cmdCalcEn.Text = "Calculate Energy"
        '
        'cboUnit1
        '
        Me.cboUnit1.Location = New System.Drawing.Point(10, 49)
        Me.cboUnit1.Name = "cboUnit1"
        Me.cboUnit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUnit1.Properties.LookAndFeel.SkinName = "McSkin"
        Me.cboUnit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboUnit1.Size = New System.Drawing.Size(63, 20)
        Me.cboUnit1.TabIndex = 158
        '
        'LabelControl4
        '
        Me.LabelControl4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl4.Location = New System.Drawing.Point(79, 52)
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
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(412, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl1.TabIndex = 207
        Me.LabelControl1.Text = "Weather Conditions:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl10.Location = New System.Drawing.Point(163, 30)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl10.TabIndex = 207
        Me.LabelControl10.Text = "Model:"
        '
        'txtUnits
        '
        Me.txtUnits.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUnits.EditValue = ""
        Me.txtUnits.Location = New System.Drawing.Point(93, 49)
        Me.txtUnits.Name = "txtUnits"
        Me.txtUnits.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtUnits.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnits.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUnits.Properties.Appearance.Options.UseBackColor = True
        Me.txtUnits.Properties.Appearance.Options.UseFont = True
        Me.txtUnits.Properties.Appearance.Options.UseForeColor = True
        Me.txtUnits.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtUnits.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUnits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUnits.Size = New System.Drawing.Size(64, 20)
        Me.txtUnits.TabIndex = 202
        '
        'txtWeather
        '
        Me.txtWeather.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWeather.EditValue = ""
        Me.txtWeather.Location = New System.Drawing.Point(412, 49)
        Me.txtWeather.Name = "txtWeather"
        Me.txtWeather.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWeather.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeather.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWeather.Properties.Appearance.Options.UseBackColor = True
        Me.txtWeather.Properties.Appearance.Options.UseFont = True
        Me.txtWeather.Properties.Appearance.Options.UseForeColor = True
        Me.txtWeather.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWeather.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWeather.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWeather.Size = New System.Drawing.Size(200, 20)
        Me.txtWeather.TabIndex = 202
        '
        'txtUnit1
        '
        Me.txtUnit1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUnit1.EditValue = ""
        Me.txtUnit1.Location = New System.Drawing.Point(163, 49)
        Me.txtUnit1.Name = "txtUnit1"
        Me.txtUnit1.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtUnit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnit1.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtUnit1.Properties.Appearance.Options.UseBackColor = True
        Me.txtUnit1.Properties.Appearance.Options.UseFont = True
        Me.txtUnit1.Properties.Appearance.Options.UseForeColor = True
        Me.txtUnit1.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtUnit1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUnit1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtUnit1.Size = New System.Drawing.Size(200, 20)
        Me.txtUnit1.TabIndex = 202
        '
        'tbcAnnualEnergyAnalysis
        '
        Me.tbcAnnualEnergyAnalysis.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcAnnualEnergyAnalysis.Appearance.Options.UseBackColor = True
        Me.tbcAnnualEnergyAnalysis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcAnnualEnergyAnalysis.Location = New System.Drawing.Point(0, 0)
        Me.tbcAnnualEnergyAnalysis.LookAndFeel.SkinName = "Black"
        Me.tbcAnnualEnergyAnalysis.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcAnnualEnergyAnalysis.Name = "tbcAnnualEnergyAnalysis"
        Me.tbcAnnualEnergyAnalysis.SelectedTabPage = Me.tbpgAnnualEnergyAnalysis
        Me.tbcAnnualEnergyAnalysis.Size = New System.Drawing.Size(785, 556)
        Me.tbcAnnualEnergyAnalysis.TabIndex = 156
        Me.tbcAnnualEnergyAnalysis.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgAnnualEnergyAnalysis})
        '
        'tbpgAnnualEnergyAnalysis
        '
        Me.tbpgAnnualEnergyAnalysis.Appearance.PageClient.BackColor = System.Drawing.Color.DimGray
        Me.tbpgAnnualEnergyAnalysis.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgAnnualEnergyAnalysis.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgAnnualEnergyAnalysis.Controls.Add(Me.GroupControl3)
        Me.tbpgAnnualEnergyAnalysis.Name = "tbpgAnnualEnergyAnalysis"
        Me.tbpgAnnualEnergyAnalysis.Size = New System.Drawing.Size(780, 531)
        Me.tbpgAnnualEnergyAnalysis.Text = "Annual Energy Analysis"
        '
        'PanelOuterMost
        '
        Me.PanelOuterMost.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelOuterMost.Controls.Add(Me.tbcAnnualEnergyAnalysis)
        Me.PanelOuterMost.Location = New System.Drawing.Point(0, 0)
        Me.PanelOuterMost.Name = "PanelOuterMost"
        Me.PanelOuterMost.Size = New System.Drawing.Size(785, 556)
        Me.PanelOuterMost.TabIndex = 157
        '
        'ctrlAnnualEnergyAnalysis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelOuterMost)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlAnnualEnergyAnalysis"
        Me.Size = New System.Drawing.Size(785, 554)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.Grid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.cboUnit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnits.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeather.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUnit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcAnnualEnergyAnalysis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcAnnualEnergyAnalysis.ResumeLayout(False)
        Me.tbpgAnnualEnergyAnalysis.ResumeLayout(False)
        Me.PanelOuterMost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcAnnualEnergyAnalysis As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgAnnualEnergyAnalysis As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboUnit1 As DevExpress.XtraEditors.ComboBoxEdit
    Public WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtUnit1 As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtUnits As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdCalcEn As DevExpress.XtraEditors.SimpleButton
    Public WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtWeather As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cmdPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Grid1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPreheater As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDryBulb As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMCWB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAnnual As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEnthalpy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVentilation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecovered As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNetVent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelOuterMost As System.Windows.Forms.Panel

End Class
