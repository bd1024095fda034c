' Runs a design-point calculation when the calculate button is clicked, then fills the form's
' result boxes from AXOutputs, the g-prefixed load globals and the model list. With "All Units"
' selected it calls AllDesign, sums preheater capacity over every model and blanks the per-unit
' efficiency and supply-air boxes. Otherwise it calls SingleDesign for the chosen unit, shows that
' unit's efficiencies and supply-air state, and stores the design preheat back on the model.
' Results are read only after the calculation call and only when mfRHError is not set.
Option Strict Off
Option Explicit On
Partial Public Class ctrlDesignPointPerformance
    Inherits TelbeNexBaseForm

    Private Sub cmdCalcdes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcdes.Click


        Dim j As Integer
        Dim TotPrh As Double
        Dim Unit As Integer

        ' DPCheck is set on every click before any validation, so it stays 1 even when the method
        ' leaves early.
        AXOutputs.DPCheck = 1
        Cursor.Current = Cursors.WaitCursor

        If cboUnit2.SelectedItem.ToString = "All Units" Then
            ' A two-item list is treated as having no units to calculate, so the user is sent back
            ' to the inputs.
            If cboUnit2.Properties.Items.Count = 2 Then
                MsgBox("You have not selected any units.", MsgBoxStyle.Exclamation, " Go Back to Inputs")
                cboUnit2.Focus()
                ' Each early exit restores the cursor itself because the reset at the end of the
                ' method is not reached.
                Cursor.Current = Cursors.Default
                Exit Sub
            End If

            ' DPChkAll is set only in this branch; the single-unit branch leaves it as it was.
            AXOutputs.DPChkAll = 1
            AllDesign()

            ' On this error the method returns before any box is updated, so earlier results stay
            ' on screen and cmdPrAll is not enabled.
            If AXOutputs.mfRHError Then
                MsgBox("Condensation or icing can occur" & vbCrLf & "Calculation is not valid" & vbCrLf & _
                 "Please check operating conditions", MsgBoxStyle.OkOnly, " Calculation Terminated")
                Cursor.Current = Cursors.Default
                Exit Sub
            End If

            txtFlowsup.Text = VolumeFlowToDisplay(AXOutputs.TOTAIR).ToString("#,##0")
            txtFlowexh.Text = VolumeFlowToDisplay(AXOutputs.TOTEXH).ToString("#,##0")

            'Total the preheater capacity of all units
            TotPrh = 0
            ' An empty model list leaves TotPrh at 0.
            For j = 0 To glP.TELBENEXGlobalPD.ModelArrayList.Count - 1
                TotPrh = TotPrh + glP.TELBENEXGlobalPD.ModelArrayList(j).Preheater
            Next
            ' Metric values show two decimals and imperial values show whole numbers with
            ' separators, for example 12345.678 gives "12345.68" or "12,346".
            txtPreheater.Text = HeatingToDisplay(TotPrh).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtPreDesign.Text = HeatingToDisplay(AXOutputs.Preheat).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            ' Supply-air state and efficiencies describe one unit, so they are cleared rather than
            ' shown for the combined run.
            txtDbsups.Text = ""
            txtDbsupw.Text = ""
            txtEnthsups.Text = ""
            txtEnthsupw.Text = ""

            txtMeasEffSum.Text = ""
            txtNetEffSum.Text = ""

            txtMeasEffWin.Text = ""
            txtNetEffWin.Text = ""

            txtWbsups.Text = ""
            txtWbsupw.Text = ""
            txtRhsups.Text = ""
            txtRhsupw.Text = ""

            txtOASsum.Text = HeatingToDisplay(gOASsum).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtOALsum.Text = HeatingToDisplay(gOALsum).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtOATsum.Text = HeatingToDisplay(gOATsum).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            ' Abs is applied to the summer RS and RL values and to every winter value, but not to
            ' the summer OAS, OAL, OAT, REC and NET values, which keep their sign.
            txtRSsum.Text = HeatingToDisplay(System.Math.Abs(gRSsum)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtRLsum.Text = HeatingToDisplay(System.Math.Abs(gRLsum)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtRECsum.Text = HeatingToDisplay(gRECsum).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtNETsum.Text = HeatingToDisplay(gNETsum).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtOASwin.Text = HeatingToDisplay(System.Math.Abs(gOASwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtOALwin.Text = HeatingToDisplay(System.Math.Abs(gOALwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtTOTwin.Text = HeatingToDisplay(System.Math.Abs(gOATwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtRSwin.Text = HeatingToDisplay(System.Math.Abs(gRSwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtRLwin.Text = HeatingToDisplay(System.Math.Abs(gRLwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtRECwin.Text = HeatingToDisplay(System.Math.Abs(gRECwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtNETwin.Text = HeatingToDisplay(System.Math.Abs(gNETwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtPreDesign.Text = HeatingToDisplay(AXOutputs.Preheat).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            ' In metric mode the savings value is scaled by 12000/3413, so 1.00 shows as "3.52";
            ' otherwise it is shown unchanged with two decimals.
            txtCLGsav.Text = CDbl(IIf(TelbeNexGlobals.gloMetric, gCLGSav * 12000 / 3413, gCLGSav)).ToString("#0.00")

            txtHTGsav.Text = HeatingToDisplay(TelbeNexGlobals.gHTGSav).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
        Else
            ' The item's key is used below as the index into ModelArrayList, so keys must match
            ' list positions.
            Unit = CType(cboUnit2.SelectedItem, ListItem).key
            ' The unit is read from the combo before this check, and the calculation runs only
            ' when txtUnit0 holds text.
            If txtUnit0.Text = "" Then
                MsgBox("You must make a selection!", , " Message")
                cboUnit2.Focus()
                Cursor.Current = Cursors.Default
                Exit Sub
            End If
            SingleDesign(Unit)

            If AXOutputs.mfRHError Then
                MsgBox("Condensation or icing can occur" & vbCrLf & "Calculation is not valid" & vbCrLf & _
                 "Please check operating conditions", MsgBoxStyle.OkOnly, " Calculation Terminated")
                Cursor.Current = Cursors.Default
                Exit Sub
            End If

            With glP.TELBENEXGlobalPD.ModelArrayList(Unit)
                ' A zero efficiency shows "n/a"; otherwise the fraction is shown as a percentage,
                ' so 0.725 becomes "72.5".
                txtMeasEffSum.Text = IIf(.Etsm <> 0, (100 * .Etsm).ToString("0.0"), "n/a").ToString
                txtNetEffSum.Text = IIf(.Etsn <> 0, (100 * .Etsn).ToString("0.0"), "n/a").ToString

                ' For a sensible unit the net summer box is overwritten with Essn instead of Etsn;
                ' the measured box keeps Etsm.
                If .Sensible = True Then
                    txtNetEffSum.Text = IIf(.Essn <> 0, (100 * .Essn).ToString("0.0"), "n/a").ToString
                End If
                txtMeasEffWin.Text = IIf(.Etwm <> 0, (100 * .Etwm).ToString("0.0"), "n/a").ToString

                txtNetEffWin.Text = IIf(.Etwn <> 0, (100 * .Etwn).ToString("0.0"), "n/a").ToString

                If .Sensible = True Then
                    txtNetEffWin.Text = IIf(.Eswn <> 0, (100 * .Eswn).ToString("0.0"), "n/a").ToString
                End If
            End With

            txtDbsups.Text = TemperatureToDisplay(gDbsupsNet).ToString("#0.00")
            txtDbsupw.Text = TemperatureToDisplay(gDbsupwNet).ToString("#0.00")
            ' Enthalpy conversion takes the humidity ratio as well as the enthalpy.
            txtEnthsups.Text = EnthalpyToDisplayMetricOffset(gEnthsupsNet, gHrsupsNet).ToString("#0.00")
            txtEnthsupw.Text = EnthalpyToDisplayMetricOffset(gEnthsupwNet, gHrsupwNet).ToString("#0.00")
            txtWbsups.Text = TemperatureToDisplay(gWbsupsNet).ToString("#0.00")
            txtWbsupw.Text = TemperatureToDisplay(gWbsupwNet).ToString("#0.00")
            txtRhsups.Text = gRhsupsNet.ToString("#0.0")
            txtRhsupw.Text = gRhsupwNet.ToString("#0.0")

            txtOASsum.Text = HeatingToDisplay(gOASsum).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtOALsum.Text = HeatingToDisplay(gOALsum).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtOATsum.Text = HeatingToDisplay(gOATsum).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtRSsum.Text = HeatingToDisplay(System.Math.Abs(gRSsum)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtRLsum.Text = HeatingToDisplay(System.Math.Abs(gRLsum)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtRECsum.Text = HeatingToDisplay(gRECsum).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtNETsum.Text = HeatingToDisplay(gNETsum).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            ' A preheat of zero or less shows the literal "0" instead of a formatted number.
            txtPreDesign.Text = IIf(AXOutputs.Preheat > 0, HeatingToDisplay(AXOutputs.Preheat).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString), "0").ToString

            txtPreheater.Text = HeatingToDisplay(glP.TELBENEXGlobalPD.ModelArrayList(Unit).Preheater).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            ' The calculated preheat is written onto the selected model, so this branch changes
            ' the model as well as the form.
            glP.TELBENEXGlobalPD.ModelArrayList(Unit).DesignPreheat = AXOutputs.Preheat

            txtOASwin.Text = HeatingToDisplay(System.Math.Abs(gOASwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtOALwin.Text = HeatingToDisplay(System.Math.Abs(gOALwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtTOTwin.Text = HeatingToDisplay(System.Math.Abs(gOATwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtRSwin.Text = HeatingToDisplay(System.Math.Abs(gRSwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtRLwin.Text = HeatingToDisplay(System.Math.Abs(gRLwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
            txtRECwin.Text = HeatingToDisplay(System.Math.Abs(gRECwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
            txtNETwin.Text = HeatingToDisplay(System.Math.Abs(gNETwin)).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)

            txtCLGsav.Text = CDbl(IIf(TelbeNexGlobals.gloMetric, gCLGSav * 12000 / 3413, gCLGSav)).ToString("#0.00")

            txtHTGsav.Text = HeatingToDisplay(TelbeNexGlobals.gHTGSav).ToString(IIf(TelbeNexGlobals.gloMetric, "#0.00", "#,##0").ToString)
            ' The diagram and per-unit print buttons are enabled only after a successful
            ' single-unit run.
            cmdDiagram.Enabled = True
            Cursor.Current = Cursors.Default
            cmdPrDPP.Enabled = True
        End If

        ' Both branches reach this line only when their calculation succeeds, so print-all stays
        ' disabled after a failed first run.
        cmdPrAll.Enabled = True
        Cursor.Current = Cursors.Default
    End Sub

End Class
