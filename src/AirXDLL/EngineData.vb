Namespace Global.AirXDLL

    ''' <summary>
    ''' What a Calculate call works from. Each call reads only its own members (see Calculate).
    ''' Temperatures in F, flows in cfm (SCFM where named), pressures in in. w.c., EATR in percent,
    ''' fan efficiency in percent, costs in $ per kWh or per million Btu, demand in $ per kW.
    ''' </summary>
    Public Class Inputs
        Public ModelID As Integer
        Public ConfigFileLocation As String
        Public Elevation As Double
        ' Design conditions.
        Public OutDBSum, OutWBSum, InDBSum, InWBSum As Double
        Public OutDBWin, OutWBWin, InDBWin, InWBWin As Double
        ' The unit: actual flows, standard flows and leakage.
        Public FreshFlow, OutFlow, FreshSupplyFlow, ExhaustReturnFlow, OutdoorFlow As Double
        Public FreshSCFM, ExhaustSCFM As Double
        Public Wheels As Integer
        Public EATR, OACF, FanPower As Double
        Public Sensible As Boolean
        Public EffValues As New EffectivenessValues
        Public NeededValues As New Values
        ' Frost control: OptFrost 1 is preheat up to ControlTemp, at most Capacity degrees.
        Public OptFrost As Integer
        Public ControlTemp, Capacity As Double
        Public SyvolioSpecial, ExpandedVersion As Boolean
        ' Leakage: the two known plenum pressures, tagged "oa" or "sa" and "ra" or "ea".
        Public SSPress, ESPress As Double
        Public SSPresT, ESPresT As String
        Public FanEff As Double
        Public HasPurge As Boolean
        Public PurgeAngle, TargetEATR, Gap, SealFactor As Double
        ' Annual energy: schedule, weather bins and prices.
        Public City, State As String
        Public NumRows As Integer
        Public Temp As List(Of Double)
        Public DaysIndex As Integer
        Public January, February, March, April, May, June As Boolean
        Public July, August, September, October, November, December As Boolean
        Public Period1, Period2, Period3, Period4, Period5, Period6 As Boolean
        Public HeatingIndex As Integer
        Public HeatingEfficiency, HeatingEER, CoolingEER, FuelCost As Double
        Public WinterElecCost, SummerElecCost, SummerDemandCost As Double
        Public TOD As Boolean
        Public TOD0, TOD1, TOD2, TOD3, TOD4, TOD5 As Double
        Public Metric As Boolean
        ' Unitary equipment for the combined efficiency (0 when none is given).
        Public RTUcapacity, RTUeer As Double
    End Class

    ''' <summary>
    ''' Effectiveness fractions. The plain values are the model's rated values at the unit's flows;
    ''' the Sup values are net of exhaust air transfer and refer to the supply airflow.
    ''' </summary>
    Public Class EffectivenessValues
        Public SensibleEffectiveness, LatentEffectiveness As Double
        Public SupSensibleEffectiveness, SupLatentEffectiveness As Double
        Public WinterSensibleEffectiveness, WinterLatentEffectiveness As Double
        Public WinterSupSensibleEffectiveness, WinterSupLatentEffectiveness As Double
    End Class

    ''' <summary>
    ''' Enthalpies (Btu/lb) of the outdoor (O) and indoor (I) design points, summer and winter.
    ''' </summary>
    Public Class Values
        Public EnthSumO, EnthSumI, EnthWinO, EnthWinI As Double
    End Class

    ''' <summary>
    ''' What a Calculate call returns. Air states are dry bulb and wet bulb (F), humidity ratio
    ''' (grains/lb), enthalpy (Btu/lb) and relative humidity (%); loads are Btu/h, positive when
    ''' the outdoor air carries heat in.
    ''' </summary>
    Public Class Outputs
        Public NeededValues As New Values
        Public EffValues As New EffectivenessValues
        Public FreshSCFM, ExhaustSCFM As Double
        ' Effectiveness fractions: sensible, latent, total x summer, winter x measured at the supply
        ' outlet (M) or net of exhaust air transfer (N).
        Public ESSM, ELSM, ETSM, ESSN, ELSN, ETSN As Double
        Public ESWM, ELWM, ETWM, ESWN, ELWN, ETWN As Double
        ' Supply air: as measured at the outlet (Sup...Sum/Win) and net of transfer (...Net).
        Public SupDBSum, SupHRSum, SupEnthSum, SupDBWin, SupHRWin, SupEnthWin As Double
        Public DBSupSNet, WBSupSNet, HRSupSNet, EnthSupSNet, RHSupSNet, TwbEsts As Double
        Public DbsupwNet, WBsupwNet, HRsupwNet, EnthsupwNet, RHsupwNet, TwbEstw As Double
        ' Exhaust air leaving the wheel.
        Public DbexhsNet, WbexhsNet, HrexhsNet, EnthexhsNet, RhexhsNet As Double
        Public DbexhwNet, WbexhwNet, HrexhwNet, EnthexhwNet, RhexhwNet As Double
        ' Outdoor air entering the wheel in winter, after any preheat.
        Public TempWIn, EnthWIn As Double
        Public PreHeater As Double
        Public OASensSum, OALatentSum, OATotalSum As Double
        Public OARecoveredSensibleSum, OARecoveredLatentSum, OARecoveredSum, OANetSum As Double
        Public OASensibleWin, OALatentWin, OATotalWin As Double
        Public OARecoveredSensibleWin, OARecoveredLatentWin, OARecoveredWin, OANetWin As Double
        ' Capacity saved: cooling in tons, heating in Btu/h.
        Public CLGSav, HTGSav As Double
        Public mfRHError As Boolean
        ' Leakage: total flows, plenum pressures, core pressure drops, fan kW.
        Public SupplyFlow, ReturnFlow, OutdoorFlow, ExhaustFlow As Double
        Public OutdoorPressure, SupplyPressure, ReturnPressure, ExhaustPressure As Double
        Public SupPressDrop, ExhPressDrop, AllowedDP As Double
        Public EATR, OACF, FanPower, PurgeAngle As Double
        Public AverageSupplyFlow, AverageExhaustFlow As Double
        ' Frost control: threshold temperature and the preheat rise in F.
        Public TFrost, Capacity As Double
        ' Combined efficiency: recovery efficiency ratio (Btu/W.h), ERV share of capacity (%).
        Public ErvEER, PercentOALoad, CombinedEER As Double
    End Class

    ''' <summary>
    ''' Annual bin results for one unit. Bin arrays are indexed like the caller's Temp list, 0 to 30;
    ''' energies are Btu (RecCostC and RecCostH too), fan energy kWh, costs $.
    ''' </summary>
    Public Class BinEnergyData
        Public AnnualHours(), MCWB(), BinEnthalpy() As Double
        Public BinVentLoad(), BinRecLoad(), BinNetLoad(), TotPreEnergy() As Double
        ' Preheat energy per bin, added to what the caller passes in.
        Public BinPreheat() As Double
        Public Factor As Double
        ' Season totals; the Venting totals are ventilation loads in Btu.
        Public TotalCoolingHours, TotalVentingCoolingHours, TotalCoolingRecovered, TotalNetCoolingLoad As Double
        Public TotalHeatingHours, TotalVentingHeatingHours, TotalHeatingRecovered, TotalNetHeatingLoad As Double
        Public TotalPreheat As Double
        Public RecCostC, RecCostH, TotalFanKWH As Double
        Public CoolingDollarsSaved, HeatingDollarsSaved, FanDollarsSpent As Double
    End Class

    ''' <summary>
    ''' One warning from a calculation.
    ''' </summary>
    Public Class ErrFlags
        Public Enum ErrTypes
            ''' <summary>Condensation or icing: leaving air would be supersaturated.</summary>
            RHWarning
        End Enum

        Public ErrType As ErrTypes

        Public Sub New(ByVal Type As ErrTypes)
            ErrType = Type
        End Sub
    End Class

End Namespace
