<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptEconomics
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblProjectName = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnitNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOEMmodelName = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSup = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblExh = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCoolgSaved = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCoolingSSaved = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHeatgSaved = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHeatingSSaved = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFankWhUsed = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFanSSpent = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNetSSavings = New DevExpress.XtraReports.UI.XRLabel()
        Me.celUnitNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.celOEMmodelName = New DevExpress.XtraReports.UI.XRLabel()
        Me.celSup = New DevExpress.XtraReports.UI.XRLabel()
        Me.celExh = New DevExpress.XtraReports.UI.XRLabel()
        Me.celCoolgSaved = New DevExpress.XtraReports.UI.XRLabel()
        Me.celCoolingSSaved = New DevExpress.XtraReports.UI.XRLabel()
        Me.celHeatgSaved = New DevExpress.XtraReports.UI.XRLabel()
        Me.celHeatingSSaved = New DevExpress.XtraReports.UI.XRLabel()
        Me.celFankWhUsed = New DevExpress.XtraReports.UI.XRLabel()
        Me.celFanSSpent = New DevExpress.XtraReports.UI.XRLabel()
        Me.celNetSSavings = New DevExpress.XtraReports.UI.XRLabel()
        Me.dsEconomics = New System.Data.DataSet("dsEconomics")
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.lblProjectName})
        Me.ReportHeader.HeightF = 70.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblUnitNo, Me.lblOEMmodelName, Me.lblSup, Me.lblExh, Me.lblCoolgSaved, Me.lblCoolingSSaved, Me.lblHeatgSaved, Me.lblHeatingSSaved, Me.lblFankWhUsed, Me.lblFanSSpent, Me.lblNetSSavings})
        Me.PageHeader.HeightF = 45.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.celUnitNo, Me.celOEMmodelName, Me.celSup, Me.celExh, Me.celCoolgSaved, Me.celCoolingSSaved, Me.celHeatgSaved, Me.celHeatingSSaved, Me.celFankWhUsed, Me.celFanSSpent, Me.celNetSSavings})
        Me.Detail.HeightF = 17.0!
        Me.Detail.Name = "Detail"
        '
        'BottomMargin
        '
        Me.BottomMargin.HeightF = 50.0!
        Me.BottomMargin.Name = "BottomMargin"
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.White
        Me.lblTitle.CanGrow = False
        Me.lblTitle.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblTitle.ForeColor = System.Drawing.Color.Navy
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 10.0!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(750.0!, 20.0!)
        Me.lblTitle.Text = "Title"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblProjectName
        '
        Me.lblProjectName.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 40.0!)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProjectName.SizeF = New System.Drawing.SizeF(750.0!, 17.0!)
        Me.lblProjectName.Text = "Project Name"
        '
        'lblUnitNo
        '
        Me.lblUnitNo.BackColor = System.Drawing.Color.Gainsboro
        Me.lblUnitNo.CanGrow = False
        Me.lblUnitNo.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUnitNo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblUnitNo.Multiline = True
        Me.lblUnitNo.Name = "lblUnitNo"
        Me.lblUnitNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnitNo.SizeF = New System.Drawing.SizeF(75.0!, 45.0!)
        Me.lblUnitNo.Text = "Unit No."
        Me.lblUnitNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celUnitNo
        '
        Me.celUnitNo.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.UnitNo")})
        Me.celUnitNo.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celUnitNo.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.celUnitNo.Name = "celUnitNo"
        Me.celUnitNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celUnitNo.SizeF = New System.Drawing.SizeF(75.0!, 17.0!)
        Me.celUnitNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblOEMmodelName
        '
        Me.lblOEMmodelName.BackColor = System.Drawing.Color.Gainsboro
        Me.lblOEMmodelName.CanGrow = False
        Me.lblOEMmodelName.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOEMmodelName.LocationFloat = New DevExpress.Utils.PointFloat(75.0!, 0.0!)
        Me.lblOEMmodelName.Multiline = True
        Me.lblOEMmodelName.Name = "lblOEMmodelName"
        Me.lblOEMmodelName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOEMmodelName.SizeF = New System.Drawing.SizeF(95.0!, 45.0!)
        Me.lblOEMmodelName.Text = "Model"
        Me.lblOEMmodelName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celOEMmodelName
        '
        Me.celOEMmodelName.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.OEMmodelName")})
        Me.celOEMmodelName.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celOEMmodelName.LocationFloat = New DevExpress.Utils.PointFloat(75.0!, 0.0!)
        Me.celOEMmodelName.Name = "celOEMmodelName"
        Me.celOEMmodelName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celOEMmodelName.SizeF = New System.Drawing.SizeF(95.0!, 17.0!)
        Me.celOEMmodelName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSup
        '
        Me.lblSup.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSup.CanGrow = False
        Me.lblSup.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSup.LocationFloat = New DevExpress.Utils.PointFloat(170.0!, 0.0!)
        Me.lblSup.Multiline = True
        Me.lblSup.Name = "lblSup"
        Me.lblSup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSup.SizeF = New System.Drawing.SizeF(65.0!, 45.0!)
        Me.lblSup.Text = "Supply cfm"
        Me.lblSup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celSup
        '
        Me.celSup.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.Sup")})
        Me.celSup.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celSup.LocationFloat = New DevExpress.Utils.PointFloat(170.0!, 0.0!)
        Me.celSup.Name = "celSup"
        Me.celSup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celSup.SizeF = New System.Drawing.SizeF(65.0!, 17.0!)
        Me.celSup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblExh
        '
        Me.lblExh.BackColor = System.Drawing.Color.Gainsboro
        Me.lblExh.CanGrow = False
        Me.lblExh.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblExh.LocationFloat = New DevExpress.Utils.PointFloat(235.0!, 0.0!)
        Me.lblExh.Multiline = True
        Me.lblExh.Name = "lblExh"
        Me.lblExh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblExh.SizeF = New System.Drawing.SizeF(65.0!, 45.0!)
        Me.lblExh.Text = "Exhaust cfm"
        Me.lblExh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celExh
        '
        Me.celExh.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.Exh")})
        Me.celExh.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celExh.LocationFloat = New DevExpress.Utils.PointFloat(235.0!, 0.0!)
        Me.celExh.Name = "celExh"
        Me.celExh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celExh.SizeF = New System.Drawing.SizeF(65.0!, 17.0!)
        Me.celExh.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCoolgSaved
        '
        Me.lblCoolgSaved.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCoolgSaved.CanGrow = False
        Me.lblCoolgSaved.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCoolgSaved.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 0.0!)
        Me.lblCoolgSaved.Multiline = True
        Me.lblCoolgSaved.Name = "lblCoolgSaved"
        Me.lblCoolgSaved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCoolgSaved.SizeF = New System.Drawing.SizeF(65.0!, 45.0!)
        Me.lblCoolgSaved.Text = "Coolg Saved, MBtu"
        Me.lblCoolgSaved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celCoolgSaved
        '
        Me.celCoolgSaved.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.CoolgSaved")})
        Me.celCoolgSaved.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celCoolgSaved.LocationFloat = New DevExpress.Utils.PointFloat(300.0!, 0.0!)
        Me.celCoolgSaved.Name = "celCoolgSaved"
        Me.celCoolgSaved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celCoolgSaved.SizeF = New System.Drawing.SizeF(65.0!, 17.0!)
        Me.celCoolgSaved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCoolingSSaved
        '
        Me.lblCoolingSSaved.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCoolingSSaved.CanGrow = False
        Me.lblCoolingSSaved.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCoolingSSaved.LocationFloat = New DevExpress.Utils.PointFloat(365.0!, 0.0!)
        Me.lblCoolingSSaved.Multiline = True
        Me.lblCoolingSSaved.Name = "lblCoolingSSaved"
        Me.lblCoolingSSaved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCoolingSSaved.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblCoolingSSaved.Text = "Cooling $ Saved"
        Me.lblCoolingSSaved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celCoolingSSaved
        '
        Me.celCoolingSSaved.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.CoolingSSaved")})
        Me.celCoolingSSaved.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celCoolingSSaved.LocationFloat = New DevExpress.Utils.PointFloat(365.0!, 0.0!)
        Me.celCoolingSSaved.Name = "celCoolingSSaved"
        Me.celCoolingSSaved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celCoolingSSaved.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celCoolingSSaved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHeatgSaved
        '
        Me.lblHeatgSaved.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHeatgSaved.CanGrow = False
        Me.lblHeatgSaved.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblHeatgSaved.LocationFloat = New DevExpress.Utils.PointFloat(429.0!, 0.0!)
        Me.lblHeatgSaved.Multiline = True
        Me.lblHeatgSaved.Name = "lblHeatgSaved"
        Me.lblHeatgSaved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeatgSaved.SizeF = New System.Drawing.SizeF(65.0!, 45.0!)
        Me.lblHeatgSaved.Text = "Heatg Saved, MBtu"
        Me.lblHeatgSaved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celHeatgSaved
        '
        Me.celHeatgSaved.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.HeatgSaved")})
        Me.celHeatgSaved.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celHeatgSaved.LocationFloat = New DevExpress.Utils.PointFloat(429.0!, 0.0!)
        Me.celHeatgSaved.Name = "celHeatgSaved"
        Me.celHeatgSaved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celHeatgSaved.SizeF = New System.Drawing.SizeF(65.0!, 17.0!)
        Me.celHeatgSaved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHeatingSSaved
        '
        Me.lblHeatingSSaved.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHeatingSSaved.CanGrow = False
        Me.lblHeatingSSaved.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblHeatingSSaved.LocationFloat = New DevExpress.Utils.PointFloat(494.0!, 0.0!)
        Me.lblHeatingSSaved.Multiline = True
        Me.lblHeatingSSaved.Name = "lblHeatingSSaved"
        Me.lblHeatingSSaved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeatingSSaved.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblHeatingSSaved.Text = "Heating $ Saved"
        Me.lblHeatingSSaved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celHeatingSSaved
        '
        Me.celHeatingSSaved.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.HeatingSSaved")})
        Me.celHeatingSSaved.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celHeatingSSaved.LocationFloat = New DevExpress.Utils.PointFloat(494.0!, 0.0!)
        Me.celHeatingSSaved.Name = "celHeatingSSaved"
        Me.celHeatingSSaved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celHeatingSSaved.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celHeatingSSaved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblFankWhUsed
        '
        Me.lblFankWhUsed.BackColor = System.Drawing.Color.Gainsboro
        Me.lblFankWhUsed.CanGrow = False
        Me.lblFankWhUsed.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFankWhUsed.LocationFloat = New DevExpress.Utils.PointFloat(558.0!, 0.0!)
        Me.lblFankWhUsed.Multiline = True
        Me.lblFankWhUsed.Name = "lblFankWhUsed"
        Me.lblFankWhUsed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFankWhUsed.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblFankWhUsed.Text = "Fan kWh Used"
        Me.lblFankWhUsed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celFankWhUsed
        '
        Me.celFankWhUsed.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.FankWhUsed")})
        Me.celFankWhUsed.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celFankWhUsed.LocationFloat = New DevExpress.Utils.PointFloat(558.0!, 0.0!)
        Me.celFankWhUsed.Name = "celFankWhUsed"
        Me.celFankWhUsed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celFankWhUsed.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celFankWhUsed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblFanSSpent
        '
        Me.lblFanSSpent.BackColor = System.Drawing.Color.Gainsboro
        Me.lblFanSSpent.CanGrow = False
        Me.lblFanSSpent.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblFanSSpent.LocationFloat = New DevExpress.Utils.PointFloat(622.0!, 0.0!)
        Me.lblFanSSpent.Multiline = True
        Me.lblFanSSpent.Name = "lblFanSSpent"
        Me.lblFanSSpent.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFanSSpent.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblFanSSpent.Text = "Fan $ Spent"
        Me.lblFanSSpent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celFanSSpent
        '
        Me.celFanSSpent.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.FanSSpent")})
        Me.celFanSSpent.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celFanSSpent.LocationFloat = New DevExpress.Utils.PointFloat(622.0!, 0.0!)
        Me.celFanSSpent.Name = "celFanSSpent"
        Me.celFanSSpent.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celFanSSpent.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celFanSSpent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNetSSavings
        '
        Me.lblNetSSavings.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNetSSavings.CanGrow = False
        Me.lblNetSSavings.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNetSSavings.LocationFloat = New DevExpress.Utils.PointFloat(686.0!, 0.0!)
        Me.lblNetSSavings.Multiline = True
        Me.lblNetSSavings.Name = "lblNetSSavings"
        Me.lblNetSSavings.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNetSSavings.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblNetSSavings.Text = "Net $ Savings"
        Me.lblNetSSavings.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celNetSSavings
        '
        Me.celNetSSavings.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "ES.NetSSavings")})
        Me.celNetSSavings.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celNetSSavings.LocationFloat = New DevExpress.Utils.PointFloat(686.0!, 0.0!)
        Me.celNetSSavings.Name = "celNetSSavings"
        Me.celNetSSavings.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celNetSSavings.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celNetSSavings.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rptEconomics
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.PageHeader, Me.Detail, Me.BottomMargin})
        Me.DataSource = Me.dsEconomics
        Me.DataMember = "ES"
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.Version = "10.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProjectName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUnitNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOEMmodelName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSup As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblExh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCoolgSaved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCoolingSSaved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeatgSaved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeatingSSaved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFankWhUsed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFanSSpent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNetSSavings As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celUnitNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celOEMmodelName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celSup As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celExh As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celCoolgSaved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celCoolingSSaved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celHeatgSaved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celHeatingSSaved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celFankWhUsed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celFanSSpent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celNetSSavings As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents dsEconomics As System.Data.DataSet
End Class
