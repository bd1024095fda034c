''' <summary>
''' The design point summary of all units: the caller merges ctrlDesignPointPerformance.GetAllDesignDataTable
''' into dtDesignPointSummary, and the detail band prints one line per row (model, cooling and heating lines per
''' unit, then the totals) under the title and the project name.
''' </summary>
Public Class rptDesignPointSummary

    ''' <summary>
    ''' The captions follow the unit system in force when the report prints, as the table's values do.
    ''' </summary>
    Private Sub rptDesignPointSummary_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Dim flow As String = IIf(gloMetric, "cu. m/h", "cfm").ToString
        Dim temperature As String = IIf(gloMetric, "C", "F").ToString
        Dim load As String = IIf(gloMetric, "kW", "Btu/h").ToString
        lblTitle.Text = gloAName & " DESIGN POINT SUMMARY"
        lblProjectName.Text = String.Format("Project Name: {0}", gProjectData.TELBENEXProjectInfo.Name)
        lblSupply.Text = "Supply, " & flow
        lblExhaust.Text = "Exhaust, " & flow
        lblSupplyDB.Text = "Supply DB, " & temperature
        lblSupplyWB.Text = "Supply WB, " & temperature
        lblOALoad.Text = "OA Load, " & load
        lblRecoveredLoad.Text = "Recovered Load, " & load
        lblNetLoad.Text = "Net OA Load, " & load
        lblACRed.Text = "Cooling Saved, " & IIf(gloMetric, "kW", "tons").ToString
        lblHTGRed.Text = "Heating Saved, " & load
    End Sub
End Class
