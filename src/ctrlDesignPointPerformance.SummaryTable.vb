' Builds a text-only DataTable of design-point loads for every model unit plus totals, and
' relabels the diagram and plot buttons by season. For each unit index, SingleDesign(m) is called
' first, and then the shared supply-temperature globals and the AXOutputs arrays at that index are
' read, so each unit's calculation must run before its rows are filled. Each unit adds three rows
' (name, cooling, heating), while running totals build up for a SUMMARY header and two total rows.
' Values pass through the AXConversions display converters and are formatted with masks chosen by
' gloMetric.
Partial Public Class ctrlDesignPointPerformance
    Inherits TelbeNexBaseForm

    ''' <summary>
    ''' Columns are added by name only, so each is a String column and every cell holds preformatted
    ''' text; any cell that is never assigned stays DBNull.
    ''' </summary>
    Function GetAllDesignDataTable() As DataTable
        Dim dt As DataTable
        Dim dr As DataRow

        dt = New DataTable

        dt.Columns.Add("ModelUnit")
        dt.Columns.Add("Supply")
        dt.Columns.Add("Exhaust")
        dt.Columns.Add("CH")
        dt.Columns.Add("SupplyDB")
        dt.Columns.Add("SupplyWB")
        dt.Columns.Add("OALoad")
        dt.Columns.Add("RecoveredLoad")
        dt.Columns.Add("NetLoad")
        dt.Columns.Add("ACRed")
        dt.Columns.Add("HTGRed")

        Dim AU As TELBENEXData.clsUnit
        ' Accumulators sum absolute values, so cooling and heating loads of either sign add up as
        ' magnitudes.
        Dim TotOAClgLoad As Double, TotNetClgLoad As Double, TotNetHTGLoad As Double
        Dim TotOAHTGLoad As Double, TotRecClgLoad As Double, TotRecHTGLoad As Double
        Dim RedHTGLoad As Double

        For m As Integer = 0 To glP.TELBENEXGlobalPD.ModelArrayList.Count - 1
            ' Must come before the reads below, because gDbsupsNet, gWbsupsNet and the winter
            ' temperatures are globals that hold only the latest calculation's values.
            Call SingleDesign(m)
            AU = glP.TELBENEXGlobalPD.ModelArrayList(m)

            dr = dt.NewRow
            ' The name row gets " (S)" appended when the unit is Sensible.
            dr("ModelUnit") = String.Format("{0}{1}", AU.OEMmodelName, IIf(AU.Sensible, " (S)", ""))
            dt.Rows.Add(dr)

            dr = dt.NewRow
            dr("ModelUnit") = String.Format("{0}", m + 1)
            dr("Supply") = Format(AXConversions.VolumeFlowToDisplay(AU.FreshSupplyFlow), "#")
            dr("Exhaust") = Format(AXConversions.VolumeFlowToDisplay(AU.ExhaustReturnFlow), "#")
            dr("CH") = "Clg"
            dr("SupplyDB") = Format(AXConversions.TemperatureToDisplay(TelbeNexGlobals.gDbsupsNet), "#.00")
            dr("SupplyWB") = Format(AXConversions.TemperatureToDisplay(TelbeNexGlobals.gWbsupsNet), "#.00")
            ' Metric shows two decimals; otherwise thousands separators and no decimals, e.g.
            ' 12345.6 gives "12,346".
            dr("OALoad") = Format(AXConversions.HeatingToDisplay(Math.Abs(AXOutputs.OATs(m))), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
            dr("RecoveredLoad") = Format(AXConversions.HeatingToDisplay(Math.Abs(AXOutputs.RECs(m))), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
            dr("NetLoad") = Format(AXConversions.HeatingToDisplay(Math.Abs(AXOutputs.NETs(m))), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
            ' Divides the signed RECs(m), not its absolute value and not a converted figure, by
            ' 3413 when metric or 12000 otherwise; e.g. 24000 non-metric gives "2.00".
            dr("ACRed") = Format(IIf(TelbeNexGlobals.gloMetric, AXOutputs.RECs(m) / 3413.0, AXOutputs.RECs(m) / 12000.0), "#0.00")
            dr("HTGRed") = ""
            TotOAClgLoad += Math.Abs(AXOutputs.OATs(m))
            TotRecClgLoad += Math.Abs(AXOutputs.RECs(m))
            TotNetClgLoad += Math.Abs(AXOutputs.NETs(m))
            dt.Rows.Add(dr)

            dr = dt.NewRow
            ' The heating row's label is ESSN for Sensible units and ETSN for the others; the "%"
            ' mask multiplies by 100, so 0.725 gives "(72.50%)".
            dr("ModelUnit") = IIf(AU.Sensible, Format(AU.ESSN, "(#.00%)"), Format(AU.ETSN, "(#.00%)"))
            dr("Supply") = ""
            dr("Exhaust") = ""
            dr("CH") = "Htg"
            dr("SupplyDB") = Format(AXConversions.TemperatureToDisplay(TelbeNexGlobals.gDbsupwNet), "#.00")
            dr("SupplyWB") = Format(AXConversions.TemperatureToDisplay(TelbeNexGlobals.gWbsupwNet), "#.00")
            dr("OALoad") = Format(AXConversions.HeatingToDisplay(Math.Abs(AXOutputs.OATw(m))), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
            dr("RecoveredLoad") = Format(AXConversions.HeatingToDisplay(Math.Abs(AXOutputs.RECw(m))), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
            dr("NetLoad") = Format(AXConversions.HeatingToDisplay(Math.Abs(AXOutputs.NETw(m))), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
            dr("ACRed") = ""
            ' PreUnitDes(m) is added to RECw(m) before taking the magnitude, e.g. -30000 and 5000
            ' give 25000.
            dr("HTGRed") = Format(AXConversions.HeatingToDisplay(Math.Abs(AXOutputs.RECw(m) + AXOutputs.PreUnitDes(m))), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
            TotOAHTGLoad += Math.Abs(AXOutputs.OATw(m))
            TotRecHTGLoad += Math.Abs(AXOutputs.RECw(m))
            TotNetHTGLoad += Math.Abs(AXOutputs.NETw(m))
            RedHTGLoad += Math.Abs(AXOutputs.RECw(m) + AXOutputs.PreUnitDes(m))
            dt.Rows.Add(dr)

        Next


        'Summary
        dr = dt.NewRow
        ' Header row: only ModelUnit is set.
        dr("ModelUnit") = "SUMMARY"
        dt.Rows.Add(dr)

        dr = dt.NewRow
        dr("ModelUnit") = "All Units"
        ' Airflow totals come from AXOutputs.TOTAIR and TOTEXH rather than from summing the
        ' per-unit flows.
        dr("Supply") = Format(AXConversions.VolumeFlowToDisplay(AXOutputs.TOTAIR), "#,##0")
        dr("Exhaust") = Format(AXConversions.VolumeFlowToDisplay(AXOutputs.TOTEXH), "#,##0")
        dr("CH") = "Clg"
        dr("SupplyDB") = ""
        dr("SupplyWB") = ""
        dr("OALoad") = Format(AXConversions.HeatingToDisplay(TotOAClgLoad), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
        dr("RecoveredLoad") = Format(AXConversions.HeatingToDisplay(TotRecClgLoad), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
        dr("NetLoad") = Format(AXConversions.HeatingToDisplay(TotNetClgLoad), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
        ' Uses the same divisors as the per-unit rows, applied to the total of absolute recovered
        ' cooling loads.
        dr("ACRed") = Format(IIf(TelbeNexGlobals.gloMetric, TotRecClgLoad / 3413.0, TotRecClgLoad / 12000.0), "#0.00")
        dr("HTGRed") = ""
        dt.Rows.Add(dr)


        dr = dt.NewRow
        dr("ModelUnit") = ""
        dr("Supply") = ""
        dr("Exhaust") = ""
        dr("CH") = "Htg"
        dr("SupplyDB") = ""
        dr("SupplyWB") = ""
        dr("OALoad") = Format(AXConversions.HeatingToDisplay(TotOAHTGLoad), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
        dr("RecoveredLoad") = Format(AXConversions.HeatingToDisplay(TotRecHTGLoad), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
        dr("NetLoad") = Format(AXConversions.HeatingToDisplay(TotNetHTGLoad), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
        dr("ACRed") = ""
        dr("HTGRed") = Format(AXConversions.HeatingToDisplay(RedHTGLoad), IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
        dt.Rows.Add(dr)


        Return dt
    End Function

    ''' <summary>
    ''' Index 0 means summer and any other index means winter; vbCrLf splits each button caption
    ''' over two lines.
    ''' </summary>
    Private Sub grpDiagram_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpDiagram.SelectedIndexChanged
        If grpDiagram.SelectedIndex = 0 Then
            cmdDiagram.Text = "Summer" & vbCrLf & " Diagram"
            cmdPlot.Text = "Summer" & vbCrLf & " Plot"
        Else
            cmdDiagram.Text = "Winter" & vbCrLf & " Diagram"
            cmdPlot.Text = "Winter" & vbCrLf & " Plot"
        End If
    End Sub
End Class
