''' <summary>
''' The annual energy analysis table: the caller merges ctrlAnnualEnergyAnalysis's bin table ("EnergyAnalysis")
''' into dsEnergyAnalysis and may name the unit and model; the detail band prints one line per row under the
''' title, the project name and the unit.
''' </summary>
Public Class rptEnergyAnalysis

    Public projectUnit As String = ""
    Public model As String = ""

    ''' <summary>
    ''' The captions follow the unit system in force when the report prints. The preheater column has a caption
    ''' only when frost control is used.
    ''' </summary>
    Private Sub rptEnergyAnalysis_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        Dim load As String = IIf(gloMetric, "Load, kWh", "Load, MBtu").ToString
        lblTitle.Text = gloAName & " ANNUAL ENERGY ANALYSIS"
        lblProjectName.Text = String.Format("Project Name: {0}", gProjectData.TELBENEXProjectInfo.Name)
        ' With neither unit nor model given (the Entire Report), the line stays empty.
        lblUnit.Text = IIf(projectUnit & model = "", "", String.Format("Unit: {0}   Model: {1}", projectUnit, model)).ToString
        lblDryBulb.Text = "Dry Bulb, " & IIf(gloMetric, "C", "F").ToString
        lblMCWB.Text = "MCWB, " & IIf(gloMetric, "C", "F").ToString
        lblEnthalpy.Text = "Enthalpy, " & IIf(gloMetric, "kJ/kg", "Btu/lb").ToString
        lblVentilation.Text = "Ventilation " & load
        lblRecovered.Text = "Recovered " & load
        lblNetVent.Text = "Net Vent. " & load
        lblPreheater.Text = IIf(gProjectData.TELBENEXDesignConditions.optFrost = 0, "", "Preheater " & load).ToString
    End Sub
End Class
