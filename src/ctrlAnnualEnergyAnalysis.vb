' Shows an annual bin-by-bin energy analysis for the project's units in a grid, and can print it
' as a report. On load the string columns are added, then RefreshBinding fills the unit selector,
' the captions and one row per temperature bin from the shared AXOutputs bin data. Choosing a unit
' clears the results. The calculate button runs the external energy calculator for that unit, or
' for each unit with bin results summed when 'All Units' is chosen, then writes the numbers into
' the existing rows and only then enables printing. Printing copies the current table into a
' report shown in a modal preview.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI
Imports System.Resources
Imports TELBENEXData
Public Class ctrlAnnualEnergyAnalysis

#Region "Module Top"

    Inherits TelbeNexBaseForm


#Region "Declarations"
    ''' <summary>
    ''' Every value is stored as formatted text. LoadTableValues sets the row layout: bin rows 0 to
    ''' mNumRows-1, then SUMMARY, Cooling and Heating. CalculateEnergy writes into those rows by
    ''' index, so the layout must exist before each calculation.
    ''' </summary>
    Public dtEnergyAnalysis As New DataTable("EnergyAnalysis")
    ''' <summary>
    ''' This is captured when the control is built. RefreshBinding reads it again so that a project
    ''' loaded later is the one used.
    ''' </summary>
    Dim glP As TelbeNexProjects.TELBENEXProject = TelbeNexGlobals.gProjectData

#End Region
#End Region

#Region "Public Methods"

    Public Sub New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.HasProjectBindings = True
        Me.IsOutput = True

    End Sub
    ''' <summary>
    ''' Order matters here. glP must be current before LoadValues reads the units and design
    ''' conditions, and the grid is rebound only after the table has been refilled.
    ''' </summary>
    Public Overrides Sub RefreshBinding()
        glP = TelbeNexGlobals.gProjectData
        LoadValues()
        Grid1.DataSource = dtEnergyAnalysis
    End Sub
#End Region
#Region "Form Events"

    ''' <summary>
    ''' Load is the shown caller of LoadForm, which adds the columns and then binds the data.
    ''' </summary>
    Private Sub ctrlAnnualEnergyAnalysis_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.LoadForm()
    End Sub

    Private Sub ctrlAnnualEnergyAnalysis_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged


        If Me.Visible = True Then

        Else

        End If
    End Sub
#End Region

#Region "Form Methods"


    ''' <summary>
    ''' Sets the grid captions from the metric flag, with the unit on a second line; colAnnual has
    ''' no unit. With gloMetric True the three load columns read 'Load, kWh', otherwise 'Load,
    ''' MBtu'.
    ''' </summary>
    Private Sub LoadTable()
        Me.colDryBulb.Caption = "Dry Bulb" & vbCrLf & IIf(TelbeNexGlobals.gloMetric, "  C", "  F").ToString
        Me.colMCWB.Caption = "MCWB" & vbCrLf & IIf(TelbeNexGlobals.gloMetric, "  C", "  F").ToString
        Me.colAnnual.Caption = "Annual" & vbCrLf & " Hours"
        Me.colEnthalpy.Caption = "Enthalpy" & vbCrLf & IIf(TelbeNexGlobals.gloMetric, "  kJ/kg", " Btu/lb").ToString
        Me.colVentilation.Caption = "Ventilation " & vbCrLf & IIf(TelbeNexGlobals.gloMetric, "Load, kWh", "Load, MBtu").ToString
        Me.colRecovered.Caption = "Recovered " & vbCrLf & IIf(TelbeNexGlobals.gloMetric, "Load, kWh", "Load, MBtu").ToString
        Me.colNetVent.Caption = "Net Vent." & vbCrLf & IIf(TelbeNexGlobals.gloMetric, "Load, kWh", "Load, MBtu").ToString
        ' optFrost 0 blanks the preheater caption and 1 shows its load units. A value of 2, or any
        ' other value, leaves the caption the column already had.
        Select Case glP.TELBENEXDesignConditions.optFrost
            Case 0
                Me.colPreheater.Caption = vbCrLf
            Case 1
                Me.colPreheater.Caption = vbCrLf & IIf(TelbeNexGlobals.gloMetric, "Load, kWh", "Load, MBtu ").ToString
            Case 2
        End Select

    End Sub
    ''' <summary>
    ''' Rebuilds the skeleton that the calculation fills. Clear empties the rows but keeps the
    ''' columns. Then comes one row per bin holding only the dry-bulb text, then three label rows.
    ''' With mNumRows = 20, bins take rows 0–19, SUMMARY is row 20, Cooling 21 and Heating 22. All
    ''' other columns stay empty, so a call here wipes any earlier results.
    ''' </summary>
    Private Sub LoadTableValues()
        Dim r As DataRow
        Dim i As Integer

        dtEnergyAnalysis.Clear()
        For i = 0 To AXOutputs.mNumRows - 1
            r = dtEnergyAnalysis.NewRow
            ' The bin temperature is converted to the display unit, then fixed to two decimals, so
            ' a converted value of 72.5 shows as '72.50'.
            r("DryBulb") = AXConversions.TemperatureToDisplay(AXOutputs.Temp(i)).ToString("0.00")
            dtEnergyAnalysis.Rows.Add(r)
        Next

        ' Rows.Add() with no arguments creates, appends and returns an empty row, so its label can
        ' be set afterwards.
        r = dtEnergyAnalysis.Rows.Add()
        r("DryBulb") = "SUMMARY"
        r = dtEnergyAnalysis.Rows.Add()
        r("DryBulb") = "Cooling"
        r = dtEnergyAnalysis.Rows.Add()
        r("DryBulb") = "Heating"

    End Sub

    'Load TelbeNex Project Info

    Private Sub LoadValues()
        ' Resets the selector and the model text, fills in the unit count and weather location,
        ' then rebuilds the captions and the empty table. The selection goes back to the first
        ' entry, so any shown result is discarded.
        Me.txtUnit1.Text = ""

        Me.cboUnit1.Properties.Items.Clear()

        Dim ModelItem As clsUnit
        Dim i As Integer
        Dim d As TelbeNexProjects.DesignConditions = glP.TELBENEXDesignConditions

        ' Str puts a leading space before non-negative numbers, so three units display as ' 3'.
        Me.txtUnits.Text = Str(glP.TELBENEXGlobalPD.ModelArrayList.Count)
        Me.txtWeather.Text = d.WeatherCity & ", " & d.WeatherState
        ' This only drops the local reference; the project's conditions object itself is not
        ' affected.
        d = Nothing


        ' A blank entry with key -1 comes first unless there is exactly one unit. With one unit,
        ' that unit is selected by default and there is no empty choice.
        If glP.TELBENEXGlobalPD.ModelArrayList.Count <> 1 Then Me.cboUnit1.Properties.Items.Add(New ListItem(-1, ""))

        For i = 0 To glP.TELBENEXGlobalPD.ModelArrayList.Count - 1
            ModelItem = glP.TELBENEXGlobalPD.ModelArrayList(i)
            ' The key is the list position and the caption is 1-based, with the tag added in
            ' parentheses when one is set. For three units tagged '', 'AHU' and '', the selector
            ' lists '', '1', '2 (AHU)', '3', 'All Units' with keys -1, 0, 1, 2, -2.
            Me.cboUnit1.Properties.Items.Add(New ListItem(i, ((i + 1).ToString & IIf(ModelItem.UnitTag <> "", " (" & ModelItem.UnitTag & ")", "")).ToString))
        Next
        ' 'All Units' (key -2) appears only when there are two or more units. With zero units,
        ' only the blank entry remains.
        If Not glP.TELBENEXGlobalPD.ModelArrayList.Count = 1 And Not glP.TELBENEXGlobalPD.ModelArrayList.Count = 0 Then Me.cboUnit1.Properties.Items.Add(New ListItem(-2, "All Units"))

        ' Setting the index can raise SelectedIndexChanged, which clears or fills txtUnit1 for the
        ' chosen entry and disables printing.
        Me.cboUnit1.SelectedIndex = 0
        LoadTable()
        LoadTableValues()



    End Sub
    ''' <summary>
    ''' Rebuilds the captions from the current metric flag and clears every computed value, so
    ''' results must be calculated again in the new units.
    ''' </summary>
    Public Overrides Sub ChangedSIIP()
        LoadValues()

    End Sub
#End Region

#Region "Control Events"

    ''' <summary>
    ''' Calculation runs only on this click; a selection change by itself never fills the result
    ''' columns.
    ''' </summary>
    Private Sub cmdCalcEn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcEn.Click

        CalculateEnergy()

    End Sub
    ''' <summary>
    ''' Any change of unit invalidates the shown results. Printing is turned off here and comes back
    ''' only when CalculateEnergy completes.
    ''' </summary>
    Private Sub cboUnit1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboUnit1.SelectedIndexChanged
        Dim index As Integer

        cmdPrint.Enabled = False

        If Me.cboUnit1.SelectedItem.ToString <> "" Then

            ' Keys -1 (blank) and -2 (All Units) have no single model, so the model box is
            ' emptied. CalculateEnergy relies on that empty text to skip the blank entry.
            index = CType(Me.cboUnit1.SelectedItem, ListItem).key

            If index = -1 Or index = -2 Then

                Me.txtUnit1.Text = ""

            Else
                ' Any other key is a ModelArrayList position. ' (S)' is appended when the unit's
                ' Sensible flag is True.
                Me.txtUnit1.Text = glP.TELBENEXGlobalPD.ModelArrayList.Item(index).OEMmodelName & IIf(glP.TELBENEXGlobalPD.ModelArrayList.Item(index).Sensible = True, " (S)", "").ToString


            End If

            AXOutputs.DPCheck = 0

            ' Rebuilding the rows removes the previous selection's figures, so the grid never
            ' shows results for a different unit.
            LoadTableValues()
        End If
    End Sub

    ''' <summary>
    ''' Builds the report from a snapshot of the table: Merge copies the rows into the report's
    ''' dataset, so later grid changes do not reach an open preview.
    ''' </summary>
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Dim printCtrl As New ctrPrint
        Dim EnergyAnalysesForm As frmReport
        Dim report As New rptEnergyAnalysis

        EnergyAnalysesForm = New frmReport(printCtrl)
        EnergyAnalysesForm.Icon = My.Resources.accounting_book_write_241
        EnergyAnalysesForm.Text = "Energy Analysis Report"
        report.dsEnergyAnalysis.Merge(Me.dtEnergyAnalysis)
        report.projectUnit = Me.cboUnit1.Text
        report.model = Me.txtUnit1.Text
        report.ShowPrintMarginsWarning = False
        ' The preview control shows the report's printing system. CreateDocument builds the pages
        ' before the modal dialog opens.
        printCtrl.ctrPrintArea.PrintingSystem = report.PrintingSystem

        report.CreateDocument()

        EnergyAnalysesForm.ShowDialog()
        ' ShowDialog blocks until the preview closes; after that, the form and then the report are
        ' disposed.
        EnergyAnalysesForm.Dispose()
        report.Dispose()

    End Sub
    ''' <summary>
    ''' Runs the external calculator and writes its results into the rows built by LoadTableValues.
    ''' It first clears and resizes the shared AXOutputs arrays, then branches. Key -2 loops over
    ''' every unit and sums the bin loads and totals; any other key computes a single unit. A
    ''' relative-humidity warning stops the run with a message before the grid is touched, and
    ''' printing stays disabled.
    ''' </summary>
    Sub CalculateEnergy()
        Dim m_row As DataRow
        Dim Hours As Double
        Dim TotalUnits As Integer = glP.TELBENEXGlobalPD.ModelArrayList.Count
        ' ReDim without Preserve discards the old contents and gives TotalUnits+1 zeroed slots.
        ' With 4 units, each per-unit array holds indices 0 to 4.
        ReDim AXOutputs.RecLdC(TotalUnits)
        ReDim AXOutputs.FanLd(TotalUnits)
        ReDim AXOutputs.RecCostC(TotalUnits)
        ReDim AXOutputs.FanCost(TotalUnits)
        ReDim AXOutputs.RecLdH(TotalUnits)
        ReDim AXOutputs.RecCostH(TotalUnits)
        ' The bin accumulators get indices 0 to 30. The summing loops below index them up to each
        ' bin array's upper bound, so those bin arrays must fit within 31 entries.
        ReDim AXOutputs.RecLoad(30)
        ReDim AXOutputs.VentLoad(30)
        ReDim AXOutputs.TotPreEnergy(30)
        ReDim AXOutputs.NetLoad(30)

        ' Totals start at zero because the all-units branch adds each unit's result onto them.
        AXOutputs.SeasonalPreheat = 0.0
        AXOutputs.HRSTotC = 0.0
        AXOutputs.HRSTotH = 0.0
        AXOutputs.VENTTotC = 0.0
        AXOutputs.VENTTotH = 0.0
        AXOutputs.NETTotC = 0.0
        AXOutputs.NETTotH = 0.0
        AXOutputs.RECTotC = 0.0
        AXOutputs.RECTotH = 0.0

        ReDim AXOutputs.TotES(TotalUnits, 30)
        ReDim AXOutputs.VLoad(TotalUnits, 30)
        ReDim AXOutputs.RLoad(TotalUnits, 30)
        ReDim AXOutputs.NLoad(TotalUnits, 30)
        ReDim AXOutputs.PreLoad(TotalUnits, 30)
        ReDim AXOutputs.TotPreUnit(TotalUnits, 30)
        ReDim AXOutputs.ES(TotalUnits, 30)
        ReDim AXOutputs.FanFactor(TotalUnits)
        ReDim AXOutputs.RecFactorH(TotalUnits)
        ReDim AXOutputs.RecFactorC(TotalUnits)
        ' This gives 13 rows by TotalUnits+1 columns, with the month index first.
        ReDim AXOutputs.MaxDemFac(12, TotalUnits)
        ReDim AXOutputs.FanDemFac(12, TotalUnits)

        ' Key -2 is the 'All Units' entry. Key -1 and the unit positions go to the single-unit
        ' branch.
        If CType(Me.cboUnit1.SelectedItem, ListItem).key = -2 Then
            If CType(Me.cboUnit1.SelectedItem, ListItem).key = -1 Then
                MsgBox("You have not selected any units.", MsgBoxStyle.Exclamation, " Go back to inputs")
                Me.cboUnit1.Focus()
                Cursor.Current = Cursors.Default
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            Dim ModelNumber As Integer = 0

            ' Units run in list order, so ModelNumber equals each unit's selector key, which is
            ' its caption number minus one.
            For Each ModelItem As clsUnit In glP.TELBENEXGlobalPD.ModelArrayList

                ' Each unit gets a fresh input object. Design conditions are the same for every
                ' unit, while model, airflow, effectiveness and fan power come from the unit
                ' itself.
                Dim EnergyInputs As New AirXDLL.Inputs
                EnergyInputs.ModelID = ModelItem.Cassette
                EnergyInputs.Elevation = TelbeNexGlobals.gloElevation
                EnergyInputs.InDBSum = glP.TELBENEXDesignConditions.SummerDBIndoor
                EnergyInputs.InWBSum = glP.TELBENEXDesignConditions.SummerWBIndoor
                EnergyInputs.InDBWin = glP.TELBENEXDesignConditions.WinterDBIndoor
                EnergyInputs.InWBWin = glP.TELBENEXDesignConditions.WinterWBIndoor
                EnergyInputs.OutWBSum = glP.TELBENEXDesignConditions.SummerWBOutdoor
                EnergyInputs.DaysIndex = glP.TELBENEXDesignConditions.DaysIndex
                EnergyInputs.FreshSCFM = ModelItem.FreshSCFM
                EnergyInputs.ExhaustSCFM = ModelItem.ExhaustSCFM
                EnergyInputs.OutdoorFlow = ModelItem.OutdoorFlow
                EnergyInputs.EffValues = New AirXDLL.EffectivenessValues
                EnergyInputs.EffValues.SupSensibleEffectiveness = ModelItem.SupSensibleEffectiveness
                EnergyInputs.EffValues.SupLatentEffectiveness = ModelItem.SupLatentEffectiveness
                EnergyInputs.January = glP.TELBENEXDesignConditions.chkJanuary
                EnergyInputs.February = glP.TELBENEXDesignConditions.chkFebruary
                EnergyInputs.March = glP.TELBENEXDesignConditions.chkMarch
                EnergyInputs.April = glP.TELBENEXDesignConditions.chkApril
                EnergyInputs.May = glP.TELBENEXDesignConditions.chkMay
                EnergyInputs.June = glP.TELBENEXDesignConditions.chkJune
                EnergyInputs.July = glP.TELBENEXDesignConditions.chkJuly
                EnergyInputs.August = glP.TELBENEXDesignConditions.chkAugust
                EnergyInputs.September = glP.TELBENEXDesignConditions.chkSeptember
                EnergyInputs.October = glP.TELBENEXDesignConditions.chkOctober
                EnergyInputs.November = glP.TELBENEXDesignConditions.chkNovember
                EnergyInputs.December = glP.TELBENEXDesignConditions.chkDecember
                EnergyInputs.City = glP.TELBENEXDesignConditions.WeatherCity
                EnergyInputs.State = glP.TELBENEXDesignConditions.WeatherState
                EnergyInputs.NumRows = AXOutputs.mNumRows
                ' The shared bin temperatures and row count are passed in, so the calculator works
                ' on the same bins the table rows were built from.
                EnergyInputs.Temp = AXOutputs.Temp
                EnergyInputs.Period1 = glP.TELBENEXDesignConditions.chkMid4AM
                EnergyInputs.Period2 = glP.TELBENEXDesignConditions.chk4AM8Am
                EnergyInputs.Period3 = glP.TELBENEXDesignConditions.chk8AMNoon
                EnergyInputs.Period4 = glP.TELBENEXDesignConditions.chkNoon4PM
                EnergyInputs.Period5 = glP.TELBENEXDesignConditions.chk4PM8PM
                EnergyInputs.Period6 = glP.TELBENEXDesignConditions.chk8PMMid
                ' Fuel, electricity, efficiency and time-of-day values feed the cost figures
                ' stored per unit further down.
                EnergyInputs.HeatingIndex = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.FuelIndex
                EnergyInputs.HeatingEfficiency = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.HeatingEfficiency
                EnergyInputs.HeatingEER = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.HeatingEER
                EnergyInputs.CoolingEER = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.CoolingEER
                EnergyInputs.FuelCost = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.FuelCost
                EnergyInputs.WinterElecCost = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterElecCost
                EnergyInputs.SummerElecCost = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerElecCost
                EnergyInputs.SummerDemandCost = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerDemandCost
                EnergyInputs.FanPower = ModelItem.FanPower
                EnergyInputs.TOD = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.chkTOD
                EnergyInputs.TOD0 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD0
                EnergyInputs.TOD1 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD1
                EnergyInputs.TOD2 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD2
                EnergyInputs.TOD3 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD3
                EnergyInputs.TOD4 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD4
                EnergyInputs.TOD5 = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.TOD5
                EnergyInputs.Metric = TelbeNexGlobals.gloMetric

                EnergyInputs.NeededValues = New AirXDLL.Values
                EnergyInputs.NeededValues.EnthSumI = AXOutputs.Enthsumi
                EnergyInputs.NeededValues.EnthWinI = AXOutputs.Enthwini
                EnergyInputs.ControlTemp = glP.TELBENEXDesignConditions.ControlTemperature
                EnergyInputs.OptFrost = glP.TELBENEXDesignConditions.optFrost
                EnergyInputs.Capacity = glP.TELBENEXDesignConditions.ControlCapacity

                ' The calculator is pointed at a fixed subfolder of the user's Documents folder
                ' for its configuration.
                EnergyInputs.ConfigFileLocation = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0\"

                Dim BinData As New AirXDLL.BinEnergyData()

                ' The previous run's TotPreheat is seeded here and BinPreheat is copied back after
                ' the call, which carries the preheat bins from one unit to the next.
                BinData.BinPreheat = AXOutputs.TotPreheat

                Dim ERCCalc As New AirXDLL.Calculate

                Dim output As New AirXDLL.Outputs

                Dim ErrCodes As New List(Of AirXDLL.ErrFlags)

                ' Results are read afterwards from output, BinData and ErrCodes.
                ERCCalc.CalculateEnergy(EnergyInputs, output, BinData, ErrCodes)

                AXOutputs.TwbEsts = output.TwbEstw

                ' The flag is reset for each unit and set if any returned flag is an RH warning,
                ' so it reflects only the current unit.
                AXOutputs.mfRHError = False

                For Each Err As AirXDLL.ErrFlags In ErrCodes
                    If Err.ErrType = Err.ErrTypes.RHWarning Then AXOutputs.mfRHError = True
                Next

                AXOutputs.HRSTotC = BinData.TotalCoolingHours
                ' Load totals are summed across units; for example, cooling recovered values of
                ' 400 and 600 give 1000 before display conversion.
                AXOutputs.VENTTotC = AXOutputs.VENTTotC + BinData.TotalVentingCoolingHours
                AXOutputs.RECTotC = AXOutputs.RECTotC + BinData.TotalCoolingRecovered
                AXOutputs.NETTotC = AXOutputs.NETTotC + BinData.TotalNetCoolingLoad
                AXOutputs.HRSTotH = BinData.TotalHeatingHours
                AXOutputs.VENTTotH = AXOutputs.VENTTotH + BinData.TotalVentingHeatingHours
                AXOutputs.RECTotH = AXOutputs.RECTotH + BinData.TotalHeatingRecovered
                AXOutputs.NETTotH = AXOutputs.NETTotH + BinData.TotalNetHeatingLoad
                AXOutputs.SeasonalPreheat = AXOutputs.SeasonalPreheat + BinData.TotalPreheat

                AXOutputs.Hours = BinData.AnnualHours
                AXOutputs.WetBulb = BinData.MCWB
                AXOutputs.EnthB = BinData.BinEnthalpy

                ' Per-bin loads are added element by element, so bin i in the table is the sum of
                ' bin i across all units calculated so far.
                For I = 0 To BinData.BinRecLoad.GetUpperBound(0)
                    AXOutputs.RecLoad(I) = AXOutputs.RecLoad(I) + BinData.BinRecLoad(I)
                Next
                AXOutputs.Factor = BinData.Factor
                For I = 0 To BinData.BinVentLoad.GetUpperBound(0)
                    AXOutputs.VentLoad(I) = AXOutputs.VentLoad(I) + BinData.BinVentLoad(I)
                Next
                For I = 0 To BinData.BinNetLoad.GetUpperBound(0)
                    AXOutputs.NetLoad(I) = AXOutputs.NetLoad(I) + BinData.BinNetLoad(I)
                Next
                For I = 0 To BinData.TotPreEnergy.GetUpperBound(0)
                    AXOutputs.TotPreEnergy(I) = AXOutputs.TotPreEnergy(I) + BinData.TotPreEnergy(I)
                Next

                AXOutputs.TotPreheat = BinData.BinPreheat

                ' A warning stops the whole run at the first affected unit. The grid keeps its
                ' empty result columns and printing stays disabled.
                If AXOutputs.mfRHError = True Then
                    MsgBox("Condensation or icing can occur" & vbCrLf & "Calculation is not valid" & vbCrLf & "Please check operating conditions", MsgBoxStyle.OkOnly, " Calculation Terminated")
                    Cursor.Current = Cursors.Default

                    Exit Sub

                End If

                ' Per-unit results go into slot ModelNumber, and then the counter advances to the
                ' next unit.
                AXOutputs.RecLdC(ModelNumber) = BinData.RecCostC
                AXOutputs.RecLdH(ModelNumber) = BinData.RecCostH
                AXOutputs.FanLd(ModelNumber) = BinData.TotalFanKWH
                AXOutputs.RecCostC(ModelNumber) = BinData.CoolingDollarsSaved
                AXOutputs.RecCostH(ModelNumber) = BinData.HeatingDollarsSaved
                AXOutputs.FanCost(ModelNumber) = BinData.FanDollarsSpent
                ModelNumber = ModelNumber + 1


            Next

            If AXOutputs.mfRHError = True Then
                MsgBox("Condensation or icing can occur" & vbCrLf & "Calculation is not valid" & vbCrLf & "Please check operating conditions", MsgBoxStyle.OkOnly, " Calculation Terminated")
                Cursor.Current = Cursors.Default
                Exit Sub
            End If

            ' Bins with zero annual hours keep only their dry-bulb text. Hours are scaled by
            ' Factor: 120 bin hours with a Factor of 0.75 give 90, shown as '90'.
            For i = 0 To AXOutputs.mNumRows - 1
                If AXOutputs.Hours(i) <> 0.0 Then
                    m_row = dtEnergyAnalysis.Rows.Item(i)
                    m_row("MCWB") = AXConversions.TemperatureToDisplay(AXOutputs.WetBulb(i)).ToString("#0.00")
                    Hours = AXOutputs.Hours(i) * AXOutputs.Factor
                    m_row("Annual") = Hours.ToString("#")
                    m_row("Enthalpy") = AXConversions.EnthalpyToDisplay(AXOutputs.EnthB(i)).ToString("#0.00")
                    ' Energy is converted for display and divided by 1000 before the '#,###'
                    ' formatting, so 1,234,567 becomes '1,235'. A result of zero formats as an
                    ' empty string.
                    m_row("Ventilation") = (AXConversions.EnergyToDisplay(AXOutputs.VentLoad(i)) / 1000.0).ToString("#,###")
                    m_row("Recovered") = (AXConversions.EnergyToDisplay(AXOutputs.RecLoad(i)) / 1000.0).ToString("#,###")
                    m_row("NetVent") = (AXConversions.EnergyToDisplay(AXOutputs.NetLoad(i)) / 1000.0).ToString("#,###")
                    m_row("Preheater") = (AXConversions.EnergyToDisplay(AXOutputs.TotPreEnergy(i)) / 1000.0).ToString("#,###")

                End If
            Next

            ' Index mNumRows is the SUMMARY label row and is left alone; mNumRows+1 is the Cooling
            ' row and mNumRows+2 the Heating row.
            m_row = dtEnergyAnalysis.Rows.Item(AXOutputs.mNumRows + 1)
            m_row("Annual") = AXOutputs.HRSTotC.ToString("#")
            m_row("Ventilation") = (AXConversions.EnergyToDisplay(AXOutputs.VENTTotC) / 1000.0).ToString("#,###")
            m_row("Recovered") = (AXConversions.EnergyToDisplay(AXOutputs.RECTotC) / 1000.0).ToString("#,###")
            m_row("NetVent") = (AXConversions.EnergyToDisplay(AXOutputs.NETTotC) / 1000.0).ToString("#,###")
            m_row = dtEnergyAnalysis.Rows.Item(AXOutputs.mNumRows + 2)
            m_row("Annual") = AXOutputs.HRSTotH.ToString("#")
            ' Heating totals are shown as magnitudes through Math.Abs, so -5,000,000 displays as
            ' '5,000'. Cooling figures keep their sign.
            m_row("Ventilation") = (AXConversions.EnergyToDisplay(Math.Abs(AXOutputs.VENTTotH)) / 1000.0).ToString("#,###")
            m_row("Recovered") = (AXConversions.EnergyToDisplay(Math.Abs(AXOutputs.RECTotH)) / 1000.0).ToString("#,###")
            m_row("NetVent") = (AXConversions.EnergyToDisplay(Math.Abs(AXOutputs.NETTotH)) / 1000.0).ToString("#,###")
            ' Only the Heating row receives the seasonal preheat total.
            m_row("Preheater") = (AXConversions.EnergyToDisplay(Math.Abs(AXOutputs.SeasonalPreheat)) / 1000.0).ToString("#,###")

        Else
            ' The text is empty for the blank entry (key -1), so nothing is calculated and the
            ' grid is left as it was.
            If Me.txtUnit1.Text = "" Then Exit Sub
            Cursor.Current = Cursors.WaitCursor
            Dim ModelItem As New clsUnit
            ' The selected key is used directly as the ModelArrayList position.
            ModelItem = glP.TELBENEXGlobalPD.ModelArrayList.Item(CType(Me.cboUnit1.SelectedItem, ListItem).key)
            Dim EnergyInputs As New AirXDLL.Inputs
            EnergyInputs.ModelID = ModelItem.Cassette
            EnergyInputs.Elevation = TelbeNexGlobals.gloElevation
            EnergyInputs.InDBSum = glP.TELBENEXDesignConditions.SummerDBIndoor
            EnergyInputs.InWBSum = glP.TELBENEXDesignConditions.SummerWBIndoor
            EnergyInputs.InDBWin = glP.TELBENEXDesignConditions.WinterDBIndoor
            EnergyInputs.InWBWin = glP.TELBENEXDesignConditions.WinterWBIndoor
            EnergyInputs.OutWBSum = glP.TELBENEXDesignConditions.SummerWBOutdoor
            EnergyInputs.DaysIndex = glP.TELBENEXDesignConditions.DaysIndex
            EnergyInputs.FreshSCFM = ModelItem.FreshSCFM
            EnergyInputs.ExhaustSCFM = ModelItem.ExhaustSCFM
            EnergyInputs.OutdoorFlow = ModelItem.OutdoorFlow
            EnergyInputs.EffValues = New AirXDLL.EffectivenessValues
            EnergyInputs.EffValues.SupSensibleEffectiveness = ModelItem.SupSensibleEffectiveness
            EnergyInputs.EffValues.SupLatentEffectiveness = ModelItem.SupLatentEffectiveness
            EnergyInputs.January = glP.TELBENEXDesignConditions.chkJanuary
            EnergyInputs.February = glP.TELBENEXDesignConditions.chkFebruary
            EnergyInputs.March = glP.TELBENEXDesignConditions.chkMarch
            EnergyInputs.April = glP.TELBENEXDesignConditions.chkApril
            EnergyInputs.May = glP.TELBENEXDesignConditions.chkMay
            EnergyInputs.June = glP.TELBENEXDesignConditions.chkJune
            EnergyInputs.July = glP.TELBENEXDesignConditions.chkJuly
            EnergyInputs.August = glP.TELBENEXDesignConditions.chkAugust
            EnergyInputs.September = glP.TELBENEXDesignConditions.chkSeptember
            EnergyInputs.October = glP.TELBENEXDesignConditions.chkOctober
            EnergyInputs.November = glP.TELBENEXDesignConditions.chkNovember
            EnergyInputs.December = glP.TELBENEXDesignConditions.chkDecember
            EnergyInputs.City = glP.TELBENEXDesignConditions.WeatherCity
            EnergyInputs.State = glP.TELBENEXDesignConditions.WeatherState
            EnergyInputs.NumRows = AXOutputs.mNumRows
            EnergyInputs.Temp = AXOutputs.Temp
            EnergyInputs.Period1 = glP.TELBENEXDesignConditions.chkMid4AM
            EnergyInputs.Period2 = glP.TELBENEXDesignConditions.chk4AM8Am
            EnergyInputs.Period3 = glP.TELBENEXDesignConditions.chk8AMNoon
            EnergyInputs.Period4 = glP.TELBENEXDesignConditions.chkNoon4PM
            EnergyInputs.Period5 = glP.TELBENEXDesignConditions.chk4PM8PM
            EnergyInputs.Period6 = glP.TELBENEXDesignConditions.chk8PMMid

            EnergyInputs.Metric = TelbeNexGlobals.gloMetric

            EnergyInputs.NeededValues = New AirXDLL.Values
            EnergyInputs.NeededValues.EnthSumI = AXOutputs.Enthsumi
            EnergyInputs.NeededValues.EnthWinI = AXOutputs.Enthwini

            EnergyInputs.ControlTemp = glP.TELBENEXDesignConditions.ControlTemperature
            EnergyInputs.OptFrost = glP.TELBENEXDesignConditions.optFrost

            EnergyInputs.Capacity = glP.TELBENEXDesignConditions.ControlCapacity

            EnergyInputs.ConfigFileLocation = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0\"

            Dim BinData As New AirXDLL.BinEnergyData

            Dim ERCCalc As New AirXDLL.Calculate

            Dim output As New AirXDLL.Outputs

            Dim ErrCodes As New List(Of AirXDLL.ErrFlags)

            ERCCalc.CalculateEnergy(EnergyInputs, output, BinData, ErrCodes)

            AXOutputs.TwbEsts = output.TwbEstw

            AXOutputs.mfRHError = False

            For Each Err As AirXDLL.ErrFlags In ErrCodes

                If Err.ErrType = Err.ErrTypes.RHWarning Then AXOutputs.mfRHError = True

            Next

            ' Values are assigned, not summed. The array assignments make AXOutputs refer to the
            ' same arrays that BinData holds.
            AXOutputs.HRSTotC = BinData.TotalCoolingHours
            AXOutputs.VENTTotC = BinData.TotalVentingCoolingHours
            AXOutputs.RECTotC = BinData.TotalCoolingRecovered
            AXOutputs.NETTotC = BinData.TotalNetCoolingLoad
            AXOutputs.HRSTotH = BinData.TotalHeatingHours
            AXOutputs.VENTTotH = BinData.TotalVentingHeatingHours
            AXOutputs.RECTotH = BinData.TotalHeatingRecovered
            AXOutputs.NETTotH = BinData.TotalNetHeatingLoad
            AXOutputs.SeasonalPreheat = BinData.TotalPreheat
            AXOutputs.Hours = BinData.AnnualHours
            AXOutputs.WetBulb = BinData.MCWB
            AXOutputs.EnthB = BinData.BinEnthalpy
            AXOutputs.RecLoad = BinData.BinRecLoad
            AXOutputs.Factor = BinData.Factor

            AXOutputs.VentLoad = BinData.BinVentLoad

            AXOutputs.NetLoad = BinData.BinNetLoad
            AXOutputs.TotPreEnergy = BinData.TotPreEnergy
            AXOutputs.TotPreheat = BinData.BinPreheat


            ' The stop works as in the all-units branch. This run's values are already in
            ' AXOutputs but are not written to the grid.
            If AXOutputs.mfRHError = True Then
                MsgBox("Condensation or icing can occur" & vbCrLf & "Calculation is not valid" & vbCrLf & "Please check operating conditions", MsgBoxStyle.OkOnly, " Calculation Terminated")
                Cursor.Current = Cursors.Default
                Exit Sub
            End If

            ' The row fill is the same as in the all-units branch, reading this unit's arrays
            ' directly.
            For i = 0 To AXOutputs.mNumRows - 1
                If AXOutputs.Hours(i) <> 0.0 Then
                    m_row = dtEnergyAnalysis.Rows.Item(i)
                    m_row("MCWB") = AXConversions.TemperatureToDisplay(AXOutputs.WetBulb(i)).ToString("#0.00")
                    Hours = AXOutputs.Factor * AXOutputs.Hours(i)
                    m_row("Annual") = Hours.ToString("#")
                    m_row("Enthalpy") = AXConversions.EnthalpyToDisplay(AXOutputs.EnthB(i)).ToString("#0.00")
                    m_row("Ventilation") = (AXConversions.EnergyToDisplay(AXOutputs.VentLoad(i)) / 1000.0).ToString("#,###")
                    m_row("Recovered") = (AXConversions.EnergyToDisplay(AXOutputs.RecLoad(i)) / 1000.0).ToString("#,###")
                    m_row("NetVent") = (AXConversions.EnergyToDisplay(AXOutputs.NetLoad(i)) / 1000.0).ToString("#,###")
                    m_row("Preheater") = (AXConversions.EnergyToDisplay(AXOutputs.TotPreEnergy(i)) / 1000.0).ToString("#,###")

                End If
            Next

            m_row = dtEnergyAnalysis.Rows.Item(AXOutputs.mNumRows + 1)
            ' The hour totals already carry the days-per-week Factor: 1500.4 shows "1500".
            m_row("Annual") = AXOutputs.HRSTotC.ToString("#")
            m_row("Ventilation") = (AXConversions.EnergyToDisplay(AXOutputs.VENTTotC) / 1000.0).ToString("#,###")
            m_row("Recovered") = (AXConversions.EnergyToDisplay(AXOutputs.RECTotC) / 1000.0).ToString("#,###")
            m_row("NetVent") = (AXConversions.EnergyToDisplay(AXOutputs.NETTotC) / 1000.0).ToString("#,###")
            m_row = dtEnergyAnalysis.Rows.Item(AXOutputs.mNumRows + 2)
            m_row("Annual") = AXOutputs.HRSTotH.ToString("#")
            m_row("Ventilation") = (AXConversions.EnergyToDisplay(Math.Abs(AXOutputs.VENTTotH)) / 1000.0).ToString("#,###")
            m_row("Recovered") = (AXConversions.EnergyToDisplay(Math.Abs(AXOutputs.RECTotH)) / 1000.0).ToString("#,###")
            m_row("NetVent") = (AXConversions.EnergyToDisplay(Math.Abs(AXOutputs.NETTotH)) / 1000.0).ToString("#,###")
            m_row("Preheater") = (AXConversions.EnergyToDisplay(Math.Abs(AXOutputs.SeasonalPreheat)) / 1000.0).ToString("#,###")
        End If
        ' Rebinding makes the grid show the values written into the existing rows.
        Grid1.DataSource = dtEnergyAnalysis

        ' Printing is allowed only after a completed run; any selection change turns it off again.
        cmdPrint.Enabled = True

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Defines the eight string columns, then binds. It must run only once per instance, because
    ''' Columns.Add with a name already present throws. It must also come before LoadTableValues,
    ''' which writes DryBulb.
    ''' </summary>
    Public Sub LoadForm()

        dtEnergyAnalysis.Columns.Add("DryBulb", GetType(String), "")
        dtEnergyAnalysis.Columns.Add("MCWB", GetType(String), "")
        dtEnergyAnalysis.Columns.Add("Annual", GetType(String), "")
        dtEnergyAnalysis.Columns.Add("Enthalpy", GetType(String), "")
        dtEnergyAnalysis.Columns.Add("Ventilation", GetType(String), "")
        dtEnergyAnalysis.Columns.Add("Recovered", GetType(String), "")
        dtEnergyAnalysis.Columns.Add("NetVent", GetType(String), "")
        dtEnergyAnalysis.Columns.Add("Preheater", GetType(String), "")

        RefreshBinding()

    End Sub
#End Region

End Class
