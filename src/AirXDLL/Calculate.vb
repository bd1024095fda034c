Imports DALVIVIO
Imports TELBENEXData

Namespace Global.AirXDLL

    ''' <summary>
    ''' The calculation engine. Each call reads its Inputs, fills the Outputs (and BinEnergyData) it
    ''' is given, and adds an ErrFlags to Errors for each warning. Model data comes from the models
    ''' the program loaded (ModuleData); the wheel's material balance is ChannelSubs', the annual
    ''' bin analysis is OutputFunctions.AllEnergy, and air states come from Psychrometrics at the
    ''' pressure of Inputs.Elevation.
    ''' </summary>
    Public Class Calculate

        ''' <summary>
        ''' One season's air states and loads through a wheel.
        ''' </summary>
        Private Class Season
            Public SupplyNet, SupplyMeasured, Exhaust As AirState
            Public OASensible, OALatent, OATotal As Double
            Public RecSensible, RecLatent, RecTotal, Net As Double
            Public TotalNet, TotalMeasured As Double
            Public Wet As Boolean
        End Class

        ''' <summary>
        ''' Dry bulb, humidity ratio, enthalpy, wet bulb and relative humidity (%) of one air stream.
        ''' </summary>
        Private Class AirState
            Public T, W, H, WB, RH As Double

            Public Sub New(ByVal Tdb As Double, ByVal HR As Double, ByVal P As Double)
                T = Tdb
                W = HR
                H = Enthalpy(T, W)
                WB = WetBulbTemp(T, H, T, P)
                RH = 100 * RelativeHumidity(T, W, P)
            End Sub
        End Class

#Region " Design point "

        ''' <summary>
        ''' Design-point performance of one unit (Full is accepted for the callers; every value is
        ''' always worked out). Standard flows follow from the actual flows and the elevation. The
        ''' effectiveness comes from the model's curve fits, the same terms as
        ''' GlobalFunctions.RatedEffectiveness, at the smaller flow per wheel and the flow ratio;
        ''' on the supply side it is scaled by smaller flow / supply flow (net), and the measured value
        ''' adds the exhaust air transferred into the supply: EATR + (1 - EATR) x net. Loads are
        ''' 4.5 x FreshSCFM x enthalpy difference; net load = outdoor-air load - recovered load. With
        ''' OptFrost 1 the winter outdoor air is preheated toward ControlTemp by at most Capacity
        ''' degrees. mfRHError is set when supply or exhaust air would leave supersaturated.
        ''' </summary>
        Public Sub CalculateOutputs(ByVal Inputs As Inputs, ByVal Outputs As Outputs, ByVal Errors As List(Of ErrFlags), ByVal Full As Boolean)
            Dim P As Double = BarometricPressure(Inputs.Elevation)
            Dim Data As TELBENEXModels.ModelData = ModuleData.MyLoadedModelsCollection.Model(Inputs.ModelID, True).ModelData
            With Outputs
                .FreshSCFM = Inputs.FreshFlow * P / BarometricPressure(0)
                .ExhaustSCFM = Inputs.OutFlow * P / BarometricPressure(0)

                Dim MinFlow As Double = Math.Min(.FreshSCFM, .ExhaustSCFM)
                Dim Ratio As Double = MinFlow / Math.Max(.FreshSCFM, .ExhaustSCFM)
                Dim PerWheel As Double = MinFlow / Math.Max(Inputs.Wheels, 1)
                Dim Es As Double = Fit(Data.A1SENS, Data.A2SENS, Data.A3SENS, Data.A4SENS, Data.A5SENS, Ratio, PerWheel)
                Dim El As Double = 0
                If Not Inputs.Sensible Then El = Fit(Data.A1LAT, Data.A2LAT, Data.A3LAT, Data.A4LAT, Data.A5LAT, Ratio, PerWheel)
                Dim Ns As Double = Es * MinFlow / .FreshSCFM, Nl As Double = El * MinFlow / .FreshSCFM
                Dim Eatr As Double = Inputs.EATR / 100
                Dim Ms As Double = Eatr + (1 - Eatr) * Ns, Ml As Double = Eatr + (1 - Eatr) * Nl

                .EffValues.SensibleEffectiveness = Es : .EffValues.WinterSensibleEffectiveness = Es
                .EffValues.LatentEffectiveness = El : .EffValues.WinterLatentEffectiveness = El
                .EffValues.SupSensibleEffectiveness = Ns : .EffValues.WinterSupSensibleEffectiveness = Ns
                .EffValues.SupLatentEffectiveness = Nl : .EffValues.WinterSupLatentEffectiveness = Nl
                .ESSN = Ns : .ELSN = Nl : .ESWN = Ns : .ELWN = Nl
                .ESSM = Ms : .ELSM = Ml : .ESWM = Ms : .ELWM = Ml

                Dim Rise As Double = 0
                If Inputs.OptFrost = 1 AndAlso Inputs.OutDBWin < Inputs.ControlTemp Then
                    Rise = Math.Min(Inputs.ControlTemp - Inputs.OutDBWin, Inputs.Capacity)
                End If
                ' Outdoor airflow through the preheater: OACF times the total supply flow.
                .PreHeater = 4.5 * 0.24 * Inputs.OACF * .FreshSCFM / (1 - Eatr) * Rise

                Dim Wos As Double = WetBulbHR(Inputs.OutDBSum, Inputs.OutWBSum, P)
                Dim Wis As Double = WetBulbHR(Inputs.InDBSum, Inputs.InWBSum, P)
                Dim Wow As Double = WetBulbHR(Inputs.OutDBWin, Inputs.OutWBWin, P)
                Dim Wiw As Double = WetBulbHR(Inputs.InDBWin, Inputs.InWBWin, P)
                .NeededValues.EnthSumO = Enthalpy(Inputs.OutDBSum, Wos)
                .NeededValues.EnthSumI = Enthalpy(Inputs.InDBSum, Wis)
                .NeededValues.EnthWinO = Enthalpy(Inputs.OutDBWin, Wow)
                .NeededValues.EnthWinI = Enthalpy(Inputs.InDBWin, Wiw)
                .TempWIn = Inputs.OutDBWin + Rise
                .EnthWIn = Enthalpy(.TempWIn, Wow)

                Dim Summer As Season = Process(Inputs.OutDBSum, Wos, 0, Inputs.InDBSum, Wis, Ns, Nl, Ms, Ml, .FreshSCFM, .ExhaustSCFM, P)
                .SupDBSum = Summer.SupplyMeasured.T : .SupHRSum = Summer.SupplyMeasured.W : .SupEnthSum = Summer.SupplyMeasured.H
                .DBSupSNet = Summer.SupplyNet.T : .WBSupSNet = Summer.SupplyNet.WB : .HRSupSNet = Summer.SupplyNet.W
                .EnthSupSNet = Summer.SupplyNet.H : .RHSupSNet = Summer.SupplyNet.RH : .TwbEsts = Summer.SupplyNet.WB
                .DbexhsNet = Summer.Exhaust.T : .WbexhsNet = Summer.Exhaust.WB : .HrexhsNet = Summer.Exhaust.W
                .EnthexhsNet = Summer.Exhaust.H : .RhexhsNet = Summer.Exhaust.RH
                .OASensSum = Summer.OASensible : .OALatentSum = Summer.OALatent : .OATotalSum = Summer.OATotal
                .OARecoveredSensibleSum = Summer.RecSensible : .OARecoveredLatentSum = Summer.RecLatent
                .OARecoveredSum = Summer.RecTotal : .OANetSum = Summer.Net
                .ETSN = Summer.TotalNet : .ETSM = Summer.TotalMeasured

                Dim Winter As Season = Process(Inputs.OutDBWin, Wow, Rise, Inputs.InDBWin, Wiw, Ns, Nl, Ms, Ml, .FreshSCFM, .ExhaustSCFM, P)
                .SupDBWin = Winter.SupplyMeasured.T : .SupHRWin = Winter.SupplyMeasured.W : .SupEnthWin = Winter.SupplyMeasured.H
                .DbsupwNet = Winter.SupplyNet.T : .WBsupwNet = Winter.SupplyNet.WB : .HRsupwNet = Winter.SupplyNet.W
                .EnthsupwNet = Winter.SupplyNet.H : .RHsupwNet = Winter.SupplyNet.RH : .TwbEstw = Winter.SupplyNet.WB
                .DbexhwNet = Winter.Exhaust.T : .WbexhwNet = Winter.Exhaust.WB : .HrexhwNet = Winter.Exhaust.W
                .EnthexhwNet = Winter.Exhaust.H : .RhexhwNet = Winter.Exhaust.RH
                .OASensibleWin = Winter.OASensible : .OALatentWin = Winter.OALatent : .OATotalWin = Winter.OATotal
                .OARecoveredSensibleWin = Winter.RecSensible : .OARecoveredLatentWin = Winter.RecLatent
                .OARecoveredWin = Winter.RecTotal : .OANetWin = Winter.Net
                .ETWN = Winter.TotalNet : .ETWM = Winter.TotalMeasured

                ' Capacity saved: recovered cooling in tons; recovered heating plus the preheat.
                .CLGSav = .OARecoveredSum / 12000
                .HTGSav = Math.Abs(.OARecoveredWin) + .PreHeater
                .mfRHError = Summer.Wet Or Winter.Wet
                If .mfRHError Then Errors.Add(New ErrFlags(ErrFlags.ErrTypes.RHWarning))
            End With
        End Sub

        ''' <summary>
        ''' The model's effectiveness curve fit (GlobalFunctions.EffectivenessFit) for flow ratio r (at
        ''' most 1) and smaller flow q per wheel, held between 0 and 0.99.
        ''' </summary>
        Private Shared Function Fit(ByVal A1 As Double, ByVal A2 As Double, ByVal A3 As Double, ByVal A4 As Double, ByVal A5 As Double,
                                    ByVal Ratio As Double, ByVal Flow As Double) As Double
            Return Math.Max(0, Math.Min(GlobalFunctions.EffectivenessFit(A1, A2, A3, A4, A5, Ratio, Flow), 0.99))
        End Function

        ''' <summary>
        ''' Outdoor air To/Wo, raised by Rise degrees of preheat, passes a wheel of net (Ns, Nl) and
        ''' measured (Ms, Ml) supply effectiveness against room air Ti/Wi. The exhaust takes up what
        ''' the net supply gives, scaled by supply / exhaust flow. Recovered loads count the wheel
        ''' only, from the preheated state.
        ''' </summary>
        Private Shared Function Process(ByVal T0 As Double, ByVal Wo As Double, ByVal Rise As Double, ByVal Ti As Double, ByVal Wi As Double,
                                        ByVal Ns As Double, ByVal Nl As Double, ByVal Ms As Double, ByVal Ml As Double,
                                        ByVal Supply As Double, ByVal Exhaust As Double, ByVal P As Double) As Season
            Dim S As New Season
            Dim T As Double = T0 + Rise
            S.SupplyNet = New AirState(T - Ns * (T - Ti), Wo - Nl * (Wo - Wi), P)
            S.SupplyMeasured = New AirState(T - Ms * (T - Ti), Wo - Ml * (Wo - Wi), P)
            S.Exhaust = New AirState(Ti + Supply / Exhaust * (T - S.SupplyNet.T), Wi + Supply / Exhaust * (Wo - S.SupplyNet.W), P)

            Dim Mass As Double = 4.5 * Supply
            Dim Cp As Double = 0.24 + 0.444 * Wo / 7000
            Dim Ho As Double = Enthalpy(T, Wo), Hi As Double = Enthalpy(Ti, Wi)
            S.OASensible = Mass * Cp * (T0 - Ti)
            S.OATotal = Mass * (Enthalpy(T0, Wo) - Hi)
            S.OALatent = S.OATotal - S.OASensible
            S.RecSensible = Mass * Cp * (T - S.SupplyNet.T)
            S.RecTotal = Mass * (Ho - S.SupplyNet.H)
            S.RecLatent = S.RecTotal - S.RecSensible
            S.Net = S.OATotal - S.RecTotal
            S.TotalNet = (Ho - S.SupplyNet.H) / (Ho - Hi)
            S.TotalMeasured = (Ho - S.SupplyMeasured.H) / (Ho - Hi)
            S.Wet = S.SupplyNet.RH > 100 Or S.Exhaust.RH > 100
            Return S
        End Function

#End Region

#Region " Leakage "

        ''' <summary>
        ''' Material balance of a standard matrix (no purge sector) for FreshFlow and OutFlow: seal
        ''' leakage, carry-over, core pressure drops from the model's B1, EATR, OACF and fan power,
        ''' through ChannelSubs.PurgeLeakage.
        ''' </summary>
        Public Sub CalculateLeakage(ByVal Inputs As Inputs, ByVal Outputs As Outputs, ByVal Errors As List(Of ErrFlags))
            Wheel(Inputs, Inputs.FreshFlow, Inputs.OutFlow, 0, Outputs)
        End Sub

        ''' <summary>
        ''' The same for a channel matrix with a purge sector. With HasPurge the sector is PurgeAngle;
        ''' otherwise it is the angle (0 to 30 degrees) that brings EATR down to TargetEATR, found by
        ''' halving the interval, or 0 when the wheel stays below TargetEATR without purge.
        ''' </summary>
        Public Sub CalculateLeakageP(ByVal Inputs As Inputs, ByVal Outputs As Outputs, ByVal Errors As List(Of ErrFlags))
            Dim Angle As Double = Inputs.PurgeAngle
            If Not Inputs.HasPurge Then
                Dim Lo As Double = 0, Hi As Double = 30
                If Wheel(Inputs, Inputs.FreshSupplyFlow, Inputs.ExhaustReturnFlow, 0, Outputs) <= Inputs.TargetEATR Then Hi = 0
                Do While Hi - Lo > 0.01
                    Angle = (Lo + Hi) / 2
                    If Wheel(Inputs, Inputs.FreshSupplyFlow, Inputs.ExhaustReturnFlow, Angle, Outputs) > Inputs.TargetEATR Then
                        Lo = Angle
                    Else
                        Hi = Angle
                    End If
                Loop
                Angle = Hi
            End If
            Wheel(Inputs, Inputs.FreshSupplyFlow, Inputs.ExhaustReturnFlow, Angle, Outputs)
        End Sub

        ''' <summary>
        ''' Runs ChannelSubs.PurgeLeakage on a scratch unit in place of gTempUnit, which is restored
        ''' afterwards, and copies its results. The known pressures are SSPress at the outdoor ("oa")
        ''' or supply plenum and ESPress at the return ("ra") or exhaust plenum. Returns the EATR.
        ''' </summary>
        Private Shared Function Wheel(ByVal Inputs As Inputs, ByVal Supply As Double, ByVal Exhaust As Double, ByVal Angle As Double,
                                      ByVal Outputs As Outputs) As Double
            Dim Data As TELBENEXModels.ModelData = ModuleData.MyLoadedModelsCollection.Model(Inputs.ModelID, True).ModelData
            Dim Mode As Integer = If(Inputs.SSPresT = "oa", 1, 3) + If(Inputs.ESPresT = "ra", 0, 1)
            Dim Unit As New clsUnit
            Unit.FreshSupplyFlow = Supply
            Unit.ExhaustReturnFlow = Exhaust
            Unit.Wheels = Inputs.Wheels
            Unit.FanEfficiency = Inputs.FanEff
            Unit.PurgeAngle = Angle

            Dim Saved As clsUnit = gTempUnit
            gTempUnit = Unit
            Try
                ChannelSubs.SetWheel(Data)
                ChannelSubs.PurgeLeakage(Mode, Inputs.SSPress, Inputs.ESPress)
            Finally
                gTempUnit = Saved
            End Try

            With Outputs
                .SupplyFlow = Unit.TotalSupplyFlow
                .ReturnFlow = Unit.TotalReturnFlow
                .OutdoorFlow = Unit.OutdoorFlow
                .ExhaustFlow = Unit.ExhaustFlow
                .OutdoorPressure = Unit.OutdoorPressure
                .SupplyPressure = Unit.SupplyPressure
                .ReturnPressure = Unit.ReturnPressure
                .ExhaustPressure = Unit.ExhaustPressure
                .SupPressDrop = Unit.SupplyPressureDrop
                .ExhPressDrop = Unit.ExhaustPressureDrop
                .AllowedDP = Data.MAXDELTA
                .EATR = Unit.EATR
                .OACF = Unit.OACF
                .FanPower = Unit.FanPower
                .AverageSupplyFlow = gloAverageSupplyFlow
                .AverageExhaustFlow = gloAverageExhaustFlow
                .PurgeAngle = Angle
            End With
            Return Unit.EATR
        End Function

#End Region

#Region " Annual energy "

        ''' <summary>
        ''' Annual bin analysis of one unit: OutputFunctions.AllEnergy runs with this unit alone in
        ''' the project's unit list and on a scratch OutputVariables holding the caller's bins (Temp,
        ''' NumRows) and indoor enthalpies; both are restored afterwards. The schedule, weather city,
        ''' prices and frost settings are the project's design conditions, from which the callers
        ''' fill the matching Inputs. BinPreheat gets this unit's preheat per bin added.
        ''' </summary>
        Public Sub CalculateEnergy(ByVal Inputs As Inputs, ByVal Outputs As Outputs, ByVal BinData As BinEnergyData, ByVal Errors As List(Of ErrFlags))
            Dim Unit As New clsUnit
            Unit.FreshSCFM = Inputs.FreshSCFM
            Unit.ExhaustSCFM = Inputs.ExhaustSCFM
            Unit.OutdoorFlow = Inputs.OutdoorFlow
            Unit.SupSensibleEffectiveness = Inputs.EffValues.SupSensibleEffectiveness
            Unit.SupLatentEffectiveness = Inputs.EffValues.SupLatentEffectiveness
            Unit.FanPower = Inputs.FanPower

            Dim Bins As New OutputVariables
            With Bins
                .Temp = Inputs.Temp
                .mNumRows = Inputs.NumRows
                .Enthsumi = Inputs.NeededValues.EnthSumI
                .Enthwini = Inputs.NeededValues.EnthWinI
                ReDim .TotES(1, 30), .VLoad(1, 30), .RLoad(1, 30), .NLoad(1, 30), .PreLoad(1, 30), .TotPreUnit(1, 30), .ES(1, 30)
                ReDim .MaxDemFac(12, 1), .FanDemFac(12, 1)
                ReDim .RecLdC(1), .RecLdH(1), .FanLd(1), .RecCostC(1), .RecCostH(1), .FanCost(1)
            End With

            Dim Project As TELBENEXProjects.TELBENEXProject = gProjectData
            Dim SavedUnits As List(Of clsUnit) = Project.TELBENEXGlobalPD.ModelArrayList
            Dim SavedOutputs As OutputVariables = ModuleData.AXOutputs
            Project.TELBENEXGlobalPD.ModelArrayList = New List(Of clsUnit) From {Unit}
            ModuleData.AXOutputs = Bins
            Try
                OutputFunctions.AllEnergy()
            Finally
                Project.TELBENEXGlobalPD.ModelArrayList = SavedUnits
                ModuleData.AXOutputs = SavedOutputs
            End Try

            With Bins
                BinData.AnnualHours = .Hours
                BinData.MCWB = .WetBulb
                BinData.BinEnthalpy = .EnthB
                BinData.BinVentLoad = .VentLoad
                BinData.BinRecLoad = .RecLoad
                BinData.BinNetLoad = .NetLoad
                BinData.TotPreEnergy = .PreheatLoad
                If BinData.BinPreheat Is Nothing Then ReDim BinData.BinPreheat(30)
                For I As Integer = 0 To Math.Min(30, BinData.BinPreheat.GetUpperBound(0))
                    BinData.BinPreheat(I) += .PreheatLoad(I)
                Next
                BinData.Factor = .Factor
                BinData.TotalCoolingHours = .HRSTotC
                BinData.TotalVentingCoolingHours = .VENTTotC
                BinData.TotalCoolingRecovered = .RECTotC
                BinData.TotalNetCoolingLoad = .NETTotC
                BinData.TotalHeatingHours = .HRSTotH
                BinData.TotalVentingHeatingHours = .VENTTotH
                BinData.TotalHeatingRecovered = .RECTotH
                BinData.TotalNetHeatingLoad = .NETTotH
                BinData.TotalPreheat = .SeasonalPreheat
                BinData.RecCostC = .RecLdC(0)
                BinData.RecCostH = .RecLdH(0)
                BinData.TotalFanKWH = .FanLd(0)
                BinData.CoolingDollarsSaved = .RecCostC(0)
                BinData.HeatingDollarsSaved = .RecCostH(0)
                BinData.FanDollarsSpent = .FanCost(0)
                Outputs.TwbEstw = .TwbEsts
                Outputs.mfRHError = .mfRHError
            End With
            If Outputs.mfRHError Then Errors.Add(New ErrFlags(ErrFlags.ErrTypes.RHWarning))
        End Sub

        ''' <summary>
        ''' The same bin analysis; the RH warning is also in Outputs.mfRHError.
        ''' </summary>
        Public Sub CalculateAllEnergy(ByVal Inputs As Inputs, ByVal Outputs As Outputs, ByVal BinData As BinEnergyData, ByVal Errors As List(Of ErrFlags))
            CalculateEnergy(Inputs, Outputs, BinData, Errors)
        End Sub

#End Region

#Region " Combined efficiency and frost "

        ''' <summary>
        ''' Recovered summer load at design, 4.5 x FreshSCFM x (EnthSumO - supply enthalpy) with the
        ''' supply from the net effectiveness; the recovery efficiency ratio RER = load / fan W; the
        ''' ERV's share of capacity Y = 100 x load / (load + unitary capacity); and the combined
        ''' efficiency (load + unitary capacity) / (fan W + unitary W), unitary W = capacity / EER.
        ''' A zero capacity or EER counts as no unitary equipment.
        ''' </summary>
        Public Sub CalculateEER(ByVal Inputs As Inputs, ByVal Outputs As Outputs, ByVal Errors As List(Of ErrFlags))
            Dim P As Double = BarometricPressure(Inputs.Elevation)
            With Inputs
                Dim Wo As Double = WetBulbHR(.OutDBSum, .OutWBSum, P)
                Dim Wi As Double = WetBulbHR(.InDBSum, .InWBSum, P)
                Dim Hs As Double = Enthalpy(.OutDBSum - .EffValues.SupSensibleEffectiveness * (.OutDBSum - .InDBSum),
                                            Wo - .EffValues.SupLatentEffectiveness * (Wo - Wi))
                Dim Q As Double = 4.5 * .FreshSCFM * (.NeededValues.EnthSumO - Hs)
                Dim FanW As Double = 1000 * .FanPower
                Dim UnitaryW As Double = If(.RTUeer > 0, .RTUcapacity / .RTUeer, 0)
                Outputs.OARecoveredSum = Q
                Outputs.ErvEER = If(FanW > 0, Q / FanW, 0)
                Outputs.PercentOALoad = If(Q + .RTUcapacity > 0, 100 * Q / (Q + .RTUcapacity), 0)
                Outputs.CombinedEER = If(FanW + UnitaryW > 0, (Q + .RTUcapacity) / (FanW + UnitaryW), 0)
            End With
        End Sub

        ''' <summary>
        ''' Frost threshold and preheat for the winter design. The outdoor air is taken at 80 %
        ''' relative humidity; frost forms when the straight line from it to the indoor state crosses
        ''' the saturation curve. TFrost is the warmest outdoor temperature (down to -60 F) at which
        ''' it does, and Capacity the rise from the outdoor design temperature to TFrost. When the
        ''' design is warmer, TFrost is the outdoor design temperature and Capacity 0.
        ''' </summary>
        Public Sub CalculatePreHeat2(ByVal Inputs As Inputs, ByVal Outputs As Outputs, ByVal Errors As List(Of ErrFlags))
            Dim P As Double = BarometricPressure(Inputs.Elevation)
            Dim Ti As Double = Inputs.InDBWin
            Dim Wi As Double = WetBulbHR(Ti, Inputs.InWBWin, P)
            Dim Lo As Double = -60, Hi As Double = Ti
            If Not Frosts(Lo, Ti, Wi, P) Then Hi = Lo
            Do While Hi - Lo > 0.01
                Dim T As Double = (Lo + Hi) / 2
                If Frosts(T, Ti, Wi, P) Then Lo = T Else Hi = T
            Loop
            If Inputs.OutDBWin < Lo Then
                Outputs.TFrost = Lo
                Outputs.Capacity = Lo - Inputs.OutDBWin
            Else
                Outputs.TFrost = Inputs.OutDBWin
                Outputs.Capacity = 0
            End If
        End Sub

        Private Shared Function Frosts(ByVal Tout As Double, ByVal Ti As Double, ByVal Wi As Double, ByVal P As Double) As Boolean
            Dim Wo As Double = HumidityRatio(0.8, Tout, P)
            For K As Integer = 1 To 99
                If Wo + (Wi - Wo) * K / 100 > HumidityRatio(1, Tout + (Ti - Tout) * K / 100, P) Then Return True
            Next
            Return False
        End Function

#End Region

    End Class

End Namespace
