Imports DALVIVIO
Imports DALVIVIO.TelbeNexGlobals
Imports DALVIVIO.Psychrometrics

''' <summary>
''' The calculation engine's numbers as the program reaches them: units of ERW-24 added in Unit Info
''' in the shipped default city (Chicago), the output panels that calculate them, and the moist-air
''' relations underneath.
''' </summary>
Public Class EngineTests

    <Fact>
    Public Sub DesignPointOfOneUnitLiesBetweenOutdoorAndIndoorAndItsLoadsAddUp()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            CalculatedDesignPoint(main, 0)
            With Conditions()
                Assert.InRange(gDbsupsNet, .SummerDBIndoor, .SummerDBOutdoor)
                Assert.InRange(gHrsupsNet, .SummerHRIndoor, .SummerHROutdoor)
                Assert.InRange(gDbsupwNet, .WinterDBOutdoor, .WinterDBIndoor)
                Assert.InRange(gEnthsupwNet, gdEnthwino, gdEnthwini)
            End With
            Assert.Equal(gOATsum, gOASsum + gOALsum, 3)
            Assert.Equal(gOATsum, gRECsum + gNETsum, 3)
            Assert.Equal(gOATwin, gRECwin + gNETwin, 3)
            ' Loads are 4.5 lb.min/(cu.ft.h) x standard cfm x Btu/lb; cooling saved is in tons.
            Assert.Equal(Units(0).FreshSupplyFlow * gloAirDensity / 0.075, Units(0).FreshSCFM, 6)
            Assert.Equal(4.5 * Units(0).FreshSCFM * (gdEnthsumo - gEnthsupsNet), gRECsum, 3)
            Assert.Equal(gRECsum / 12000, gCLGSav, 6)
        End Sub)
    End Sub

    ''' <summary>
    ''' Opening an output panel recalculates every unit of a reopened project with its own leakage
    ''' and sensible-only choice, and with the project's frost control: preheat up to 40 F from -4 F.
    ''' The Design Point panel, too, follows the unit's choice rather than the Unit Info check box.
    ''' </summary>
    <Fact>
    Public Sub RecalculationUsesEachUnitsOwnSettingsAndTheFrostControl()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            Dim unitInfo As ctrlUnitSelections = Panel(Of ctrlUnitSelections)(main)
            unitInfo.chkSensible.Checked = True
            unitInfo.btnAddUnits.PerformClick()
            With Conditions()
                .optFrost = 1 : .ControlTemperature = 40 : .ControlCapacity = 50
            End With
            Dim file As String = Path.Combine(BaseFolder, "engine.axp")
            main.SaveProject(file)
            Assert.True(main.OpenProject(file))
            Panel(Of ctrlAnnualEnergyAnalysis)(main)
            Assert.True(Units(0).SupLatentEffectiveness > 0.5)
            Assert.Equal(0, Units(1).SupLatentEffectiveness)
            For Each u As TELBENEXData.clsUnit In Units()
                Assert.Equal(4.5 * 0.24 * u.OACF * u.FreshSCFM / (1 - u.EATR / 100) * 44, u.Preheater, 3)
            Next
            Assert.Empty(Answer(Sub() CalculatedDesignPoint(main, 1)))
            Assert.Equal(0, Units(1).ELSN)
        End Sub)
    End Sub

    ''' <summary>
    ''' Adding a unit runs the material balance: what enters the wheel leaves it, the transfer ratios
    ''' are those of the flows, and the fans move both streams through the core pressure drops.
    ''' </summary>
    <Fact>
    Public Sub LeakageOfAnAddedUnitBalancesItsFlows()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            Dim u As TELBENEXData.clsUnit = Units(0)
            Assert.InRange(u.EATR, 0.5, 10)
            Assert.Equal(u.FreshSupplyFlow / (1 - u.EATR / 100), u.TotalSupplyFlow, 6)
            Assert.Equal(u.OACF * u.TotalSupplyFlow, u.OutdoorFlow, 6)
            Assert.Equal(u.OutdoorFlow + u.TotalReturnFlow, u.TotalSupplyFlow + u.ExhaustFlow, 6)
            Assert.InRange(u.SupplyPressureDrop / u.FreshSupplyFlow, 0.0006, 0.0006 * 1.2)
            Dim hydraulic As Double = 0.0001176104 * (u.FreshSupplyFlow * u.SupplyPressureDrop + u.ExhaustReturnFlow * u.ExhaustPressureDrop) / (u.FanEfficiency / 100)
            Assert.InRange(u.FanPower, hydraulic, 1.2 * hydraulic)
        End Sub)
    End Sub

    ''' <summary>
    ''' The known pressure may be given on either plenum of each side (ctrlDiagram's four modes):
    ''' giving the outdoor and return pressures, or the supply and exhaust pressures they lead to,
    ''' describes one and the same wheel.
    ''' </summary>
    <Fact>
    Public Sub LeakageIsTheSameWhicheverPlenumPressuresAreGiven()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            Dim engine As New AirXDLL.Calculate
            Dim given As New AirXDLL.Inputs With {.ModelID = 1, .FreshFlow = 1000, .OutFlow = 900, .Wheels = 1, .FanEff = 40,
                                                  .SSPress = 1, .SSPresT = "oa", .ESPress = -0.5, .ESPresT = "ra"}
            Dim first As New AirXDLL.Outputs
            engine.CalculateLeakage(given, first, New List(Of AirXDLL.ErrFlags))
            given.SSPress = first.SupplyPressure : given.SSPresT = "sa"
            given.ESPress = first.ExhaustPressure : given.ESPresT = "ea"
            Dim second As New AirXDLL.Outputs
            engine.CalculateLeakage(given, second, New List(Of AirXDLL.ErrFlags))
            Dim a As Double() = {first.OutdoorPressure, first.ReturnPressure, first.EATR, first.OACF, first.FanPower}
            Dim b As Double() = {second.OutdoorPressure, second.ReturnPressure, second.EATR, second.OACF, second.FanPower}
            Assert.Equal(a.Select(Function(x) Math.Round(x, 4)), b.Select(Function(x) Math.Round(x, 4)))
            Assert.Equal(first.SupPressDrop, first.OutdoorPressure - first.SupplyPressure, 6)
        End Sub)
    End Sub

    ''' <summary>
    ''' ctrlPurge's "Calculate Purge Angle": the engine finds the sector that brings the exhaust air
    ''' transfer of a channel wheel (ERC-36) down to the allowed EATR, and that set angle gives it.
    ''' </summary>
    <Fact>
    Public Sub PurgeAngleIsFoundForTheAllowedTransfer()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            Dim engine As New AirXDLL.Calculate
            Dim given As New AirXDLL.Inputs With {.ModelID = 4, .FreshSupplyFlow = 2000, .ExhaustReturnFlow = 2000, .Wheels = 1,
                                                  .FanEff = 40, .SSPress = 1, .SSPresT = "oa", .ESPress = -1, .ESPresT = "ra"}
            Dim none As New AirXDLL.Outputs
            given.HasPurge = True
            engine.CalculateLeakageP(given, none, New List(Of AirXDLL.ErrFlags))
            given.HasPurge = False : given.TargetEATR = none.EATR / 2
            Dim found As New AirXDLL.Outputs
            engine.CalculateLeakageP(given, found, New List(Of AirXDLL.ErrFlags))
            Assert.InRange(found.PurgeAngle, 0.5, 30)
            Assert.InRange(found.EATR, 0.95 * given.TargetEATR, given.TargetEATR)
            given.HasPurge = True : given.PurgeAngle = found.PurgeAngle
            Dim again As New AirXDLL.Outputs
            engine.CalculateLeakageP(given, again, New List(Of AirXDLL.ErrFlags))
            Assert.Equal(found.EATR, again.EATR, 6)
        End Sub)
    End Sub

    ''' <summary>
    ''' Calculate Energy over the shipped Chicago weather: five days a week (45/63 of the hours),
    ''' each bin's net load is its ventilation load less the recovered load, and the season totals
    ''' are the sums of their bins, cooling recovered and heating taken away.
    ''' </summary>
    <Fact>
    Public Sub AnnualEnergyOverAShippedCityAddsUpItsBins()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            Dim energy As ctrlAnnualEnergyAnalysis = Panel(Of ctrlAnnualEnergyAnalysis)(main)
            energy.cmdCalcEn.PerformClick()
            Assert.Equal(45 / 63, AXOutputs.Factor, 6)
            Dim cooling As New List(Of Integer), heating As New List(Of Integer)
            For i As Integer = 0 To AXOutputs.mNumRows - 1
                Assert.Equal(AXOutputs.VentLoad(i) - AXOutputs.RecLoad(i), AXOutputs.NetLoad(i), 3)
                If AXOutputs.Temp(i) > Conditions.SummerDBIndoor Then cooling.Add(i)
                If AXOutputs.Temp(i) < Conditions.WinterDBIndoor Then heating.Add(i)
            Next
            Assert.Equal(cooling.Sum(Function(i) AXOutputs.RecLoad(i)), AXOutputs.RECTotC, 3)
            Assert.Equal(heating.Sum(Function(i) AXOutputs.VentLoad(i)), AXOutputs.VENTTotH, 3)
            Assert.True(AXOutputs.RECTotC > 0 AndAlso AXOutputs.RECTotH < 0)
            Assert.InRange(AXOutputs.RECTotH / AXOutputs.VENTTotH, 0.5, 0.9)
            Assert.Equal(AXOutputs.HRSTotC.ToString("#"), energy.dtEnergyAnalysis.Rows(AXOutputs.mNumRows + 1)("Annual"))
        End Sub)
    End Sub

    ''' <summary>
    ''' Frost-control preheat warms the outdoor air ahead of the wheel, so in the preheated bins the
    ''' wheel recovers heat from the warmed air and saves less heating than without preheat.
    ''' </summary>
    <Fact>
    Public Sub PreheatedBinsRecoverFromThePreheatedAir()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            Dim es As ctrlEconomicSummary = Panel(Of ctrlEconomicSummary)(main)
            es.cmdCalcEc.PerformClick()
            Dim plain As Double = CDbl(Row(es.dtES, "1")("HeatingSSaved"))
            Conditions.optFrost = 1 : Conditions.ControlTemperature = 60 : Conditions.ControlCapacity = 5
            es.cmdCalcEc.PerformClick()
            Assert.InRange(CDbl(Row(es.dtES, "1")("HeatingSSaved")), 0.5 * plain, 0.99 * plain)
        End Sub)
    End Sub

    ''' <summary>
    ''' The Combined Efficiency grid: the recovered load is the design point's, the recovery
    ''' efficiency ratio is that load per fan watt, and a unitary unit of 60,000 Btu/h at EER 10
    ''' combines with it; without unitary data nothing is divided by zero.
    ''' </summary>
    <Fact>
    Public Sub CombinedEfficiencyJoinsTheRecoveredLoadWithTheUnitary()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            CalculatedDesignPoint(main, 0)
            Dim cea As ctrlCombinedEfficiencyAnalysis = Panel(Of ctrlCombinedEfficiencyAnalysis)(main)
            Dim u As TELBENEXData.clsUnit = Units(0)
            Assert.Equal(gRECsum, u.RECSum, 3)
            Assert.Equal(u.RECSum / (1000 * u.FanPower), u.EER, 6)
            Assert.Equal(u.RECSum / (1000 * u.FanPower), u.CombinedEER, 6)
            cea.cboUnit0.SelectedIndex = cea.cboUnit0.Properties.Items.Cast(Of Object).ToList.FindIndex(Function(i) i.ToString.StartsWith("1"))
            cea.txtName.Text = "RTU-5" : cea.txtEER.Text = "10" : cea.txtCapacity.Text = "60000"
            cea.cmdCalcEER.PerformClick()
            Assert.Equal((u.RECSum + 60000) / (1000 * u.FanPower + 6000), u.CombinedEER, 6)
            Assert.Equal(100 * u.RECSum / (u.RECSum + 60000), u.PercentOALoad, 6)
        End Sub)
    End Sub

    ''' <summary>
    ''' Humid indoor air (70 F, 62 F wet bulb) against -20 F outdoors ices the wheel: the design point
    ''' stops with the warning. The preheat FrostControl estimates brings it clear.
    ''' </summary>
    <Fact>
    Public Sub IcingStopsTheDesignPointUntilTheEstimatedPreheatIsUsed()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            With Conditions()
                .WinterDBOutdoor = -20 : .WinterWBOutdoor = -21 : .WinterWBIndoor = 62
                .WinterHROutdoor = WetBulbHR(-20, -21) : .WinterHRIndoor = WetBulbHR(70, 62)
            End With
            Assert.Equal({" Calculation Terminated"}, Answer(Sub() CalculatedDesignPoint(main, 0)))
            Assert.True(AXOutputs.mfRHError)
            Dim setPoint, capacity As Double
            Assert.Empty(Answer(Sub() FrostControl.Preheat2(setPoint, capacity)))
            Conditions.optFrost = 1 : Conditions.ControlTemperature = setPoint : Conditions.ControlCapacity = capacity
            Assert.Empty(Answer(Sub() CalculatedDesignPoint(main, 0)))
            Assert.False(AXOutputs.mfRHError)
        End Sub)
    End Sub

    ''' <summary>95 F dry bulb, 75 F wet bulb at sea level: about 99 grains/lb, 38.4 Btu/lb, 40 % RH.</summary>
    <Fact>
    Public Sub PsychrometricRelationsAtKnownPoints()
        Dim w As Double = WetBulbHR(95, 75, 14.696)
        Assert.InRange(w, 98, 99.5)
        Assert.InRange(Enthalpy(95, w), 38.2, 38.5)
        Assert.InRange(RelativeHumidity(95, w, 14.696), 0.39, 0.41)
        Assert.Equal(75, WetBulbTemp(95, Enthalpy(95, w), 70, 14.696), 2)
        ' Saturation over water at 32 F, over ice at 0 F.
        Assert.InRange(SaturationHR(32, 0), 26.3, 26.7)
        Assert.InRange(SaturationHR(0, 0), 5.4, 5.6)
        Assert.Equal(12.23, BarometricPressure(5000), 2)
        Assert.True(WetBulbHR(95, 75, BarometricPressure(5000)) > w)
    End Sub

End Class
