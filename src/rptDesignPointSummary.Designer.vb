<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptDesignPointSummary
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
        Me.lblModelUnit = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSupply = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblExhaust = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCH = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSupplyDB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblSupplyWB = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblOALoad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblRecoveredLoad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblNetLoad = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblACRed = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHTGRed = New DevExpress.XtraReports.UI.XRLabel()
        Me.celModelUnit = New DevExpress.XtraReports.UI.XRLabel()
        Me.celSupply = New DevExpress.XtraReports.UI.XRLabel()
        Me.celExhaust = New DevExpress.XtraReports.UI.XRLabel()
        Me.celCH = New DevExpress.XtraReports.UI.XRLabel()
        Me.celSupplyDB = New DevExpress.XtraReports.UI.XRLabel()
        Me.celSupplyWB = New DevExpress.XtraReports.UI.XRLabel()
        Me.celOALoad = New DevExpress.XtraReports.UI.XRLabel()
        Me.celRecoveredLoad = New DevExpress.XtraReports.UI.XRLabel()
        Me.celNetLoad = New DevExpress.XtraReports.UI.XRLabel()
        Me.celACRed = New DevExpress.XtraReports.UI.XRLabel()
        Me.celHTGRed = New DevExpress.XtraReports.UI.XRLabel()
        Me.dtDesignPointSummary = New System.Data.DataTable("dtDesignPointSummary")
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblModelUnit, Me.lblSupply, Me.lblExhaust, Me.lblCH, Me.lblSupplyDB, Me.lblSupplyWB, Me.lblOALoad, Me.lblRecoveredLoad, Me.lblNetLoad, Me.lblACRed, Me.lblHTGRed})
        Me.PageHeader.HeightF = 45.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.celModelUnit, Me.celSupply, Me.celExhaust, Me.celCH, Me.celSupplyDB, Me.celSupplyWB, Me.celOALoad, Me.celRecoveredLoad, Me.celNetLoad, Me.celACRed, Me.celHTGRed})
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
        'lblModelUnit
        '
        Me.lblModelUnit.BackColor = System.Drawing.Color.Gainsboro
        Me.lblModelUnit.CanGrow = False
        Me.lblModelUnit.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblModelUnit.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblModelUnit.Multiline = True
        Me.lblModelUnit.Name = "lblModelUnit"
        Me.lblModelUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblModelUnit.SizeF = New System.Drawing.SizeF(110.0!, 45.0!)
        Me.lblModelUnit.Text = "Model / Unit"
        Me.lblModelUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celModelUnit
        '
        Me.celModelUnit.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.ModelUnit")})
        Me.celModelUnit.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celModelUnit.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.celModelUnit.Name = "celModelUnit"
        Me.celModelUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celModelUnit.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
        Me.celModelUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSupply
        '
        Me.lblSupply.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSupply.CanGrow = False
        Me.lblSupply.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSupply.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 0.0!)
        Me.lblSupply.Multiline = True
        Me.lblSupply.Name = "lblSupply"
        Me.lblSupply.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupply.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblSupply.Text = "Supply, cfm"
        Me.lblSupply.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celSupply
        '
        Me.celSupply.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.Supply")})
        Me.celSupply.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celSupply.LocationFloat = New DevExpress.Utils.PointFloat(110.0!, 0.0!)
        Me.celSupply.Name = "celSupply"
        Me.celSupply.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celSupply.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celSupply.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblExhaust
        '
        Me.lblExhaust.BackColor = System.Drawing.Color.Gainsboro
        Me.lblExhaust.CanGrow = False
        Me.lblExhaust.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblExhaust.LocationFloat = New DevExpress.Utils.PointFloat(174.0!, 0.0!)
        Me.lblExhaust.Multiline = True
        Me.lblExhaust.Name = "lblExhaust"
        Me.lblExhaust.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblExhaust.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblExhaust.Text = "Exhaust, cfm"
        Me.lblExhaust.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celExhaust
        '
        Me.celExhaust.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.Exhaust")})
        Me.celExhaust.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celExhaust.LocationFloat = New DevExpress.Utils.PointFloat(174.0!, 0.0!)
        Me.celExhaust.Name = "celExhaust"
        Me.celExhaust.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celExhaust.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celExhaust.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCH
        '
        Me.lblCH.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCH.CanGrow = False
        Me.lblCH.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCH.LocationFloat = New DevExpress.Utils.PointFloat(238.0!, 0.0!)
        Me.lblCH.Multiline = True
        Me.lblCH.Name = "lblCH"
        Me.lblCH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCH.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblCH.Text = "Clg / Htg"
        Me.lblCH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celCH
        '
        Me.celCH.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.CH")})
        Me.celCH.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celCH.LocationFloat = New DevExpress.Utils.PointFloat(238.0!, 0.0!)
        Me.celCH.Name = "celCH"
        Me.celCH.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celCH.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celCH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblSupplyDB
        '
        Me.lblSupplyDB.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSupplyDB.CanGrow = False
        Me.lblSupplyDB.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSupplyDB.LocationFloat = New DevExpress.Utils.PointFloat(302.0!, 0.0!)
        Me.lblSupplyDB.Multiline = True
        Me.lblSupplyDB.Name = "lblSupplyDB"
        Me.lblSupplyDB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupplyDB.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblSupplyDB.Text = "Supply DB, F"
        Me.lblSupplyDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celSupplyDB
        '
        Me.celSupplyDB.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.SupplyDB")})
        Me.celSupplyDB.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celSupplyDB.LocationFloat = New DevExpress.Utils.PointFloat(302.0!, 0.0!)
        Me.celSupplyDB.Name = "celSupplyDB"
        Me.celSupplyDB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celSupplyDB.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celSupplyDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblSupplyWB
        '
        Me.lblSupplyWB.BackColor = System.Drawing.Color.Gainsboro
        Me.lblSupplyWB.CanGrow = False
        Me.lblSupplyWB.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblSupplyWB.LocationFloat = New DevExpress.Utils.PointFloat(366.0!, 0.0!)
        Me.lblSupplyWB.Multiline = True
        Me.lblSupplyWB.Name = "lblSupplyWB"
        Me.lblSupplyWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupplyWB.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblSupplyWB.Text = "Supply WB, F"
        Me.lblSupplyWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celSupplyWB
        '
        Me.celSupplyWB.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.SupplyWB")})
        Me.celSupplyWB.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celSupplyWB.LocationFloat = New DevExpress.Utils.PointFloat(366.0!, 0.0!)
        Me.celSupplyWB.Name = "celSupplyWB"
        Me.celSupplyWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celSupplyWB.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celSupplyWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblOALoad
        '
        Me.lblOALoad.BackColor = System.Drawing.Color.Gainsboro
        Me.lblOALoad.CanGrow = False
        Me.lblOALoad.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblOALoad.LocationFloat = New DevExpress.Utils.PointFloat(430.0!, 0.0!)
        Me.lblOALoad.Multiline = True
        Me.lblOALoad.Name = "lblOALoad"
        Me.lblOALoad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOALoad.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblOALoad.Text = "OA Load, Btu/h"
        Me.lblOALoad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celOALoad
        '
        Me.celOALoad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.OALoad")})
        Me.celOALoad.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celOALoad.LocationFloat = New DevExpress.Utils.PointFloat(430.0!, 0.0!)
        Me.celOALoad.Name = "celOALoad"
        Me.celOALoad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celOALoad.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celOALoad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblRecoveredLoad
        '
        Me.lblRecoveredLoad.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRecoveredLoad.CanGrow = False
        Me.lblRecoveredLoad.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblRecoveredLoad.LocationFloat = New DevExpress.Utils.PointFloat(494.0!, 0.0!)
        Me.lblRecoveredLoad.Multiline = True
        Me.lblRecoveredLoad.Name = "lblRecoveredLoad"
        Me.lblRecoveredLoad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRecoveredLoad.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblRecoveredLoad.Text = "Recovered Load, Btu/h"
        Me.lblRecoveredLoad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celRecoveredLoad
        '
        Me.celRecoveredLoad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.RecoveredLoad")})
        Me.celRecoveredLoad.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celRecoveredLoad.LocationFloat = New DevExpress.Utils.PointFloat(494.0!, 0.0!)
        Me.celRecoveredLoad.Name = "celRecoveredLoad"
        Me.celRecoveredLoad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celRecoveredLoad.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celRecoveredLoad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblNetLoad
        '
        Me.lblNetLoad.BackColor = System.Drawing.Color.Gainsboro
        Me.lblNetLoad.CanGrow = False
        Me.lblNetLoad.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblNetLoad.LocationFloat = New DevExpress.Utils.PointFloat(558.0!, 0.0!)
        Me.lblNetLoad.Multiline = True
        Me.lblNetLoad.Name = "lblNetLoad"
        Me.lblNetLoad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblNetLoad.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblNetLoad.Text = "Net OA Load, Btu/h"
        Me.lblNetLoad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celNetLoad
        '
        Me.celNetLoad.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.NetLoad")})
        Me.celNetLoad.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celNetLoad.LocationFloat = New DevExpress.Utils.PointFloat(558.0!, 0.0!)
        Me.celNetLoad.Name = "celNetLoad"
        Me.celNetLoad.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celNetLoad.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celNetLoad.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblACRed
        '
        Me.lblACRed.BackColor = System.Drawing.Color.Gainsboro
        Me.lblACRed.CanGrow = False
        Me.lblACRed.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblACRed.LocationFloat = New DevExpress.Utils.PointFloat(622.0!, 0.0!)
        Me.lblACRed.Multiline = True
        Me.lblACRed.Name = "lblACRed"
        Me.lblACRed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblACRed.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblACRed.Text = "Cooling Saved, tons"
        Me.lblACRed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celACRed
        '
        Me.celACRed.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.ACRed")})
        Me.celACRed.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celACRed.LocationFloat = New DevExpress.Utils.PointFloat(622.0!, 0.0!)
        Me.celACRed.Name = "celACRed"
        Me.celACRed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celACRed.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celACRed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblHTGRed
        '
        Me.lblHTGRed.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHTGRed.CanGrow = False
        Me.lblHTGRed.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblHTGRed.LocationFloat = New DevExpress.Utils.PointFloat(686.0!, 0.0!)
        Me.lblHTGRed.Multiline = True
        Me.lblHTGRed.Name = "lblHTGRed"
        Me.lblHTGRed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHTGRed.SizeF = New System.Drawing.SizeF(64.0!, 45.0!)
        Me.lblHTGRed.Text = "Heating Saved, Btu/h"
        Me.lblHTGRed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celHTGRed
        '
        Me.celHTGRed.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "DesignPointSummary.HTGRed")})
        Me.celHTGRed.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celHTGRed.LocationFloat = New DevExpress.Utils.PointFloat(686.0!, 0.0!)
        Me.celHTGRed.Name = "celHTGRed"
        Me.celHTGRed.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celHTGRed.SizeF = New System.Drawing.SizeF(64.0!, 17.0!)
        Me.celHTGRed.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rptDesignPointSummary
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.PageHeader, Me.Detail, Me.BottomMargin})
        Me.DataSource = Me.dtDesignPointSummary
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
    Friend WithEvents lblModelUnit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupply As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblExhaust As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCH As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupplyDB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupplyWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOALoad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRecoveredLoad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblNetLoad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblACRed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHTGRed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celModelUnit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celSupply As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celExhaust As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celCH As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celSupplyDB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celSupplyWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celOALoad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celRecoveredLoad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celNetLoad As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celACRed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celHTGRed As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents dtDesignPointSummary As System.Data.DataTable
End Class
