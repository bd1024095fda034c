' Shows an economic summary grid for the ventilation units in the current project and calculates
' their energy and cost savings. On load, the table columns are built once, the project reference
' is refreshed, and the grid is filled with one row per unit plus a SUMMARY row and an All Units
' row, showing flows only. The calculate button feeds each unit's settings and the project design
' conditions to AirXDLL.Calculate, stores per-unit results in the shared AXOutputs arrays, totals
' them and writes formatted text back into the existing rows. The same DataTable backs both the
' grid and the printed report.
Option Strict Off
Option Explicit On
Imports System.ComponentModel.Component
Imports TELBENEXData
Public Class ctrlEconomicSummary
    Inherits TelbeNexBaseForm

    ''' <summary>
    ''' Project read by CalculateEconomics and AllEconomics. It is captured when the control is
    ''' created and reassigned in RefreshBinding, so it follows the current global project only
    ''' after RefreshBinding has run.
    ''' </summary>
    Dim glP As TELBENEXProjects.TELBENEXProject = gProjectData
    ''' <summary>
    ''' Backing table for the grid and the report. BuildTable adds the columns, LoadMe adds the
    ''' rows, and CalculateEconomics fills the savings cells. Every column is added without a type,
    ''' so every cell holds formatted text.
    ''' </summary>
    Public dtES As New DataTable("ES")

    Public Sub New()

        InitializeComponent()

        'Following parameters are necessary for optimal functioning of the User Control.
        'Do NOT remove these
        Me.HasProjectBindings = True    'At least one project is necessary
        Me.IsOutput = True             'Is this an Output Control
    End Sub

    ''' <summary>
    ''' Picks up the current global project, rebinds the grid and rebuilds the rows. Any savings
    ''' already shown are cleared, because LoadMe recreates every row.
    ''' </summary>
    Public Overrides Sub RefreshBinding()

        glP = TelbeNexGlobals.gProjectData

        Me.GridControl1.DataSource = dtES

        LoadMe()
    End Sub

    ''' <summary>
    ''' Load runs LoadForm, which calls BuildTable before RefreshBinding, so the columns exist
    ''' before LoadMe sets items by name.
    ''' </summary>
    Private Sub ctrlEconomicSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call LoadForm()
    End Sub

    ''' <summary>
    ''' Rebuilds the rows from scratch. Clear drops any calculated savings, so those columns stay
    ''' blank until Calculate runs again. With 3 units, rows 0 to 2 are units "1" to "3", row 3 is
    ''' SUMMARY and row 4 is All Units; CalculateEconomics depends on this layout.
    ''' </summary>
    Private Sub LoadMe()

        BuildLabels()

        With gProjectData

            With .TELBENEXDesignConditions
                txtWthr.Text = .WeatherCity & ", " & .WeatherState
            End With

            'fill in the grid
            dtES.Clear()
            Dim i = 0
            ' Row order follows ModelArrayList, which is the same order CalculateEconomics walks
            ' when it indexes rows by S.
            For Each currModel As clsUnit In .TELBENEXGlobalPD.ModelArrayList
                i = i + 1
                Dim drES As DataRow = dtES.NewRow
                drES.Item("UnitNo") = CStr(i)
                ' Sensible units get an " (S)" suffix. IIf returns Object, hence the ToString.
                drES.Item("OEMmodelName") = currModel.OEMmodelName & IIf(currModel.Sensible, " (S)", "").ToString
                ' The "#" format rounds to a whole number: 1234.6 becomes "1235", and zero gives
                ' an empty string.
                drES.Item("Sup") = VolumeFlowToDisplay(currModel.FreshSupplyFlow).ToString("#")
                drES.Item("Exh") = VolumeFlowToDisplay(currModel.ExhaustReturnFlow).ToString("#")

                dtES.Rows.Add(drES)
            Next

            ' Separator row with only UnitNo set; CalculateEconomics skips it and leaves it blank.
            Dim drES2 As DataRow = dtES.NewRow
            drES2.Item("UnitNo") = "SUMMARY"
            dtES.Rows.Add(drES2)

            Dim drES3 As DataRow = dtES.NewRow
            drES3.Item("UnitNo") = "All Units"
            ' All Units flows are taken from AXOutputs.SupFlow and ExhFlow, not summed from the
            ' unit rows above.
            drES3.Item("Sup") = VolumeFlowToDisplay(AXOutputs.SupFlow).ToString("#")
            drES3.Item("Exh") = VolumeFlowToDisplay(AXOutputs.ExhFlow).ToString("#")
            dtES.Rows.Add(drES3)


            Me.GridControl1.DataSource = dtES


        End With


    End Sub

    ''' <summary>
    ''' Adds eleven String columns. DataTable rejects duplicate column names, so this must run only
    ''' once per instance; LoadForm is its only caller here.
    ''' </summary>
    Public Sub BuildTable()

        dtES.Columns.Add("UnitNo")
        dtES.Columns.Add("OEMmodelName")
        dtES.Columns.Add("Sup")
        dtES.Columns.Add("Exh")
        dtES.Columns.Add("CoolgSaved")
        dtES.Columns.Add("CoolingSSaved")
        dtES.Columns.Add("HeatgSaved")
        dtES.Columns.Add("HeatingSSaved")
        dtES.Columns.Add("FankWhUsed")
        dtES.Columns.Add("FanSSpent")
        dtES.Columns.Add("NetSSavings")

    End Sub

    Private Sub BuildLabels()

        ' Captions follow the current unit system. ChangedSIIP refills the grid through LoadMe when
        ' that setting changes, so the values are shown in the same units.
        colSup.Caption = IIf(gloMetric, "Sup cu. m/h", "Supply cfm").ToString
        colExh.Caption = IIf(gloMetric, "Exh cu. m/h", "Exhaust cfm").ToString
        colCoolgSaved.Caption = IIf(gloMetric, "Coolg Saved, kWh", "Coolg Saved, MBtu").ToString
        colHeatgSaved.Caption = IIf(gloMetric, "Heatg Saved, kWh", "Heatg Saved, MBtu").ToString

    End Sub

    Private Sub ctrlEconomicSummary_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then
        End If
    End Sub

    ''' <summary>
    ''' A change of unit system refreshes the captions and rows through LoadMe. This also clears the
    ''' calculated values, which must be recalculated in the new units.
    ''' </summary>
    Public Overrides Sub ChangedSIIP()
        LoadMe()
    End Sub


    ''' <summary>
    ''' Runs the calculation for all units and rebinds the grid so the updated cells show.
    ''' </summary>
    Private Sub cmdCalcEc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcEc.Click

        CalculateEconomics()

        ' CalculateEconomics sets the wait cursor and restores it only on its error path, so the
        ' normal path restores it here.
        Cursor.Current = Cursors.Default

        Me.GridControl1.DataSource = dtES

    End Sub

    ''' <summary>
    ''' Totals the per-unit arrays over indices 0 to Count-1. The totals are zeroed first so
    ''' repeated calls do not accumulate, and the arrays must already be filled by
    ''' CalculateEconomics. Example: cooling 500, heating 300 and fans 120 give a Total of 500 + 300
    ''' - 120 = 680.
    ''' </summary>
    Public Sub AllEconomics()

        AXOutputs.CoolTot = 0
        AXOutputs.HeatTot = 0
        AXOutputs.CoolCost = 0
        AXOutputs.HeatCost = 0
        AXOutputs.FansTot = 0
        AXOutputs.FansCost = 0
        AXOutputs.SaveTot = 0

        For I = 0 To glP.TELBENEXGlobalPD.ModelArrayList.Count - 1
            AXOutputs.CoolTot = AXOutputs.CoolTot + AXOutputs.RecLdC(I)
            AXOutputs.HeatTot = AXOutputs.HeatTot + AXOutputs.RecLdH(I)
            AXOutputs.FansTot = AXOutputs.FansTot + AXOutputs.FanLd(I)
            AXOutputs.CoolCost = AXOutputs.CoolCost + AXOutputs.RecCostC(I)
            AXOutputs.HeatCost = AXOutputs.HeatCost + AXOutputs.RecCostH(I)
            AXOutputs.FansCost = AXOutputs.FansCost + AXOutputs.FanCost(I)
        Next I

        AXOutputs.Total = AXOutputs.CoolCost + AXOutputs.HeatCost - AXOutputs.FansCost

    End Sub

    ''' <summary>
    ''' Prints the grid contents through the rptEconomics report shown in a modal frmReport.
    ''' </summary>
    Private Sub btnPrintTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintTable.Click

        '-------------Main Code -- do not modify
        Dim y As New ctrPrint
        Dim r As New rptEconomics

        Dim x As New frmReport(y)

        x.Icon = My.Resources.accounting_book_write_241

        x.Text = "Economics"
        r.ShowPrintMarginsWarning = False
        y.ctrPrintArea.PrintingSystem = r.PrintingSystem

        '----------------------------------------------

        r.dsEconomics.Merge(dtES)
        ' The document is generated after the merge, so it lays out the rows currently in dtES.
        r.CreateDocument()


        x.ShowDialog()

        ' Disposal happens only after the modal dialog closes, while nothing is using the report
        ' any more.
        x.Dispose()
        y.Dispose()
        r.Dispose()

    End Sub

    Public Sub LoadForm()

        BuildTable()
        RefreshBinding()

    End Sub

    ''' <summary>
    ''' Runs one AirXDLL energy calculation per unit, then fills the per-unit savings cells and the
    ''' All Units row. The rows must already exist from LoadMe for the same unit list, because cells
    ''' are written by row index.
    ''' </summary>
    Public Sub CalculateEconomics()

        Dim S As Integer
        Dim dr As DataRow

        Dim NumberOfModels As Integer = glP.TELBENEXGlobalPD.ModelArrayList.Count
        ' With no units it returns before the cursor, arrays or grid are touched.
        If NumberOfModels = 0 Then Exit Sub

        Cursor.Current = Cursors.WaitCursor

        ' ReDim without Preserve discards earlier results. The upper bound is NumberOfModels, so 3
        ' units give indices 0 to 3, of which only 0 to 2 are filled.
        ReDim AXOutputs.RecLdC(NumberOfModels)
        ReDim AXOutputs.FanLd(NumberOfModels)
        ReDim AXOutputs.RecCostC(NumberOfModels)
        ReDim AXOutputs.FanCost(NumberOfModels)
        ReDim AXOutputs.RecLdH(NumberOfModels)
        ReDim AXOutputs.RecCostH(NumberOfModels)
        ReDim AXOutputs.TotES(NumberOfModels, 30)
        ReDim AXOutputs.VLoad(NumberOfModels, 30)
        ReDim AXOutputs.RLoad(NumberOfModels, 30)
        ReDim AXOutputs.NLoad(NumberOfModels, 30)
        ReDim AXOutputs.PreLoad(NumberOfModels, 30)
        ReDim AXOutputs.TotPreUnit(NumberOfModels, 30)
        ReDim AXOutputs.ES(NumberOfModels, 30)
        ReDim AXOutputs.FanFactor(NumberOfModels)
        ReDim AXOutputs.RecFactorH(NumberOfModels)
        ReDim AXOutputs.RecFactorC(NumberOfModels)
        ReDim AXOutputs.MaxDemFac(12, NumberOfModels)
        ReDim AXOutputs.FanDemFac(12, NumberOfModels)

        S = 0

        ' S tracks the unit's position in the list, which is also its grid row index and its index
        ' in the result arrays.
        For Each gUnit As clsUnit In glP.TELBENEXGlobalPD.ModelArrayList

            'Create the AirXDLL.Inputs object and fill it

            Dim TelbeNexInputs As New AirXDLL.Inputs

            TelbeNexInputs.Elevation = gloElevation
            TelbeNexInputs.InDBSum = glP.TELBENEXDesignConditions.SummerDBIndoor
            TelbeNexInputs.InWBSum = glP.TELBENEXDesignConditions.SummerWBIndoor
            TelbeNexInputs.InDBWin = glP.TELBENEXDesignConditions.WinterDBIndoor
            TelbeNexInputs.InWBWin = glP.TELBENEXDesignConditions.WinterWBIndoor
            TelbeNexInputs.OutWBSum = glP.TELBENEXDesignConditions.SummerWBOutdoor
            TelbeNexInputs.DaysIndex = glP.TELBENEXDesignConditions.DaysIndex
            TelbeNexInputs.FreshSCFM = gUnit.FreshSCFM
            TelbeNexInputs.ExhaustSCFM = gUnit.ExhaustSCFM

            TelbeNexInputs.OutdoorFlow = gUnit.OutdoorFlow
            TelbeNexInputs.EffValues = New AirXDLL.EffectivenessValues
            TelbeNexInputs.EffValues.SupSensibleEffectiveness = gUnit.SupSensibleEffectiveness
            TelbeNexInputs.EffValues.SupLatentEffectiveness = gUnit.SupLatentEffectiveness

            TelbeNexInputs.January = glP.TELBENEXDesignConditions.chkJanuary
            TelbeNexInputs.February = glP.TELBENEXDesignConditions.chkFebruary
            TelbeNexInputs.March = glP.TELBENEXDesignConditions.chkMarch
            TelbeNexInputs.April = glP.TELBENEXDesignConditions.chkApril
            TelbeNexInputs.May = glP.TELBENEXDesignConditions.chkMay
            TelbeNexInputs.June = glP.TELBENEXDesignConditions.chkJune
            TelbeNexInputs.July = glP.TELBENEXDesignConditions.chkJuly
            TelbeNexInputs.August = glP.TELBENEXDesignConditions.chkAugust
            TelbeNexInputs.September = glP.TELBENEXDesignConditions.chkSeptember
            TelbeNexInputs.October = glP.TELBENEXDesignConditions.chkOctober
            TelbeNexInputs.November = glP.TELBENEXDesignConditions.chkNovember
            TelbeNexInputs.December = glP.TELBENEXDesignConditions.chkDecember


            TelbeNexInputs.City = glP.TELBENEXDesignConditions.WeatherCity
            TelbeNexInputs.State = glP.TELBENEXDesignConditions.WeatherState
            ' Some inputs come from the shared AXOutputs state rather than from the project or
            ' unit.
            TelbeNexInputs.NumRows = AXOutputs.mNumRows
            TelbeNexInputs.Temp = AXOutputs.Temp

            TelbeNexInputs.Period1 = glP.TELBENEXDesignConditions.chkMid4AM
            TelbeNexInputs.Period2 = glP.TELBENEXDesignConditions.chk4AM8Am
            TelbeNexInputs.Period3 = glP.TELBENEXDesignConditions.chk8AMNoon
            TelbeNexInputs.Period4 = glP.TELBENEXDesignConditions.chkNoon4PM
            TelbeNexInputs.Period5 = glP.TELBENEXDesignConditions.chk4PM8PM
            TelbeNexInputs.Period6 = glP.TELBENEXDesignConditions.chk8PMMid
            TelbeNexInputs.HeatingIndex = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.FuelIndex
            TelbeNexInputs.HeatingEfficiency = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.HeatingEfficiency
            TelbeNexInputs.HeatingEER = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.HeatingEER
            TelbeNexInputs.CoolingEER = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.CoolingEER
            TelbeNexInputs.FuelCost = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.FuelCost
            TelbeNexInputs.WinterElecCost = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterElecCost
            TelbeNexInputs.SummerElecCost = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerElecCost
            TelbeNexInputs.SummerDemandCost = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerDemandCost
            TelbeNexInputs.FanPower = gUnit.FanPower
            TelbeNexInputs.TOD = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.chkTOD
            TelbeNexInputs.TOD0 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD0
            TelbeNexInputs.TOD1 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD1
            TelbeNexInputs.TOD2 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD2
            TelbeNexInputs.TOD3 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD3
            TelbeNexInputs.TOD4 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD4
            TelbeNexInputs.TOD5 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD5
            TelbeNexInputs.Metric = gloMetric
            TelbeNexInputs.NeededValues = New AirXDLL.Values
            TelbeNexInputs.NeededValues.EnthSumI = AXOutputs.Enthsumi
            TelbeNexInputs.NeededValues.EnthWinI = AXOutputs.Enthwini

            TelbeNexInputs.ControlTemp = glP.TELBENEXDesignConditions.ControlTemperature
            TelbeNexInputs.OptFrost = glP.TELBENEXDesignConditions.optFrost
            TelbeNexInputs.Capacity = glP.TELBENEXDesignConditions.ControlCapacity

            'This program doesn't write to Ini's like ERC
            'If the dll relies on the Ini's, you need to point to the place with the ini's
            TelbeNexInputs.ConfigFileLocation = Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\"

            Dim dBinEnergy As New AirXDLL.BinEnergyData
            ' The preheat bin data passed in is whatever AXOutputs.TotPreheat holds. The loop
            ' writes the updated value back after each call, so each unit starts from what the
            ' previous call left.
            dBinEnergy.BinPreheat = AXOutputs.TotPreheat

            Dim gCalculateClass As New AirXDLL.Calculate
            Dim TelbeNexOutputs As New AirXDLL.Outputs
            Dim err As New List(Of AirXDLL.ErrFlags)

            gCalculateClass.CalculateAllEnergy(TelbeNexInputs, TelbeNexOutputs, dBinEnergy, err)

            AXOutputs.TwbEsts = TelbeNexOutputs.TwbEstw

            'Set AXOutputs as needed
            AXOutputs.mfRHError = TelbeNexOutputs.mfRHError
            ' These scalars are overwritten on every pass, so after the loop they hold the last
            ' unit's figures.
            AXOutputs.HRSTotC = dBinEnergy.TotalCoolingHours
            AXOutputs.VENTTotC = dBinEnergy.TotalVentingCoolingHours
            AXOutputs.RECTotC = dBinEnergy.TotalCoolingRecovered
            AXOutputs.NETTotC = dBinEnergy.TotalNetCoolingLoad
            AXOutputs.HRSTotH = dBinEnergy.TotalHeatingHours
            AXOutputs.VENTTotH = dBinEnergy.TotalVentingHeatingHours
            AXOutputs.RECTotH = dBinEnergy.TotalHeatingRecovered
            AXOutputs.NETTotH = dBinEnergy.TotalNetHeatingLoad
            AXOutputs.SeasonalPreheat = dBinEnergy.TotalPreheat
            AXOutputs.Hours = dBinEnergy.AnnualHours
            AXOutputs.WetBulb = dBinEnergy.MCWB
            AXOutputs.EnthB = dBinEnergy.BinEnthalpy
            AXOutputs.RecLoad = dBinEnergy.BinRecLoad
            AXOutputs.Factor = dBinEnergy.Factor
            AXOutputs.VentLoad = dBinEnergy.BinVentLoad
            AXOutputs.NetLoad = dBinEnergy.BinNetLoad
            AXOutputs.TotPreEnergy = dBinEnergy.TotPreEnergy  'not used
            AXOutputs.TotPreheat = dBinEnergy.BinPreheat

            'Handle the errors
            If AXOutputs.mfRHError = True Then
                ' On the condensation or icing flag the whole run stops. AllEconomics and the grid
                ' update are skipped, and the arrays hold results only for the units already
                ' processed.
                MsgBox("Condensation or icing can occur" & vbCrLf & "Calculation is not valid" & vbCrLf & _
                       "Please check operating conditions", MsgBoxStyle.OkOnly, " Calculation Terminated")
                Cursor.Current = Cursors.Default
                Exit Sub
            End If


            ' The load arrays take RecCostC and RecCostH from the bin data, and the cost arrays
            ' take the dollar figures. AllEconomics sums these same slots.
            AXOutputs.RecLdC(S) = dBinEnergy.RecCostC
            AXOutputs.RecLdH(S) = dBinEnergy.RecCostH
            AXOutputs.FanLd(S) = dBinEnergy.TotalFanKWH
            AXOutputs.RecCostC(S) = dBinEnergy.CoolingDollarsSaved
            AXOutputs.RecCostH(S) = dBinEnergy.HeatingDollarsSaved
            AXOutputs.FanCost(S) = dBinEnergy.FanDollarsSpent
            S = S + 1
        Next


        Call AllEconomics()


        ' Writes into the first UnitCount rows, which LoadMe created in the same order.
        Dim UnitCount As Integer = glP.TELBENEXGlobalPD.ModelArrayList.Count
        For S = 0 To UnitCount - 1

            dr = dtES.Rows(S)

            ' The energy is divided by 1000 before "#,###": 2,500,000 becomes 2500, shown as
            ' "2,500", and anything under 0.5 shows as empty.
            dr.Item("CoolgSaved") = (EnergyToDisplay(AXOutputs.RecLdC(S)) / 1000).ToString("#,###")
            dr.Item("CoolingSSaved") = (AXOutputs.RecCostC(S)).ToString("#,###")
            dr.Item("HeatgSaved") = (EnergyToDisplay(AXOutputs.RecLdH(S)) / 1000).ToString("#,###")
            dr.Item("HeatingSSaved") = (AXOutputs.RecCostH(S)).ToString("#,###")
            dr.Item("FankWhUsed") = (AXOutputs.FanLd(S)).ToString("#,###")
            dr.Item("FanSSpent") = (AXOutputs.FanCost(S)).ToString("#,###")
            ' Per-unit net is heating dollars plus cooling dollars minus fan dollars, the same
            ' rule AllEconomics uses for Total.
            AXOutputs.Cost = AXOutputs.RecCostH(S) + AXOutputs.RecCostC(S) - AXOutputs.FanCost(S)
            dr.Item("NetSSavings") = (AXOutputs.Cost).ToString("#,###")
        Next S

        'Fill total row
        dr = dtES.Rows(UnitCount + 1)
        ' Index UnitCount + 1 skips the SUMMARY row at UnitCount and reaches All Units; with 3
        ' units that is row 4.
        dr.Item("CoolgSaved") = (EnergyToDisplay(AXOutputs.CoolTot) / 1000).ToString("#,###")
        dr.Item("CoolingSSaved") = (AXOutputs.CoolCost).ToString("#,###")
        dr.Item("HeatgSaved") = (EnergyToDisplay(AXOutputs.HeatTot) / 1000).ToString("#,###")
        dr.Item("HeatingSSaved") = (AXOutputs.HeatCost).ToString("#,###")
        dr.Item("FankWhUsed") = (AXOutputs.FansTot).ToString("#,###")
        dr.Item("FanSSpent") = (AXOutputs.FansCost).ToString("#,###")
        dr.Item("NetSSavings") = (AXOutputs.Total).ToString("#,###")

    End Sub

    ''' <summary>
    ''' Produces the full project report rather than this table alone.
    ''' </summary>
    Private Sub btnPrintEntireReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintEntireReport.Click

        GlobalFunctions.GenerateEntireReport()

    End Sub


End Class
