Public Class W2aProbe
    <Fact>
    Public Sub Probe()
        Dim sb As New System.Text.StringBuilder
        Dim main As DALVIVIO.FrmMain = OpenMainWindow()
        Try
            Dim dc = DALVIVIO.TelbeNexGlobals.gProjectData.TELBENEXDesignConditions
            sb.AppendLine($"city {dc.WeatherCity} {dc.SummerDBOutdoor}/{dc.SummerWBOutdoor} {dc.SummerDBIndoor}/{dc.SummerWBIndoor} win {dc.WinterDBOutdoor}/{dc.WinterWBOutdoor} {dc.WinterDBIndoor}/{dc.WinterWBIndoor} elev {dc.Elevation}")
            main.ShowPanel(GetType(DALVIVIO.ctrlUnitSelections))
            Dim us = DirectCast(main.CurrentPanel, DALVIVIO.ctrlUnitSelections)
            us.txtFAFlow.Text = "1200" : us.txtExhAF.Text = "1200"
            us.btnAddUnits.PerformClick()
            Dim u = DALVIVIO.TelbeNexGlobals.gProjectData.TELBENEXGlobalPD.ModelArrayList(0)
            sb.AppendLine($"unit {u.OEMmodelName} {u.FreshSupplyFlow} {u.EATR} {u.OACF} fan {u.FanPower} dp {u.SupplyPressureDrop}")
            Dim inp As New AirXDLL.Inputs With {.ModelID = u.Cassette, .Elevation = dc.Elevation, .OutDBSum = dc.SummerDBOutdoor, .OutWBSum = dc.SummerWBOutdoor, .InDBSum = dc.SummerDBIndoor, .InWBSum = dc.SummerWBIndoor, .OutDBWin = dc.WinterDBOutdoor, .OutWBWin = dc.WinterWBOutdoor, .InDBWin = dc.WinterDBIndoor, .InWBWin = dc.WinterWBIndoor, .FreshFlow = 1200, .OutFlow = 1200, .Wheels = 1, .EATR = u.EATR, .OACF = u.OACF}
            Dim o As New AirXDLL.Outputs
            Dim e As New List(Of AirXDLL.ErrFlags)
            Call New AirXDLL.Calculate().CalculateOutputs(inp, o, e, True)
            sb.AppendLine($"summer sup {o.DBSupSNet} {o.HRSupSNet} {o.RHSupSNet} exh {o.DbexhsNet} {o.HrexhsNet} {o.RhexhsNet}")
            sb.AppendLine($"winter sup {o.DbsupwNet} {o.HRsupwNet} {o.RHsupwNet} exh {o.DbexhwNet} {o.HrexhwNet} {o.RhexhwNet} err {o.mfRHError}")
            sb.AppendLine($"eff {o.EffValues.SensibleEffectiveness} {o.EffValues.LatentEffectiveness} sup {o.EffValues.SupSensibleEffectiveness}")
            Dim t As Double, c As Double
            DALVIVIO.FrostControl.Preheat2(t, c)
            sb.AppendLine($"preheat2 {t} {c}")
            sb.AppendLine($"wbhr {DALVIVIO.Psychrometrics.WetBulbHR(95, 75, 14.696)} h {DALVIVIO.Psychrometrics.Enthalpy(95, DALVIVIO.Psychrometrics.WetBulbHR(95, 75, 14.696))}")
        Catch ex As Exception
            sb.AppendLine(ex.ToString())
        Finally
            IO.File.WriteAllText("/tmp/w2a/probe.txt", sb.ToString())
            CloseMainWindow(main)
        End Try
    End Sub
End Class
