' Fills the design-point report's text, label and picture controls just before it prints. The
' constructor stores a unit, a 1-based display number and two bitmaps, and BeforePrint reads them
' along with project design conditions and shared global results. Every unit label and number
' format switches on gloMetric. Values are converted to display units first and then formatted.
' Winter loads are shown as magnitudes. The preheat block is filled only when the unit has a
' positive design preheat.
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting


Partial Public Class rptDesignPoint
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' Captured from gProjectData when the report instance is created, so later reassignment of the
    ''' global does not change what the design-condition rows read; the project name line below
    ''' reads gProjectData directly.
    ''' </summary>
    Private glP As TELBENEXData.TELBENEXProjects.TELBENEXProject = gProjectData
    Private Sub rptDesignPoint_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        ' With "#.00" a value below one loses its leading zero, e.g. 0.5 becomes ".50".
        txtSummerDBIndoor.Text = Format(TemperatureToDisplay(glP.TELBENEXDesignConditions.SummerDBIndoor), "#.00")
        txtSummerWBIndoor.Text = Format(TemperatureToDisplay(glP.TELBENEXDesignConditions.SummerWBIndoor), "#.00")
        txtSummerDBOutdoor.Text = Format(TemperatureToDisplay(glP.TELBENEXDesignConditions.SummerDBOutdoor), "#.00")
        txtSummerWBOutdoor.Text = Format(TemperatureToDisplay(glP.TELBENEXDesignConditions.SummerWBOutdoor), "#.00")
        txtWinterDBIndoor.Text = Format(TemperatureToDisplay(glP.TELBENEXDesignConditions.WinterDBIndoor), "#.00")
        txtWinterWBIndoor.Text = Format(TemperatureToDisplay(glP.TELBENEXDesignConditions.WinterWBIndoor), "#.00")
        txtWinterDBOutdoor.Text = Format(TemperatureToDisplay(glP.TELBENEXDesignConditions.WinterDBOutdoor), "#.00")
        txtWinterWBOutdoor.Text = Format(TemperatureToDisplay(glP.TELBENEXDesignConditions.WinterWBOutdoor), "#.00")
        ' IIf returns Object, so ToString is needed to concatenate the unit suffix.
        XrLabel10.Text = "Dry Bulb, " & IIf(gloMetric, "C", "F").ToString
        XrLabel15.Text = "Wet Bulb, " & IIf(gloMetric, "C", "F").ToString
        XrLabel20.Text = "Enthalpy, " & IIf(gloMetric, "kJ/kg", "Btu/lb").ToString
        ' Enthalpy is computed from dry bulb and humidity ratio in the stored units, then
        ' converted to kJ/kg or Btu/lb for display.
        txtSummerOutdoorEnthalpy.Text = Format(EnthalpyToDisplay(Psychrometrics.Enthalpy(glP.TELBENEXDesignConditions.SummerDBOutdoor, glP.TELBENEXDesignConditions.SummerHROutdoor)), "#.00")
        txtSummerIndoorEnthalpy.Text = Format(EnthalpyToDisplay(Psychrometrics.Enthalpy(glP.TELBENEXDesignConditions.SummerDBIndoor, glP.TELBENEXDesignConditions.SummerHRIndoor)), "#.00")
        txtWinterOutdoorEnthalpy.Text = Format(EnthalpyToDisplay(Psychrometrics.Enthalpy(glP.TELBENEXDesignConditions.WinterDBOutdoor, glP.TELBENEXDesignConditions.WinterHROutdoor)), "#.00")
        txtWinterIndoorEnthalpy.Text = Format(EnthalpyToDisplay(Psychrometrics.Enthalpy(glP.TELBENEXDesignConditions.WinterDBIndoor, glP.TELBENEXDesignConditions.WinterHRIndoor)), "#.00")

        txtTitle.Text = gloAName & " TELBENEX ERC DESIGN POINT ANALYSIS"
        txtProjectName.Text = String.Format("Project Name: {0}", gProjectData.TELBENEXProjectInfo.Name)
        ' An empty location leaves the control blank instead of printing a bare "Project
        ' Location:" prefix.
        txtProjectLocation.Text = CStr(IIf(gloProjectLocation.ToString() = "", "", "Project Location: " & gloProjectLocation.ToString()))
        ' Falls back to the 1-based unit number when the unit has no tag, e.g. the third unit with
        ' an empty tag prints "3".
        txtUnitNo.Text = IIf(u.UnitTag = "", CStr(pIndex), u.UnitTag).ToString
        ' Appends " (S)" to the model name for sensible-only units.
        txtModel.Text = String.Format("{0}{1}", u.OEMmodelName, IIf(u.Sensible, " (S)", ""))
        SupplyRateLabel.Text = "SUPPLY AIR FLOW RATE, " & IIf(gloMetric, "cu. m/h", "cfm").ToString
        txtSupplyFlow.Text = VolumeFlowToDisplay(u.FreshSupplyFlow).ToString("#0")
        ' The second supply control repeats the already formatted text, so both always show the
        ' same rounded value.
        txtSupplyFlow1.Text = txtSupplyFlow.Text
        ExhaustRateLabel.Text = "EXHAUST AIR FLOW RATE, " & IIf(gloMetric, "cu. m/h", "cfm").ToString
        txtExhaustFlow.Text = VolumeFlowToDisplay(u.ExhaustReturnFlow).ToString("#0")
        txtExhaustFlow1.Text = txtExhaustFlow.Text
        ' The "%" format multiplies by 100, e.g. 0.7512 prints "75.12%".
        LatentEffectiveness.Text = u.LatentEffectiveness.ToString("#.00%")
        SensibleEffectiveness.Text = u.SensibleEffectiveness.ToString("#.00%")
        WinterLatentEffectiveness.Text = u.WinterLatentEffectiveness.ToString("#.00%")
        WinterSensibleEffectiveness.Text = u.WinterSensibleEffectiveness.ToString("#.00%")
        DBLabel.Text = "Dry Bulb Temperature, " & IIf(gloMetric, "C", "F").ToString
        SummerDB.Text = TemperatureToDisplay(gDbsupsNet).ToString("#0.00")
        WBLabel.Text = "Wet Bulb Temperature, " & IIf(gloMetric, "C", "F").ToString
        WinterDB.Text = TemperatureToDisplay(gDbsupwNet).ToString("#0.00")
        SummerWB.Text = TemperatureToDisplay(gWbsupsNet).ToString("#0.00")
        WinterWB.Text = TemperatureToDisplay(gWbsupwNet).ToString("#0.00")
        EnthalpyLabel.Text = "Enthalpy, " & IIf(gloMetric, "kJ/kg", "Btu/lb").ToString
        SummerEnthalpy.Text = EnthalpyToDisplay(gEnthsupsNet).ToString("#0.00")
        WinterEnthalpy.Text = EnthalpyToDisplay(gEnthsupwNet).ToString("#0.00")
        SummerRH.Text = gRhsupsNet.ToString("#0.0")
        WinterRH.Text = gRhsupwNet.ToString("#0.0")
        DesignLoadsLabel.Text = "DESIGN LOADS, " & IIf(gloMetric, "kW", "Btu/h").ToString
        ' Metric loads keep two decimals while imperial loads are rounded and grouped, e.g.
        ' 12345.6 prints "12,346".
        SummerOASensible.Text = HeatingToDisplay(gOASsum).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        SummerOALatent.Text = HeatingToDisplay(gOALsum).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        SummerOATotal.Text = HeatingToDisplay(gOATsum).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        RecoveredLoadsLabel.Text = "RECOVERED LOADS, " & IIf(gloMetric, "kW", "Btu/h").ToString
        SummerRecSensible.Text = HeatingToDisplay(gRSsum).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        SummerRecLatent.Text = HeatingToDisplay(gRLsum).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        SummerRecovered.Text = HeatingToDisplay(gRECsum).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        SummerOANet.Text = HeatingToDisplay(gNETsum).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        ' Winter loads are passed through Math.Abs, so a negative stored value prints as its
        ' magnitude.
        WinterOASensible.Text = HeatingToDisplay(Math.Abs(gOASwin)).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        WinterOALatent.Text = HeatingToDisplay(Math.Abs(gOALwin)).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        WinterOATotal.Text = HeatingToDisplay(Math.Abs(gOATwin)).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        WinterRecSensible.Text = HeatingToDisplay(Math.Abs(gRSwin)).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        WinterRecLatent.Text = HeatingToDisplay(Math.Abs(gRLwin)).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        WinterRecovered.Text = HeatingToDisplay(Math.Abs(gRECwin)).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        WinterOANet.Text = HeatingToDisplay(Math.Abs(gNETwin)).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        CoolingLabel.Text = "COOLING, " & IIf(gloMetric, "kW", "Tons").ToString
        ' Cooling is stored in tons; for metric it is multiplied by 12000 Btu/h per ton and
        ' divided by 3413 Btu/h per kW, e.g. 10 tons prints "35.16".
        HVACCooling.Text = Format(IIf(gloMetric, gCLGSav * 12000 / 3413, gCLGSav), "#0.00")
        HeatingLabel.Text = "HEATING, " & IIf(gloMetric, "kW", "Btu/h").ToString
        HVACHeating.Text = HeatingToDisplay(gHTGSav).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
        ' Total net effectiveness is shown by default, scaled to percent, e.g. 0.753 prints
        ' "75.3%".
        SummerNetEff.Text = (100 * u.ETSN).ToString("0.0") & "%"
        WinterNetEff.Text = (100 * u.ETWN).ToString("0.0") & "%"
        ' Sensible units overwrite the total figures with their sensible net values.
        If u.Sensible Then
            SummerNetEff.Text = (100 * u.ESSM).ToString("0.0") & "%"
            WinterNetEff.Text = (100 * u.ESWM).ToString("0.0") & "%"
        End If

        Dim dPreheat As Double = u.DesignPreheat
        ' The preheat rows and labels are filled only for a positive design preheat; zero or
        ' negative blanks the whole block.
        If dPreheat > 0.0 Then
            PreheatSize.Text = Format(HeatingToDisplay(u.Preheater), IIf(gloMetric, "#0.00", "#,##0").ToString)
            PreheatRequired.Text = Format(HeatingToDisplay(dPreheat), IIf(gloMetric, "#0.00", "#,##0").ToString)
            PreheatTemperature.Text = Format(TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.ControlTemperature), "#0.0")
            PSLabel.Text = "Preheater Requirement, " & IIf(gloMetric, "kW", "Btu/hr").ToString
            PRLabel.Text = "Preheater Used at Design, " & IIf(gloMetric, "kW", "Btu/hr").ToString
            PTLabel.Text = "Preheat Temperature, " & IIf(gloMetric, "C", "F").ToString
        Else
            ' Values and labels are all set to a single space so the preheat section prints empty.
            PreheatSize.Text = " "
            PreheatRequired.Text = " "
            PreheatTemperature.Text = " "
            PSLabel.Text = " "
            PRLabel.Text = " "
            PTLabel.Text = " "
        End If
        ' The bitmaps come from the constructor and are assigned at print time.
        XrPictureBoxSummer.Image = imageSummer
        XrPictureBoxWinter.Image = imageWinter
    End Sub
    ''' <summary>
    ''' Creates the report for one unit, taking its zero-based position and the winter and summer
    ''' images that BeforePrint places in the picture boxes.
    ''' </summary>
    Public Sub New(ByVal iu As TELBENEXData.clsUnit, ByVal iIndex As Integer, ByVal iImageWinter As Bitmap, ByVal iImageSummer As Bitmap)
        InitializeComponent()
        u = iu
        ' Converts the zero-based position to the number shown when the unit has no tag, e.g. 0
        ' becomes 1.
        pIndex = iIndex + 1
        imageSummer = iImageSummer
        imageWinter = iImageWinter
    End Sub

End Class
