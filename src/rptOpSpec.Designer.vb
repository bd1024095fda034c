<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptOpSpec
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
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblHours = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDaysPerWeek = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.lblProjectName = New DevExpress.XtraReports.UI.XRLabel
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.lblMonths = New DevExpress.XtraReports.UI.XRLabel
        Me.txtHeatingSystem = New DevExpress.XtraReports.UI.XRLabel
        Me.txtEfficiency = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSummerDemand = New DevExpress.XtraReports.UI.XRLabel
        Me.txtCoolingEER = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSummerElectric = New DevExpress.XtraReports.UI.XRLabel
        Me.txtFuelCost = New DevExpress.XtraReports.UI.XRLabel
        Me.txtWinterElectric = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSummerDemand = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeatingSystem = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSummerElectric = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCoolingEER = New DevExpress.XtraReports.UI.XRLabel
        Me.lblOptFrost = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblWinterElectric = New DevExpress.XtraReports.UI.XRLabel
        Me.lblEfficiency = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFuelCost = New DevExpress.XtraReports.UI.XRLabel
        Me.txtWinterOutdoorWB = New DevExpress.XtraReports.UI.XRLabel
        Me.txtWinterOutdoorDB = New DevExpress.XtraReports.UI.XRLabel
        Me.txtWinterIndoorWB = New DevExpress.XtraReports.UI.XRLabel
        Me.txtWinterIndoorDB = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSummerOutdoorWB = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSummerOutdoorDB = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSummerIndoorWB = New DevExpress.XtraReports.UI.XRLabel
        Me.txtSummerIndoorDB = New DevExpress.XtraReports.UI.XRLabel
        Me.txtElevation = New DevExpress.XtraReports.UI.XRLabel
        Me.txtWeatherData = New DevExpress.XtraReports.UI.XRLabel
        Me.lblWinterOutdoorWB = New DevExpress.XtraReports.UI.XRLabel
        Me.lblWinterOutdoorDB = New DevExpress.XtraReports.UI.XRLabel
        Me.lblWinterIndoorWB = New DevExpress.XtraReports.UI.XRLabel
        Me.lblWinterIndoorDB = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSummerOutdoorWB = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSummerOutdoorDB = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSummerIndoorWB = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSummerIndoorDB = New DevExpress.XtraReports.UI.XRLabel
        Me.lblElevation = New DevExpress.XtraReports.UI.XRLabel
        Me.lblWeatherData = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblHours})
        Me.Detail.HeightF = 38.54167!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblHours
        '
        Me.lblHours.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 9.999974!)
        Me.lblHours.Multiline = True
        Me.lblHours.Name = "lblHours"
        Me.lblHours.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHours.SizeF = New System.Drawing.SizeF(535.4164!, 16.75!)
        Me.lblHours.Text = "lblHours"
        '
        'lblDaysPerWeek
        '
        Me.lblDaysPerWeek.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 9.999974!)
        Me.lblDaysPerWeek.Multiline = True
        Me.lblDaysPerWeek.Name = "lblDaysPerWeek"
        Me.lblDaysPerWeek.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDaysPerWeek.SizeF = New System.Drawing.SizeF(535.4164!, 16.75!)
        Me.lblDaysPerWeek.Text = "lblDaysPerWeek"
        '
        'TopMargin
        '
        Me.TopMargin.HeightF = 48.6667!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.White
        Me.lblTitle.BorderColor = System.Drawing.Color.Black
        Me.lblTitle.CanGrow = False
        Me.lblTitle.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblTitle.ForeColor = System.Drawing.Color.Navy
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(37.5!, 37.5!)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.SizeF = New System.Drawing.SizeF(579.5416!, 15.0!)
        Me.lblTitle.Text = "Title"
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblProjectName
        '
        Me.lblProjectName.LocationFloat = New DevExpress.Utils.PointFloat(36.45833!, 9.999974!)
        Me.lblProjectName.Name = "lblProjectName"
        Me.lblProjectName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblProjectName.SizeF = New System.Drawing.SizeF(578.125!, 23.0!)
        Me.lblProjectName.Text = "Project Name"
        '
        'BottomMargin
        '
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblMonths})
        Me.GroupHeader1.HeightF = 35.41667!
        Me.GroupHeader1.Level = 1
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'lblMonths
        '
        Me.lblMonths.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 10.00001!)
        Me.lblMonths.Multiline = True
        Me.lblMonths.Name = "lblMonths"
        Me.lblMonths.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMonths.SizeF = New System.Drawing.SizeF(535.4164!, 16.75!)
        Me.lblMonths.Text = "lblMonths"
        '
        'txtHeatingSystem
        '
        Me.txtHeatingSystem.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 354.4167!)
        Me.txtHeatingSystem.Name = "txtHeatingSystem"
        Me.txtHeatingSystem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtHeatingSystem.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtHeatingSystem.StylePriority.UseTextAlignment = False
        Me.txtHeatingSystem.Text = "txtHeatingSystem"
        Me.txtHeatingSystem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtEfficiency
        '
        Me.txtEfficiency.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 371.1666!)
        Me.txtEfficiency.Name = "txtEfficiency"
        Me.txtEfficiency.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtEfficiency.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtEfficiency.StylePriority.UseTextAlignment = False
        Me.txtEfficiency.Text = "txtEfficiency"
        Me.txtEfficiency.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerDemand
        '
        Me.txtSummerDemand.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 337.6667!)
        Me.txtSummerDemand.Name = "txtSummerDemand"
        Me.txtSummerDemand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSummerDemand.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtSummerDemand.StylePriority.UseTextAlignment = False
        Me.txtSummerDemand.Text = "txtSummerDemand"
        Me.txtSummerDemand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtCoolingEER
        '
        Me.txtCoolingEER.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 304.1667!)
        Me.txtCoolingEER.Name = "txtCoolingEER"
        Me.txtCoolingEER.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtCoolingEER.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtCoolingEER.StylePriority.UseTextAlignment = False
        Me.txtCoolingEER.Text = "txtCoolingEER"
        Me.txtCoolingEER.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerElectric
        '
        Me.txtSummerElectric.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 320.9166!)
        Me.txtSummerElectric.Name = "txtSummerElectric"
        Me.txtSummerElectric.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSummerElectric.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtSummerElectric.StylePriority.UseTextAlignment = False
        Me.txtSummerElectric.Text = "txtSummerElectric"
        Me.txtSummerElectric.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtFuelCost
        '
        Me.txtFuelCost.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 387.9167!)
        Me.txtFuelCost.Name = "txtFuelCost"
        Me.txtFuelCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtFuelCost.SizeF = New System.Drawing.SizeF(142.7083!, 16.74999!)
        Me.txtFuelCost.StylePriority.UseTextAlignment = False
        Me.txtFuelCost.Text = "txtFuelCost"
        Me.txtFuelCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWinterElectric
        '
        Me.txtWinterElectric.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 404.6666!)
        Me.txtWinterElectric.Name = "txtWinterElectric"
        Me.txtWinterElectric.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtWinterElectric.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtWinterElectric.StylePriority.UseTextAlignment = False
        Me.txtWinterElectric.Text = "txtWinterElectric"
        Me.txtWinterElectric.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblSummerDemand
        '
        Me.lblSummerDemand.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 337.6667!)
        Me.lblSummerDemand.Name = "lblSummerDemand"
        Me.lblSummerDemand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSummerDemand.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblSummerDemand.StylePriority.UseTextAlignment = False
        Me.lblSummerDemand.Text = "lblSummerDemand"
        Me.lblSummerDemand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblHeatingSystem
        '
        Me.lblHeatingSystem.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 354.4167!)
        Me.lblHeatingSystem.Name = "lblHeatingSystem"
        Me.lblHeatingSystem.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeatingSystem.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblHeatingSystem.StylePriority.UseTextAlignment = False
        Me.lblHeatingSystem.Text = "lblHeatingSystem"
        Me.lblHeatingSystem.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSummerElectric
        '
        Me.lblSummerElectric.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 320.9166!)
        Me.lblSummerElectric.Name = "lblSummerElectric"
        Me.lblSummerElectric.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSummerElectric.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblSummerElectric.StylePriority.UseTextAlignment = False
        Me.lblSummerElectric.Text = "lblSummerElectric"
        Me.lblSummerElectric.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 279.1667!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(460.4165!, 16.75!)
        Me.XrLabel2.Text = "INSTALLED HEATING AND COOLING SYSTEM DATA"
        '
        'lblCoolingEER
        '
        Me.lblCoolingEER.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 304.1667!)
        Me.lblCoolingEER.Name = "lblCoolingEER"
        Me.lblCoolingEER.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCoolingEER.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblCoolingEER.StylePriority.UseTextAlignment = False
        Me.lblCoolingEER.Text = "lblCoolingEER"
        Me.lblCoolingEER.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblOptFrost
        '
        Me.lblOptFrost.LocationFloat = New DevExpress.Utils.PointFloat(36.45782!, 449.625!)
        Me.lblOptFrost.Name = "lblOptFrost"
        Me.lblOptFrost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOptFrost.SizeF = New System.Drawing.SizeF(460.4167!, 16.75!)
        Me.lblOptFrost.StylePriority.UseTextAlignment = False
        Me.lblOptFrost.Text = "lblOptFrost"
        Me.lblOptFrost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel11
        '
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(36.45782!, 432.8749!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(460.4167!, 16.75!)
        Me.XrLabel11.Text = "Note: Summer electric rates are assumed to apply from May through October"
        '
        'lblWinterElectric
        '
        Me.lblWinterElectric.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 404.6666!)
        Me.lblWinterElectric.Name = "lblWinterElectric"
        Me.lblWinterElectric.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWinterElectric.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblWinterElectric.StylePriority.UseTextAlignment = False
        Me.lblWinterElectric.Text = "lblWinterElectric"
        Me.lblWinterElectric.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblEfficiency
        '
        Me.lblEfficiency.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 371.1666!)
        Me.lblEfficiency.Name = "lblEfficiency"
        Me.lblEfficiency.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEfficiency.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblEfficiency.StylePriority.UseTextAlignment = False
        Me.lblEfficiency.Text = "lblEfficiency"
        Me.lblEfficiency.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFuelCost
        '
        Me.lblFuelCost.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 387.9167!)
        Me.lblFuelCost.Name = "lblFuelCost"
        Me.lblFuelCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFuelCost.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblFuelCost.StylePriority.UseTextAlignment = False
        Me.lblFuelCost.Text = "lblFuelCost"
        Me.lblFuelCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtWinterOutdoorWB
        '
        Me.txtWinterOutdoorWB.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 238.8749!)
        Me.txtWinterOutdoorWB.Name = "txtWinterOutdoorWB"
        Me.txtWinterOutdoorWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtWinterOutdoorWB.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtWinterOutdoorWB.StylePriority.UseTextAlignment = False
        Me.txtWinterOutdoorWB.Text = "txtWinterOutdoorWB"
        Me.txtWinterOutdoorWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWinterOutdoorDB
        '
        Me.txtWinterOutdoorDB.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 222.125!)
        Me.txtWinterOutdoorDB.Name = "txtWinterOutdoorDB"
        Me.txtWinterOutdoorDB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtWinterOutdoorDB.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtWinterOutdoorDB.StylePriority.UseTextAlignment = False
        Me.txtWinterOutdoorDB.Text = "txtWinterOutdoorDB"
        Me.txtWinterOutdoorDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWinterIndoorWB
        '
        Me.txtWinterIndoorWB.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 205.375!)
        Me.txtWinterIndoorWB.Name = "txtWinterIndoorWB"
        Me.txtWinterIndoorWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtWinterIndoorWB.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtWinterIndoorWB.StylePriority.UseTextAlignment = False
        Me.txtWinterIndoorWB.Text = "txtWinterIndoorWB"
        Me.txtWinterIndoorWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWinterIndoorDB
        '
        Me.txtWinterIndoorDB.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 188.625!)
        Me.txtWinterIndoorDB.Name = "txtWinterIndoorDB"
        Me.txtWinterIndoorDB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtWinterIndoorDB.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtWinterIndoorDB.StylePriority.UseTextAlignment = False
        Me.txtWinterIndoorDB.Text = "txtWinterIndoorDB"
        Me.txtWinterIndoorDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerOutdoorWB
        '
        Me.txtSummerOutdoorWB.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 171.875!)
        Me.txtSummerOutdoorWB.Name = "txtSummerOutdoorWB"
        Me.txtSummerOutdoorWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSummerOutdoorWB.SizeF = New System.Drawing.SizeF(142.7083!, 16.74999!)
        Me.txtSummerOutdoorWB.StylePriority.UseTextAlignment = False
        Me.txtSummerOutdoorWB.Text = "txtSummerOutdoorWB"
        Me.txtSummerOutdoorWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerOutdoorDB
        '
        Me.txtSummerOutdoorDB.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 155.125!)
        Me.txtSummerOutdoorDB.Name = "txtSummerOutdoorDB"
        Me.txtSummerOutdoorDB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSummerOutdoorDB.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtSummerOutdoorDB.StylePriority.UseTextAlignment = False
        Me.txtSummerOutdoorDB.Text = "txtSummerOutdoorDB"
        Me.txtSummerOutdoorDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerIndoorWB
        '
        Me.txtSummerIndoorWB.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 138.375!)
        Me.txtSummerIndoorWB.Name = "txtSummerIndoorWB"
        Me.txtSummerIndoorWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSummerIndoorWB.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtSummerIndoorWB.StylePriority.UseTextAlignment = False
        Me.txtSummerIndoorWB.Text = "txtSummerIndoorWB"
        Me.txtSummerIndoorWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerIndoorDB
        '
        Me.txtSummerIndoorDB.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 121.6249!)
        Me.txtSummerIndoorDB.Name = "txtSummerIndoorDB"
        Me.txtSummerIndoorDB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtSummerIndoorDB.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtSummerIndoorDB.StylePriority.UseTextAlignment = False
        Me.txtSummerIndoorDB.Text = "txtSummerIndoorDB"
        Me.txtSummerIndoorDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtElevation
        '
        Me.txtElevation.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 104.875!)
        Me.txtElevation.Name = "txtElevation"
        Me.txtElevation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtElevation.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtElevation.StylePriority.UseTextAlignment = False
        Me.txtElevation.Text = "txtElevation"
        Me.txtElevation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWeatherData
        '
        Me.txtWeatherData.LocationFloat = New DevExpress.Utils.PointFloat(395.8331!, 88.12498!)
        Me.txtWeatherData.Name = "txtWeatherData"
        Me.txtWeatherData.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtWeatherData.SizeF = New System.Drawing.SizeF(142.7083!, 16.75!)
        Me.txtWeatherData.StylePriority.UseTextAlignment = False
        Me.txtWeatherData.Text = "txtWeatherData"
        Me.txtWeatherData.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblWinterOutdoorWB
        '
        Me.lblWinterOutdoorWB.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 238.8749!)
        Me.lblWinterOutdoorWB.Name = "lblWinterOutdoorWB"
        Me.lblWinterOutdoorWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWinterOutdoorWB.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblWinterOutdoorWB.StylePriority.UseTextAlignment = False
        Me.lblWinterOutdoorWB.Text = "lblWinterOutdoorWB"
        Me.lblWinterOutdoorWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblWinterOutdoorDB
        '
        Me.lblWinterOutdoorDB.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 222.125!)
        Me.lblWinterOutdoorDB.Name = "lblWinterOutdoorDB"
        Me.lblWinterOutdoorDB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWinterOutdoorDB.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblWinterOutdoorDB.StylePriority.UseTextAlignment = False
        Me.lblWinterOutdoorDB.Text = "lblWinterOutdoorDB"
        Me.lblWinterOutdoorDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblWinterIndoorWB
        '
        Me.lblWinterIndoorWB.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 205.375!)
        Me.lblWinterIndoorWB.Name = "lblWinterIndoorWB"
        Me.lblWinterIndoorWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWinterIndoorWB.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblWinterIndoorWB.StylePriority.UseTextAlignment = False
        Me.lblWinterIndoorWB.Text = "lblWinterIndoorWB"
        Me.lblWinterIndoorWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblWinterIndoorDB
        '
        Me.lblWinterIndoorDB.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 188.625!)
        Me.lblWinterIndoorDB.Name = "lblWinterIndoorDB"
        Me.lblWinterIndoorDB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWinterIndoorDB.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblWinterIndoorDB.StylePriority.UseTextAlignment = False
        Me.lblWinterIndoorDB.Text = "lblWinterIndoorDB"
        Me.lblWinterIndoorDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSummerOutdoorWB
        '
        Me.lblSummerOutdoorWB.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 171.875!)
        Me.lblSummerOutdoorWB.Name = "lblSummerOutdoorWB"
        Me.lblSummerOutdoorWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSummerOutdoorWB.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblSummerOutdoorWB.StylePriority.UseTextAlignment = False
        Me.lblSummerOutdoorWB.Text = "lblSummerOutdoorWB"
        Me.lblSummerOutdoorWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSummerOutdoorDB
        '
        Me.lblSummerOutdoorDB.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 155.125!)
        Me.lblSummerOutdoorDB.Name = "lblSummerOutdoorDB"
        Me.lblSummerOutdoorDB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSummerOutdoorDB.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblSummerOutdoorDB.StylePriority.UseTextAlignment = False
        Me.lblSummerOutdoorDB.Text = "lblSummerOutdoorDB"
        Me.lblSummerOutdoorDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSummerIndoorWB
        '
        Me.lblSummerIndoorWB.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 138.375!)
        Me.lblSummerIndoorWB.Name = "lblSummerIndoorWB"
        Me.lblSummerIndoorWB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSummerIndoorWB.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblSummerIndoorWB.StylePriority.UseTextAlignment = False
        Me.lblSummerIndoorWB.Text = "lblSummerIndoorWB"
        Me.lblSummerIndoorWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSummerIndoorDB
        '
        Me.lblSummerIndoorDB.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 121.6249!)
        Me.lblSummerIndoorDB.Name = "lblSummerIndoorDB"
        Me.lblSummerIndoorDB.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSummerIndoorDB.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblSummerIndoorDB.StylePriority.UseTextAlignment = False
        Me.lblSummerIndoorDB.Text = "lblSummerIndoorDB"
        Me.lblSummerIndoorDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblElevation
        '
        Me.lblElevation.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 104.875!)
        Me.lblElevation.Name = "lblElevation"
        Me.lblElevation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblElevation.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblElevation.StylePriority.UseTextAlignment = False
        Me.lblElevation.Text = "lblElevation"
        Me.lblElevation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblWeatherData
        '
        Me.lblWeatherData.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 88.12498!)
        Me.lblWeatherData.Name = "lblWeatherData"
        Me.lblWeatherData.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWeatherData.SizeF = New System.Drawing.SizeF(246.875!, 16.75!)
        Me.lblWeatherData.StylePriority.UseTextAlignment = False
        Me.lblWeatherData.Text = "lblWeatherData"
        Me.lblWeatherData.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(36.45808!, 65.20831!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(460.4166!, 16.75!)
        Me.XrLabel1.Text = "DESIGN CONDITIONS"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDaysPerWeek})
        Me.GroupFooter1.HeightF = 35.41667!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblProjectName, Me.txtEfficiency, Me.txtSummerDemand, Me.txtCoolingEER, Me.txtSummerElectric, Me.txtFuelCost, Me.txtWinterElectric, Me.lblSummerDemand, Me.lblHeatingSystem, Me.lblSummerElectric, Me.XrLabel2, Me.lblCoolingEER, Me.lblOptFrost, Me.XrLabel11, Me.lblWinterElectric, Me.lblEfficiency, Me.lblFuelCost, Me.txtWinterOutdoorWB, Me.txtWinterOutdoorDB, Me.txtWinterIndoorWB, Me.txtWinterIndoorDB, Me.txtSummerOutdoorWB, Me.txtSummerOutdoorDB, Me.txtSummerIndoorWB, Me.txtSummerIndoorDB, Me.txtElevation, Me.txtWeatherData, Me.lblWinterOutdoorWB, Me.lblWinterOutdoorDB, Me.lblWinterIndoorWB, Me.lblWinterIndoorDB, Me.lblSummerOutdoorWB, Me.lblSummerOutdoorDB, Me.lblSummerIndoorWB, Me.lblSummerIndoorDB, Me.lblElevation, Me.lblWeatherData, Me.XrLabel1, Me.txtHeatingSystem, Me.lblTitle})
        Me.ReportHeader.HeightF = 473.6666!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'rptOpSpec
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.GroupHeader1, Me.GroupFooter1, Me.ReportHeader})
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 49, 100)
        Me.Version = "10.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblProjectName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents txtWinterOutdoorWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtWinterOutdoorDB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtWinterIndoorWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtWinterIndoorDB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSummerOutdoorWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSummerOutdoorDB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSummerIndoorWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSummerIndoorDB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtElevation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtWeatherData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWinterOutdoorWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWinterOutdoorDB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWinterIndoorWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWinterIndoorDB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSummerOutdoorWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSummerOutdoorDB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSummerIndoorWB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSummerIndoorDB As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblElevation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWeatherData As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDaysPerWeek As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMonths As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtHeatingSystem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtEfficiency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSummerDemand As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtCoolingEER As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSummerElectric As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtFuelCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtWinterElectric As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSummerDemand As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeatingSystem As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSummerElectric As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCoolingEER As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOptFrost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWinterElectric As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEfficiency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFuelCost As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHours As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
End Class
