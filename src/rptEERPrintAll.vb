''' <summary>
''' The combined efficiency table: the caller merges ctrlCombinedEfficiencyAnalysis's table ("EER"), all rows or
''' the selected one, into dsERRPrintAll, and the detail band prints one line per row under the title and the
''' project name.
''' </summary>
Public Class rptEERPrintAll

    Private Sub rptEERPrintAll_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        lblTitle.Text = gloAName & " COMBINED EFFICIENCY ANALYSIS"
        lblProjectName.Text = String.Format("Project Name: {0}", gProjectData.TELBENEXProjectInfo.Name)
        ' The unitary capacity is shown through HeatingToDisplay, so it is in kW when metric.
        lblUnitaryCap.Text = IIf(gloMetric, "Unitary Cap., kW", "Unitary Cap., Btu/h").ToString
    End Sub
End Class
