Imports DALVIVIO
Imports DALVIVIO.TelbeNexGlobals
Imports DALVIVIO.Psychrometrics

''' <summary>
''' The Design Conditions panel (weather city, design temperatures, frost control with its preheat
''' popup) and the Schedule panel, driven as a user does.
''' </summary>
Public Class DesignConditionsTests

    ''' <summary>
    ''' Types text into box and moves on to the next box; returns the captions of the message boxes
    ''' that leaving box shows (those of boxes left earlier, checked again on the way in, are closed).
    ''' </summary>
    Private Shared Function Enter(ByVal box As Control, ByVal text As String, ByVal [next] As Control) As List(Of String)
        Answer(Sub() box.Focus())
        box.Text = text
        Return Answer(Sub() [next].Focus())
    End Function

    <Fact>
    Public Sub PickingAStateAndCityFillsTheDesignConditionsAndSavesTheDefault()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim dc As ctrlDesignConditions = Panel(Of ctrlDesignConditions)(main)
            dc.cboState.SelectedIndex = dc.cboState.Properties.Items.IndexOf("Colorado")
            Dim city As TELBENEXData.AIRXCities.City = ModuleData.MyLoadedCitiesCollection.City("Denver", "Colorado")
            With Conditions()
                Assert.Equal({"Colorado", "Denver"}, {.WeatherState, .WeatherCity})
                Assert.Equal(city.Elevation, .Elevation)
                Assert.Equal({city.DesignData.SummerDBOutdoor, city.DesignData.SummerWBOutdoor, city.DesignData.SummerDBIndoor, city.DesignData.SummerWBIndoor,
                              city.DesignData.WinterDBOutdoor, city.DesignData.WinterWBOutdoor, city.DesignData.WinterDBIndoor, city.DesignData.WinterWBIndoor},
                             {.SummerDBOutdoor, .SummerWBOutdoor, .SummerDBIndoor, .SummerWBIndoor, .WinterDBOutdoor, .WinterWBOutdoor, .WinterDBIndoor, .WinterWBIndoor})
                Assert.Equal(WetBulbHR(.SummerDBOutdoor, .SummerWBOutdoor, BarometricPressure(city.Elevation)), .SummerHROutdoor, 6)
            End With
            Assert.Equal(city.Elevation.ToString("0"), dc.txtElevation.Text)
            Assert.Equal(0.075 * BarometricPressure(city.Elevation) / 14.696, gloAirDensity, 6)

            dc.btnSave.PerformClick()
            Dim saved As TELBENEXData.TELBENEXAppConfig = AIRXXML.IO.GetConfigData("TELBENEXAppConfig.xml", GetType(TELBENEXData.TELBENEXAppConfig), True)
            Assert.Equal({"Denver", "Colorado"}, {saved.DefaultCity.City, saved.DefaultCity.State})
        End Sub)
    End Sub

    ''' <summary>
    ''' Leaving a temperature box checks it: out of range is refused with a message; a dry bulb below
    ''' its wet bulb, or a winter indoor above the summer indoor, is corrected and stored. In SI the
    ''' same limits apply to the Celsius entry (50 C is above 120 F).
    ''' </summary>
    <Fact>
    Public Sub TemperatureEditsAreRangeCheckedAndCorrected()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim dc As ctrlDesignConditions = Panel(Of ctrlDesignConditions)(main)
            Assert.Equal({" Message"}, Enter(dc.txtDbsumo, "130", dc.txtWbsumo))
            Assert.Empty(Enter(dc.txtDbsumo, "95", dc.txtWbsumo))
            Assert.Equal({" Stop!"}, Enter(dc.txtWbsumo, "97", dc.txtDbsumi))
            Assert.Equal("95", dc.txtWbsumo.Text)
            Assert.Equal(95, Conditions.SummerWBOutdoor)
            Assert.Equal(SaturationHR(95, Conditions.Elevation), Conditions.SummerHROutdoor, 6)

            main.SetUnits(True)
            Assert.Equal({" Message"}, Enter(dc.txtDbsumo, "50", dc.txtWbsumo))
            Assert.Equal(122, Conditions.SummerDBOutdoor, 6)

            main.SetUnits(False)
            Assert.Empty(Enter(dc.txtDbsumo, "95", dc.txtWbsumo))
            Assert.Equal({" Stop!"}, Enter(dc.txtDbwini, "80", dc.txtWbwini))
            Assert.Equal(80, Conditions.SummerDBIndoor)
        End Sub)
    End Sub

    ''' <summary>
    ''' Choosing preheat frost control estimates the frost threshold for humid indoor air (70 F, 60 F
    ''' wet bulb) against the -4 F design and offers it in the popup; OK keeps it. Closing the popup
    ''' without OK leaves no frost control, with the choice and the button open again.
    ''' </summary>
    <Fact>
    Public Sub PreheatFrostControlOffersTheEstimatedThreshold()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim dc As ctrlDesignConditions = Panel(Of ctrlDesignConditions)(main)
            dc.txtWbwini.Text = "60"
            Answer(Sub() dc.grpFrostControl.SelectedIndex = 1)
            Assert.Equal(0, dc.grpFrostControl.SelectedIndex)
            Assert.True(dc.grpFrostControl.Properties.Items(0).Enabled AndAlso dc.btnFrost.Enabled)
            Dim offered As String() = Nothing
            Answer(Sub() dc.grpFrostControl.SelectedIndex = 1,
                   Sub(f)
                       Dim popup As ctrlPreheat = Hosted(Of ctrlPreheat)(f)
                       offered = {popup.txtControlTemp.Text, popup.txtControlCap.Text}
                       popup.btnOK.PerformClick()
                   End Sub)
            With Conditions()
                Assert.Equal(1, .optFrost)
                Assert.Equal({.ControlTemperature.ToString("#0.00"), .ControlCapacity.ToString("#0.00")}, offered)
                Assert.InRange(.ControlTemperature, 0, 32)
                Assert.Equal(.ControlTemperature - .WinterDBOutdoor, .ControlCapacity, 6)
            End With
            Assert.Equal(offered, {dc.txtSetTempValue.Text, dc.txtCapacityValue.Text})
        End Sub)
    End Sub

    ''' <summary>
    ''' Dry indoor air needs no frost control: the estimate says so and offers no capacity. OK on a
    ''' zero capacity asks first; No leaves the popup open for a value of one's own, which OK keeps.
    ''' </summary>
    <Fact>
    Public Sub NoFrostControlNeededYetAManualPreheatIsKept()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim dc As ctrlDesignConditions = Panel(Of ctrlDesignConditions)(main)
            Assert.Equal({"Estimate of Preheater Parameters", "Preheat Settings", "confirm"}, Answer(Sub() dc.grpFrostControl.SelectedIndex = 1,
                Sub(f)
                    If f.Text = "confirm" Then f.DialogResult = DialogResult.No
                    If TypeOf f IsNot frmPopup Then Exit Sub
                    Dim popup As ctrlPreheat = Hosted(Of ctrlPreheat)(f)
                    Assert.Equal("0.00", popup.txtControlCap.Text)
                    popup.btnOK.PerformClick()
                    Assert.True(f.Visible)
                    popup.txtControlTemp.Text = "20"
                    popup.txtControlCap.Text = "15"
                    popup.btnOK.PerformClick()
                End Sub))
            Assert.Equal({1.0, 20, 15}, {Conditions.optFrost, Conditions.ControlTemperature, Conditions.ControlCapacity})
        End Sub)
    End Sub

    ''' <summary>
    ''' The schedule reaches the energy analysis: with January and the midnight-to-4 am period off and
    ''' seven days a week, the analysis counts every hour of the shipped weather but those.
    ''' </summary>
    <Fact>
    Public Sub ScheduleChoicesReachTheEnergyAnalysis()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            Dim schedule As ctrlSchedule = Panel(Of ctrlSchedule)(main)
            schedule.chkJan.Checked = False
            schedule.chkMid4AM.Checked = False
            schedule.grpDays.SelectedIndex = 2
            Assert.Equal({False, False, True}, {Conditions.chkJanuary, Conditions.chkMid4AM, Conditions.chkFebruary})
            Assert.Equal(2, Conditions.DaysIndex)

            Dim energy As ctrlAnnualEnergyAnalysis = Panel(Of ctrlAnnualEnergyAnalysis)(main)
            energy.cmdCalcEn.PerformClick()
            Dim weather = ModuleData.MyLoadedCitiesCollection.City(Conditions.WeatherCity, Conditions.WeatherState).MonthlyWeather
            Dim hours As Double = Enumerable.Range(2, 11).Sum(Function(m) weather.MonthTemps(CType(m, TELBENEXData.GlobalStatics.MonthNames)).TemperatureData.
                Sum(Function(r) r.HR2 + r.HR3 + r.HR4 + r.HR5 + r.HR6))
            Assert.Equal(1, AXOutputs.Factor)
            Assert.Equal(hours, AXOutputs.Hours.Sum(), 3)
        End Sub)
    End Sub

End Class
