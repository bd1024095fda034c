Imports DALVIVIO

''' <summary>
''' The reports as the output panels print them into the report window, read from the pages the
''' window shows.
''' </summary>
Public Class ReportTests

    Private Shared Function AllTexts(ByVal report As Form) As List(Of String)
        Return PageTexts(report).SelectMany(Function(p) p).ToList
    End Function

    ''' <summary>Each row of the panel's table is printed as a line of its cells, in order.</summary>
    Private Shared Sub PrintsRows(ByVal table As DataTable, ByVal texts As List(Of String))
        For Each r As DataRow In table.Rows
            Assert.Equal(r.ItemArray.Select(Function(v) v.ToString), texts.SkipWhile(Function(t) t <> r(0).ToString).Take(r.ItemArray.Length))
        Next
    End Sub

    ''' <summary>Whether a picture shows more than one colour, as a captured diagram does.</summary>
    Private Shared Function Drawn(ByVal picture As Image) As Boolean
        Using b As New Bitmap(picture)
            For y As Integer = 0 To b.Height - 1 Step 4
                For x As Integer = 0 To b.Width - 1 Step 4
                    If b.GetPixel(x, y) <> b.GetPixel(0, 0) Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    ''' <summary>
    ''' This Unit Report prints the unit chosen on the panel: one design point page with its figures
    ''' as the panel shows them, in the panel's units, and its summer and winter diagrams (here a
    ''' channel unit's).
    ''' </summary>
    <Theory>
    <InlineData(False, "Dry Bulb, F")>
    <InlineData(True, "Dry Bulb, C")>
    Public Sub ThisUnitReportPrintsTheUnitsDesignPoint(ByVal metric As Boolean, ByVal dryBulb As String)
        WithMainWindow(WindowWithUnits(2, "ERC-36"), Sub(main)
            main.SetUnits(metric)
            Dim dpp As ctrlDesignPointPerformance = CalculatedDesignPoint(main, 0)
            Dim shown As String() = {"AHU1", dryBulb, dpp.txtFlowexh.Text, dpp.txtDbsups.Text, dpp.txtDbsupw.Text, dpp.txtRECsum.Text, dpp.txtNETwin.Text}
            Assert.Equal({"Design Point"}, Answer(AddressOf dpp.cmdPrDPP.PerformClick,
                Sub(f)
                    Dim texts As List(Of String) = Assert.Single(PageTexts(f))
                    Assert.All(shown, Sub(s) Assert.Contains(s, texts))
                    Dim pictures As List(Of Image) = Assert.Single(PageItems(Of Image)(f, "Image"))
                    Assert.Equal(2, pictures.Count)
                    Assert.All(pictures, Sub(p) Assert.True(Drawn(p)))
                End Sub))
        End Sub)
    End Sub

    ''' <summary>The Summary Report after a one-unit calculation first calculates all the units.</summary>
    <Fact>
    Public Sub SummaryReportListsEveryUnit()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim dpp As ctrlDesignPointPerformance = CalculatedDesignPoint(main, 0)
            Dim supply As String = dpp.txtDbsups.Text
            Assert.Equal({"Design Point Summary"}, Answer(AddressOf dpp.cmdPrAll.PerformClick,
                Sub(f)
                    Dim texts As List(Of String) = Assert.Single(PageTexts(f))
                    Assert.Equal(2, texts.Where(Function(t) t = "ERW-24").Count)
                    Assert.Contains(supply, texts)
                    Assert.Contains("All Units", texts)
                    Assert.Contains("2,400", texts)
                End Sub))
        End Sub)
    End Sub

    <Fact>
    Public Sub EnergyTablePrintsTheCalculatedRows()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim aea As ctrlAnnualEnergyAnalysis = Energy(main, 1)
            Assert.Equal({"Energy Analysis Report"}, Answer(AddressOf aea.cmdPrint.PerformClick,
                Sub(f)
                    Dim texts As List(Of String) = AllTexts(f)
                    Assert.Contains("Unit: 2 (AHU2)   Model: ERW-24", texts)
                    PrintsRows(aea.dtEnergyAnalysis, texts)
                End Sub))
        End Sub)
    End Sub

    <Fact>
    Public Sub EconomicsTablePrintsTheCalculatedRows()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim es As ctrlEconomicSummary = Panel(Of ctrlEconomicSummary)(main)
            es.cmdCalcEc.PerformClick()
            Assert.Equal({"Economics"}, Answer(AddressOf es.btnPrintTable.PerformClick, Sub(f) PrintsRows(es.dtES, AllTexts(f))))
        End Sub)
    End Sub

    ''' <summary>
    ''' The entire report: cover and operating specification, then for a project with units one
    ''' design point page per unit, the summary, the energy analysis and the economics.
    ''' </summary>
    <Theory>
    <InlineData(0)>
    <InlineData(2)>
    Public Sub EntireReportPutsTheReportsTogether(ByVal units As Integer)
        WithMainWindow(WindowWithUnits(units), Sub(main)
            Dim titles As New List(Of String) From {"Submittal", "OPERATING SPECIFICATION"}
            If units > 0 Then titles.AddRange(Enumerable.Repeat("DESIGN POINT ANALYSIS", units).Concat({"DESIGN POINT SUMMARY", "ANNUAL ENERGY ANALYSIS", "ECONOMIC SUMMARY"}))
            Dim es As ctrlEconomicSummary = Panel(Of ctrlEconomicSummary)(main)
            Assert.Equal({"Entire Report"}, Answer(AddressOf es.btnPrintEntireReport.PerformClick,
                Sub(f)
                    Dim pages As List(Of List(Of String)) = PageTexts(f)
                    Assert.Equal(titles.Count, pages.Count)
                    For i As Integer = 0 To pages.Count - 1
                        Assert.Contains(pages(i), Function(t) t.EndsWith(titles(i)))
                    Next
                    For unit As Integer = 1 To units
                        Assert.Contains((1500 - 200 * unit).ToString, pages(1 + unit))
                    Next
                End Sub))
        End Sub)
    End Sub

    ''' <summary>Print All prints every unit's row; Print Selection only the grid's focused row.</summary>
    <Fact>
    Public Sub CombinedEfficiencyPrintsAllOrTheFocusedRow()
        WithMainWindow(WindowWithUnits(2), Sub(main)
            Dim cea As ctrlCombinedEfficiencyAnalysis = Panel(Of ctrlCombinedEfficiencyAnalysis)(main)
            Unitary(cea, 0, "60000")
            Unitary(cea, 1, "48000")
            Dim grid As DataTable = DirectCast(cea.grdEERData.DataSource, DataTable)
            Dim printed As New List(Of List(Of String))
            cea.GridViewEERData.FocusedRowHandle = 1
            Answer(Sub()
                       cea.cmdPrintAll.PerformClick()
                       cea.cmdPrintSelection.PerformClick()
                   End Sub, Sub(f) printed.Add(AllTexts(f)))
            Assert.All(grid.Rows.Cast(Of DataRow).SelectMany(Function(r) r.ItemArray), Sub(v) Assert.Contains(v.ToString, printed(0)))
            Assert.Contains("2 (AHU2)", printed(1))
            Assert.DoesNotContain("1 (AHU1)", printed(1))
            Assert.Contains(grid.Rows(1)("CEF").ToString, printed(1))
        End Sub)
    End Sub

    ''' <summary>The report window previews the report's pages; Print asks for a printer; Close closes it.</summary>
    <Fact>
    Public Sub ReportWindowPrintsAndCloses()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            Dim es As ctrlEconomicSummary = Panel(Of ctrlEconomicSummary)(main)
            Assert.Equal({"Economics", "Print"}, Answer(AddressOf es.btnPrintTable.PerformClick,
                Sub(f)
                    If TypeOf f IsNot frmReport Then Exit Sub
                    Assert.Single(Hosted(Of ctrPrint)(f).ctrPrintArea.PrintingSystem.Pages)
                    Hosted(Of ctrPrint)(f).btnPrint.PerformClick()
                    Hosted(Of ctrPrint)(f).btnClose.PerformClick()
                    Assert.False(f.Visible)
                End Sub))
        End Sub)
    End Sub

End Class
