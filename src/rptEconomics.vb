''' <summary>
''' The economic summary table: the caller merges ctrlEconomicSummary's table ("ES") into dsEconomics, and the
''' detail band prints one line per row under the title and the project name.
''' </summary>
Public Class rptEconomics

    ''' <summary>
    ''' The captions follow the unit system in force when the report prints, as the panel's grid does.
    ''' </summary>
    Private Sub rptEconomics_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        lblTitle.Text = gloAName & " ECONOMIC SUMMARY"
        lblProjectName.Text = String.Format("Project Name: {0}", gProjectData.TELBENEXProjectInfo.Name)
        lblSup.Text = IIf(gloMetric, "Sup cu. m/h", "Supply cfm").ToString
        lblExh.Text = IIf(gloMetric, "Exh cu. m/h", "Exhaust cfm").ToString
        lblCoolgSaved.Text = IIf(gloMetric, "Coolg Saved, kWh", "Coolg Saved, MBtu").ToString
        lblHeatgSaved.Text = IIf(gloMetric, "Heatg Saved, kWh", "Heatg Saved, MBtu").ToString
    End Sub
End Class
