' Shows the design-point performance panel: design conditions are converted to display units, a
' unit selector is filled from the project's model list, and every result field is blanked.
' RefreshBinding re-reads the shared project and calls LoadMe, and both the Load event and a
' unit-system change go through that same reload. Picking an entry in cboUnit2 shows that model's
' name, flows and preheater value, clears the results again and disables the output buttons. State
' is shared through globals such as gloReturning, gfFans, gloMetric and gloPr, and through
' ModuleData.AXOutputs.
Partial Public Class ctrlDesignPointPerformance
    Inherits TelbeNexBaseForm

    ''' <summary>
    ''' Captures the global project when the control is constructed; RefreshBinding reassigns it so
    ''' that later reads see the project that is current at that time.
    ''' </summary>
    Dim glP As TELBENEXData.TELBENEXProjects.TELBENEXProject = gProjectData

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        HasProjectBindings = True
        IsOutput = True

    End Sub

    Public Overrides Sub RefreshBinding()

        ' Re-read before LoadMe because the global project may have been replaced since
        ' construction or since the last refresh.
        glP = gProjectData

        LoadMe()

    End Sub

    Private Sub ctrlDesignPointPerformance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.RefreshBinding()

    End Sub

    Private Sub LoadMe()
        Dim c As clsUnit

        Dim X As Integer




        ' gloReturning is a one-shot flag: it is cleared and the whole reload is skipped, so the
        ' panel keeps its previous contents and only the next call reloads it.
        If gloReturning Then
            gloReturning = False
            Exit Sub
        End If
        ' DoEvents lets pending window messages, such as the tab repaint, run before the rest of
        ' the reload; event handlers can run here too.
        grpDiagram.SelectedIndex = 0
        System.Windows.Forms.Application.DoEvents()
        cmdDiagram.Enabled = False
        ' gfFans is also one-shot, but it is tested after the tab reset and after cmdDiagram is
        ' disabled, so those two steps still happen when the reload is skipped.
        If gfFans = True Then
            gfFans = False
            Exit Sub
        End If


        cmdPrAll.Enabled = False
        ' The selector stays hidden while its items are rebuilt and becomes visible again near the
        ' end of LoadMe.
        cboUnit2.Visible = False

        SetLabels()

        With glP.TELBENEXDesignConditions

            ' The "#0.00" format gives at least one integer digit and two decimals, so a display
            ' value of 5 shows as "5.00".
            txtDbsumo4.Text = TemperatureToDisplay(.SummerDBOutdoor).ToString("#0.00")
            txtWbsumo4.Text = TemperatureToDisplay(.SummerWBOutdoor).ToString("#0.00")
            txtDbsumi4.Text = TemperatureToDisplay(.SummerDBIndoor).ToString("#0.00")
            txtWbsumi4.Text = TemperatureToDisplay(.SummerWBIndoor).ToString("#0.00")
            txtDbwino4.Text = TemperatureToDisplay(.WinterDBOutdoor).ToString("#0.00")
            txtWbwino4.Text = TemperatureToDisplay(.WinterWBOutdoor).ToString("#0.00")
            txtDbwini4.Text = TemperatureToDisplay(.WinterDBIndoor).ToString("#0.00")
            txtWbwini4.Text = TemperatureToDisplay(.WinterWBIndoor).ToString("#0.00")

            ' Str puts a leading space before non-negative numbers, so a count of 3 shows as " 3".
            txtNoUnits.Text = Str(glP.TELBENEXGlobalPD.ModelArrayList.Count)

        End With

        txtUnit0.Text = ""
        txtFlowsup.Text = ""
        txtFlowexh.Text = ""

        txtMeasEffSum.Text = ""
        txtNetEffSum.Text = ""
        txtMeasEffWin.Text = ""
        txtNetEffWin.Text = ""

        txtDbsups.Text = ""
        txtWbsups.Text = ""
        txtDbsupw.Text = ""
        txtWbsupw.Text = ""
        txtEnthsups.Text = ""
        txtEnthsupw.Text = ""
        txtRhsups.Text = ""
        txtRhsupw.Text = ""

        txtOASsum.Text = ""
        txtOALsum.Text = ""
        txtOATsum.Text = ""
        txtRECsum.Text = ""
        txtNETsum.Text = ""

        txtOASwin.Text = ""
        txtOALwin.Text = ""
        txtTOTwin.Text = ""
        txtRECwin.Text = ""
        txtNETwin.Text = ""

        txtCLGsav.Text = ""
        txtHTGsav.Text = ""

        gloWinterDiagram = False

        cboUnit2.Properties.Items.Clear()


        ' Example lists: with 0 units there is only the blank entry; with 1 unit there is only
        ' "1"; with 3 units the items are blank, "1", "2", "3", "All Units". The blank and "All
        ' Units" entries both carry key -1.
        If glP.TELBENEXGlobalPD.ModelArrayList.Count <> 1 Then
            cboUnit2.Properties.Items.Add(New ListItem(-1, ""))
        End If

        For X = 0 To glP.TELBENEXGlobalPD.ModelArrayList.Count - 1
            c = glP.TELBENEXGlobalPD.ModelArrayList(X)
            ' The key is the 0-based list index that the selection handler uses, and the text is
            ' 1-based plus an optional tag, so X=0 with tag "AHU" becomes "1 (AHU)". IIf returns
            ' Object, hence ToString.
            cboUnit2.Properties.Items.Add(New ListItem(X, (X + 1).ToString + IIf(c.UnitTag <> "", " (" + c.UnitTag + ")", "").ToString))
        Next

        If glP.TELBENEXGlobalPD.ModelArrayList.Count <> 1 And glP.TELBENEXGlobalPD.ModelArrayList.Count <> 0 Then
            cboUnit2.Properties.Items.Add(New ListItem(-1, "All Units"))
        End If

        ' With exactly one unit, index 0 is that unit; otherwise it is the blank entry.
        cboUnit2.SelectedIndex = 0

        ' A single unit's model name is shown at once, with " (S)" appended when the model is
        ' Sensible.
        If glP.TELBENEXGlobalPD.ModelArrayList.Count = 1 Then
            txtUnit0.Text = TelbeNexGlobals.gProjectData.TELBENEXGlobalPD.ModelArrayList(0).OEMmodelName + IIf(TelbeNexGlobals.gProjectData.TELBENEXGlobalPD.ModelArrayList(0).Sensible, " (S)", "").ToString
        Else
            txtUnit0.Text = ""
        End If


        With glP.TELBENEXDesignConditions
            ' Enthalpies come from the shared AXOutputs values rather than the design conditions,
            ' and the matching humidity ratio is passed along for the conversion.
            txtEnthsumo.Text = EnthalpyToDisplayMetricOffset(ModuleData.AXOutputs.Enthsumo, .SummerHROutdoor).ToString("#0.00")
            txtEnthsumi.Text = EnthalpyToDisplayMetricOffset(ModuleData.AXOutputs.Enthsumi, .SummerHRIndoor).ToString("#0.00")
            txtEnthwino.Text = EnthalpyToDisplayMetricOffset(ModuleData.AXOutputs.Enthwino, .WinterHROutdoor).ToString("#0.00")
            txtEnthwini.Text = EnthalpyToDisplayMetricOffset(ModuleData.AXOutputs.Enthwini, .WinterHRIndoor).ToString("#0.00")

        End With


        ' These AXOutputs fields are zeroed on every full reload, together with the blanked result
        ' fields.
        ModuleData.AXOutputs.EnDone = 0

        ModuleData.AXOutputs.DPCheck = 0
        ModuleData.AXOutputs.DPChkAll = 0
        ' FileClose with no arguments closes every file opened through the VB FileOpen functions.
        FileClose()
        Cursor.Current = Cursors.Default

        gloPr = 0

        cboUnit2.Visible = True
        cboUnit2.Focus()

    End Sub

    Private Sub ctrlDesignPointPerformance_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        If Not Me.Visible Then
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Sets captions to metric or imperial units from gloMetric and sets up the frost-control
    ''' fields for the project's optFrost value.
    ''' </summary>
    Public Sub SetLabels()


        Label4a3.Text = IIf(gloMetric, "Dry Bulb Temperature, C", "Dry Bulb Temperature, F").ToString
        Label4a4.Text = IIf(gloMetric, "Wet Bulb Temperature, C", "Wet Bulb Temperature, F").ToString
        Label4a5.Text = IIf(gloMetric, "Enthalpy, kJ/kg", "Enthalpy, Btu/lb").ToString

        Label4b1.Text = IIf(gloMetric, "Net Outdoor Airflow, cu. m/h", "Net Outdoor Airflow, cfm").ToString
        Label4b2.Text = IIf(gloMetric, "Net Exhaust Airflow, cu. m/h", "Net Exhaust Airflow, cfm").ToString

        Label4c1.Text = IIf(gloMetric, "Tdb, C", "Tdb, F").ToString
        Label4c2.Text = IIf(gloMetric, "Twb, C", "Twb, F").ToString
        Label4c3.Text = IIf(gloMetric, "Enthalpy," & vbCrLf & "kJ/kg", "Enthalpy," & vbCrLf & "Btu/lb").ToString
        Label4c8.Text = IIf(gloMetric, "OA Sensible," & vbCrLf & "kW", "OA Sensible," & vbCrLf & "Btu/h").ToString
        Label4c9.Text = IIf(gloMetric, "OA Latent," & vbCrLf & "kW", "OA Latent," & vbCrLf & "Btu/h").ToString
        Label4c10.Text = IIf(gloMetric, "OA Total," & vbCrLf & "kW", "OA Total," & vbCrLf & "Btu/h").ToString
        Label4c11.Text = IIf(gloMetric, "Total" & vbCrLf & "Recovered," & vbCrLf & "kW", "Total" & vbCrLf & "Recovered," & vbCrLf & "Btu/h").ToString
        Label4c12.Text = IIf(gloMetric, "Net OA" & vbCrLf & "Load," & vbCrLf & "kW", "Net OA" & vbCrLf & "Load," & vbCrLf & "Btu/h").ToString

        grp4c13.Text = IIf(gloMetric, "SYSTEM CAPACITY SAVED: COOLING, KW", "SYSTEM CAPACITY SAVED: COOLING, TONS").ToString
        Label4c14.Text = IIf(gloMetric, "HEATING, kW", "HEATING, Btu/h").ToString

        ' Only values 0, 1 and 2 are handled; any other value leaves the frost controls as they
        ' were.
        Select Case glP.TELBENEXDesignConditions.optFrost

            Case 0

                Label4a10.Text = "No frost control is used"
                txtPreheater.Visible = False
                txtSetPoint.Visible = False
                txtPreDesign.Visible = False
                Label4a11.Visible = False
                Label4a12.Visible = False

            Case 1

                Label4a10.Text = IIf(gloMetric, "Preheater requirement, kW", "Preheater requirement, Btu/h").ToString
                txtPreheater.Visible = True
                ' The preheater fields start as a space here; the selection handler later fills or
                ' blanks them for the chosen unit.
                txtPreheater.Text = " "
                txtPreDesign.Text = " "
                txtSetPoint.Visible = True
                txtSetPoint.Text = TemperatureToDisplay(glP.TELBENEXDesignConditions.ControlTemperature).ToString("#0.00")
                Label4a11.Text = IIf(gloMetric, "Frost Control Setpoint, C", "Frost Control Setpoint, F").ToString
                Label4a11.Visible = True
                txtPreDesign.Visible = True
                Label4a12.Visible = True


            ' This case hides only the preheater, setpoint and Label4a11; txtPreDesign and
            ' Label4a12 keep whatever visibility an earlier call gave them.
            Case 2

                Label4a10.Text = IIf(gloMetric, "Exhaust Temperature Limit, C", "Exhaust Temperature Limit, F").ToString
                txtPreheater.Visible = False
                txtSetPoint.Visible = False
                Label4a11.Visible = False

        End Select

    End Sub
    ''' <summary>
    ''' A unit-system change reloads the panel, so the labels and design conditions follow the new
    ''' units and the results are cleared until the next calculation.
    ''' </summary>
    Public Overrides Sub ChangedSIIP()

        LoadMe()

    End Sub

    Private Sub cboUnit2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUnit2.SelectedIndexChanged
        Dim T1 As String
        Dim U As Integer


        With TelbeNexGlobals.gProjectData.TELBENEXDesignConditions


            txtMeasEffSum.Text = ""
            txtNetEffSum.Text = ""
            txtMeasEffWin.Text = ""
            txtNetEffWin.Text = ""
            T1 = cboUnit2.Text
            ' Key -1 marks the blank and "All Units" entries; U is used as an index only in the
            ' Else branch, where the text is a real unit label.
            U = CType(cboUnit2.SelectedItem, ListItem).key


            ' Both the blank entry and "All Units" clear the per-unit fields instead of showing a
            ' model.
            If T1 = "" Or T1 = "All Units" Then

                txtUnit0.Text = ""
                txtFlowsup.Text = ""
                txtFlowexh.Text = ""
                txtPreheater.Text = ""

                If .optFrost = 1 And T1 = "All Units" Then txtPreheater.Text = ""

            Else

                ' Models are read from glP, while LoadMe's single-unit case reads gProjectData
                ' directly; these match once RefreshBinding has run.
                txtUnit0.Text = glP.TELBENEXGlobalPD.ModelArrayList(U).OEMmodelName + IIf(glP.TELBENEXGlobalPD.ModelArrayList(U).Sensible, " (S)", "").ToString


                txtFlowsup.Text = VolumeFlowToDisplay(glP.TELBENEXGlobalPD.ModelArrayList(U).FreshSupplyFlow).ToString("#0")
                txtFlowexh.Text = VolumeFlowToDisplay(glP.TELBENEXGlobalPD.ModelArrayList(U).ExhaustReturnFlow).ToString("#0")

                ' The preheater value is shown only when optFrost is 1. Metric uses "#0.00";
                ' imperial uses "#,##0", so 12345.6 shows as "12,346".
                If .optFrost = 1 Then txtPreheater.Text = HeatingToDisplay(glP.TELBENEXGlobalPD.ModelArrayList(U).Preheater).ToString(IIf(gloMetric, "#0.00", "#,##0").ToString)
            End If

            ' Every selection change clears all computed results, whichever entry was picked.
            txtDbsups.Text = ""
            txtWbsups.Text = ""
            txtDbsupw.Text = ""
            txtWbsupw.Text = ""
            txtEnthsups.Text = ""
            txtEnthsupw.Text = ""
            txtRhsups.Text = ""
            txtRhsupw.Text = ""

            txtOASsum.Text = ""
            txtOALsum.Text = ""
            txtOATsum.Text = ""
            txtRECsum.Text = ""
            txtNETsum.Text = ""

            txtOASwin.Text = ""
            txtOALwin.Text = ""
            txtTOTwin.Text = ""
            txtRECwin.Text = ""
            txtNETwin.Text = ""

            txtCLGsav.Text = ""
            txtHTGsav.Text = ""

            txtRSsum.Text = ""
            txtRLsum.Text = ""
            txtRSwin.Text = ""
            txtRLwin.Text = ""

            txtPreDesign.Text = ""

            ' The output buttons are disabled after each selection change, and nothing in this
            ' handler enables them again.
            cmdPrAll.Enabled = False
            cmdDiagram.Enabled = False
            cmdPrDPP.Enabled = False

        End With

    End Sub

End Class
