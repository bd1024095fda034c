Imports DALVIVIO

Public Class UtilitiesTests

    <Fact>
    Public Sub HeatingMethodPopupsAndCoolingCostsAreStored()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim utilities As ctrlUtilities = Panel(Of ctrlUtilities)(main)
            ' The second lambda receives the form f raised by choosing heating index 1 and fills
            ' its hosted ctrlHPCost, confirming with OK so the asserts below can read what was
            ' stored.
            Answer(Sub() utilities.grpHeating.SelectedIndex = 1,
                   Sub(f)
                       Dim hp As ctrlHPCost = Hosted(Of ctrlHPCost)(f)
                       hp.txtHPEER.Text = "3.5"
                       hp.txtHPCost.Text = "0.125"
                       hp.btnOK.PerformClick()
                   End Sub)
            Assert.Equal(1, Conditions.FuelIndex)
            ' The entered 3.5 is expected to be stored times 3.413, so HeatingEER should be
            ' 11.9455, compared to 6 decimal places.
            Assert.Equal(3.5 * 3.413, Conditions.HeatingEER, 6)
            Assert.Equal(0.125, Conditions.WinterElecCost)

            ' Seeding a distinct winter rate lets the index-2 handler check that the ctrlResCost
            ' popup opens with the current stored value still in place.
            Conditions.WinterElecCost = 0.1234
            Answer(Sub() utilities.grpHeating.SelectedIndex = 2,
                   Sub(f)
                       Assert.Equal(0.1234, Conditions.WinterElecCost)
                       Hosted(Of ctrlResCost)(f).txtResHtgCost.Text = "0.09"
                   End Sub)
            ' No OK button is clicked in this popup, yet both the fuel index and the 0.09 rate are
            ' expected to be stored.
            Assert.Equal({2, 0.09}, {Conditions.FuelIndex, Conditions.WinterElecCost})

            ' Typing into the cooling boxes, with no confirm step, is expected to update
            ' Conditions directly.
            utilities.txtClgEER.Text = "12"
            utilities.txtClgCost.Text = "0.11"
            utilities.txtDmndChg.Text = "15"
            Assert.Equal({12, 0.11, 15}, {Conditions.CoolingEER, Conditions.SummerElecCost, Conditions.SummerDemandCost})
        End Sub)
    End Sub

    ''' <summary>Time-of-day prices replace the flat summer rate while ticked; it is kept and comes back.</summary>
    <Fact>
    Public Sub TimeOfDayPricingKeepsTheFlatRate()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim utilities As ctrlUtilities = Panel(Of ctrlUtilities)(main)
            ' The flat rate is entered first so the test can check that it survives while
            ' time-of-day pricing is active.
            utilities.txtClgCost.Text = "0.085"
            Answer(Sub() utilities.chkTOD.Checked = True,
                   Sub(f)
                       Dim tod As ctrlTOD = Hosted(Of ctrlTOD)(f)
                       tod.txtTOD3.Text = "0.22"
                       tod.btnOK.PerformClick()
                   End Sub)
            Assert.True(Conditions.chkTOD)
            Assert.Equal(0.22, Conditions.TOD3)
            ' While ticked, the flat-rate box is blanked and disabled, but SummerElecCost keeps
            ' 0.085.
            Assert.Equal("", utilities.txtClgCost.Text)
            Assert.False(utilities.txtClgCost.Enabled)
            Assert.Equal(0.085, Conditions.SummerElecCost)

            ' Unticking is expected to refill the box from the kept 0.085.
            utilities.chkTOD.Checked = False
            Assert.Equal("0.085", utilities.txtClgCost.Text)
            Assert.Equal(0.085, Conditions.SummerElecCost)
        End Sub)
    End Sub

    ''' <summary>SI shows a cooling COP and fuel in $/MWh; both are stored as EER and $/MMBtu.</summary>
    <Fact>
    Public Sub SIEntriesAreStoredInIPUnits()
        WithMainWindow(OpenMainWindow(), Sub(main)
            ' SetUnits(True) switches to SI, which relabels the cooling field as a COP.
            main.SetUnits(True)
            Dim utilities As ctrlUtilities = Panel(Of ctrlUtilities)(main)
            Assert.Equal("Nominal COP", utilities.lblClgEER.Text)
            utilities.txtClgEER.Text = "3"
            ' A COP of 3 times 3.413 gives a stored EER of 10.239.
            Assert.Equal(3 * 3.413, Conditions.CoolingEER, 6)
            Answer(Sub() utilities.btnEditMethod.PerformClick(),
                   Sub(f) Hosted(Of ctrlFuelCost)(f).txtFuelCost.Text = "34.13")
            ' 34.13 $/MWh divided by 3.413 gives 10 $/MMBtu.
            Assert.Equal(10, Conditions.FuelCost, 6)
        End Sub)
    End Sub
End Class
