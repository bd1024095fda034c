Imports DALVIVIO
Imports DALVIVIO.TelbeNexGlobals

Public Class UtilitiesTests

    Private Shared Function Utilities(ByVal main As FrmMain) As ctrlUtilities
        Assert.True(main.ShowPanel(GetType(ctrlUtilities)))
        Return DirectCast(main.CurrentPanel, ctrlUtilities)
    End Function

    Private Shared Function Conditions() As TELBENEXData.TELBENEXProjects.DesignConditions
        Return gProjectData.TELBENEXDesignConditions
    End Function

    <Fact>
    Public Sub HeatingMethodPopupsAndCoolingCostsAreStored()
        Dim main As FrmMain = OpenMainWindow()
        Try
            Dim panel As ctrlUtilities = Utilities(main)
            WithPopup(Sub() panel.grpHeating.SelectedIndex = 1,
                      Sub(c)
                          Dim hp As ctrlHPCost = DirectCast(c, ctrlHPCost)
                          hp.txtHPEER.Text = "3.5"
                          hp.txtHPCost.Text = "0.125"
                          hp.btnOK.PerformClick()
                      End Sub)
            Assert.Equal(1, Conditions.FuelIndex)
            Assert.Equal(3.5 * 3.413, Conditions.HeatingEER, 6)
            Assert.Equal(0.125, Conditions.WinterElecCost)

            WithPopup(Sub() panel.grpHeating.SelectedIndex = 2,
                      Sub(c) DirectCast(c, ctrlResCost).txtResHtgCost.Text = "0.09")
            Assert.Equal({2, 0.09}, {Conditions.FuelIndex, Conditions.WinterElecCost})

            panel.txtClgEER.Text = "12"
            panel.txtClgCost.Text = "0.11"
            panel.txtDmndChg.Text = "15"
            Assert.Equal({12, 0.11, 15}, {Conditions.CoolingEER, Conditions.SummerElecCost, Conditions.SummerDemandCost})
        Finally
            CloseMainWindow(main)
        End Try
    End Sub

    ''' <summary>Time-of-day prices replace the flat summer rate while ticked; it is kept and comes back.</summary>
    <Fact>
    Public Sub TimeOfDayPricingKeepsTheFlatRate()
        Dim main As FrmMain = OpenMainWindow()
        Try
            Dim panel As ctrlUtilities = Utilities(main)
            panel.txtClgCost.Text = "0.11"
            WithPopup(Sub() panel.chkTOD.Checked = True,
                      Sub(c)
                          Dim tod As ctrlTOD = DirectCast(c, ctrlTOD)
                          tod.txtTOD3.Text = "0.22"
                          tod.btnOK.PerformClick()
                      End Sub)
            Assert.True(Conditions.chkTOD)
            Assert.Equal(0.22, Conditions.TOD3)
            Assert.Equal("", panel.txtClgCost.Text)
            Assert.False(panel.txtClgCost.Enabled)
            Assert.Equal(0.11, Conditions.SummerElecCost)

            panel.chkTOD.Checked = False
            Assert.Equal("0.11", panel.txtClgCost.Text)
        Finally
            CloseMainWindow(main)
        End Try
    End Sub

    ''' <summary>SI shows a cooling COP and fuel in $/MWh; both are stored as EER and $/MMBtu.</summary>
    <Fact>
    Public Sub SIEntriesAreStoredInIPUnits()
        Dim main As FrmMain = OpenMainWindow()
        Try
            main.SetUnits(True)
            Dim panel As ctrlUtilities = Utilities(main)
            Assert.Equal("Nominal COP", panel.lblClgEER.Text)
            panel.txtClgEER.Text = "3"
            Assert.Equal(3 * 3.413, Conditions.CoolingEER, 6)
            WithPopup(Sub() panel.btnEditMethod.PerformClick(),
                      Sub(c) DirectCast(c, ctrlFuelCost).txtFuelCost.Text = "34.13")
            Assert.Equal(10, Conditions.FuelCost, 6)
        Finally
            CloseMainWindow(main)
        End Try
    End Sub
End Class
