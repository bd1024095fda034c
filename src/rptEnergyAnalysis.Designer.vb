<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptEnergyAnalysis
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
        Me.lblUnit = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblDryBulb = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblMCWB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblAnnual = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblEnthalpy = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblVentilation = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRecovered = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNetVent = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblPreheater = New DevExpress.XtraReports.UI.XRLabel()
        Me.celDryBulb = New DevExpress.XtraReports.UI.XRLabel()
        Me.celMCWB = New DevExpress.XtraReports.UI.XRLabel()
        Me.celAnnual = New DevExpress.XtraReports.UI.XRLabel()
        Me.celEnthalpy = New DevExpress.XtraReports.UI.XRLabel()
        Me.celVentilation = New DevExpress.XtraReports.UI.XRLabel()
        Me.celRecovered = New DevExpress.XtraReports.UI.XRLabel()
        Me.celNetVent = New DevExpress.XtraReports.UI.XRLabel()
        Me.celPreheater = New DevExpress.XtraReports.UI.XRLabel()
        Me.dsEnergyAnalysis = New System.Data.DataSet("dsEnergyAnalysis")
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 50.0!
        Me.TopMargin.Name = "TopMargin"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTitle, Me.lblProjectName, Me.lblUnit})
        Me.ReportHeader.HeightF = 87.0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDryBulb, Me.lblMCWB, Me.lblAnnual, Me.lblEnthalpy, Me.lblVentilation, Me.lblRecovered, Me.lblNetVent, Me.lblPreheater})
        Me.PageHeader.HeightF = 45.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.celDryBulb, Me.celMCWB, Me.celAnnual, Me.celEnthalpy, Me.celVentilation, Me.celRecovered, Me.celNetVent, Me.celPreheater})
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
        'lblUnit
        '
        Me.lblUnit.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 57.0!)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnit.SizeF = New System.Drawing.SizeF(750.0!, 17.0!)
        Me.lblUnit.Text = "Unit"
        '
        'lblDryBulb
        '
        Me.lblDryBulb.BackColor = System.Drawing.Color.Gainsboro
        Me.lblDryBulb.CanGrow = False
        Me.lblDryBulb.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDryBulb.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblDryBulb.Multiline = True
        Me.lblDryBulb.Name = "lblDryBulb"
        Me.lblDryBulb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDryBulb.SizeF = New System.Drawing.SizeF(93.75!, 45.0!)
        Me.lblDryBulb.Text = "Dry Bulb, F"
        Me.lblDryBulb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celDryBulb
        '
        Me.celDryBulb.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EnergyAnalysis.DryBulb")})
        Me.celDryBulb.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celDryBulb.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.celDryBulb.Name = "celDryBulb"
        Me.celDryBulb.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celDryBulb.SizeF = New System.Drawing.SizeF(93.75!, 17.0!)
        Me.celDryBulb.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMCWB
        '
        Me.lblMCWB.BackColor = System.Drawing.Color.Gainsboro
        Me.lblMCWB.CanGrow = False
        Me.lblMCWB.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblMCWB.LocationFloat = New DevExpress.Utils.PointFloat(93.75!, 0.0!)
        Me.lblMCWB.Multiline = True
        Me.lblMCWB.Name = "lblMCWB"
        Me.lblMCWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMCWB.SizeF = New System.Drawing.SizeF(93.75!, 45.0!)
        Me.lblMCWB.Text = "MCWB, F"
        Me.lblMCWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celMCWB
        '
        Me.celMCWB.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EnergyAnalysis.MCWB")})
        Me.celMCWB.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celMCWB.LocationFloat = New DevExpress.Utils.PointFloat(93.75!, 0.0!)
        Me.celMCWB.Name = "celMCWB"
        Me.celMCWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celMCWB.SizeF = New System.Drawing.SizeF(93.75!, 17.0!)
        Me.celMCWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblAnnual
        '
        Me.lblAnnual.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAnnual.CanGrow = False
        Me.lblAnnual.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblAnnual.LocationFloat = New DevExpress.Utils.PointFloat(187.5!, 0.0!)
        Me.lblAnnual.Multiline = True
        Me.lblAnnual.Name = "lblAnnual"
        Me.lblAnnual.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAnnual.SizeF = New System.Drawing.SizeF(93.75!, 45.0!)
        Me.lblAnnual.Text = "Annual Hours"
        Me.lblAnnual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celAnnual
        '
        Me.celAnnual.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EnergyAnalysis.Annual")})
        Me.celAnnual.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celAnnual.LocationFloat = New DevExpress.Utils.PointFloat(187.5!, 0.0!)
        Me.celAnnual.Name = "celAnnual"
        Me.celAnnual.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celAnnual.SizeF = New System.Drawing.SizeF(93.75!, 17.0!)
        Me.celAnnual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblEnthalpy
        '
        Me.lblEnthalpy.BackColor = System.Drawing.Color.Gainsboro
        Me.lblEnthalpy.CanGrow = False
        Me.lblEnthalpy.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblEnthalpy.LocationFloat = New DevExpress.Utils.PointFloat(281.25!, 0.0!)
        Me.lblEnthalpy.Multiline = True
        Me.lblEnthalpy.Name = "lblEnthalpy"
        Me.lblEnthalpy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEnthalpy.SizeF = New System.Drawing.SizeF(93.75!, 45.0!)
        Me.lblEnthalpy.Text = "Enthalpy, Btu/lb"
        Me.lblEnthalpy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celEnthalpy
        '
        Me.celEnthalpy.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EnergyAnalysis.Enthalpy")})
        Me.celEnthalpy.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celEnthalpy.LocationFloat = New DevExpress.Utils.PointFloat(281.25!, 0.0!)
        Me.celEnthalpy.Name = "celEnthalpy"
        Me.celEnthalpy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celEnthalpy.SizeF = New System.Drawing.SizeF(93.75!, 17.0!)
        Me.celEnthalpy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblVentilation
        '
        Me.lblVentilation.BackColor = System.Drawing.Color.Gainsboro
        Me.lblVentilation.CanGrow = False
        Me.lblVentilation.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblVentilation.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 0.0!)
        Me.lblVentilation.Multiline = True
        Me.lblVentilation.Name = "lblVentilation"
        Me.lblVentilation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblVentilation.SizeF = New System.Drawing.SizeF(93.75!, 45.0!)
        Me.lblVentilation.Text = "Ventilation Load, MBtu"
        Me.lblVentilation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celVentilation
        '
        Me.celVentilation.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EnergyAnalysis.Ventilation")})
        Me.celVentilation.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celVentilation.LocationFloat = New DevExpress.Utils.PointFloat(375.0!, 0.0!)
        Me.celVentilation.Name = "celVentilation"
        Me.celVentilation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celVentilation.SizeF = New System.Drawing.SizeF(93.75!, 17.0!)
        Me.celVentilation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblRecovered
        '
        Me.lblRecovered.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRecovered.CanGrow = False
        Me.lblRecovered.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRecovered.LocationFloat = New DevExpress.Utils.PointFloat(468.75!, 0.0!)
        Me.lblRecovered.Multiline = True
        Me.lblRecovered.Name = "lblRecovered"
        Me.lblRecovered.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRecovered.SizeF = New System.Drawing.SizeF(93.75!, 45.0!)
        Me.lblRecovered.Text = "Recovered Load, MBtu"
        Me.lblRecovered.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celRecovered
        '
        Me.celRecovered.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EnergyAnalysis.Recovered")})
        Me.celRecovered.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celRecovered.LocationFloat = New DevExpress.Utils.PointFloat(468.75!, 0.0!)
        Me.celRecovered.Name = "celRecovered"
        Me.celRecovered.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celRecovered.SizeF = New System.Drawing.SizeF(93.75!, 17.0!)
        Me.celRecovered.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNetVent
        '
        Me.lblNetVent.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNetVent.CanGrow = False
        Me.lblNetVent.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNetVent.LocationFloat = New DevExpress.Utils.PointFloat(562.5!, 0.0!)
        Me.lblNetVent.Multiline = True
        Me.lblNetVent.Name = "lblNetVent"
        Me.lblNetVent.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNetVent.SizeF = New System.Drawing.SizeF(93.75!, 45.0!)
        Me.lblNetVent.Text = "Net Vent. Load, MBtu"
        Me.lblNetVent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celNetVent
        '
        Me.celNetVent.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EnergyAnalysis.NetVent")})
        Me.celNetVent.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celNetVent.LocationFloat = New DevExpress.Utils.PointFloat(562.5!, 0.0!)
        Me.celNetVent.Name = "celNetVent"
        Me.celNetVent.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celNetVent.SizeF = New System.Drawing.SizeF(93.75!, 17.0!)
        Me.celNetVent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPreheater
        '
        Me.lblPreheater.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPreheater.CanGrow = False
        Me.lblPreheater.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblPreheater.LocationFloat = New DevExpress.Utils.PointFloat(656.25!, 0.0!)
        Me.lblPreheater.Multiline = True
        Me.lblPreheater.Name = "lblPreheater"
        Me.lblPreheater.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPreheater.SizeF = New System.Drawing.SizeF(93.75!, 45.0!)
        Me.lblPreheater.Text = "Preheater Load, MBtu"
        Me.lblPreheater.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celPreheater
        '
        Me.celPreheater.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EnergyAnalysis.Preheater")})
        Me.celPreheater.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celPreheater.LocationFloat = New DevExpress.Utils.PointFloat(656.25!, 0.0!)
        Me.celPreheater.Name = "celPreheater"
        Me.celPreheater.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celPreheater.SizeF = New System.Drawing.SizeF(93.75!, 17.0!)
        Me.celPreheater.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rptEnergyAnalysis
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.PageHeader, Me.Detail, Me.BottomMargin})
        Me.DataSource = Me.dsEnergyAnalysis
        Me.DataMember = "EnergyAnalysis"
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
    Friend WithEvents lblUnit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDryBulb As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMCWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAnnual As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEnthalpy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblVentilation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRecovered As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNetVent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPreheater As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celDryBulb As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celMCWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celAnnual As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celEnthalpy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celVentilation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celRecovered As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celNetVent As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celPreheater As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents dsEnergyAnalysis As System.Data.DataSet
End Class
