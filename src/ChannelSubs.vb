Imports TELBENEXData
Imports DevExpress.XtraEditors

''' <summary>
''' All state is held in Shared fields and passed between the routines through them, so one
''' calculation must finish before another starts. The order is ChannelLeak, then CalculateLeakageP,
''' then PurgeLeakage, then PurgeIteration, which calls Purge and PurgeSealLeakage.
''' </summary>
Public Class ChannelSubs
    Private Shared Index As Integer
    Private Shared P1, P2, P3, P4 As Double
    Private Shared Loading, Change As Boolean
    Private Shared mfChMethod As Boolean
    Private Shared TargetEATR As Double
    Private Shared SAPressure, RAPressure, EAPressure, OAPressure, DeltaPSupply, DeltaPReturn, B, Bmod, Bmodsupply, Bmodpurge As Double
    Private Shared OD, Seal, Rim, Hub, Core, SealPath As Double
    Private Shared L, Spacing As Double
    Private Shared RPM, Void, H As Double
    Private Shared WheelFlowArea, PurgeFlow, SupplyArea, PurgeArea As Double
    Private Shared SAFlowIn, RAFlowOut, SAFlow, RAFlow As Double
    Private Shared OuterSealLeakage, InnerSealLeakage, FreshAirAdded As Double
    Private Shared OACF, EATR, OATTotal, EATTotal As Double
    Private Shared NSpokes, Mode As Integer
    Private Shared PSup, PExh As Double

#Region " ChannelLeak Subroutine Section "

    ''' <summary>
    ''' Works out leakage for gTempUnit and appends a separate copy of it to the project's unit
    ''' list, or for ReCalc copies it into record curRow. An unrecognised fan setup exits before
    ''' anything is calculated or added.
    ''' </summary>
    Public Shared Sub ChannelLeak(ByVal isNewUnit As Boolean, ByVal curRow As Integer)


        'Entry point for calculations
        'the purpose of this subroutine is to set up global variables necessary to determine
        'Whether or not there is pressure and/or flow across the exhaust wheel.

        'Pressure variables (from models.mdb)
        'there are four different pressure variables, potentially. P4 (corresponding to EXPR in
        'the models.mdb) will be equal to P3 (corresponding to SUPPRESS).

        'Flow variable (from models.mdb)
        'if the exhaust wheel is purged, there will be exhaust air carried over.  The amount of
        'exhaust air carried over is called the ""core purge loss"". It is a function of
        'rpm and sector angle, the maximum amount of energy stored in the core
        'is a function of rpm, sector angle, and the energy capacity
        '(determined by the wheel cross-sectional area which must be calculated from the wheel
        'diameter, corrected for the hub).

        Dim Model As AirXOEMModels.OEMModel
        Model = _
            ModuleData.MyLoadedOEMModelsCollection. _
                OEMModel(TelbeNexGlobals.gTempUnit.OEMmodel)

        Dim ModelData As TELBENEXModels.ModelData
        Dim msg, title As String


        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'SEARCHES THROUGH THE MODELS MASTER TABLE TO DETERMINE OUTDOOR AIR
        'PLENUM, SUPPLY AIR PLENUM, RETURN AIR PLENUM, AND EXHAUST AIR PLENUM
        'OPERATING PRESSURES
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Dim Ex As Double, Sup As Double


        TelbeNexGlobals.gTempUnit.PurgeAngle = Model.PurgeAngle + TelbeNexGlobals.gdPAOffset

        'Determine which operating pressure goes with which plenum (oa, sa, ra, or ea)

        If Model.SupplyPlenum = "oa" Then
            P1 = Model.SupplyPressure
        Else
            P2 = Model.SupplyPressure
        End If

        If Model.ExhaustPlenum = "ra" Then
            P3 = Model.ExhaustPressure
        Else
            P4 = Model.ExhaustPressure
        End If

        'Change the fan setup into an integer

        Select Case Model.FanSetup
            Case "pull-pull"
                Index = 1
            Case "push-push"
                Index = 2
            Case "pushs-pulle"
                Index = 3
            ' Index 0 and the early exit leave gTempUnit.FanSetup and the project list untouched.
            Case Else
                XtraMessageBox.Show("There is a problem with your fan setup in the models data file", _
                    "Fan setup not accepted", _
                    MessageBoxButtons.OK, _
                    MessageBoxIcon.None)
                Index = 0
                Exit Sub
        End Select

        TelbeNexGlobals.gTempUnit.FanSetup = Index

        With Model
            ' Mode 1 means the supply pressure is known at OA and the exhaust pressure at RA. Mode
            ' 2 is OA and EA, mode 3 is SA and RA, and mode 4 is SA and EA. Any plenum text other
            ' than "oa" counts as SA, and any other than "ra" counts as EA.
            If .SupplyPlenum = "oa" Then
                If .ExhaustPlenum = "ra" Then
                    Mode = 1
                Else
                    Mode = 2
                End If
            Else
                If .ExhaustPlenum = "ra" Then
                    Mode = 3
                Else
                    Mode = 4
                End If
            End If
        End With

        Select Case Mode
            Case 1
                Sup = P1
                Ex = P3
            Case 2
                Sup = P1
                Ex = P4
            Case 3
                Sup = P2
                Ex = P3
            Case 4
                Sup = P2
                Ex = P4
        End Select

        ' Makes the application folder the current directory, so relative paths used afterwards
        ' resolve there.
        ChDir(My.Application.Info.DirectoryPath)

        ModelData = ModuleData.MyLoadedModelsCollection. _
     Model(TelbeNexGlobals.gsLeakageModel).ModelData

        SetWheel(ModelData)
        TelbeNexGlobals.gloAllowedDP = ModelData.MAXDELTA
        CalculateLeakageP()
        With TelbeNexGlobals.gTempUnit

            ' Each flow is multiplied by 0.075 over the current air density. At a density of 0.060
            ' that factor is 1.25.
            Call RatedEffectiveness(TelbeNexGlobals.gsLeakageModel, _
                (0.075 / TelbeNexGlobals.gloAirDensity * .FreshSupplyFlow), (0.075 / TelbeNexGlobals.gloAirDensity * .ExhaustReturnFlow))

        End With

        'Check for pressure drop max limits
        'first take the larger of supply or exhaust drop

        If TelbeNexGlobals.gTempUnit.SupplyPressureDrop > TelbeNexGlobals.gloAllowedDP _
            Or TelbeNexGlobals.gTempUnit.ExhaustPressureDrop > TelbeNexGlobals.gloAllowedDP Then

            msg = "There is a problem with the core pressure drop."

            If TelbeNexGlobals.gTempUnit.SupplyPressureDrop > TelbeNexGlobals.gloAllowedDP Then
                msg = msg & vbCrLf & vbCrLf & _
                    "The supply-side core pressure drop exceeds the allowable pressure drop,"

                msg = msg & vbCrLf & "which is " & _
                      AXConversions.PressureToDisplay(TelbeNexGlobals.gloAllowedDP) & _
                        IIf((TelbeNexGlobals.gloMetric = False), " in.wc", " Pascals").ToString

            End If

            If TelbeNexGlobals.gTempUnit.ExhaustPressureDrop > TelbeNexGlobals.gloAllowedDP Then
                msg = msg & vbCrLf & vbCrLf & _
                    "The exhaust-side core pressure drop exceeds the allowable pressure drop,"

                msg = msg & vbCrLf & "which is " & _
                      AXConversions.PressureToDisplay(TelbeNexGlobals.gloAllowedDP) & _
                        IIf((TelbeNexGlobals.gloMetric = False), " in.wc", " Pascals").ToString

            End If

            msg = msg & vbCrLf & vbCrLf & _
               "You might consider the use of a cassette with a larger diameter wheel."

            msg = msg & vbCrLf & "In order to do this, you need to delete this unit from the project list" & _
                    " and select a different one"

            title = "Pressure Drop Check"
            XtraMessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.None)

        End If

        '----------------------------------------------------------------------

        Dim LeakTU As TELBENEXData.clsUnit = If(isNewUnit, New TELBENEXData.clsUnit, TelbeNexGlobals.gProjectData.TELBENEXGlobalPD.ModelArrayList(curRow))

        With TelbeNexGlobals.gTempUnit
            LeakTU.Cassette = .Cassette
            LeakTU.OEMmodel = .OEMmodel
            LeakTU.OEMmodelName = .OEMmodelName
            LeakTU.Sensible = .Sensible
            LeakTU.TotalSupplyFlow = .TotalSupplyFlow
            LeakTU.FreshSupplyFlow = .FreshSupplyFlow
            LeakTU.TotalReturnFlow = .TotalReturnFlow
            LeakTU.ExhaustReturnFlow = .ExhaustReturnFlow
            LeakTU.ExhaustFlow = .ExhaustFlow
            LeakTU.OutdoorFlow = .OutdoorFlow
            LeakTU.FreshSCFM = .FreshSCFM
            LeakTU.ExhaustSCFM = .ExhaustSCFM
            LeakTU.Depth = .Depth
            LeakTU.Diameter = .Diameter
            LeakTU.SealWidth = .SealWidth
            LeakTU.ExhaustPressureDrop = .ExhaustPressureDrop
            LeakTU.SupplyPressureDrop = .SupplyPressureDrop
            LeakTU.SupplyPressure = .SupplyPressure
            LeakTU.ReturnPressure = .ReturnPressure
            LeakTU.ExhaustPressure = .ExhaustPressure
            LeakTU.OutdoorPressure = .OutdoorPressure
            LeakTU.FanSetup = .FanSetup
            LeakTU.FanEfficiency = .FanEfficiency
            LeakTU.FanPower = .FanPower
            LeakTU.EATR = .EATR
            LeakTU.OACF = .OACF
            LeakTU.Wheels = .Wheels
            LeakTU.Purge = .Purge
            LeakTU.UnitTag = .UnitTag

            If LeakTU.Purge Then LeakTU.PurgeAngle = .PurgeAngle - TelbeNexGlobals.gdPAOffset


            ' Energy-efficiency results are reset for the new entry. EERDone = False marks them as
            ' not yet calculated.
            LeakTU.EERDone = False
            LeakTU.RTUCapacity = 0
            LeakTU.RTUEER = 0
            LeakTU.EER = 0
            LeakTU.PercentOALoad = 0
            LeakTU.CombinedEER = 0

        End With

        If isNewUnit Then TelbeNexGlobals.gProjectData.TELBENEXGlobalPD.ModelArrayList.Add(LeakTU)
        TelbeNexGlobals.gfChangesMade = True
        TelbeNexGlobals.gfFans = False

    End Sub

    ''' <summary>
    ''' Loads a model's wheel geometry and core coefficient into the shared state that PurgeLeakage
    ''' works on; ChannelLeak and the engine (AirXDLL.Calculate) both start from it.
    ''' </summary>
    Friend Shared Sub SetWheel(ByVal ModelData As TELBENEXModels.ModelData)
        Seal = ModelData.SEALDIM
        Rim = ModelData.WHEELOD
        Hub = ModelData.WHEELID
        Core = ModelData.WHEELDEPTH
        Spacing = ModelData.SPACING

        ' Void is held as a percent, so every later use divides by 100 again. For example, 0.85
        ' becomes 85.
        Void = ModelData.VOIDFRACTION * 100
        RPM = ModelData.WHEELRPM
        NSpokes = ModelData.NUMSPOKES
        B = ModelData.B1
        OD = ModelData.WHEELOD
        L = ModelData.SEALDIM
    End Sub

#End Region

#Region " CalculateLeakageP Subroutine Section "

    Public Shared Sub CalculateLeakageP()

        Dim dP As Double
        Dim SupP As Double, ExP As Double

        ' Uses the Mode already set by ChannelLeak. An unset Mode leaves SupP and ExP at 0.
        Select Case Mode
            Case 1
                SupP = P1 : ExP = P3
            Case 2
                SupP = P1 : ExP = P4
            Case 3
                SupP = P2 : ExP = P3
            Case 4
                SupP = P2 : ExP = P4
        End Select

        'get the supply and return plenum pressures corrected by purge angle effects.
        PurgeLeakage(Mode, SupP, ExP)

        ' Read after PurgeLeakage has stored the solved pressures. Purge flow runs from outdoor to
        ' return, so a zero or negative difference triggers only a warning and the calculation
        ' carries on.
        dP = TelbeNexGlobals.gTempUnit.OutdoorPressure - TelbeNexGlobals.gTempUnit.ReturnPressure

        If dP <= 0 Then
            XtraMessageBox.Show("The driving pressures for purge are incorrect." & vbCrLf & _
            "Results are not valid", "Purge pressure check", _
                MessageBoxButtons.OK, MessageBoxIcon.None)
        End If

        ' Replaces P1 to P4 with the solved plenum pressures.
        With TelbeNexGlobals.gTempUnit
            P1 = .OutdoorPressure
            P2 = .SupplyPressure
            P3 = .ReturnPressure
            P4 = .ExhaustPressure
        End With

    End Sub

#End Region

#Region " FanPower Subroutine Section "

    Public Shared Sub FanPower()

        With TelbeNexGlobals.gTempUnit


        End With

    End Sub

#End Region

#Region " Purge Subroutine Section "

    Public Shared Sub Purge()
        '----------------------------------------------------------------------------------
        '** PURGE VARIABLES **
        '
        'H = wheel spacing which is hardwired in to the models file
        'celea = exhaust air carry-over due to rotation
        'ctime = passage time
        'barea = purge flow per unit of purge flow area
        'm = purge flow term used in the carry-over equations

        Dim ctime, celea, m, barea, voloss As Double
        Dim XDum As Double

        H = Spacing

        'Calculate time for rotor to travel through the purge sector
        Try
            ' Minutes the rotor spends in the purge sector. With a 10° angle at 20 RPM this is
            ' 10/360/20 = 0.00139 min.
            ctime = TelbeNexGlobals.gTempUnit.PurgeAngle / 360 / RPM
        Catch
        End Try

        Try
            ' Core depth in inches divided by passage time, converted to feet per minute. A 10 in
            ' core over 0.00139 min gives about 600 ft/min.
            celea = Core / ctime / 12
        Catch
        End Try

        ' Purge flow per ft² of open purge-sector face. WheelFlowArea is in in², hence the /144,
        ' and it already covers half the wheel, hence the angle over 180.
        barea = PurgeFlow / (Void / 100 * (WheelFlowArea / 144) * (TelbeNexGlobals.gTempUnit.PurgeAngle / 180))

        'Carryover 1 (celea1)
        m = barea * 2 * H / 12

        Try
            voloss = 0.75 * m * (12 / H)
        Catch
        End Try

        ' If rotation carry-over is at least the purge term, exhaust is carried over and no
        ' outdoor air is counted here.
        XDum = celea - voloss

        If XDum >= 0 Then

            'If there is exhaust air carried over
            Try
                EATTotal = (celea - barea) * (WheelFlowArea / 144 * TelbeNexGlobals.gTempUnit.PurgeAngle / 180) * (Void / 100)
            Catch
            End Try
            OATTotal = 0.0#
        Else
            'Carryover 2 (celea2)

            Dim Z As Double

            Try
                ' In this branch celea < 0.75*m*12/H, so 4/3*celea*(H/12)/m is below 1 and the
                ' square root stays real. Z then lies between 0 and H while celea and m are not
                ' negative.
                Z = H * Math.Sqrt(1 - (4 / 3 * celea * (H / 12)) / m)
            Catch
            End Try

            'Carryover 2 (Term 2)
            Try
                XDum = 3 * m / 4 * (2 / 3 - Z / H + _
                    (Z / H) ^ 3 / 3) / ((H - Z) / 12)
            Catch
            End Try

            'Carryover 2 (Term 3)
            Try
                EATTotal = ((celea - XDum) * ((H - Z) / H) * (WheelFlowArea / 144 _
                    * TelbeNexGlobals.gTempUnit.PurgeAngle / 180) * (Void / 100))
            Catch
            End Try


            'Carryover 2 (Term 4)
            Dim delta As Double

            Try
                delta = 3 * m / 4 * (1 - (Z / H) ^ 2 / 3) / (H / 12)
            Catch
            End Try

            'Carryover 2 (Term 5)
            Try
                OATTotal = (delta - celea) * (Z / H) * (WheelFlowArea / 144 _
                    * TelbeNexGlobals.gTempUnit.PurgeAngle / 180) * (Void / 100)
            Catch
            End Try

        End If

    End Sub

#End Region

#Region " PurgeLeakage Subroutine Section "

    Public Shared Sub PurgeLeakage(ByVal M As Integer, ByVal PSupply As Double, ByVal PExhaust As Double)

        'Mode is set to let us know the relationship between supply, exhaust, outdoor and return plenums

        'Establish initial conditions

        Mode = M
        PSup = PSupply
        PExh = PExhaust

        Cursor.Current = Cursors.WaitCursor

        ' Flows are per wheel, so Wheels must not be zero.
        SAFlowIn = TelbeNexGlobals.gTempUnit.FreshSupplyFlow / TelbeNexGlobals.gTempUnit.Wheels
        RAFlowOut = TelbeNexGlobals.gTempUnit.ExhaustReturnFlow / TelbeNexGlobals.gTempUnit.Wheels

        SAFlow = SAFlowIn
        RAFlow = RAFlowOut

        OuterSealLeakage = 0
        InnerSealLeakage = 0

        ' Starting guess only; PurgeIteration replaces it from the pressure difference. For
        ' example, 5000 cfm at 10° gives 277.8.
        PurgeFlow = SAFlowIn * (TelbeNexGlobals.gTempUnit.PurgeAngle / 180)


        ' Fixed count of 5 by 5 passes with no convergence test. The outer adjustment runs only
        ' for J = 1 to 4, so the last inner results are the ones stored.
        For J As Integer = 1 To 5
            For I As Integer = 1 To 5

                PurgeIteration()
                Dim OACFTemp, ThirdSealL As Double
                OACFTemp = OACF * SAFlowIn
                ' Return flow plus the extra outdoor air above the per-wheel supply.
                ThirdSealL = RAFlowOut + (OACFTemp - SAFlowIn)
                'Take the Purge Loss from the SAFlow so that we get SAFlowIn (Design Supply Flow).
                SAFlow = OACFTemp - PurgeFlow

                'Add the loss across the outside seal of the cassette to the return
                ' in order to get the total loss across the cassette.
                RAFlow = ThirdSealL
            Next


            'When the last iteration has been completed, leave PURGELEAKAGE

            If J <> 5 Then

                Dim tempssabb, temprsabb As Double

                'When we know how much air we didn't really get out of the return, add that
                'to the fresh air needed.

                tempssabb = SAFlowIn - EATTotal
                temprsabb = RAFlowOut - EATTotal

                'Add back the extra flow.
                SAFlowIn = SAFlowIn + TelbeNexGlobals.gTempUnit.FreshSupplyFlow / TelbeNexGlobals.gTempUnit.Wheels - tempssabb
                RAFlowOut = RAFlowOut + TelbeNexGlobals.gTempUnit.ExhaustReturnFlow / TelbeNexGlobals.gTempUnit.Wheels - temprsabb

            End If


        Next

        'Store the results in the temporary unit.
        With TelbeNexGlobals.gTempUnit
            .OACF = OACF
            .EATR = EATR
            ' Fresh flow grossed up for exhaust transfer. For example, 10000 at an EATR of 2 gives
            ' 10204.1.
            .TotalSupplyFlow = .FreshSupplyFlow / (1 - (.EATR / 100))
            ' The return side also carries the transferred share of total supply.
            .TotalReturnFlow = .ExhaustReturnFlow + (.EATR * .TotalSupplyFlow / 100)
            .OutdoorFlow = .OACF * .TotalSupplyFlow
            .ExhaustFlow = .ExhaustReturnFlow + .OutdoorFlow - .FreshSupplyFlow
            .OutdoorPressure = OAPressure
            .SupplyPressure = SAPressure
            .ExhaustPressure = EAPressure
            .ReturnPressure = RAPressure
            .SupplyPressureDrop = DeltaPSupply
            .ExhaustPressureDrop = DeltaPReturn

            'Calculate fan power here
            .FanPower = 0.0001176104 * .Wheels * (TelbeNexGlobals.gloAverageExhaustFlow * .ExhaustPressureDrop + _
                        TelbeNexGlobals.gloAverageSupplyFlow * .SupplyPressureDrop) / (.FanEfficiency / 100)

        End With

        Cursor.Current = Cursors.Default

    End Sub

#End Region

#Region " PurgeIteration Subroutine Section "

    Public Shared Sub PurgeIteration()

        Dim Txew, Txeo As Double, DeltaPIteration As Double
        Dim SACELTVFlow As Double, NewSealFlow As Double


        'Modify the seal coefficient, as the supply and return modifications are different for it

        Try
            Bmod = 1 / B

        Catch ex As Exception

        End Try

        ' Half the annulus face, one half per airstream. With Rim 60 and Hub 10 this is
        ' 0.7853975*3500/2 = 1374.4 in².
        WheelFlowArea = 0.7853975 * (Rim ^ 2 - Hub ^ 2) / 2

        'This is the supply side wheel flow area

        SupplyArea = WheelFlowArea * (180 - TelbeNexGlobals.gTempUnit.PurgeAngle) / 180

        'This is the purge side wheel flow area
        PurgeArea = WheelFlowArea * TelbeNexGlobals.gTempUnit.PurgeAngle / 180

        'Coefficient in supply area (Bmodsupply)
        'and in Purge Area
        Try
            ' DeltaPSupply = flow*B*WheelFlowArea/SupplyArea, so the supply drop rises as the
            ' purge sector grows. At 10° the factor is 180/170 = 1.059.
            Bmodsupply = Bmod * SupplyArea / WheelFlowArea
        Catch
        End Try

        Try
            Bmodpurge = Bmod * PurgeArea / WheelFlowArea
        Catch
        End Try

        Try
            DeltaPSupply = (1 / Bmodsupply) * (SAFlow - OuterSealLeakage / 2 + _
             InnerSealLeakage / 2)
        Catch

        End Try

        ' The return side keeps its full half area and uses B unchanged.
        DeltaPReturn = B * (RAFlow - OuterSealLeakage / 2 + _
                      InnerSealLeakage / 2)

        'Temporary average flow storage

        TelbeNexGlobals.gloAverageSupplyFlow = SAFlow - OuterSealLeakage / 2 + _
                         InnerSealLeakage / 2 - PurgeFlow

        TelbeNexGlobals.gloAverageExhaustFlow = RAFlow - OuterSealLeakage / 2 + _
                                InnerSealLeakage / 2

        ' The two known pressures come from the model. The other two follow by adding or
        ' subtracting the core drop in the flow direction.
        Select Case Mode

            Case 1
                OAPressure = PSup
                RAPressure = PExh
                SAPressure = OAPressure - DeltaPSupply
                EAPressure = RAPressure - DeltaPReturn

            Case 2
                OAPressure = PSup
                EAPressure = PExh
                SAPressure = OAPressure - DeltaPSupply
                RAPressure = EAPressure + DeltaPReturn

            Case 3
                SAPressure = PSup
                RAPressure = PExh
                OAPressure = SAPressure + DeltaPSupply
                EAPressure = RAPressure - DeltaPReturn

            Case 4
                SAPressure = PSup
                EAPressure = PExh
                OAPressure = SAPressure + DeltaPSupply
                RAPressure = EAPressure + DeltaPReturn

        End Select

        DeltaPIteration = OAPressure - RAPressure

        PurgeFlow = Bmodpurge * DeltaPIteration

        ' Void volume swept per minute in ft³, with in³ divided by 1728.
        SACELTVFlow = (3.14159 * RPM * Core * (Void / 100) * _
                      (Rim ^ 2 - Hub ^ 2)) / 4 / 1728

        NewSealFlow = (3 * RPM * (Rim - Hub) * Core) / 1728


        If TelbeNexGlobals.gTempUnit.PurgeAngle <> 0 Then

            Purge()

            FreshAirAdded = SACELTVFlow - EATTotal

            OATTotal = PurgeFlow
        Else
            'If a purge angle is not provided for by the units performance, then all
            'of the carried-over air is exhaust air.
            EATTotal = SACELTVFlow
            FreshAirAdded = 0.0#
            OATTotal = 0.0#
        End If

        If SACELTVFlow <> 0.0 Then
            ' Removes the seal-flow share from the exhaust carried over. The guard avoids dividing
            ' by zero when the wheel does not turn.
            EATTotal = EATTotal * (SACELTVFlow - NewSealFlow) / SACELTVFlow

        Else
            EATTotal = EATTotal

        End If

        Txeo = OAPressure - EAPressure
        Txew = SAPressure - RAPressure

        If Txeo = 0 Then
            OuterSealLeakage = 0
        Else

            PurgeSealLeakage(OuterSealLeakage, Txeo)
        End If

        If Txew = 0 Then
            InnerSealLeakage = 0
        Else

            'Whether the driving pressure results in outdoor air
            'ENTERING the wheel or a wheel leakage outward is given by the sign.

            PurgeSealLeakage(InnerSealLeakage, Txew)
        End If

        OATTotal = OATTotal + OuterSealLeakage + InnerSealLeakage
        EATTotal = EATTotal + CDbl(IIf((OuterSealLeakage < 0), Math.Abs(OuterSealLeakage), 0))
        EATTotal = EATTotal + CDbl(IIf((InnerSealLeakage < 0), Math.Abs(InnerSealLeakage), 0))

        ' For example, an SAFlowIn of 5000 with OATTotal 250 gives an OACF of 1.05. With EATTotal
        ' 50, EATR is 1.0%.
        OACF = (SAFlowIn + OATTotal) / SAFlowIn
        EATR = 100 * EATTotal / SAFlowIn

    End Sub

#End Region

#Region " PurgeSealLeakage Subroutine Section "

    ''' <summary>
    ''' Writes the result through Leakage. Its sign follows DeltaP.
    ''' </summary>
    Public Shared Sub PurgeSealLeakage(ByRef Leakage As Double, ByVal DeltaP As Double)

        ' leakage across the seal (outer seal, shell)

        Dim BaseLeakage As Double
        Dim Avalue As Double, TDP As Double
        Dim Viscosity As Double
        Dim Agap As Double, RhoAir As Double

        '-------------------------------------------------------- Variables

        'OD             WHEELOD             Diameter of the wheel
        'L              SEALDIM             Seal length
        'Agap           gloGap              Gap between seals
        'Spacing        SPACING             Distance from one compartment to next
        'Void           VOIDFRACTION        Void fractions
        'RPM            WHEELRPM            Wheel's speed

        If DeltaP <> 0 Then
            ' Keeps the sign of DeltaP. With OD 60 and DeltaP 1 this gives 23.4.
            BaseLeakage = DeltaP / Math.Abs(DeltaP) * (0.39 * OD * Math.Abs(DeltaP) ^ 0.68)
        End If

        'iterative solution
        'assume friction factor
        Dim Friction As Double
        Dim ReynoldsN, GapVelocity, LossCoefficient, HydraulicD, GapLeakage As Double

        'Initialize during each new point call to avoid illegal values.
        Avalue = 1.0#

        TDP = 0.5

        Agap = TelbeNexGlobals.gloGap

        Dim counter As Integer = 1
        HydraulicD = 2 * Agap
        ReynoldsN = 100
        ' Exactly 10 passes, since counter runs from 1 to 10. The first pass uses a friction
        ' factor of 24/100 = 0.24.
        Do While counter < 11
            Try
                Friction = _
                    24 / ReynoldsN
            Catch
            End Try

            'effective leakage is forced through this area
            LossCoefficient = Avalue + (4 * Friction * _
                (L / HydraulicD)) + TDP
            RhoAir = TelbeNexGlobals.gloAirDensity
            'Equation A.3, take abs value of DP so it's real number
            If DeltaP <> 0 Then
                GapLeakage = DeltaP / Math.Abs(DeltaP) * (OD * Agap * (5 / 12) * _
                        Math.Sqrt(2 * 32.2 * (144 * Math.Abs(DeltaP) / 27.2) / (RhoAir * LossCoefficient)))
            End If
            'Equation A.5, assume leakage from seal is solely in
            'centrifugal direction
            GapVelocity = Math.Abs(GapLeakage) / (OD * Agap / 144)

            'Equation A.4, assume kinematic viscosity
            Viscosity = 0.00001241
            ReynoldsN = RhoAir * (GapVelocity / 60) * (HydraulicD / 12) / Viscosity
            counter = counter + 1
        Loop

        ' Both terms carry the sign of DeltaP. gloSealFactor then scales the sum.
        Leakage = BaseLeakage + GapLeakage

        'apply system losses
        Leakage = Leakage * TelbeNexGlobals.gloSealFactor

    End Sub

#End Region

End Class
