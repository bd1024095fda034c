' Fills a printed operating specification report just before it prints by copying the current
' project's design conditions into paired label and text controls. Unit names in the labels are
' chosen by metric flags, and values are converted for display through AXConversions and given
' fixed format masks. The heating section picks its wording and which controls stay visible from a
' fuel index. The month, hour and days-per-week schedules are each built as one multi-line string
' with a line for every option that is set.
Imports TELBENEXData.TELBENEXProjects

Public Class rptOpSpec
    ''' <summary>
    ''' The project reference is captured once, when the report instance is created, and every value
    ''' below except the project name is read through it; the name on the next lines comes from
    ''' gProjectData as it stands at print time.
    ''' </summary>
    Dim glP As TELBENEXProject = gProjectData

    ''' <summary>
    ''' Runs on each BeforePrint, so the controls are refilled from the project data every time the
    ''' report prints.
    ''' </summary>
    Private Sub rptOpSpec_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        lblTitle.Text = gloAName & " OPERATING SPECIFICATION"
        lblProjectName.Text = String.Format("Project Name: {0}", gProjectData.TELBENEXProjectInfo.Name)
        lblWeatherData.Text = "Weather Data:"
        txtWeatherData.Text = glP.TELBENEXDesignConditions.WeatherCity
        ' Unit words for elevation and temperatures follow TELBENEXGlobalPD.Metric, while the
        ' cooling and fuel-cost sections below follow gloMetric instead.
        lblElevation.Text = "Elevation, " & IIf(glP.TELBENEXGlobalPD.Metric, "Meters", "Feet").ToString
        ' The "0.0#" mask gives one or two decimals, so 1234.5 prints as 1234.5 and 1234.567 as
        ' 1234.57.
        txtElevation.Text = Format(AXConversions.LengthToDisplay(glP.TELBENEXDesignConditions.Elevation), "0.0#")
        lblSummerIndoorDB.Text = "Summer Indoor Dry Bulb, " & IIf(glP.TELBENEXGlobalPD.Metric, "C", "F").ToString
        ' The "#.0" mask has no required integer digit, so 72 prints as 72.0 but 0.4 prints as .4
        ' and zero as .0.
        txtSummerIndoorDB.Text = Format(AXConversions.TemperatureToDisplay(glP.TELBENEXDesignConditions.SummerDBIndoor), "#.0")
        lblSummerIndoorWB.Text = "Summer Indoor Wet Bulb, " & IIf(glP.TELBENEXGlobalPD.Metric, "C", "F").ToString
        txtSummerIndoorWB.Text = Format(AXConversions.TemperatureToDisplay(glP.TELBENEXDesignConditions.SummerWBIndoor), "#.0")
        lblSummerOutdoorDB.Text = "Summer Outdoor Dry Bulb, " & IIf(glP.TELBENEXGlobalPD.Metric, "C", "F").ToString
        txtSummerOutdoorDB.Text = Format(AXConversions.TemperatureToDisplay(glP.TELBENEXDesignConditions.SummerDBOutdoor), "#.0")
        lblSummerOutdoorWB.Text = "Summer Outdoor Wet Bulb, " & IIf(glP.TELBENEXGlobalPD.Metric, "C", "F").ToString
        txtSummerOutdoorWB.Text = Format(AXConversions.TemperatureToDisplay(glP.TELBENEXDesignConditions.SummerWBOutdoor), "#.0")
        lblWinterIndoorDB.Text = "Winter Indoor Dry Bulb, " & IIf(glP.TELBENEXGlobalPD.Metric, "C", "F").ToString
        txtWinterIndoorDB.Text = Format(AXConversions.TemperatureToDisplay(glP.TELBENEXDesignConditions.WinterDBIndoor), "#.0")
        lblWinterIndoorWB.Text = "Winter Indoor Wet Bulb, " & IIf(glP.TELBENEXGlobalPD.Metric, "C", "F").ToString
        txtWinterIndoorWB.Text = Format(AXConversions.TemperatureToDisplay(glP.TELBENEXDesignConditions.WinterWBIndoor), "#.0")
        lblWinterOutdoorDB.Text = "Winter Outdoor Dry Bulb, " & IIf(glP.TELBENEXGlobalPD.Metric, "C", "F").ToString
        txtWinterOutdoorDB.Text = Format(AXConversions.TemperatureToDisplay(glP.TELBENEXDesignConditions.WinterDBOutdoor), "#.0")
        lblWinterOutdoorWB.Text = "Winter Outdoor Wet Bulb, " & IIf(glP.TELBENEXGlobalPD.Metric, "C", "F").ToString
        txtWinterOutdoorWB.Text = Format(AXConversions.TemperatureToDisplay(glP.TELBENEXDesignConditions.WinterWBOutdoor), "#.0")
        ' The metric report shows COP and the imperial one shows EER, matching the value
        ' conversion on the next line.
        lblCoolingEER.Text = IIf(gloMetric, "Cooling COP:", "Cooling EER:").ToString
        ' The stored figure is an EER; dividing by 3.413 gives the COP, so 10.5 becomes about 3.08
        ' under the "0.0#" mask.
        txtCoolingEER.Text = Format(IIf(gloMetric, glP.TELBENEXDesignConditions.CoolingEER / 3.413, glP.TELBENEXDesignConditions.CoolingEER), "0.0#")
        lblSummerElectric.Text = "Summer Electric, $/kWh"
        ' IIf evaluates both branches, so the fixed cost is always formatted even when the text
        ' shown is "(See Below)". The rate shows three decimals, like the winter rate, so 0.085
        ' prints as 0.085.
        txtSummerElectric.Text = IIf(glP.TELBENEXDesignConditions.chkTOD, "(See Below)", Format(glP.TELBENEXDesignConditions.SummerElecCost, "0.000")).ToString
        lblSummerDemand.Text = "Summer Demand, $/kW"
        ' The named "Fixed" format always shows two decimals, so 12.5 prints as 12.50.
        txtSummerDemand.Text = Format(glP.TELBENEXDesignConditions.SummerDemandCost, "Fixed")
        ' Only indexes 0, 1 and 2 are handled; any other value leaves the heating controls as
        ' designed.
        Select Case glP.TELBENEXDesignConditions.FuelIndex
            Case 0
                lblHeatingSystem.Text = "Heating System"
                txtHeatingSystem.Text = "Fossil Fuel"
                lblEfficiency.Text = "Efficiency"
                txtEfficiency.Text = Format(glP.TELBENEXDesignConditions.HeatingEfficiency, "0.0")
                lblFuelCost.Text = IIf(gloMetric, "Fuel Cost, $/mWh", "Fuel Cost, $/mmBtu").ToString
                ' For metric the cost per mmBtu is multiplied by 3.413 to give a cost per
                ' megawatt-hour, so 10 prints as 34.13.
                txtFuelCost.Text = Format(IIf(gloMetric, glP.TELBENEXDesignConditions.FuelCost * 3.413, glP.TELBENEXDesignConditions.FuelCost), "Fixed")
            Case 1
                lblHeatingSystem.Text = "Heating System"
                txtHeatingSystem.Text = "Electric Heat Pump"
                lblEfficiency.Text = "Heating COP"
                ' The heat pump's stored heating EER is divided by 3.413 to print a COP, as the
                ' cooling value is.
                txtEfficiency.Text = Format(glP.TELBENEXDesignConditions.HeatingEER / 3.413, "0.0#")
                lblFuelCost.Text = ""
                txtFuelCost.Text = ""
                ' The fuel-cost label takes the opposite of the text box's current visibility,
                ' which is not changed here, so it hides while the text box is visible.
                lblFuelCost.Visible = Not txtFuelCost.Visible
            Case 2
                lblHeatingSystem.Text = "Heating System"
                txtHeatingSystem.Text = "Electric Resistance"
                lblEfficiency.Text = ""
                txtEfficiency.Text = ""
                lblFuelCost.Text = ""
                txtFuelCost.Text = ""
                ' Electric resistance has neither an efficiency nor a fuel cost, so both pairs are
                ' blanked and hidden.
                lblEfficiency.Visible = False
                txtEfficiency.Visible = False
                lblFuelCost.Visible = False
                txtFuelCost.Visible = False
        End Select
        lblWinterElectric.Text = "Winter Electric, $/kWh"
        txtWinterElectric.Text = Format(glP.TELBENEXDesignConditions.WinterElecCost, "0.000")
        ' The label text is set only when the option is nonzero; otherwise the label is hidden.
        If glP.TELBENEXDesignConditions.optFrost <> 0 Then
            lblOptFrost.Text = "Preheat Frost Control"
        Else
            lblOptFrost.Visible = False
        End If
        Dim month, hour, space As String
        ' A heading and a blank line come first, then each checked month in calendar order on its
        ' own CR LF line; with no month checked only the heading prints.
        month = String.Format("OPERATING SCHEDULE- MONTHS{0}{1}{0}{1}", vbCr, vbLf)
        If glP.TELBENEXDesignConditions.chkJanuary Then
            month += String.Format("January{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkFebruary Then
            month += String.Format("February{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkMarch Then
            month += String.Format("March{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkApril Then
            month += String.Format("April{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkMay Then
            month += String.Format("May{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkJune Then
            month += String.Format("June{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkJuly Then
            month += String.Format("July{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkAugust Then
            month += String.Format("August{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkSeptember Then
            month += String.Format("September{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkOctober Then
            month += String.Format("October{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkNovember Then
            month += String.Format("November{0}{1}", vbCr, vbLf)
        End If
        If glP.TELBENEXDesignConditions.chkDecember Then
            month += String.Format("December{0}{1}", vbCr, vbLf)
        End If
        lblMonths.Text = month
        ' The heading adds a tab and a time-of-day column title only when chkTOD is set, then a
        ' blank line.
        hour = String.Format("OPERATING SCHEDULE- HOURS{0}{1}{2}{3}{2}{3}", Chr(9), IIf(glP.TELBENEXDesignConditions.chkTOD, "   TIME-OF-DAY SUMMER ELECTRIC COST", ""), vbCr, vbLf)
        ' Each period name is padded to 15 characters and followed by five tabs so the rate column
        ' lines up; with chkTOD set the rate shows three decimals, so 0.12 prints as 0.120, and
        ' otherwise the column is empty.
        If glP.TELBENEXDesignConditions.chkMid4AM Then hour = hour & String.Format("Midnight to 4am{0}{0}{0}{0}{0}{1}{2}{3}", Chr(9), IIf(glP.TELBENEXDesignConditions.chkTOD, Format(glP.TELBENEXDesignConditions.TOD0, "0.000"), ""), vbCr, vbLf)
        If glP.TELBENEXDesignConditions.chk4AM8Am Then hour = hour & String.Format("4am to 8am     {0}{0}{0}{0}{0}{1}{2}{3}", Chr(9), IIf(glP.TELBENEXDesignConditions.chkTOD, Format(glP.TELBENEXDesignConditions.TOD1, "0.000"), ""), vbCr, vbLf)
        If glP.TELBENEXDesignConditions.chk8AMNoon Then hour = hour & String.Format("8am to Noon    {0}{0}{0}{0}{0}{1}{2}{3}", Chr(9), IIf(glP.TELBENEXDesignConditions.chkTOD, Format(glP.TELBENEXDesignConditions.TOD2, "0.000"), ""), vbCr, vbLf)
        If glP.TELBENEXDesignConditions.chkNoon4PM Then hour = hour & String.Format("Noon to 4pm    {0}{0}{0}{0}{0}{1}{2}{3}", Chr(9), IIf(glP.TELBENEXDesignConditions.chkTOD, Format(glP.TELBENEXDesignConditions.TOD3, "0.000"), ""), vbCr, vbLf)
        If glP.TELBENEXDesignConditions.chk4PM8PM Then hour = hour & String.Format("4pm to 8pm     {0}{0}{0}{0}{0}{1}{2}{3}", Chr(9), IIf(glP.TELBENEXDesignConditions.chkTOD, Format(glP.TELBENEXDesignConditions.TOD4, "0.000"), ""), vbCr, vbLf)
        If glP.TELBENEXDesignConditions.chk8PMMid Then hour = hour & String.Format("8pm to Midnight{0}{0}{0}{0}{0}{1}{2}{3}", Chr(9), IIf(glP.TELBENEXDesignConditions.chkTOD, Format(glP.TELBENEXDesignConditions.TOD5, "0.000"), ""), vbCr, vbLf)
        lblHours.Text = hour
        ' Although it is named space, this string holds the days-per-week text.
        space = String.Format("OPERATING SCHEDULE- DAYS PER WEEK{0}{1}{0}{1}", vbCr, vbLf)
        ' DaysIndex 0, 1 and 2 map to five, six and seven days; any other value leaves just the
        ' heading.
        Select Case glP.TELBENEXDesignConditions.DaysIndex
            Case 0
                space += String.Format("Five days per week{0}{1}", vbCr, vbLf)
            Case 1
                space += String.Format("Six days per week{0}{1}", vbCr, vbLf)
            Case 2
                space += String.Format("Seven days per week{0}{1}", vbCr, vbLf)
        End Select
        lblDaysPerWeek.Text = space
    End Sub
End Class
