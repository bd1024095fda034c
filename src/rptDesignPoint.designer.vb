Imports DevExpress.XtraReports.UI
Partial Public Class rptDesignPoint
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrPictureBoxWinter = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrPictureBoxSummer = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.WinterNetEff = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerNetEff = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.RecoveredLoadsLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtExhaustFlow1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSupplyFlow1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterSensibleEffectiveness = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterLatentEffectiveness = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterRecLatent = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterRecSensible = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerRecLatent = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerRecSensible = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtModel = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtUnitNo = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PreheatTemperature = New DevExpress.XtraReports.UI.XRLabel()
        Me.PreheatRequired = New DevExpress.XtraReports.UI.XRLabel()
        Me.PreheatSize = New DevExpress.XtraReports.UI.XRLabel()
        Me.PTLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.PRLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.PSLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.CoolingLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.HVACCooling = New DevExpress.XtraReports.UI.XRLabel()
        Me.HVACHeating = New DevExpress.XtraReports.UI.XRLabel()
        Me.HeatingLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterOANet = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterRecovered = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterOATotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterOALatent = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterOASensible = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerOANet = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerRecovered = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerOATotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerOALatent = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerOASensible = New DevExpress.XtraReports.UI.XRLabel()
        Me.DesignLoadsLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterRH = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerRH = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterEnthalpy = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerEnthalpy = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterWB = New DevExpress.XtraReports.UI.XRLabel()
        Me.WinterDB = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerWB = New DevExpress.XtraReports.UI.XRLabel()
        Me.SummerDB = New DevExpress.XtraReports.UI.XRLabel()
        Me.EnthalpyLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.WBLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.DBLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.SensibleEffectiveness = New DevExpress.XtraReports.UI.XRLabel()
        Me.LatentEffectiveness = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtExhaustFlow = New DevExpress.XtraReports.UI.XRLabel()
        Me.ExhaustRateLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSupplyFlow = New DevExpress.XtraReports.UI.XRLabel()
        Me.SupplyRateLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtWinterOutdoorEnthalpy = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtWinterIndoorEnthalpy = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSummerOutdoorEnthalpy = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSummerIndoorEnthalpy = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtWinterWBOutdoor = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtWinterWBIndoor = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSummerWBOutdoor = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSummerWBIndoor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtWinterDBOutdoor = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtWinterDBIndoor = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSummerDBOutdoor = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtSummerDBIndoor = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtProjectName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.txtProjectLocation = New DevExpress.XtraReports.UI.XRLabel()
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Text28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.Text8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBoxWinter, Me.XrPictureBoxSummer, Me.WinterNetEff, Me.SummerNetEff, Me.Text24, Me.Text23, Me.RecoveredLoadsLabel, Me.txtExhaustFlow1, Me.txtSupplyFlow1, Me.WinterSensibleEffectiveness, Me.WinterLatentEffectiveness, Me.Text26, Me.Text25, Me.WinterRecLatent, Me.WinterRecSensible, Me.SummerRecLatent, Me.SummerRecSensible, Me.Text6, Me.Text1, Me.Text21, Me.Text20, Me.txtModel, Me.txtUnitNo, Me.Text17, Me.Text18, Me.PreheatTemperature, Me.PreheatRequired, Me.PreheatSize, Me.PTLabel, Me.PRLabel, Me.PSLabel, Me.CoolingLabel, Me.HVACCooling, Me.HVACHeating, Me.HeatingLabel, Me.WinterOANet, Me.WinterRecovered, Me.WinterOATotal, Me.WinterOALatent, Me.WinterOASensible, Me.SummerOANet, Me.SummerRecovered, Me.SummerOATotal, Me.SummerOALatent, Me.SummerOASensible, Me.DesignLoadsLabel, Me.WinterRH, Me.SummerRH, Me.WinterEnthalpy, Me.SummerEnthalpy, Me.WinterWB, Me.WinterDB, Me.SummerWB, Me.SummerDB, Me.EnthalpyLabel, Me.WBLabel, Me.DBLabel, Me.SensibleEffectiveness, Me.LatentEffectiveness, Me.txtExhaustFlow, Me.ExhaustRateLabel, Me.txtSupplyFlow, Me.SupplyRateLabel, Me.Text16, Me.Text15, Me.Text14, Me.Text13, Me.Text12, Me.Text11, Me.Text10, Me.Text9, Me.Text7, Me.Text5, Me.Text4, Me.Text3, Me.Text2})
        Me.Detail.HeightF = 915.0!
        Me.Detail.Name = "Detail"
        '
        'XrPictureBoxWinter
        '
        Me.XrPictureBoxWinter.LocationFloat = New DevExpress.Utils.PointFloat(425.0!, 550.0!)
        Me.XrPictureBoxWinter.Name = "XrPictureBoxWinter"
        Me.XrPictureBoxWinter.SizeF = New System.Drawing.SizeF(380.0!, 344.0!)
        Me.XrPictureBoxWinter.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Squeeze
        '
        'XrPictureBoxSummer
        '
        Me.XrPictureBoxSummer.LocationFloat = New DevExpress.Utils.PointFloat(50.0!, 550.0!)
        Me.XrPictureBoxSummer.Name = "XrPictureBoxSummer"
        Me.XrPictureBoxSummer.SizeF = New System.Drawing.SizeF(380.0!, 344.0!)
        Me.XrPictureBoxSummer.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Squeeze
        '
        'WinterNetEff
        '
        Me.WinterNetEff.BackColor = System.Drawing.Color.White
        Me.WinterNetEff.BorderColor = System.Drawing.Color.Black
        Me.WinterNetEff.CanGrow = False
        Me.WinterNetEff.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterNetEff.ForeColor = System.Drawing.Color.Black
        Me.WinterNetEff.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 108.75!)
        Me.WinterNetEff.Name = "WinterNetEff"
        Me.WinterNetEff.SizeF = New System.Drawing.SizeF(138.5416!, 15.99998!)
        Me.WinterNetEff.StylePriority.UseTextAlignment = False
        Me.WinterNetEff.Text = "WinterNetEff"
        Me.WinterNetEff.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerNetEff
        '
        Me.SummerNetEff.BackColor = System.Drawing.Color.White
        Me.SummerNetEff.BorderColor = System.Drawing.Color.Black
        Me.SummerNetEff.CanGrow = False
        Me.SummerNetEff.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerNetEff.ForeColor = System.Drawing.Color.Black
        Me.SummerNetEff.LocationFloat = New DevExpress.Utils.PointFloat(408.0001!, 107.75!)
        Me.SummerNetEff.Name = "SummerNetEff"
        Me.SummerNetEff.SizeF = New System.Drawing.SizeF(155.2083!, 14.99999!)
        Me.SummerNetEff.StylePriority.UseTextAlignment = False
        Me.SummerNetEff.Text = "SummerNetEff"
        Me.SummerNetEff.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Text24
        '
        Me.Text24.BackColor = System.Drawing.Color.White
        Me.Text24.BorderColor = System.Drawing.Color.Black
        Me.Text24.CanGrow = False
        Me.Text24.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text24.ForeColor = System.Drawing.Color.Black
        Me.Text24.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 297.25!)
        Me.Text24.Name = "Text24"
        Me.Text24.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.Text24.StylePriority.UseTextAlignment = False
        Me.Text24.Text = "Winter"
        Me.Text24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Text23
        '
        Me.Text23.BackColor = System.Drawing.Color.White
        Me.Text23.BorderColor = System.Drawing.Color.Black
        Me.Text23.CanGrow = False
        Me.Text23.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text23.ForeColor = System.Drawing.Color.Black
        Me.Text23.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 297.25!)
        Me.Text23.Name = "Text23"
        Me.Text23.SizeF = New System.Drawing.SizeF(155.2083!, 15.0!)
        Me.Text23.StylePriority.UseTextAlignment = False
        Me.Text23.Text = "Summer"
        Me.Text23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RecoveredLoadsLabel
        '
        Me.RecoveredLoadsLabel.BackColor = System.Drawing.Color.White
        Me.RecoveredLoadsLabel.BorderColor = System.Drawing.Color.Black
        Me.RecoveredLoadsLabel.CanGrow = False
        Me.RecoveredLoadsLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.RecoveredLoadsLabel.ForeColor = System.Drawing.Color.Black
        Me.RecoveredLoadsLabel.LocationFloat = New DevExpress.Utils.PointFloat(82.99999!, 297.25!)
        Me.RecoveredLoadsLabel.Name = "RecoveredLoadsLabel"
        Me.RecoveredLoadsLabel.SizeF = New System.Drawing.SizeF(325.0!, 15.0!)
        Me.RecoveredLoadsLabel.Text = "RecoveredLoadsLabel"
        Me.RecoveredLoadsLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtExhaustFlow1
        '
        Me.txtExhaustFlow1.BackColor = System.Drawing.Color.White
        Me.txtExhaustFlow1.BorderColor = System.Drawing.Color.Black
        Me.txtExhaustFlow1.CanGrow = False
        Me.txtExhaustFlow1.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtExhaustFlow1.ForeColor = System.Drawing.Color.Black
        Me.txtExhaustFlow1.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 59.74998!)
        Me.txtExhaustFlow1.Name = "txtExhaustFlow1"
        Me.txtExhaustFlow1.SizeF = New System.Drawing.SizeF(138.5416!, 16.99998!)
        Me.txtExhaustFlow1.StylePriority.UseTextAlignment = False
        Me.txtExhaustFlow1.Text = "ExhaustFlow"
        Me.txtExhaustFlow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSupplyFlow1
        '
        Me.txtSupplyFlow1.BackColor = System.Drawing.Color.White
        Me.txtSupplyFlow1.BorderColor = System.Drawing.Color.Black
        Me.txtSupplyFlow1.CanGrow = False
        Me.txtSupplyFlow1.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtSupplyFlow1.ForeColor = System.Drawing.Color.Black
        Me.txtSupplyFlow1.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 42.75001!)
        Me.txtSupplyFlow1.Name = "txtSupplyFlow1"
        Me.txtSupplyFlow1.SizeF = New System.Drawing.SizeF(138.5416!, 16.99998!)
        Me.txtSupplyFlow1.StylePriority.UseTextAlignment = False
        Me.txtSupplyFlow1.Text = "SupplyFlow"
        Me.txtSupplyFlow1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'WinterSensibleEffectiveness
        '
        Me.WinterSensibleEffectiveness.BackColor = System.Drawing.Color.White
        Me.WinterSensibleEffectiveness.BorderColor = System.Drawing.Color.Black
        Me.WinterSensibleEffectiveness.CanGrow = False
        Me.WinterSensibleEffectiveness.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterSensibleEffectiveness.ForeColor = System.Drawing.Color.Black
        Me.WinterSensibleEffectiveness.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 92.74998!)
        Me.WinterSensibleEffectiveness.Name = "WinterSensibleEffectiveness"
        Me.WinterSensibleEffectiveness.SizeF = New System.Drawing.SizeF(138.5416!, 15.99998!)
        Me.WinterSensibleEffectiveness.StylePriority.UseTextAlignment = False
        Me.WinterSensibleEffectiveness.Text = "WinterSensibleEffectiveness"
        Me.WinterSensibleEffectiveness.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'WinterLatentEffectiveness
        '
        Me.WinterLatentEffectiveness.BackColor = System.Drawing.Color.White
        Me.WinterLatentEffectiveness.BorderColor = System.Drawing.Color.Black
        Me.WinterLatentEffectiveness.CanGrow = False
        Me.WinterLatentEffectiveness.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterLatentEffectiveness.ForeColor = System.Drawing.Color.Black
        Me.WinterLatentEffectiveness.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 76.74996!)
        Me.WinterLatentEffectiveness.Name = "WinterLatentEffectiveness"
        Me.WinterLatentEffectiveness.SizeF = New System.Drawing.SizeF(138.5416!, 15.99998!)
        Me.WinterLatentEffectiveness.StylePriority.UseTextAlignment = False
        Me.WinterLatentEffectiveness.Text = "WinterLatentEffectiveness"
        Me.WinterLatentEffectiveness.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Text26
        '
        Me.Text26.BackColor = System.Drawing.Color.White
        Me.Text26.BorderColor = System.Drawing.Color.Black
        Me.Text26.CanGrow = False
        Me.Text26.Font = New System.Drawing.Font("Times New Roman", 9.45!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Text26.ForeColor = System.Drawing.Color.Blue
        Me.Text26.LocationFloat = New DevExpress.Utils.PointFloat(523.9583!, 525.0!)
        Me.Text26.Name = "Text26"
        Me.Text26.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.Text26.Text = "Winter Process Diagram"
        Me.Text26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text25
        '
        Me.Text25.BackColor = System.Drawing.Color.White
        Me.Text25.BorderColor = System.Drawing.Color.Black
        Me.Text25.CanGrow = False
        Me.Text25.Font = New System.Drawing.Font("Times New Roman", 9.45!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Text25.ForeColor = System.Drawing.Color.Blue
        Me.Text25.LocationFloat = New DevExpress.Utils.PointFloat(114.9583!, 525.0!)
        Me.Text25.Name = "Text25"
        Me.Text25.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.Text25.Text = "Summer Process Diagram"
        Me.Text25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'WinterRecLatent
        '
        Me.WinterRecLatent.BackColor = System.Drawing.Color.White
        Me.WinterRecLatent.BorderColor = System.Drawing.Color.Black
        Me.WinterRecLatent.CanGrow = False
        Me.WinterRecLatent.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterRecLatent.ForeColor = System.Drawing.Color.Black
        Me.WinterRecLatent.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 327.25!)
        Me.WinterRecLatent.Name = "WinterRecLatent"
        Me.WinterRecLatent.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.WinterRecLatent.StylePriority.UseTextAlignment = False
        Me.WinterRecLatent.Text = "WinterRecLatent"
        Me.WinterRecLatent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'WinterRecSensible
        '
        Me.WinterRecSensible.BackColor = System.Drawing.Color.White
        Me.WinterRecSensible.BorderColor = System.Drawing.Color.Black
        Me.WinterRecSensible.CanGrow = False
        Me.WinterRecSensible.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterRecSensible.ForeColor = System.Drawing.Color.Black
        Me.WinterRecSensible.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 312.25!)
        Me.WinterRecSensible.Name = "WinterRecSensible"
        Me.WinterRecSensible.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.WinterRecSensible.StylePriority.UseTextAlignment = False
        Me.WinterRecSensible.Text = "WinterRecSensible"
        Me.WinterRecSensible.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerRecLatent
        '
        Me.SummerRecLatent.BackColor = System.Drawing.Color.White
        Me.SummerRecLatent.BorderColor = System.Drawing.Color.Black
        Me.SummerRecLatent.CanGrow = False
        Me.SummerRecLatent.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerRecLatent.ForeColor = System.Drawing.Color.Black
        Me.SummerRecLatent.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 327.2499!)
        Me.SummerRecLatent.Name = "SummerRecLatent"
        Me.SummerRecLatent.SizeF = New System.Drawing.SizeF(155.2083!, 15.00003!)
        Me.SummerRecLatent.StylePriority.UseTextAlignment = False
        Me.SummerRecLatent.Text = "SummerRecLatent"
        Me.SummerRecLatent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerRecSensible
        '
        Me.SummerRecSensible.BackColor = System.Drawing.Color.White
        Me.SummerRecSensible.BorderColor = System.Drawing.Color.Black
        Me.SummerRecSensible.CanGrow = False
        Me.SummerRecSensible.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerRecSensible.ForeColor = System.Drawing.Color.Black
        Me.SummerRecSensible.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 312.25!)
        Me.SummerRecSensible.Name = "SummerRecSensible"
        Me.SummerRecSensible.SizeF = New System.Drawing.SizeF(155.2083!, 14.99994!)
        Me.SummerRecSensible.StylePriority.UseTextAlignment = False
        Me.SummerRecSensible.Text = "SummerRecSensible"
        Me.SummerRecSensible.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Text6
        '
        Me.Text6.BackColor = System.Drawing.Color.White
        Me.Text6.BorderColor = System.Drawing.Color.Black
        Me.Text6.CanGrow = False
        Me.Text6.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.Text6.ForeColor = System.Drawing.Color.Black
        Me.Text6.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 330.25!)
        Me.Text6.Name = "Text6"
        Me.Text6.SizeF = New System.Drawing.SizeF(275.0!, 18.0!)
        Me.Text6.Text = "Latent Recovered"
        Me.Text6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text1
        '
        Me.Text1.BackColor = System.Drawing.Color.White
        Me.Text1.BorderColor = System.Drawing.Color.Black
        Me.Text1.CanGrow = False
        Me.Text1.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.Text1.ForeColor = System.Drawing.Color.Black
        Me.Text1.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 312.25!)
        Me.Text1.Name = "Text1"
        Me.Text1.SizeF = New System.Drawing.SizeF(275.0!, 18.0!)
        Me.Text1.Text = "Sensible Recovered"
        Me.Text1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text21
        '
        Me.Text21.BackColor = System.Drawing.Color.White
        Me.Text21.BorderColor = System.Drawing.Color.Black
        Me.Text21.CanGrow = False
        Me.Text21.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text21.ForeColor = System.Drawing.Color.Black
        Me.Text21.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 222.9167!)
        Me.Text21.Name = "Text21"
        Me.Text21.SizeF = New System.Drawing.SizeF(155.2083!, 15.0!)
        Me.Text21.StylePriority.UseTextAlignment = False
        Me.Text21.Text = "Summer"
        Me.Text21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Text20
        '
        Me.Text20.BackColor = System.Drawing.Color.White
        Me.Text20.BorderColor = System.Drawing.Color.Black
        Me.Text20.CanGrow = False
        Me.Text20.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text20.ForeColor = System.Drawing.Color.Black
        Me.Text20.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 222.9167!)
        Me.Text20.Name = "Text20"
        Me.Text20.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.Text20.StylePriority.UseTextAlignment = False
        Me.Text20.Text = "Winter"
        Me.Text20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtModel
        '
        Me.txtModel.BackColor = System.Drawing.Color.White
        Me.txtModel.BorderColor = System.Drawing.Color.Black
        Me.txtModel.CanGrow = False
        Me.txtModel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtModel.ForeColor = System.Drawing.Color.Black
        Me.txtModel.LocationFloat = New DevExpress.Utils.PointFloat(541.0!, 16.0!)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.SizeF = New System.Drawing.SizeF(250.0!, 15.0!)
        Me.txtModel.Text = "txtModel"
        Me.txtModel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtUnitNo
        '
        Me.txtUnitNo.BackColor = System.Drawing.Color.White
        Me.txtUnitNo.BorderColor = System.Drawing.Color.Black
        Me.txtUnitNo.CanGrow = False
        Me.txtUnitNo.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtUnitNo.ForeColor = System.Drawing.Color.Black
        Me.txtUnitNo.LocationFloat = New DevExpress.Utils.PointFloat(225.0!, 16.0!)
        Me.txtUnitNo.Name = "txtUnitNo"
        Me.txtUnitNo.SizeF = New System.Drawing.SizeF(157.0!, 15.0!)
        Me.txtUnitNo.Text = "UnitNo"
        Me.txtUnitNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text17
        '
        Me.Text17.BackColor = System.Drawing.Color.White
        Me.Text17.BorderColor = System.Drawing.Color.Black
        Me.Text17.CanGrow = False
        Me.Text17.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text17.ForeColor = System.Drawing.Color.Black
        Me.Text17.LocationFloat = New DevExpress.Utils.PointFloat(391.0!, 16.0!)
        Me.Text17.Name = "Text17"
        Me.Text17.SizeF = New System.Drawing.SizeF(137.0!, 15.0!)
        Me.Text17.Text = "Model Number:"
        Me.Text17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text18
        '
        Me.Text18.BackColor = System.Drawing.Color.White
        Me.Text18.BorderColor = System.Drawing.Color.Black
        Me.Text18.CanGrow = False
        Me.Text18.Font = New System.Drawing.Font("Times New Roman", 10.4!)
        Me.Text18.ForeColor = System.Drawing.Color.Black
        Me.Text18.LocationFloat = New DevExpress.Utils.PointFloat(107.0001!, 107.75!)
        Me.Text18.Name = "Text18"
        Me.Text18.SizeF = New System.Drawing.SizeF(275.0!, 16.00001!)
        Me.Text18.Text = "Total Effectiveness (S/W)"
        Me.Text18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PreheatTemperature
        '
        Me.PreheatTemperature.BackColor = System.Drawing.Color.White
        Me.PreheatTemperature.BorderColor = System.Drawing.Color.Black
        Me.PreheatTemperature.CanGrow = False
        Me.PreheatTemperature.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.PreheatTemperature.ForeColor = System.Drawing.Color.Black
        Me.PreheatTemperature.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 490.75!)
        Me.PreheatTemperature.Name = "PreheatTemperature"
        Me.PreheatTemperature.SizeF = New System.Drawing.SizeF(138.5416!, 16.0!)
        Me.PreheatTemperature.StylePriority.UseTextAlignment = False
        Me.PreheatTemperature.Text = "PreheatTemperature"
        Me.PreheatTemperature.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PreheatRequired
        '
        Me.PreheatRequired.BackColor = System.Drawing.Color.White
        Me.PreheatRequired.BorderColor = System.Drawing.Color.Black
        Me.PreheatRequired.CanGrow = False
        Me.PreheatRequired.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.PreheatRequired.ForeColor = System.Drawing.Color.Black
        Me.PreheatRequired.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 474.75!)
        Me.PreheatRequired.Name = "PreheatRequired"
        Me.PreheatRequired.SizeF = New System.Drawing.SizeF(138.5416!, 16.0!)
        Me.PreheatRequired.StylePriority.UseTextAlignment = False
        Me.PreheatRequired.Text = "PreheatRequired"
        Me.PreheatRequired.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PreheatSize
        '
        Me.PreheatSize.BackColor = System.Drawing.Color.White
        Me.PreheatSize.BorderColor = System.Drawing.Color.Black
        Me.PreheatSize.CanGrow = False
        Me.PreheatSize.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.PreheatSize.ForeColor = System.Drawing.Color.Black
        Me.PreheatSize.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 458.75!)
        Me.PreheatSize.Name = "PreheatSize"
        Me.PreheatSize.SizeF = New System.Drawing.SizeF(138.5416!, 16.0!)
        Me.PreheatSize.StylePriority.UseTextAlignment = False
        Me.PreheatSize.Text = "PreheatSize"
        Me.PreheatSize.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PTLabel
        '
        Me.PTLabel.BackColor = System.Drawing.Color.White
        Me.PTLabel.BorderColor = System.Drawing.Color.Black
        Me.PTLabel.CanGrow = False
        Me.PTLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.PTLabel.ForeColor = System.Drawing.Color.Black
        Me.PTLabel.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 490.75!)
        Me.PTLabel.Name = "PTLabel"
        Me.PTLabel.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.PTLabel.Text = "PTLabel"
        Me.PTLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PRLabel
        '
        Me.PRLabel.BackColor = System.Drawing.Color.White
        Me.PRLabel.BorderColor = System.Drawing.Color.Black
        Me.PRLabel.CanGrow = False
        Me.PRLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.PRLabel.ForeColor = System.Drawing.Color.Black
        Me.PRLabel.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 474.75!)
        Me.PRLabel.Name = "PRLabel"
        Me.PRLabel.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.PRLabel.Text = "PRLabel"
        Me.PRLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PSLabel
        '
        Me.PSLabel.BackColor = System.Drawing.Color.White
        Me.PSLabel.BorderColor = System.Drawing.Color.Black
        Me.PSLabel.CanGrow = False
        Me.PSLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.PSLabel.ForeColor = System.Drawing.Color.Black
        Me.PSLabel.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 458.75!)
        Me.PSLabel.Name = "PSLabel"
        Me.PSLabel.SizeF = New System.Drawing.SizeF(275.0!, 16.00006!)
        Me.PSLabel.Text = "PSLabel"
        Me.PSLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'CoolingLabel
        '
        Me.CoolingLabel.BackColor = System.Drawing.Color.White
        Me.CoolingLabel.BorderColor = System.Drawing.Color.Black
        Me.CoolingLabel.CanGrow = False
        Me.CoolingLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.CoolingLabel.ForeColor = System.Drawing.Color.Black
        Me.CoolingLabel.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 426.75!)
        Me.CoolingLabel.Name = "CoolingLabel"
        Me.CoolingLabel.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.CoolingLabel.Text = "CoolingLabel"
        Me.CoolingLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'HVACCooling
        '
        Me.HVACCooling.BackColor = System.Drawing.Color.White
        Me.HVACCooling.BorderColor = System.Drawing.Color.Black
        Me.HVACCooling.CanGrow = False
        Me.HVACCooling.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.HVACCooling.ForeColor = System.Drawing.Color.Black
        Me.HVACCooling.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 426.75!)
        Me.HVACCooling.Name = "HVACCooling"
        Me.HVACCooling.SizeF = New System.Drawing.SizeF(155.2083!, 16.00003!)
        Me.HVACCooling.StylePriority.UseTextAlignment = False
        Me.HVACCooling.Text = "HVACCooling"
        Me.HVACCooling.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'HVACHeating
        '
        Me.HVACHeating.BackColor = System.Drawing.Color.White
        Me.HVACHeating.BorderColor = System.Drawing.Color.Black
        Me.HVACHeating.CanGrow = False
        Me.HVACHeating.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.HVACHeating.ForeColor = System.Drawing.Color.Black
        Me.HVACHeating.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 442.75!)
        Me.HVACHeating.Name = "HVACHeating"
        Me.HVACHeating.SizeF = New System.Drawing.SizeF(138.5416!, 16.0!)
        Me.HVACHeating.StylePriority.UseTextAlignment = False
        Me.HVACHeating.Text = "HVACHeating"
        Me.HVACHeating.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'HeatingLabel
        '
        Me.HeatingLabel.BackColor = System.Drawing.Color.White
        Me.HeatingLabel.BorderColor = System.Drawing.Color.Black
        Me.HeatingLabel.CanGrow = False
        Me.HeatingLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.HeatingLabel.ForeColor = System.Drawing.Color.Black
        Me.HeatingLabel.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 442.75!)
        Me.HeatingLabel.Name = "HeatingLabel"
        Me.HeatingLabel.SizeF = New System.Drawing.SizeF(275.0!, 15.99997!)
        Me.HeatingLabel.Text = "HeatingLabel"
        Me.HeatingLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'WinterOANet
        '
        Me.WinterOANet.BackColor = System.Drawing.Color.White
        Me.WinterOANet.BorderColor = System.Drawing.Color.Black
        Me.WinterOANet.CanGrow = False
        Me.WinterOANet.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterOANet.ForeColor = System.Drawing.Color.Black
        Me.WinterOANet.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 376.75!)
        Me.WinterOANet.Name = "WinterOANet"
        Me.WinterOANet.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.WinterOANet.StylePriority.UseTextAlignment = False
        Me.WinterOANet.Text = "WinterOANet"
        Me.WinterOANet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'WinterRecovered
        '
        Me.WinterRecovered.BackColor = System.Drawing.Color.White
        Me.WinterRecovered.BorderColor = System.Drawing.Color.Black
        Me.WinterRecovered.CanGrow = False
        Me.WinterRecovered.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterRecovered.ForeColor = System.Drawing.Color.Black
        Me.WinterRecovered.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 342.25!)
        Me.WinterRecovered.Name = "WinterRecovered"
        Me.WinterRecovered.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.WinterRecovered.StylePriority.UseTextAlignment = False
        Me.WinterRecovered.Text = "WinterRecovered"
        Me.WinterRecovered.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'WinterOATotal
        '
        Me.WinterOATotal.BackColor = System.Drawing.Color.White
        Me.WinterOATotal.BorderColor = System.Drawing.Color.Black
        Me.WinterOATotal.CanGrow = False
        Me.WinterOATotal.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterOATotal.ForeColor = System.Drawing.Color.Black
        Me.WinterOATotal.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 267.9167!)
        Me.WinterOATotal.Name = "WinterOATotal"
        Me.WinterOATotal.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.WinterOATotal.StylePriority.UseTextAlignment = False
        Me.WinterOATotal.Text = "WinterOATotal"
        Me.WinterOATotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'WinterOALatent
        '
        Me.WinterOALatent.BackColor = System.Drawing.Color.White
        Me.WinterOALatent.BorderColor = System.Drawing.Color.Black
        Me.WinterOALatent.CanGrow = False
        Me.WinterOALatent.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterOALatent.ForeColor = System.Drawing.Color.Black
        Me.WinterOALatent.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 252.9167!)
        Me.WinterOALatent.Name = "WinterOALatent"
        Me.WinterOALatent.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.WinterOALatent.StylePriority.UseTextAlignment = False
        Me.WinterOALatent.Text = "WinterOALatent"
        Me.WinterOALatent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'WinterOASensible
        '
        Me.WinterOASensible.BackColor = System.Drawing.Color.White
        Me.WinterOASensible.BorderColor = System.Drawing.Color.Black
        Me.WinterOASensible.CanGrow = False
        Me.WinterOASensible.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterOASensible.ForeColor = System.Drawing.Color.Black
        Me.WinterOASensible.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 237.9167!)
        Me.WinterOASensible.Name = "WinterOASensible"
        Me.WinterOASensible.SizeF = New System.Drawing.SizeF(138.5416!, 14.99997!)
        Me.WinterOASensible.StylePriority.UseTextAlignment = False
        Me.WinterOASensible.Text = "WinterOASensible"
        Me.WinterOASensible.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerOANet
        '
        Me.SummerOANet.BackColor = System.Drawing.Color.White
        Me.SummerOANet.BorderColor = System.Drawing.Color.Black
        Me.SummerOANet.CanGrow = False
        Me.SummerOANet.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerOANet.ForeColor = System.Drawing.Color.Black
        Me.SummerOANet.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 376.75!)
        Me.SummerOANet.Name = "SummerOANet"
        Me.SummerOANet.SizeF = New System.Drawing.SizeF(155.2083!, 14.99997!)
        Me.SummerOANet.StylePriority.UseTextAlignment = False
        Me.SummerOANet.Text = "SummerOANet"
        Me.SummerOANet.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerRecovered
        '
        Me.SummerRecovered.BackColor = System.Drawing.Color.White
        Me.SummerRecovered.BorderColor = System.Drawing.Color.Black
        Me.SummerRecovered.CanGrow = False
        Me.SummerRecovered.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerRecovered.ForeColor = System.Drawing.Color.Black
        Me.SummerRecovered.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 342.25!)
        Me.SummerRecovered.Name = "SummerRecovered"
        Me.SummerRecovered.SizeF = New System.Drawing.SizeF(155.2083!, 15.0!)
        Me.SummerRecovered.StylePriority.UseTextAlignment = False
        Me.SummerRecovered.Text = "SummerRecovered"
        Me.SummerRecovered.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerOATotal
        '
        Me.SummerOATotal.BackColor = System.Drawing.Color.White
        Me.SummerOATotal.BorderColor = System.Drawing.Color.Black
        Me.SummerOATotal.CanGrow = False
        Me.SummerOATotal.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerOATotal.ForeColor = System.Drawing.Color.Black
        Me.SummerOATotal.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 267.9167!)
        Me.SummerOATotal.Name = "SummerOATotal"
        Me.SummerOATotal.SizeF = New System.Drawing.SizeF(155.2083!, 15.0!)
        Me.SummerOATotal.StylePriority.UseTextAlignment = False
        Me.SummerOATotal.Text = "SummerOATotal"
        Me.SummerOATotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerOALatent
        '
        Me.SummerOALatent.BackColor = System.Drawing.Color.White
        Me.SummerOALatent.BorderColor = System.Drawing.Color.Black
        Me.SummerOALatent.CanGrow = False
        Me.SummerOALatent.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerOALatent.ForeColor = System.Drawing.Color.Black
        Me.SummerOALatent.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 252.9167!)
        Me.SummerOALatent.Name = "SummerOALatent"
        Me.SummerOALatent.SizeF = New System.Drawing.SizeF(155.2083!, 15.0!)
        Me.SummerOALatent.StylePriority.UseTextAlignment = False
        Me.SummerOALatent.Text = "SummerOALatent"
        Me.SummerOALatent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerOASensible
        '
        Me.SummerOASensible.BackColor = System.Drawing.Color.White
        Me.SummerOASensible.BorderColor = System.Drawing.Color.Black
        Me.SummerOASensible.CanGrow = False
        Me.SummerOASensible.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerOASensible.ForeColor = System.Drawing.Color.Black
        Me.SummerOASensible.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 237.9167!)
        Me.SummerOASensible.Name = "SummerOASensible"
        Me.SummerOASensible.SizeF = New System.Drawing.SizeF(155.2083!, 15.0!)
        Me.SummerOASensible.StylePriority.UseTextAlignment = False
        Me.SummerOASensible.Text = "SummerOASensible"
        Me.SummerOASensible.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'DesignLoadsLabel
        '
        Me.DesignLoadsLabel.BackColor = System.Drawing.Color.White
        Me.DesignLoadsLabel.BorderColor = System.Drawing.Color.Black
        Me.DesignLoadsLabel.CanGrow = False
        Me.DesignLoadsLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold)
        Me.DesignLoadsLabel.ForeColor = System.Drawing.Color.Black
        Me.DesignLoadsLabel.LocationFloat = New DevExpress.Utils.PointFloat(82.99999!, 222.9167!)
        Me.DesignLoadsLabel.Name = "DesignLoadsLabel"
        Me.DesignLoadsLabel.SizeF = New System.Drawing.SizeF(279.0!, 20.0!)
        Me.DesignLoadsLabel.Text = "DesignLoadsLabel"
        Me.DesignLoadsLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'WinterRH
        '
        Me.WinterRH.BackColor = System.Drawing.Color.White
        Me.WinterRH.BorderColor = System.Drawing.Color.Black
        Me.WinterRH.CanGrow = False
        Me.WinterRH.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterRH.ForeColor = System.Drawing.Color.Black
        Me.WinterRH.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 195.4167!)
        Me.WinterRH.Name = "WinterRH"
        Me.WinterRH.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.WinterRH.StylePriority.UseTextAlignment = False
        Me.WinterRH.Text = "WinterRH"
        Me.WinterRH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerRH
        '
        Me.SummerRH.BackColor = System.Drawing.Color.White
        Me.SummerRH.BorderColor = System.Drawing.Color.Black
        Me.SummerRH.CanGrow = False
        Me.SummerRH.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerRH.ForeColor = System.Drawing.Color.Black
        Me.SummerRH.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 195.4167!)
        Me.SummerRH.Name = "SummerRH"
        Me.SummerRH.SizeF = New System.Drawing.SizeF(155.2083!, 15.0!)
        Me.SummerRH.StylePriority.UseTextAlignment = False
        Me.SummerRH.Text = "SummerRH"
        Me.SummerRH.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'WinterEnthalpy
        '
        Me.WinterEnthalpy.BackColor = System.Drawing.Color.White
        Me.WinterEnthalpy.BorderColor = System.Drawing.Color.Black
        Me.WinterEnthalpy.CanGrow = False
        Me.WinterEnthalpy.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterEnthalpy.ForeColor = System.Drawing.Color.Black
        Me.WinterEnthalpy.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 180.4167!)
        Me.WinterEnthalpy.Name = "WinterEnthalpy"
        Me.WinterEnthalpy.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.WinterEnthalpy.StylePriority.UseTextAlignment = False
        Me.WinterEnthalpy.Text = "WinterEnthalpy"
        Me.WinterEnthalpy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerEnthalpy
        '
        Me.SummerEnthalpy.BackColor = System.Drawing.Color.White
        Me.SummerEnthalpy.BorderColor = System.Drawing.Color.Black
        Me.SummerEnthalpy.CanGrow = False
        Me.SummerEnthalpy.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerEnthalpy.ForeColor = System.Drawing.Color.Black
        Me.SummerEnthalpy.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 180.4167!)
        Me.SummerEnthalpy.Name = "SummerEnthalpy"
        Me.SummerEnthalpy.SizeF = New System.Drawing.SizeF(155.2083!, 15.0!)
        Me.SummerEnthalpy.StylePriority.UseTextAlignment = False
        Me.SummerEnthalpy.Text = "SummerEnthalpy"
        Me.SummerEnthalpy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'WinterWB
        '
        Me.WinterWB.BackColor = System.Drawing.Color.White
        Me.WinterWB.BorderColor = System.Drawing.Color.Black
        Me.WinterWB.CanGrow = False
        Me.WinterWB.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterWB.ForeColor = System.Drawing.Color.Black
        Me.WinterWB.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 165.4167!)
        Me.WinterWB.Name = "WinterWB"
        Me.WinterWB.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.WinterWB.StylePriority.UseTextAlignment = False
        Me.WinterWB.Text = "WinterWB"
        Me.WinterWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'WinterDB
        '
        Me.WinterDB.BackColor = System.Drawing.Color.White
        Me.WinterDB.BorderColor = System.Drawing.Color.Black
        Me.WinterDB.CanGrow = False
        Me.WinterDB.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WinterDB.ForeColor = System.Drawing.Color.Black
        Me.WinterDB.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 150.4167!)
        Me.WinterDB.Name = "WinterDB"
        Me.WinterDB.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.WinterDB.StylePriority.UseTextAlignment = False
        Me.WinterDB.Text = "WinterDB"
        Me.WinterDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerWB
        '
        Me.SummerWB.BackColor = System.Drawing.Color.White
        Me.SummerWB.BorderColor = System.Drawing.Color.Black
        Me.SummerWB.CanGrow = False
        Me.SummerWB.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerWB.ForeColor = System.Drawing.Color.Black
        Me.SummerWB.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 165.4167!)
        Me.SummerWB.Name = "SummerWB"
        Me.SummerWB.SizeF = New System.Drawing.SizeF(155.2083!, 15.00002!)
        Me.SummerWB.StylePriority.UseTextAlignment = False
        Me.SummerWB.Text = "SummerWB"
        Me.SummerWB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SummerDB
        '
        Me.SummerDB.BackColor = System.Drawing.Color.White
        Me.SummerDB.BorderColor = System.Drawing.Color.Black
        Me.SummerDB.CanGrow = False
        Me.SummerDB.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SummerDB.ForeColor = System.Drawing.Color.Black
        Me.SummerDB.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 150.4167!)
        Me.SummerDB.Name = "SummerDB"
        Me.SummerDB.SizeF = New System.Drawing.SizeF(155.2083!, 15.0!)
        Me.SummerDB.StylePriority.UseTextAlignment = False
        Me.SummerDB.Text = "SummerDB"
        Me.SummerDB.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'EnthalpyLabel
        '
        Me.EnthalpyLabel.BackColor = System.Drawing.Color.White
        Me.EnthalpyLabel.BorderColor = System.Drawing.Color.Black
        Me.EnthalpyLabel.CanGrow = False
        Me.EnthalpyLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.EnthalpyLabel.ForeColor = System.Drawing.Color.Black
        Me.EnthalpyLabel.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 180.4167!)
        Me.EnthalpyLabel.Name = "EnthalpyLabel"
        Me.EnthalpyLabel.SizeF = New System.Drawing.SizeF(275.0!, 15.0!)
        Me.EnthalpyLabel.Text = "EnthalpyLabel"
        Me.EnthalpyLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'WBLabel
        '
        Me.WBLabel.BackColor = System.Drawing.Color.White
        Me.WBLabel.BorderColor = System.Drawing.Color.Black
        Me.WBLabel.CanGrow = False
        Me.WBLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.WBLabel.ForeColor = System.Drawing.Color.Black
        Me.WBLabel.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 165.4167!)
        Me.WBLabel.Name = "WBLabel"
        Me.WBLabel.SizeF = New System.Drawing.SizeF(275.0!, 15.0!)
        Me.WBLabel.Text = "WBLabel"
        Me.WBLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DBLabel
        '
        Me.DBLabel.BackColor = System.Drawing.Color.White
        Me.DBLabel.BorderColor = System.Drawing.Color.Black
        Me.DBLabel.CanGrow = False
        Me.DBLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.DBLabel.ForeColor = System.Drawing.Color.Black
        Me.DBLabel.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 150.4167!)
        Me.DBLabel.Name = "DBLabel"
        Me.DBLabel.SizeF = New System.Drawing.SizeF(275.0!, 15.0!)
        Me.DBLabel.Text = "DBLabel"
        Me.DBLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'SensibleEffectiveness
        '
        Me.SensibleEffectiveness.BackColor = System.Drawing.Color.White
        Me.SensibleEffectiveness.BorderColor = System.Drawing.Color.Black
        Me.SensibleEffectiveness.CanGrow = False
        Me.SensibleEffectiveness.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SensibleEffectiveness.ForeColor = System.Drawing.Color.Black
        Me.SensibleEffectiveness.LocationFloat = New DevExpress.Utils.PointFloat(408.0001!, 91.74995!)
        Me.SensibleEffectiveness.Name = "SensibleEffectiveness"
        Me.SensibleEffectiveness.SizeF = New System.Drawing.SizeF(155.2083!, 15.99998!)
        Me.SensibleEffectiveness.StylePriority.UseTextAlignment = False
        Me.SensibleEffectiveness.Text = "SensibleEffectiveness"
        Me.SensibleEffectiveness.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'LatentEffectiveness
        '
        Me.LatentEffectiveness.BackColor = System.Drawing.Color.White
        Me.LatentEffectiveness.BorderColor = System.Drawing.Color.Black
        Me.LatentEffectiveness.CanGrow = False
        Me.LatentEffectiveness.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.LatentEffectiveness.ForeColor = System.Drawing.Color.Black
        Me.LatentEffectiveness.LocationFloat = New DevExpress.Utils.PointFloat(408.0001!, 75.74997!)
        Me.LatentEffectiveness.Name = "LatentEffectiveness"
        Me.LatentEffectiveness.SizeF = New System.Drawing.SizeF(155.2083!, 15.99998!)
        Me.LatentEffectiveness.StylePriority.UseTextAlignment = False
        Me.LatentEffectiveness.Text = "LatentEffectiveness"
        Me.LatentEffectiveness.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtExhaustFlow
        '
        Me.txtExhaustFlow.BackColor = System.Drawing.Color.White
        Me.txtExhaustFlow.BorderColor = System.Drawing.Color.Black
        Me.txtExhaustFlow.CanGrow = False
        Me.txtExhaustFlow.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtExhaustFlow.ForeColor = System.Drawing.Color.Black
        Me.txtExhaustFlow.LocationFloat = New DevExpress.Utils.PointFloat(408.0001!, 59.74998!)
        Me.txtExhaustFlow.Name = "txtExhaustFlow"
        Me.txtExhaustFlow.SizeF = New System.Drawing.SizeF(155.2083!, 15.99998!)
        Me.txtExhaustFlow.StylePriority.UseTextAlignment = False
        Me.txtExhaustFlow.Text = "ExhaustFlow"
        Me.txtExhaustFlow.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ExhaustRateLabel
        '
        Me.ExhaustRateLabel.BackColor = System.Drawing.Color.White
        Me.ExhaustRateLabel.BorderColor = System.Drawing.Color.Black
        Me.ExhaustRateLabel.CanGrow = False
        Me.ExhaustRateLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.ExhaustRateLabel.ForeColor = System.Drawing.Color.Black
        Me.ExhaustRateLabel.LocationFloat = New DevExpress.Utils.PointFloat(107.0001!, 59.75002!)
        Me.ExhaustRateLabel.Name = "ExhaustRateLabel"
        Me.ExhaustRateLabel.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.ExhaustRateLabel.Text = "ExhaustRateLabel"
        Me.ExhaustRateLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtSupplyFlow
        '
        Me.txtSupplyFlow.BackColor = System.Drawing.Color.White
        Me.txtSupplyFlow.BorderColor = System.Drawing.Color.Black
        Me.txtSupplyFlow.CanGrow = False
        Me.txtSupplyFlow.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtSupplyFlow.ForeColor = System.Drawing.Color.Black
        Me.txtSupplyFlow.LocationFloat = New DevExpress.Utils.PointFloat(408.0001!, 43.75!)
        Me.txtSupplyFlow.Name = "txtSupplyFlow"
        Me.txtSupplyFlow.SizeF = New System.Drawing.SizeF(155.2083!, 16.0!)
        Me.txtSupplyFlow.StylePriority.UseTextAlignment = False
        Me.txtSupplyFlow.Text = "SupplyFlow"
        Me.txtSupplyFlow.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'SupplyRateLabel
        '
        Me.SupplyRateLabel.BackColor = System.Drawing.Color.White
        Me.SupplyRateLabel.BorderColor = System.Drawing.Color.Black
        Me.SupplyRateLabel.CanGrow = False
        Me.SupplyRateLabel.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.SupplyRateLabel.ForeColor = System.Drawing.Color.Black
        Me.SupplyRateLabel.LocationFloat = New DevExpress.Utils.PointFloat(107.0001!, 43.75!)
        Me.SupplyRateLabel.Name = "SupplyRateLabel"
        Me.SupplyRateLabel.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.SupplyRateLabel.Text = "SupplyRateLabel"
        Me.SupplyRateLabel.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text16
        '
        Me.Text16.BackColor = System.Drawing.Color.White
        Me.Text16.BorderColor = System.Drawing.Color.Black
        Me.Text16.CanGrow = False
        Me.Text16.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text16.ForeColor = System.Drawing.Color.Black
        Me.Text16.LocationFloat = New DevExpress.Utils.PointFloat(83.0!, 16.0!)
        Me.Text16.Name = "Text16"
        Me.Text16.SizeF = New System.Drawing.SizeF(136.0!, 16.0!)
        Me.Text16.Text = "Project Unit:"
        Me.Text16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text15
        '
        Me.Text15.BackColor = System.Drawing.Color.White
        Me.Text15.BorderColor = System.Drawing.Color.Black
        Me.Text15.CanGrow = False
        Me.Text15.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text15.ForeColor = System.Drawing.Color.Black
        Me.Text15.LocationFloat = New DevExpress.Utils.PointFloat(82.99999!, 401.75!)
        Me.Text15.Name = "Text15"
        Me.Text15.SizeF = New System.Drawing.SizeF(308.0!, 16.0!)
        Me.Text15.Text = "INSTALLED HVAC REDUCTION"
        Me.Text15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text14
        '
        Me.Text14.BackColor = System.Drawing.Color.White
        Me.Text14.BorderColor = System.Drawing.Color.Black
        Me.Text14.CanGrow = False
        Me.Text14.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.Text14.ForeColor = System.Drawing.Color.Black
        Me.Text14.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 242.9167!)
        Me.Text14.Name = "Text14"
        Me.Text14.SizeF = New System.Drawing.SizeF(275.0!, 15.0!)
        Me.Text14.Text = "Outside Air, Sensible"
        Me.Text14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text13
        '
        Me.Text13.BackColor = System.Drawing.Color.White
        Me.Text13.BorderColor = System.Drawing.Color.Black
        Me.Text13.CanGrow = False
        Me.Text13.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.Text13.ForeColor = System.Drawing.Color.Black
        Me.Text13.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 257.9166!)
        Me.Text13.Name = "Text13"
        Me.Text13.SizeF = New System.Drawing.SizeF(275.0!, 15.0!)
        Me.Text13.Text = "Outside Air, Latent"
        Me.Text13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text12
        '
        Me.Text12.BackColor = System.Drawing.Color.White
        Me.Text12.BorderColor = System.Drawing.Color.Black
        Me.Text12.CanGrow = False
        Me.Text12.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.Text12.ForeColor = System.Drawing.Color.Black
        Me.Text12.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 272.9167!)
        Me.Text12.Name = "Text12"
        Me.Text12.SizeF = New System.Drawing.SizeF(275.0!, 15.0!)
        Me.Text12.Text = "Outside Air, Total"
        Me.Text12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text11
        '
        Me.Text11.BackColor = System.Drawing.Color.White
        Me.Text11.BorderColor = System.Drawing.Color.Black
        Me.Text11.CanGrow = False
        Me.Text11.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.Text11.ForeColor = System.Drawing.Color.Black
        Me.Text11.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 348.25!)
        Me.Text11.Name = "Text11"
        Me.Text11.SizeF = New System.Drawing.SizeF(275.0!, 15.0!)
        Me.Text11.Text = "Total Recovered"
        Me.Text11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text10
        '
        Me.Text10.BackColor = System.Drawing.Color.White
        Me.Text10.BorderColor = System.Drawing.Color.Black
        Me.Text10.CanGrow = False
        Me.Text10.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text10.ForeColor = System.Drawing.Color.Black
        Me.Text10.LocationFloat = New DevExpress.Utils.PointFloat(82.99999!, 376.75!)
        Me.Text10.Name = "Text10"
        Me.Text10.SizeF = New System.Drawing.SizeF(266.0!, 15.0!)
        Me.Text10.Text = "Net OA Load"
        Me.Text10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text9
        '
        Me.Text9.BackColor = System.Drawing.Color.White
        Me.Text9.BorderColor = System.Drawing.Color.Black
        Me.Text9.CanGrow = False
        Me.Text9.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.Text9.ForeColor = System.Drawing.Color.Black
        Me.Text9.LocationFloat = New DevExpress.Utils.PointFloat(107.0!, 195.4167!)
        Me.Text9.Name = "Text9"
        Me.Text9.SizeF = New System.Drawing.SizeF(275.0!, 15.0!)
        Me.Text9.Text = "Relative Humidity, %"
        Me.Text9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text7
        '
        Me.Text7.BackColor = System.Drawing.Color.White
        Me.Text7.BorderColor = System.Drawing.Color.Black
        Me.Text7.CanGrow = False
        Me.Text7.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text7.ForeColor = System.Drawing.Color.Black
        Me.Text7.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 135.4167!)
        Me.Text7.Name = "Text7"
        Me.Text7.SizeF = New System.Drawing.SizeF(138.5416!, 15.0!)
        Me.Text7.StylePriority.UseTextAlignment = False
        Me.Text7.Text = "Winter"
        Me.Text7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Text5
        '
        Me.Text5.BackColor = System.Drawing.Color.White
        Me.Text5.BorderColor = System.Drawing.Color.Black
        Me.Text5.CanGrow = False
        Me.Text5.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text5.ForeColor = System.Drawing.Color.Black
        Me.Text5.LocationFloat = New DevExpress.Utils.PointFloat(407.9999!, 135.4167!)
        Me.Text5.Name = "Text5"
        Me.Text5.SizeF = New System.Drawing.SizeF(155.2083!, 15.0!)
        Me.Text5.StylePriority.UseTextAlignment = False
        Me.Text5.Text = "Summer"
        Me.Text5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Text4
        '
        Me.Text4.BackColor = System.Drawing.Color.White
        Me.Text4.BorderColor = System.Drawing.Color.Black
        Me.Text4.CanGrow = False
        Me.Text4.Font = New System.Drawing.Font("Times New Roman", 10.8!, System.Drawing.FontStyle.Bold)
        Me.Text4.ForeColor = System.Drawing.Color.Black
        Me.Text4.LocationFloat = New DevExpress.Utils.PointFloat(82.99999!, 135.4167!)
        Me.Text4.Name = "Text4"
        Me.Text4.SizeF = New System.Drawing.SizeF(266.0!, 15.0!)
        Me.Text4.Text = "SUPPLY AIR CONDITIONS"
        Me.Text4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text3
        '
        Me.Text3.BackColor = System.Drawing.Color.White
        Me.Text3.BorderColor = System.Drawing.Color.Black
        Me.Text3.CanGrow = False
        Me.Text3.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.Text3.ForeColor = System.Drawing.Color.Black
        Me.Text3.LocationFloat = New DevExpress.Utils.PointFloat(107.0001!, 91.75008!)
        Me.Text3.Name = "Text3"
        Me.Text3.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.Text3.Text = "Sensible Effectiveness"
        Me.Text3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text2
        '
        Me.Text2.BackColor = System.Drawing.Color.White
        Me.Text2.BorderColor = System.Drawing.Color.Black
        Me.Text2.CanGrow = False
        Me.Text2.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.Text2.ForeColor = System.Drawing.Color.Black
        Me.Text2.LocationFloat = New DevExpress.Utils.PointFloat(107.0001!, 75.75!)
        Me.Text2.Name = "Text2"
        Me.Text2.SizeF = New System.Drawing.SizeF(275.0!, 16.0!)
        Me.Text2.Text = "Latent Effectiveness"
        Me.Text2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel20, Me.txtWinterOutdoorEnthalpy, Me.txtWinterIndoorEnthalpy, Me.txtSummerOutdoorEnthalpy, Me.txtSummerIndoorEnthalpy, Me.XrLabel15, Me.txtWinterWBOutdoor, Me.txtWinterWBIndoor, Me.txtSummerWBOutdoor, Me.txtSummerWBIndoor, Me.XrLabel10, Me.txtWinterDBOutdoor, Me.txtWinterDBIndoor, Me.txtSummerDBOutdoor, Me.txtSummerDBIndoor, Me.XrLabel5, Me.XrLabel3, Me.XrLabel4, Me.XrLabel1, Me.XrLabel2, Me.txtProjectName, Me.XrPageInfo1, Me.txtProjectLocation, Me.txtTitle})
        Me.ReportHeader.HeightF = 195.4167!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel20
        '
        Me.XrLabel20.BackColor = System.Drawing.Color.White
        Me.XrLabel20.BorderColor = System.Drawing.Color.Black
        Me.XrLabel20.CanGrow = False
        Me.XrLabel20.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel20.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel20.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 96.87497!)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.SizeF = New System.Drawing.SizeF(163.9167!, 25.41666!)
        Me.XrLabel20.StylePriority.UseFont = False
        Me.XrLabel20.StylePriority.UseForeColor = False
        Me.XrLabel20.StylePriority.UseTextAlignment = False
        Me.XrLabel20.Text = "Enthalpy, Btu/lb"
        Me.XrLabel20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWinterOutdoorEnthalpy
        '
        Me.txtWinterOutdoorEnthalpy.BackColor = System.Drawing.Color.White
        Me.txtWinterOutdoorEnthalpy.BorderColor = System.Drawing.Color.Black
        Me.txtWinterOutdoorEnthalpy.CanGrow = False
        Me.txtWinterOutdoorEnthalpy.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtWinterOutdoorEnthalpy.ForeColor = System.Drawing.Color.Black
        Me.txtWinterOutdoorEnthalpy.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 162.2917!)
        Me.txtWinterOutdoorEnthalpy.Name = "txtWinterOutdoorEnthalpy"
        Me.txtWinterOutdoorEnthalpy.SizeF = New System.Drawing.SizeF(163.9167!, 15.0!)
        Me.txtWinterOutdoorEnthalpy.StylePriority.UseTextAlignment = False
        Me.txtWinterOutdoorEnthalpy.Text = "WinterOutdoorEnthalpy"
        Me.txtWinterOutdoorEnthalpy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWinterIndoorEnthalpy
        '
        Me.txtWinterIndoorEnthalpy.BackColor = System.Drawing.Color.White
        Me.txtWinterIndoorEnthalpy.BorderColor = System.Drawing.Color.Black
        Me.txtWinterIndoorEnthalpy.CanGrow = False
        Me.txtWinterIndoorEnthalpy.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.txtWinterIndoorEnthalpy.ForeColor = System.Drawing.Color.Black
        Me.txtWinterIndoorEnthalpy.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 177.2917!)
        Me.txtWinterIndoorEnthalpy.Name = "txtWinterIndoorEnthalpy"
        Me.txtWinterIndoorEnthalpy.SizeF = New System.Drawing.SizeF(163.9167!, 15.0!)
        Me.txtWinterIndoorEnthalpy.StylePriority.UseTextAlignment = False
        Me.txtWinterIndoorEnthalpy.Text = "WinterIndoorEnthalpy"
        Me.txtWinterIndoorEnthalpy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerOutdoorEnthalpy
        '
        Me.txtSummerOutdoorEnthalpy.BackColor = System.Drawing.Color.White
        Me.txtSummerOutdoorEnthalpy.BorderColor = System.Drawing.Color.Black
        Me.txtSummerOutdoorEnthalpy.CanGrow = False
        Me.txtSummerOutdoorEnthalpy.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtSummerOutdoorEnthalpy.ForeColor = System.Drawing.Color.Black
        Me.txtSummerOutdoorEnthalpy.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 132.2917!)
        Me.txtSummerOutdoorEnthalpy.Name = "txtSummerOutdoorEnthalpy"
        Me.txtSummerOutdoorEnthalpy.SizeF = New System.Drawing.SizeF(163.9167!, 15.00001!)
        Me.txtSummerOutdoorEnthalpy.StylePriority.UseTextAlignment = False
        Me.txtSummerOutdoorEnthalpy.Text = "SummerOutdoorEnthalpy"
        Me.txtSummerOutdoorEnthalpy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerIndoorEnthalpy
        '
        Me.txtSummerIndoorEnthalpy.BackColor = System.Drawing.Color.White
        Me.txtSummerIndoorEnthalpy.BorderColor = System.Drawing.Color.Black
        Me.txtSummerIndoorEnthalpy.CanGrow = False
        Me.txtSummerIndoorEnthalpy.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtSummerIndoorEnthalpy.ForeColor = System.Drawing.Color.Black
        Me.txtSummerIndoorEnthalpy.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 147.2917!)
        Me.txtSummerIndoorEnthalpy.Name = "txtSummerIndoorEnthalpy"
        Me.txtSummerIndoorEnthalpy.SizeF = New System.Drawing.SizeF(163.9167!, 14.99998!)
        Me.txtSummerIndoorEnthalpy.StylePriority.UseTextAlignment = False
        Me.txtSummerIndoorEnthalpy.Text = "SummerIndoorEnthalpy"
        Me.txtSummerIndoorEnthalpy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel15
        '
        Me.XrLabel15.BackColor = System.Drawing.Color.White
        Me.XrLabel15.BorderColor = System.Drawing.Color.Black
        Me.XrLabel15.CanGrow = False
        Me.XrLabel15.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel15.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel15.LocationFloat = New DevExpress.Utils.PointFloat(433.0!, 96.87497!)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.SizeF = New System.Drawing.SizeF(163.9166!, 25.41666!)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.StylePriority.UseForeColor = False
        Me.XrLabel15.StylePriority.UseTextAlignment = False
        Me.XrLabel15.Text = "Wet Bulb, F"
        Me.XrLabel15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWinterWBOutdoor
        '
        Me.txtWinterWBOutdoor.BackColor = System.Drawing.Color.White
        Me.txtWinterWBOutdoor.BorderColor = System.Drawing.Color.Black
        Me.txtWinterWBOutdoor.CanGrow = False
        Me.txtWinterWBOutdoor.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtWinterWBOutdoor.ForeColor = System.Drawing.Color.Black
        Me.txtWinterWBOutdoor.LocationFloat = New DevExpress.Utils.PointFloat(433.0!, 162.2917!)
        Me.txtWinterWBOutdoor.Name = "txtWinterWBOutdoor"
        Me.txtWinterWBOutdoor.SizeF = New System.Drawing.SizeF(163.9166!, 15.0!)
        Me.txtWinterWBOutdoor.StylePriority.UseTextAlignment = False
        Me.txtWinterWBOutdoor.Text = "WinterWBOutdoor"
        Me.txtWinterWBOutdoor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWinterWBIndoor
        '
        Me.txtWinterWBIndoor.BackColor = System.Drawing.Color.White
        Me.txtWinterWBIndoor.BorderColor = System.Drawing.Color.Black
        Me.txtWinterWBIndoor.CanGrow = False
        Me.txtWinterWBIndoor.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.txtWinterWBIndoor.ForeColor = System.Drawing.Color.Black
        Me.txtWinterWBIndoor.LocationFloat = New DevExpress.Utils.PointFloat(433.0!, 177.2917!)
        Me.txtWinterWBIndoor.Name = "txtWinterWBIndoor"
        Me.txtWinterWBIndoor.SizeF = New System.Drawing.SizeF(163.9166!, 15.0!)
        Me.txtWinterWBIndoor.StylePriority.UseTextAlignment = False
        Me.txtWinterWBIndoor.Text = "WinterWBIndoor"
        Me.txtWinterWBIndoor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerWBOutdoor
        '
        Me.txtSummerWBOutdoor.BackColor = System.Drawing.Color.White
        Me.txtSummerWBOutdoor.BorderColor = System.Drawing.Color.Black
        Me.txtSummerWBOutdoor.CanGrow = False
        Me.txtSummerWBOutdoor.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtSummerWBOutdoor.ForeColor = System.Drawing.Color.Black
        Me.txtSummerWBOutdoor.LocationFloat = New DevExpress.Utils.PointFloat(433.0!, 132.2917!)
        Me.txtSummerWBOutdoor.Name = "txtSummerWBOutdoor"
        Me.txtSummerWBOutdoor.SizeF = New System.Drawing.SizeF(163.9166!, 15.00001!)
        Me.txtSummerWBOutdoor.StylePriority.UseTextAlignment = False
        Me.txtSummerWBOutdoor.Text = "SummerWBOutdoor"
        Me.txtSummerWBOutdoor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerWBIndoor
        '
        Me.txtSummerWBIndoor.BackColor = System.Drawing.Color.White
        Me.txtSummerWBIndoor.BorderColor = System.Drawing.Color.Black
        Me.txtSummerWBIndoor.CanGrow = False
        Me.txtSummerWBIndoor.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtSummerWBIndoor.ForeColor = System.Drawing.Color.Black
        Me.txtSummerWBIndoor.LocationFloat = New DevExpress.Utils.PointFloat(433.0!, 147.2917!)
        Me.txtSummerWBIndoor.Name = "txtSummerWBIndoor"
        Me.txtSummerWBIndoor.SizeF = New System.Drawing.SizeF(163.9166!, 14.99998!)
        Me.txtSummerWBIndoor.StylePriority.UseTextAlignment = False
        Me.txtSummerWBIndoor.Text = "SummerWBIndoor"
        Me.txtSummerWBIndoor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel10
        '
        Me.XrLabel10.BackColor = System.Drawing.Color.White
        Me.XrLabel10.BorderColor = System.Drawing.Color.Black
        Me.XrLabel10.CanGrow = False
        Me.XrLabel10.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel10.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(259.0417!, 96.87497!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(163.9167!, 25.41666!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseForeColor = False
        Me.XrLabel10.StylePriority.UseTextAlignment = False
        Me.XrLabel10.Text = "Dry Bulb, F"
        Me.XrLabel10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWinterDBOutdoor
        '
        Me.txtWinterDBOutdoor.BackColor = System.Drawing.Color.White
        Me.txtWinterDBOutdoor.BorderColor = System.Drawing.Color.Black
        Me.txtWinterDBOutdoor.CanGrow = False
        Me.txtWinterDBOutdoor.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtWinterDBOutdoor.ForeColor = System.Drawing.Color.Black
        Me.txtWinterDBOutdoor.LocationFloat = New DevExpress.Utils.PointFloat(259.0417!, 162.2917!)
        Me.txtWinterDBOutdoor.Name = "txtWinterDBOutdoor"
        Me.txtWinterDBOutdoor.SizeF = New System.Drawing.SizeF(163.9167!, 15.0!)
        Me.txtWinterDBOutdoor.StylePriority.UseTextAlignment = False
        Me.txtWinterDBOutdoor.Text = "WinterDBOutdoor"
        Me.txtWinterDBOutdoor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtWinterDBIndoor
        '
        Me.txtWinterDBIndoor.BackColor = System.Drawing.Color.White
        Me.txtWinterDBIndoor.BorderColor = System.Drawing.Color.Black
        Me.txtWinterDBIndoor.CanGrow = False
        Me.txtWinterDBIndoor.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.txtWinterDBIndoor.ForeColor = System.Drawing.Color.Black
        Me.txtWinterDBIndoor.LocationFloat = New DevExpress.Utils.PointFloat(259.0417!, 177.2917!)
        Me.txtWinterDBIndoor.Name = "txtWinterDBIndoor"
        Me.txtWinterDBIndoor.SizeF = New System.Drawing.SizeF(163.9167!, 15.0!)
        Me.txtWinterDBIndoor.StylePriority.UseTextAlignment = False
        Me.txtWinterDBIndoor.Text = "WinterDBIndoor"
        Me.txtWinterDBIndoor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerDBOutdoor
        '
        Me.txtSummerDBOutdoor.BackColor = System.Drawing.Color.White
        Me.txtSummerDBOutdoor.BorderColor = System.Drawing.Color.Black
        Me.txtSummerDBOutdoor.CanGrow = False
        Me.txtSummerDBOutdoor.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtSummerDBOutdoor.ForeColor = System.Drawing.Color.Black
        Me.txtSummerDBOutdoor.LocationFloat = New DevExpress.Utils.PointFloat(259.0417!, 132.2917!)
        Me.txtSummerDBOutdoor.Name = "txtSummerDBOutdoor"
        Me.txtSummerDBOutdoor.SizeF = New System.Drawing.SizeF(163.9167!, 15.00001!)
        Me.txtSummerDBOutdoor.StylePriority.UseTextAlignment = False
        Me.txtSummerDBOutdoor.Text = "SummerDBOutdoor"
        Me.txtSummerDBOutdoor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtSummerDBIndoor
        '
        Me.txtSummerDBIndoor.BackColor = System.Drawing.Color.White
        Me.txtSummerDBIndoor.BorderColor = System.Drawing.Color.Black
        Me.txtSummerDBIndoor.CanGrow = False
        Me.txtSummerDBIndoor.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtSummerDBIndoor.ForeColor = System.Drawing.Color.Black
        Me.txtSummerDBIndoor.LocationFloat = New DevExpress.Utils.PointFloat(259.0417!, 147.2917!)
        Me.txtSummerDBIndoor.Name = "txtSummerDBIndoor"
        Me.txtSummerDBIndoor.SizeF = New System.Drawing.SizeF(163.9167!, 14.99998!)
        Me.txtSummerDBIndoor.StylePriority.UseTextAlignment = False
        Me.txtSummerDBIndoor.Text = "SummerDBIndoor"
        Me.txtSummerDBIndoor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel5
        '
        Me.XrLabel5.BackColor = System.Drawing.Color.White
        Me.XrLabel5.BorderColor = System.Drawing.Color.Black
        Me.XrLabel5.CanGrow = False
        Me.XrLabel5.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XrLabel5.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(70.49999!, 96.87497!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(175.0!, 25.41666!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.Text = "DESIGN CONDITIONS"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.BackColor = System.Drawing.Color.White
        Me.XrLabel3.BorderColor = System.Drawing.Color.Black
        Me.XrLabel3.CanGrow = False
        Me.XrLabel3.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrLabel3.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(70.49999!, 162.2917!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(175.0!, 15.0!)
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.Text = "WINTER, Outdoor"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.BackColor = System.Drawing.Color.White
        Me.XrLabel4.BorderColor = System.Drawing.Color.Black
        Me.XrLabel4.CanGrow = False
        Me.XrLabel4.Font = New System.Drawing.Font("Times New Roman", 10.8!)
        Me.XrLabel4.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(70.49999!, 177.2917!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(175.0!, 15.0!)
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.Text = "WINTER, Indoor"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.BackColor = System.Drawing.Color.White
        Me.XrLabel1.BorderColor = System.Drawing.Color.Black
        Me.XrLabel1.CanGrow = False
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrLabel1.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(70.49999!, 132.2917!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(175.0!, 15.00001!)
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.Text = "SUMMER, Outdoor"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.BackColor = System.Drawing.Color.White
        Me.XrLabel2.BorderColor = System.Drawing.Color.Black
        Me.XrLabel2.CanGrow = False
        Me.XrLabel2.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.XrLabel2.ForeColor = System.Drawing.Color.Navy
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(70.49999!, 147.2917!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(175.0!, 14.99998!)
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.Text = "SUMMER, Indoor"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtProjectName
        '
        Me.txtProjectName.BackColor = System.Drawing.Color.White
        Me.txtProjectName.BorderColor = System.Drawing.Color.Black
        Me.txtProjectName.CanGrow = False
        Me.txtProjectName.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtProjectName.ForeColor = System.Drawing.Color.Black
        Me.txtProjectName.LocationFloat = New DevExpress.Utils.PointFloat(82.99993!, 28.00001!)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.SizeF = New System.Drawing.SizeF(578.5417!, 15.0!)
        Me.txtProjectName.Text = "Project Name"
        Me.txtProjectName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "{0:MM/dd/yyyy}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(690.9999!, 28.00001!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 17.00001!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtProjectLocation
        '
        Me.txtProjectLocation.BackColor = System.Drawing.Color.White
        Me.txtProjectLocation.BorderColor = System.Drawing.Color.Black
        Me.txtProjectLocation.CanGrow = False
        Me.txtProjectLocation.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtProjectLocation.ForeColor = System.Drawing.Color.Black
        Me.txtProjectLocation.LocationFloat = New DevExpress.Utils.PointFloat(82.99993!, 43.0!)
        Me.txtProjectLocation.Name = "txtProjectLocation"
        Me.txtProjectLocation.SizeF = New System.Drawing.SizeF(578.5417!, 15.0!)
        Me.txtProjectLocation.Text = "Project Location"
        Me.txtProjectLocation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.Color.White
        Me.txtTitle.BorderColor = System.Drawing.Color.Black
        Me.txtTitle.CanGrow = False
        Me.txtTitle.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtTitle.ForeColor = System.Drawing.Color.Navy
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(82.99999!, 69.79166!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.SizeF = New System.Drawing.SizeF(666.0!, 15.0!)
        Me.txtTitle.Text = "Title"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Text28, Me.Text27, Me.Text22, Me.Text19, Me.Text8})
        Me.PageHeader.HeightF = 15.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'Text28
        '
        Me.Text28.BackColor = System.Drawing.Color.White
        Me.Text28.BorderColor = System.Drawing.Color.Black
        Me.Text28.CanGrow = False
        Me.Text28.Font = New System.Drawing.Font("Times New Roman", 9.9!, System.Drawing.FontStyle.Underline)
        Me.Text28.ForeColor = System.Drawing.Color.Black
        Me.Text28.LocationFloat = New DevExpress.Utils.PointFloat(391.0!, 0.0!)
        Me.Text28.Name = "Text28"
        Me.Text28.SizeF = New System.Drawing.SizeF(390.0!, 15.0!)
        Me.Text28.Text = "WinterNetEff"
        Me.Text28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text27
        '
        Me.Text27.BackColor = System.Drawing.Color.White
        Me.Text27.BorderColor = System.Drawing.Color.Black
        Me.Text27.CanGrow = False
        Me.Text27.Font = New System.Drawing.Font("Times New Roman", 9.9!, System.Drawing.FontStyle.Underline)
        Me.Text27.ForeColor = System.Drawing.Color.Black
        Me.Text27.LocationFloat = New DevExpress.Utils.PointFloat(391.0!, 0.0!)
        Me.Text27.Name = "Text27"
        Me.Text27.SizeF = New System.Drawing.SizeF(390.0!, 15.0!)
        Me.Text27.Text = "SummerNetEff"
        Me.Text27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text22
        '
        Me.Text22.BackColor = System.Drawing.Color.White
        Me.Text22.BorderColor = System.Drawing.Color.Black
        Me.Text22.CanGrow = False
        Me.Text22.Font = New System.Drawing.Font("Times New Roman", 9.9!, System.Drawing.FontStyle.Underline)
        Me.Text22.ForeColor = System.Drawing.Color.Black
        Me.Text22.LocationFloat = New DevExpress.Utils.PointFloat(83.0!, 0.0!)
        Me.Text22.Name = "Text22"
        Me.Text22.SizeF = New System.Drawing.SizeF(390.0!, 15.0!)
        Me.Text22.Text = "RecoveredLoadsLabel"
        Me.Text22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text19
        '
        Me.Text19.BackColor = System.Drawing.Color.White
        Me.Text19.BorderColor = System.Drawing.Color.Black
        Me.Text19.CanGrow = False
        Me.Text19.Font = New System.Drawing.Font("Times New Roman", 9.9!, System.Drawing.FontStyle.Underline)
        Me.Text19.ForeColor = System.Drawing.Color.Black
        Me.Text19.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 0.0!)
        Me.Text19.Name = "Text19"
        Me.Text19.SizeF = New System.Drawing.SizeF(159.0!, 15.0!)
        Me.Text19.Text = "WinterSensibleEffectiveness"
        Me.Text19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text8
        '
        Me.Text8.BackColor = System.Drawing.Color.White
        Me.Text8.BorderColor = System.Drawing.Color.Black
        Me.Text8.CanGrow = False
        Me.Text8.Font = New System.Drawing.Font("Times New Roman", 9.9!, System.Drawing.FontStyle.Underline)
        Me.Text8.ForeColor = System.Drawing.Color.Black
        Me.Text8.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 0.0!)
        Me.Text8.Name = "Text8"
        Me.Text8.SizeF = New System.Drawing.SizeF(147.0!, 15.0!)
        Me.Text8.Text = "WinterLatentEffectiveness"
        Me.Text8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 0.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 0.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'rptDesignPoint
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.PageHeader, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.Version = "10.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
