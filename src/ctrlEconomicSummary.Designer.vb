<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlEconomicSummary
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
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.btnPrintEntireReport = New DevExpress.XtraEditors.SimpleButton
        Me.btnPrintTable = New DevExpress.XtraEditors.SimpleButton
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colUnitNo = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colModel = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colSup = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colExh = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCoolgSaved = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colCoolingSSaved = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colHeatgSaved = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colHeatingSSaved = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFankWhUsed = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colFanSSpent = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colNetSSavings = New DevExpress.XtraGrid.Columns.GridColumn
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.cmdCalcEc = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.txtWthr = New DevExpress.XtraEditors.TextEdit
        Me.tbcEconomicSummary = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgEconomicSummary = New DevExpress.XtraTab.XtraTabPage
        Me.PanelOuterMost = New System.Windows.Forms.Panel
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtWthr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcEconomicSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcEconomicSummary.SuspendLayout()
        Me.tbpgEconomicSummary.SuspendLayout()
        Me.PanelOuterMost.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.btnPrintEntireReport)
        Me.GroupControl3.Controls.Add(Me.btnPrintTable)
        Me.GroupControl3.Controls.Add(Me.GroupControl1)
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
        'btnPrintEntireReport
        '
        Me.btnPrintEntireReport.Location = New System.Drawing.Point(393, 488)
        Me.btnPrintEntireReport.LookAndFeel.SkinName = "McSkin"
        Me.btnPrintEntireReport.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPrintEntireReport.Name = "btnPrintEntireReport"
        Me.btnPrintEntireReport.Size = New System.Drawing.Size(148, 30)
        Me.btnPrintEntireReport.TabIndex = 158
        Me.btnPrintEntireReport.Text = "Print Entire Report"
        '
        'btnPrintTable
        '
        Me.btnPrintTable.Location = New System.Drawing.Point(239, 488)
        Me.btnPrintTable.LookAndFeel.SkinName = "McSkin"
        Me.btnPrintTable.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPrintTable.Name = "btnPrintTable"
        Me.btnPrintTable.Size = New System.Drawing.Size(148, 30)
        Me.btnPrintTable.TabIndex = 157
        Me.btnPrintTable.Text = "Print Table"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GridControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(10, 93)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(765, 389)
        Me.GroupControl1.TabIndex = 156
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 2)
        Me.GridControl1.LookAndFeel.SkinName = "iMaginary"
        Me.GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(761, 385)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.ColumnPanelRowHeight = 50
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitNo, Me.colModel, Me.colSup, Me.colExh, Me.colCoolgSaved, Me.colCoolingSSaved, Me.colHeatgSaved, Me.colHeatingSSaved, Me.colFankWhUsed, Me.colFanSSpent, Me.colNetSSavings})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowFilter = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colUnitNo
        '
        Me.colUnitNo.AppearanceHeader.Options.UseTextOptions = True
        Me.colUnitNo.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colUnitNo.Caption = "Unit No."
        Me.colUnitNo.FieldName = "UnitNo"
        Me.colUnitNo.Name = "colUnitNo"
        Me.colUnitNo.Visible = True
        Me.colUnitNo.VisibleIndex = 0
        Me.colUnitNo.Width = 60
        '
        'colModel
        '
        Me.colModel.AppearanceHeader.Options.UseTextOptions = True
        Me.colModel.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colModel.Caption = "Model"
        Me.colModel.FieldName = "OEMmodelName"
        Me.colModel.Name = "colModel"
        Me.colModel.Visible = True
        Me.colModel.VisibleIndex = 1
        Me.colModel.Width = 148
        '
        'colSup
        '
        Me.colSup.AppearanceHeader.Options.UseTextOptions = True
        Me.colSup.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colSup.Caption = "Sup"
        Me.colSup.FieldName = "Sup"
        Me.colSup.Name = "colSup"
        Me.colSup.Visible = True
        Me.colSup.VisibleIndex = 2
        Me.colSup.Width = 57
        '
        'colExh
        '
        Me.colExh.AppearanceHeader.Options.UseTextOptions = True
        Me.colExh.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colExh.Caption = "Exh"
        Me.colExh.FieldName = "Exh"
        Me.colExh.Name = "colExh"
        Me.colExh.Visible = True
        Me.colExh.VisibleIndex = 3
        Me.colExh.Width = 54
        '
        'colCoolgSaved
        '
        Me.colCoolgSaved.AppearanceHeader.Options.UseTextOptions = True
        Me.colCoolgSaved.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCoolgSaved.Caption = "Coolg Saved"
        Me.colCoolgSaved.FieldName = "CoolgSaved"
        Me.colCoolgSaved.Name = "colCoolgSaved"
        Me.colCoolgSaved.Visible = True
        Me.colCoolgSaved.VisibleIndex = 4
        Me.colCoolgSaved.Width = 56
        '
        'colCoolingSSaved
        '
        Me.colCoolingSSaved.AppearanceHeader.Options.UseTextOptions = True
        Me.colCoolingSSaved.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colCoolingSSaved.Caption = "Cooling $ Saved"
        Me.colCoolingSSaved.FieldName = "CoolingSSaved"
        Me.colCoolingSSaved.Name = "colCoolingSSaved"
        Me.colCoolingSSaved.Visible = True
        Me.colCoolingSSaved.VisibleIndex = 5
        Me.colCoolingSSaved.Width = 64
        '
        'colHeatgSaved
        '
        Me.colHeatgSaved.AppearanceHeader.Options.UseTextOptions = True
        Me.colHeatgSaved.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colHeatgSaved.Caption = "Heatg Saved"
        Me.colHeatgSaved.FieldName = "HeatgSaved"
        Me.colHeatgSaved.Name = "colHeatgSaved"
        Me.colHeatgSaved.Visible = True
        Me.colHeatgSaved.VisibleIndex = 6
        Me.colHeatgSaved.Width = 61
        '
        'colHeatingSSaved
        '
        Me.colHeatingSSaved.AppearanceHeader.Options.UseTextOptions = True
        Me.colHeatingSSaved.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colHeatingSSaved.Caption = "Heating $ Saved"
        Me.colHeatingSSaved.FieldName = "HeatingSSaved"
        Me.colHeatingSSaved.Name = "colHeatingSSaved"
        Me.colHeatingSSaved.Visible = True
        Me.colHeatingSSaved.VisibleIndex = 7
        Me.colHeatingSSaved.Width = 64
        '
        'colFankWhUsed
        '
        Me.colFankWhUsed.AppearanceHeader.Options.UseTextOptions = True
        Me.colFankWhUsed.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colFankWhUsed.Caption = "Fan kWh Used"
        Me.colFankWhUsed.FieldName = "FankWhUsed"
        Me.colFankWhUsed.Name = "colFankWhUsed"
        Me.colFankWhUsed.Visible = True
        Me.colFankWhUsed.VisibleIndex = 8
        Me.colFankWhUsed.Width = 62
        '
        'colFanSSpent
        '
        Me.colFanSSpent.AppearanceHeader.Options.UseTextOptions = True
        Me.colFanSSpent.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colFanSSpent.Caption = "Fan $ Spent"
        Me.colFanSSpent.FieldName = "FanSSpent"
        Me.colFanSSpent.Name = "colFanSSpent"
        Me.colFanSSpent.Visible = True
        Me.colFanSSpent.VisibleIndex = 9
        Me.colFanSSpent.Width = 52
        '
        'colNetSSavings
        '
        Me.colNetSSavings.AppearanceHeader.Options.UseTextOptions = True
        Me.colNetSSavings.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colNetSSavings.Caption = "Net $ Savings"
        Me.colNetSSavings.FieldName = "NetSSavings"
        Me.colNetSSavings.Name = "colNetSSavings"
        Me.colNetSSavings.Visible = True
        Me.colNetSSavings.VisibleIndex = 10
        Me.colNetSSavings.Width = 62
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.cmdCalcEc)
        Me.GroupControl4.Controls.Add(Me.LabelControl1)
        Me.GroupControl4.Controls.Add(Me.txtWthr)
        Me.GroupControl4.Location = New System.Drawing.Point(10, 10)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(765, 77)
        Me.GroupControl4.TabIndex = 156
        Me.GroupControl4.Text = "Select Units for Economic Summary"
        '
        'cmdCalcEc
        '
        Me.cmdCalcEc.Location = New System.Drawing.Point(173, 38)
        Me.cmdCalcEc.LookAndFeel.SkinName = "McSkin"
        Me.cmdCalcEc.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmdCalcEc.Name = "cmdCalcEc"
        Me.cmdCalcEc.Size = New System.Drawing.Size(148, 30)
        Me.cmdCalcEc.TabIndex = 157
        Me.cmdCalcEc.Text = "Calculate Economics"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(391, 27)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl1.TabIndex = 207
        Me.LabelControl1.Text = "Weather Conditions:"
        '
        'txtWthr
        '
        Me.txtWthr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWthr.EditValue = ""
        Me.txtWthr.Location = New System.Drawing.Point(391, 46)
        Me.txtWthr.Name = "txtWthr"
        Me.txtWthr.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtWthr.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWthr.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtWthr.Properties.Appearance.Options.UseBackColor = True
        Me.txtWthr.Properties.Appearance.Options.UseFont = True
        Me.txtWthr.Properties.Appearance.Options.UseForeColor = True
        Me.txtWthr.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWthr.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWthr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWthr.Size = New System.Drawing.Size(200, 20)
        Me.txtWthr.TabIndex = 202
        '
        'tbcEconomicSummary
        '
        Me.tbcEconomicSummary.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcEconomicSummary.Appearance.Options.UseBackColor = True
        Me.tbcEconomicSummary.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcEconomicSummary.Location = New System.Drawing.Point(0, 0)
        Me.tbcEconomicSummary.LookAndFeel.SkinName = "Black"
        Me.tbcEconomicSummary.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcEconomicSummary.Name = "tbcEconomicSummary"
        Me.tbcEconomicSummary.SelectedTabPage = Me.tbpgEconomicSummary
        Me.tbcEconomicSummary.Size = New System.Drawing.Size(785, 554)
        Me.tbcEconomicSummary.TabIndex = 156
        Me.tbcEconomicSummary.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgEconomicSummary})
        '
        'tbpgEconomicSummary
        '
        Me.tbpgEconomicSummary.Appearance.PageClient.BackColor = System.Drawing.Color.DimGray
        Me.tbpgEconomicSummary.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgEconomicSummary.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgEconomicSummary.Controls.Add(Me.GroupControl3)
        Me.tbpgEconomicSummary.Name = "tbpgEconomicSummary"
        Me.tbpgEconomicSummary.Size = New System.Drawing.Size(780, 529)
        Me.tbpgEconomicSummary.Text = "Economic Summary"
        '
        'PanelOuterMost
        '
        Me.PanelOuterMost.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelOuterMost.Controls.Add(Me.tbcEconomicSummary)
        Me.PanelOuterMost.Location = New System.Drawing.Point(0, 0)
        Me.PanelOuterMost.Name = "PanelOuterMost"
        Me.PanelOuterMost.Size = New System.Drawing.Size(785, 554)
        Me.PanelOuterMost.TabIndex = 157
        '
        'ctrlEconomicSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelOuterMost)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlEconomicSummary"
        Me.Size = New System.Drawing.Size(785, 554)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtWthr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcEconomicSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcEconomicSummary.ResumeLayout(False)
        Me.tbpgEconomicSummary.ResumeLayout(False)
        Me.PanelOuterMost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcEconomicSummary As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgEconomicSummary As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cmdCalcEc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtWthr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPrintTable As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExh As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCoolgSaved As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCoolingSSaved As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHeatgSaved As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHeatingSSaved As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFankWhUsed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFanSSpent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNetSSavings As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintEntireReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelOuterMost As System.Windows.Forms.Panel

End Class
