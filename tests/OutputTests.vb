Imports System.Reflection
Imports DALVIVIO
Imports DALVIVIO.TelbeNexGlobals

''' <summary>
''' Drives the output panels as a user does: a panel's Calculate for the unit chosen in its list,
''' the rows of its table, and the pages of the report window it prints into.
''' </summary>
Friend Module OutputDriver

    ''' <summary>
    ''' The finished items of each page the report window shows: its texts, or its pictures. The
    ''' report engine's stand-in keeps a page's items to itself, so they are read by reflection.
    ''' </summary>
    Friend Function PageItems(Of T)(ByVal report As Form, ByVal field As String) As List(Of List(Of T))
        Dim items As FieldInfo = GetType(DevExpress.XtraPrinting.Page).GetField("Items", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim pages As New List(Of List(Of T))
        For Each p As DevExpress.XtraPrinting.Page In Hosted(Of ctrPrint)(report).ctrPrintArea.PrintingSystem.Pages
            pages.Add(DirectCast(items.GetValue(p), IEnumerable).Cast(Of Object).Select(Function(i) i.GetType.GetField(field)?.GetValue(i)).OfType(Of T).ToList)
        Next
        Return pages
    End Function

    Friend Function PageTexts(ByVal report As Form) As List(Of List(Of String))
        Return PageItems(Of String)(report, "Text")
    End Function

    ''' <summary>The Design Point panel after Calculate for the unit at index unit (or All Units when -1).</summary>
    Friend Function CalculatedDesignPoint(ByVal main As FrmMain, ByVal unit As Integer) As ctrlDesignPointPerformance
        Dim dpp As ctrlDesignPointPerformance = Panel(Of ctrlDesignPointPerformance)(main)
        Dim items As List(Of Object) = dpp.cboUnit2.Properties.Items.Cast(Of Object).ToList
        dpp.cboUnit2.SelectedIndex = If(unit < 0, items.Count - 1, items.FindIndex(Function(i) CType(i, ListItem).key = unit))
        dpp.cmdCalcdes.PerformClick()
        Return dpp
    End Function

    ''' <summary>The Annual Energy panel after Calculate Energy for the unit of the key (-2 All Units).</summary>
    Friend Function Energy(ByVal main As FrmMain, ByVal key As Integer) As ctrlAnnualEnergyAnalysis
        Dim aea As ctrlAnnualEnergyAnalysis = Panel(Of ctrlAnnualEnergyAnalysis)(main)
        aea.cboUnit1.SelectedIndex = aea.cboUnit1.Properties.Items.Cast(Of ListItem).ToList.FindIndex(Function(i) i.key = key)
        aea.cmdCalcEn.PerformClick()
        Return aea
    End Function

    ''' <summary>The row of a panel's table whose first cell is first.</summary>
    Friend Function Row(ByVal table As DataTable, ByVal first As String) As DataRow
        Return table.Rows.Cast(Of DataRow).First(Function(r) r(0).ToString = first)
    End Function

    ''' <summary>Enters a unitary model, EER 11 and the capacity for the unit at index unit, then Calculate.</summary>
    Friend Sub Unitary(ByVal cea As ctrlCombinedEfficiencyAnalysis, ByVal unit As Integer, ByVal capacity As String)
        cea.cboUnit0.SelectedIndex = cea.cboUnit0.Properties.Items.Cast(Of ListItem).ToList.FindIndex(Function(i) i.key = unit)
        cea.txtName.Text = "RTU-" & unit
        cea.txtEER.Text = "11"
        cea.txtCapacity.Text = capacity
        cea.cmdCalcEER.PerformClick()
    End Sub

End Module

Public Class OutputTests

    ''' <summary>
    ''' Before an output panel opens, RecalculateOutputs checks the design conditions: winter outdoor
    ''' air warmer or more humid than indoor keeps the user on the inputs; summer outdoor air drier than
    ''' indoor is only a warning.
    ''' </summary>
    <Theory>
    <InlineData("WinterDBOutdoor", 72.0, False)>
    <InlineData("WinterHROutdoor", 60.0, False)>
    <InlineData("SummerHROutdoor", 40.0, True)>
    Public Sub OutputPanelChecksTheDesignConditionsFirst(ByVal condition As String, ByVal value As Double, ByVal opens As Boolean)
        WithMainWindow(WindowWithUnits(1), Sub(main)
            CallByName(gProjectData.TELBENEXDesignConditions, condition, CallType.Let, value)
            Assert.Equal({" Invalid input"}, Answer(Sub() Assert.Equal(opens, main.ShowPanel(GetType(ctrlDesignPointPerformance)))))
            Assert.IsType(If(opens, GetType(ctrlDesignPointPerformance), GetType(ctrlUnitSelections)), main.CurrentPanel)
        End Sub)
    End Sub

    <Fact>
    Public Sub DesignPointShowsTheChosenUnitsResults()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim dpp As ctrlDesignPointPerformance = CalculatedDesignPoint(main, 1)
            Assert.Equal("1100", dpp.txtFlowexh.Text)
            With gProjectData.TELBENEXDesignConditions
                Assert.InRange(CDbl(dpp.txtDbsups.Text), .SummerDBIndoor, .SummerDBOutdoor)
                Assert.InRange(CDbl(dpp.txtDbsupw.Text), .WinterDBOutdoor, .WinterDBIndoor)
            End With
            Assert.True(dpp.cmdDiagram.Enabled AndAlso dpp.cmdPrDPP.Enabled AndAlso dpp.cmdPrAll.Enabled)
        End Sub)
    End Sub

    ''' <summary>
    ''' All Units adds up the units' flows and loads; its results belong to no one unit, so the
    ''' supply states stay blank and the diagram and This Unit Report stay off.
    ''' </summary>
    <Fact>
    Public Sub AllUnitsAddsTheUnitsUp()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim recovered As Double = CDbl(CalculatedDesignPoint(main, 0).txtRECwin.Text) + CDbl(CalculatedDesignPoint(main, 1).txtRECwin.Text)
            Dim dpp As ctrlDesignPointPerformance = CalculatedDesignPoint(main, -1)
            Assert.Equal("2,400", dpp.txtFlowexh.Text)
            Assert.InRange(CDbl(dpp.txtRECwin.Text), recovered - 1, recovered + 1)
            Assert.Equal("", dpp.txtDbsups.Text)
            Assert.False(dpp.cmdDiagram.Enabled OrElse dpp.cmdPrDPP.Enabled)
            Assert.True(dpp.cmdPrAll.Enabled)
        End Sub)
    End Sub

    ''' <summary>A new choice of unit clears the results shown; Calculate with no unit chosen asks for one.</summary>
    <Fact>
    Public Sub DesignPointNeedsAUnit()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim dpp As ctrlDesignPointPerformance = CalculatedDesignPoint(main, 0)
            dpp.cboUnit2.SelectedIndex = 0
            Assert.Equal("", dpp.txtDbsups.Text)
            Assert.False(dpp.cmdPrAll.Enabled OrElse dpp.cmdDiagram.Enabled OrElse dpp.cmdPrDPP.Enabled)
            Assert.Equal({" Message"}, Answer(AddressOf dpp.cmdCalcdes.PerformClick))
            Assert.False(dpp.cmdPrAll.Enabled)
        End Sub)
    End Sub

    ''' <summary>
    ''' A channel unit with less exhaust than supply ices at winter design: its calculation, and All
    ''' Units with it, stop with the warning and show no results.
    ''' </summary>
    <Fact>
    Public Sub IcingStopsTheDesignPointCalculation()
        WithMainWindow(WindowWithUnits(2, "ERC-36"), Sub(main)
            For Each unit As Integer In {1, -1}
                Dim dpp As ctrlDesignPointPerformance = Nothing
                Assert.Equal({" Calculation Terminated"}, Answer(Sub() dpp = CalculatedDesignPoint(main, unit)))
                Assert.Equal("", dpp.txtOATsum.Text)
                Assert.False(dpp.cmdPrAll.Enabled)
            Next
        End Sub)
    End Sub

    ''' <summary>A channel (purge) unit gets the diagram with the purge angle.</summary>
    <Theory>
    <InlineData("ERW-24", False, "Summer")>
    <InlineData("ERC-36", True, "Winter")>
    Public Sub DiagramShowsTheSeasonsAirStates(ByVal model As String, ByVal winter As Boolean, ByVal season As String)
        WithMainWindow(WindowWithUnits(1, model), Sub(main)
            Dim dpp As ctrlDesignPointPerformance = CalculatedDesignPoint(main, 0)
            dpp.grpDiagram.SelectedIndex = If(winter, 1, 0)
            Dim supply As Double = CDbl(If(winter, dpp.txtDbsupw, dpp.txtDbsups).Text)
            Dim outdoor As Double = CDbl(If(winter, dpp.txtDbwino4, dpp.txtDbsumo4).Text)
            Assert.Equal({season & " Unit Process Diagram for Unit: AHU1"}, Answer(AddressOf dpp.cmdDiagram.PerformClick,
                Sub(f)
                    Dim diagram As Object = Hosted(Of Control)(f)
                    Assert.IsType(If(model = "ERC-36", GetType(ctrlPOutput), GetType(ctrlOutput)), diagram)
                    Assert.Equal(supply, CDbl(diagram.lblSupplyTemp.Text), 2)
                    Assert.Equal(outdoor, CDbl(diagram.lblOutdoorDBTemp.Text), 2)
                End Sub))
        End Sub)
    End Sub

    <Fact>
    Public Sub AnnualEnergyFillsTheBinsOfTheChosenUnit()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim aea As ctrlAnnualEnergyAnalysis = Energy(main, 0)
            Assert.Equal("ERW-24", aea.txtUnit1.Text)
            Dim bins As List(Of DataRow) = aea.dtEnergyAnalysis.Rows.Cast(Of DataRow).Where(Function(r) IsNumeric(r("DryBulb"))).ToList
            Assert.Equal(ModuleData.AXOutputs.mNumRows, bins.Count)
            Assert.All(bins.Where(Function(r) r("Annual").ToString <> ""), Sub(r) Assert.NotEqual("", r("MCWB").ToString))
            Assert.True(CDbl(Row(aea.dtEnergyAnalysis, "Cooling")("Recovered")) > 0 AndAlso CDbl(Row(aea.dtEnergyAnalysis, "Heating")("Recovered")) > 0)
            Assert.True(aea.cmdPrint.Enabled)
        End Sub)
    End Sub

    ''' <summary>All Units adds the units' season totals; picking it first clears the last unit's table.</summary>
    <Fact>
    Public Sub AnnualEnergyForAllUnitsAddsTheUnits()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim heating As Double = CDbl(Row(Energy(main, 0).dtEnergyAnalysis, "Heating")("Recovered")) + CDbl(Row(Energy(main, 1).dtEnergyAnalysis, "Heating")("Recovered"))
            Dim aea As ctrlAnnualEnergyAnalysis = Panel(Of ctrlAnnualEnergyAnalysis)(main)
            aea.cboUnit1.SelectedIndex = aea.cboUnit1.Properties.Items.Count - 1
            Assert.Equal("", Row(aea.dtEnergyAnalysis, "Heating")("Recovered").ToString)
            Assert.False(aea.cmdPrint.Enabled)
            aea.cmdCalcEn.PerformClick()
            Assert.InRange(CDbl(Row(aea.dtEnergyAnalysis, "Heating")("Recovered")), heating - 1, heating + 1)
        End Sub)
    End Sub

    ''' <summary>
    ''' Each unit saves the energy the annual analysis recovers for it; its net savings are heating
    ''' plus cooling dollars less fan dollars, and All Units adds the units up.
    ''' </summary>
    <Fact>
    Public Sub EconomicsPricesTheRecoveredEnergy()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim aea As ctrlAnnualEnergyAnalysis = Energy(main, 1)
            Dim recovered As Object() = {Row(aea.dtEnergyAnalysis, "Cooling")("Recovered"), Row(aea.dtEnergyAnalysis, "Heating")("Recovered")}
            Dim es As ctrlEconomicSummary = Panel(Of ctrlEconomicSummary)(main)
            es.cmdCalcEc.PerformClick()
            Assert.Equal(recovered, {Row(es.dtES, "2")("CoolgSaved"), Row(es.dtES, "2")("HeatgSaved")})
            Dim units As DataRow() = {Row(es.dtES, "1"), Row(es.dtES, "2")}
            For Each r As DataRow In units.Concat({Row(es.dtES, "All Units")})
                Dim net As Double = CDbl(r("HeatingSSaved")) + CDbl(r("CoolingSSaved")) - CDbl(r("FanSSpent"))
                Assert.InRange(CDbl(r("NetSSavings")), net - 1, net + 1)
            Next
            For Each column As String In {"CoolgSaved", "HeatgSaved", "FankWhUsed", "NetSSavings"}
                Dim total As Double = units.Sum(Function(r) CDbl(r(column)))
                Assert.InRange(CDbl(Row(es.dtES, "All Units")(column)), total - 1, total + 1)
            Next
        End Sub)
    End Sub

    ''' <summary>
    ''' The grid rates each unit alone; a unit's unitary data add its capacity and combined
    ''' efficiency, and Print All waits until every unit has them. In SI the grid shows kW, and the
    ''' unit picked again keeps its stored capacity.
    ''' </summary>
    <Fact>
    Public Sub CombinedEfficiencyAddsTheUnitaryEquipment()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim cea As ctrlCombinedEfficiencyAnalysis = Panel(Of ctrlCombinedEfficiencyAnalysis)(main)
            Dim grid As DataTable = DirectCast(cea.grdEERData.DataSource, DataTable)
            Assert.Equal({"1 (AHU1)", "2 (AHU2)"}, grid.Rows.Cast(Of DataRow).Select(Function(r) r("Unit").ToString))
            Assert.All(grid.Rows.Cast(Of DataRow), Sub(r) Assert.True(CDbl(r("ERVRER")) > 0))
            Unitary(cea, 0, "60000")
            Assert.Equal({"RTU-0", "60000.0", "11.00"}, {grid.Rows(0)("UnitaryModel"), grid.Rows(0)("UnitaryCap"), grid.Rows(0)("UnitaryEER")})
            Assert.True(CDbl(grid.Rows(0)("CEF")) > 11)
            Assert.False(cea.cmdPrintAll.Enabled)
            Unitary(cea, 1, "48000")
            Assert.True(cea.cmdPrintAll.Enabled AndAlso cea.cmdPrintSelection.Enabled)
            main.SetUnits(True)
            Assert.Equal("17.58", grid.Rows(0)("UnitaryCap"))
            cea.cboUnit0.SelectedIndex = 1
            cea.cmdCalcEER.PerformClick()
            Assert.Equal(60000, gProjectData.TELBENEXGlobalPD.ModelArrayList(0).RTUCapacity, 3)
        End Sub)
    End Sub

    ''' <summary>
    ''' Missing unitary data are asked for; a capacity under a tenth of the recovered load is
    ''' questioned, and No leaves the unit without unitary data.
    ''' </summary>
    <Fact>
    Public Sub UnitaryDataAreCheckedBeforeTheyAreKept()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            Dim cea As ctrlCombinedEfficiencyAnalysis = Panel(Of ctrlCombinedEfficiencyAnalysis)(main)
            Assert.Equal({"Data Required"}, Answer(Sub() Unitary(cea, 0, "")))
            Assert.Equal({"Data Check"}, Answer(Sub() Unitary(cea, 0, "100"), Sub(f) f.Controls.OfType(Of Button).First(Function(b) b.Text = "No").PerformClick()))
            Assert.Equal("", DirectCast(cea.grdEERData.DataSource, DataTable).Rows(0)("UnitaryModel").ToString)
            Assert.False(cea.cmdPrintAll.Enabled)
        End Sub)
    End Sub

End Class
