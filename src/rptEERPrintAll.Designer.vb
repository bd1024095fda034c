<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptEERPrintAll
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
        Me.lblModel = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblERVRER = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnitaryModel = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnitaryCap = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUnitaryEER = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblERVCap = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCEF = New DevExpress.XtraReports.UI.XRLabel()
        Me.celUnit = New DevExpress.XtraReports.UI.XRLabel()
        Me.celModel = New DevExpress.XtraReports.UI.XRLabel()
        Me.celERVRER = New DevExpress.XtraReports.UI.XRLabel()
        Me.celUnitaryModel = New DevExpress.XtraReports.UI.XRLabel()
        Me.celUnitaryCap = New DevExpress.XtraReports.UI.XRLabel()
        Me.celUnitaryEER = New DevExpress.XtraReports.UI.XRLabel()
        Me.celERVCap = New DevExpress.XtraReports.UI.XRLabel()
        Me.celCEF = New DevExpress.XtraReports.UI.XRLabel()
        Me.dsERRPrintAll = New System.Data.DataSet("dsERRPrintAll")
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
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblUnit, Me.lblModel, Me.lblERVRER, Me.lblUnitaryModel, Me.lblUnitaryCap, Me.lblUnitaryEER, Me.lblERVCap, Me.lblCEF})
        Me.PageHeader.HeightF = 45.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.celUnit, Me.celModel, Me.celERVRER, Me.celUnitaryModel, Me.celUnitaryCap, Me.celUnitaryEER, Me.celERVCap, Me.celCEF})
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
        Me.lblUnit.BackColor = System.Drawing.Color.Gainsboro
        Me.lblUnit.CanGrow = False
        Me.lblUnit.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUnit.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.lblUnit.Multiline = True
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnit.SizeF = New System.Drawing.SizeF(70.0!, 45.0!)
        Me.lblUnit.Text = "Unit"
        Me.lblUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celUnit
        '
        Me.celUnit.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EER.Unit")})
        Me.celUnit.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celUnit.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.celUnit.Name = "celUnit"
        Me.celUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celUnit.SizeF = New System.Drawing.SizeF(70.0!, 17.0!)
        Me.celUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblModel
        '
        Me.lblModel.BackColor = System.Drawing.Color.Gainsboro
        Me.lblModel.CanGrow = False
        Me.lblModel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblModel.LocationFloat = New DevExpress.Utils.PointFloat(70.0!, 0.0!)
        Me.lblModel.Multiline = True
        Me.lblModel.Name = "lblModel"
        Me.lblModel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblModel.SizeF = New System.Drawing.SizeF(110.0!, 45.0!)
        Me.lblModel.Text = "Model"
        Me.lblModel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celModel
        '
        Me.celModel.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EER.Model")})
        Me.celModel.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celModel.LocationFloat = New DevExpress.Utils.PointFloat(70.0!, 0.0!)
        Me.celModel.Name = "celModel"
        Me.celModel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celModel.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
        Me.celModel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblERVRER
        '
        Me.lblERVRER.BackColor = System.Drawing.Color.Gainsboro
        Me.lblERVRER.CanGrow = False
        Me.lblERVRER.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblERVRER.LocationFloat = New DevExpress.Utils.PointFloat(180.0!, 0.0!)
        Me.lblERVRER.Multiline = True
        Me.lblERVRER.Name = "lblERVRER"
        Me.lblERVRER.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblERVRER.SizeF = New System.Drawing.SizeF(92.0!, 45.0!)
        Me.lblERVRER.Text = "ERV RER"
        Me.lblERVRER.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celERVRER
        '
        Me.celERVRER.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EER.ERVRER")})
        Me.celERVRER.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celERVRER.LocationFloat = New DevExpress.Utils.PointFloat(180.0!, 0.0!)
        Me.celERVRER.Name = "celERVRER"
        Me.celERVRER.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celERVRER.SizeF = New System.Drawing.SizeF(92.0!, 17.0!)
        Me.celERVRER.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUnitaryModel
        '
        Me.lblUnitaryModel.BackColor = System.Drawing.Color.Gainsboro
        Me.lblUnitaryModel.CanGrow = False
        Me.lblUnitaryModel.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUnitaryModel.LocationFloat = New DevExpress.Utils.PointFloat(272.0!, 0.0!)
        Me.lblUnitaryModel.Multiline = True
        Me.lblUnitaryModel.Name = "lblUnitaryModel"
        Me.lblUnitaryModel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnitaryModel.SizeF = New System.Drawing.SizeF(110.0!, 45.0!)
        Me.lblUnitaryModel.Text = "Unitary Model"
        Me.lblUnitaryModel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celUnitaryModel
        '
        Me.celUnitaryModel.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EER.UnitaryModel")})
        Me.celUnitaryModel.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celUnitaryModel.LocationFloat = New DevExpress.Utils.PointFloat(272.0!, 0.0!)
        Me.celUnitaryModel.Name = "celUnitaryModel"
        Me.celUnitaryModel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celUnitaryModel.SizeF = New System.Drawing.SizeF(110.0!, 17.0!)
        Me.celUnitaryModel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblUnitaryCap
        '
        Me.lblUnitaryCap.BackColor = System.Drawing.Color.Gainsboro
        Me.lblUnitaryCap.CanGrow = False
        Me.lblUnitaryCap.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUnitaryCap.LocationFloat = New DevExpress.Utils.PointFloat(382.0!, 0.0!)
        Me.lblUnitaryCap.Multiline = True
        Me.lblUnitaryCap.Name = "lblUnitaryCap"
        Me.lblUnitaryCap.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnitaryCap.SizeF = New System.Drawing.SizeF(92.0!, 45.0!)
        Me.lblUnitaryCap.Text = "Unitary Cap., Btu/h"
        Me.lblUnitaryCap.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celUnitaryCap
        '
        Me.celUnitaryCap.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EER.UnitaryCap")})
        Me.celUnitaryCap.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celUnitaryCap.LocationFloat = New DevExpress.Utils.PointFloat(382.0!, 0.0!)
        Me.celUnitaryCap.Name = "celUnitaryCap"
        Me.celUnitaryCap.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celUnitaryCap.SizeF = New System.Drawing.SizeF(92.0!, 17.0!)
        Me.celUnitaryCap.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblUnitaryEER
        '
        Me.lblUnitaryEER.BackColor = System.Drawing.Color.Gainsboro
        Me.lblUnitaryEER.CanGrow = False
        Me.lblUnitaryEER.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblUnitaryEER.LocationFloat = New DevExpress.Utils.PointFloat(474.0!, 0.0!)
        Me.lblUnitaryEER.Multiline = True
        Me.lblUnitaryEER.Name = "lblUnitaryEER"
        Me.lblUnitaryEER.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUnitaryEER.SizeF = New System.Drawing.SizeF(92.0!, 45.0!)
        Me.lblUnitaryEER.Text = "Unitary EER"
        Me.lblUnitaryEER.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celUnitaryEER
        '
        Me.celUnitaryEER.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EER.UnitaryEER")})
        Me.celUnitaryEER.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celUnitaryEER.LocationFloat = New DevExpress.Utils.PointFloat(474.0!, 0.0!)
        Me.celUnitaryEER.Name = "celUnitaryEER"
        Me.celUnitaryEER.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celUnitaryEER.SizeF = New System.Drawing.SizeF(92.0!, 17.0!)
        Me.celUnitaryEER.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblERVCap
        '
        Me.lblERVCap.BackColor = System.Drawing.Color.Gainsboro
        Me.lblERVCap.CanGrow = False
        Me.lblERVCap.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblERVCap.LocationFloat = New DevExpress.Utils.PointFloat(566.0!, 0.0!)
        Me.lblERVCap.Multiline = True
        Me.lblERVCap.Name = "lblERVCap"
        Me.lblERVCap.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblERVCap.SizeF = New System.Drawing.SizeF(92.0!, 45.0!)
        Me.lblERVCap.Text = "ERV Cap.(Y), %"
        Me.lblERVCap.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celERVCap
        '
        Me.celERVCap.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EER.ERVCap")})
        Me.celERVCap.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celERVCap.LocationFloat = New DevExpress.Utils.PointFloat(566.0!, 0.0!)
        Me.celERVCap.Name = "celERVCap"
        Me.celERVCap.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celERVCap.SizeF = New System.Drawing.SizeF(92.0!, 17.0!)
        Me.celERVCap.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblCEF
        '
        Me.lblCEF.BackColor = System.Drawing.Color.Gainsboro
        Me.lblCEF.CanGrow = False
        Me.lblCEF.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblCEF.LocationFloat = New DevExpress.Utils.PointFloat(658.0!, 0.0!)
        Me.lblCEF.Multiline = True
        Me.lblCEF.Name = "lblCEF"
        Me.lblCEF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCEF.SizeF = New System.Drawing.SizeF(92.0!, 45.0!)
        Me.lblCEF.Text = "CEF"
        Me.lblCEF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'celCEF
        '
        Me.celCEF.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "EER.CEF")})
        Me.celCEF.Font = New System.Drawing.Font("Times New Roman", 8.25!)
        Me.celCEF.LocationFloat = New DevExpress.Utils.PointFloat(658.0!, 0.0!)
        Me.celCEF.Name = "celCEF"
        Me.celCEF.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celCEF.SizeF = New System.Drawing.SizeF(92.0!, 17.0!)
        Me.celCEF.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rptEERPrintAll
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMargin, Me.ReportHeader, Me.PageHeader, Me.Detail, Me.BottomMargin})
        Me.DataSource = Me.dsERRPrintAll
        Me.DataMember = "EER"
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
    Friend WithEvents lblModel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblERVRER As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUnitaryModel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUnitaryCap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUnitaryEER As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblERVCap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCEF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celUnit As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celModel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celERVRER As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celUnitaryModel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celUnitaryCap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celUnitaryEER As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celERVCap As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents celCEF As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents dsERRPrintAll As System.Data.DataSet
End Class
