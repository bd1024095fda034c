' Shows each unit's energy recovery efficiency results in a grid and lets the user enter a unitary
' model's name, capacity and EER for one selected unit. Load adds the table columns and calls
' RefreshBinding, which runs LoadMe; LoadMe fills the unit combo, sets the units label, rebuilds
' the grid through FillEERGrid and updates the print-all button. FillEERGrid runs CalculateEER for
' every unit and writes the results back onto the unit objects. The text box handlers push their
' values into AXOutputs, and cmdCalcEER_Click copies those values onto the selected unit and
' rebuilds the grid. The print buttons merge either all grid rows or the focused row into the
' report.
Imports TELBENEXData.Helpers

Public Class ctrlCombinedEfficiencyAnalysis
    Inherits TelbeNexBaseForm

    ''' <summary>
    ''' Backs the grid and both reports; its columns are added once in Load, and FillEERGrid clears
    ''' and refills only its rows.
    ''' </summary>
    Dim dtEER As New DataTable("EER")


    ''' <summary>
    ''' Project read by FillEERGrid and the button and combo handlers; LoadMe and SetCmdPrintAll
    ''' read gProjectData directly instead, so RefreshBinding re-reads this field to keep the two in
    ''' step.
    ''' </summary>
    Dim glP As TELBENEXData.TELBENEXProjects.TELBENEXProject
    Public Sub New()

        MyBase.New()

        glP = TelbeNexGlobals.gProjectData

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        HasProjectBindings = True
        IsOutput = True

        'Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Load also calls this, so the first fill and every later rebind take the same path.
    ''' </summary>
    Public Overrides Sub RefreshBinding()
        glP = TelbeNexGlobals.gProjectData
        LoadMe()

    End Sub

    ''' <summary>
    ''' Columns must exist before RefreshBinding, because FillEERGrid writes row items by these
    ''' column names.
    ''' </summary>
    Private Sub ctrlCombinedEfficiencyAnalysis_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtEER.Columns.Add("Unit")
        dtEER.Columns.Add("Model")
        dtEER.Columns.Add("ERVRER")
        dtEER.Columns.Add("UnitaryModel")
        dtEER.Columns.Add("UnitaryCap")
        dtEER.Columns.Add("UnitaryEER")
        dtEER.Columns.Add("ERVCap")
        dtEER.Columns.Add("CEF")


        RefreshBinding()


    End Sub

    ''' <summary>
    ''' Combo keys are zero-based indexes into ModelArrayList, and the shown numbers are one-based;
    ''' for three units with the second tagged "B", the items are "", "1", "2 (B)" and "3".
    ''' </summary>
    Private Sub LoadMe()

        With TelbeNexGlobals.gProjectData


            cboUnit0.Properties.Items.Clear()

            ' With exactly one unit no blank entry is added, so index 0 is that unit; with no
            ' units only the blank entry exists.
            If .TELBENEXGlobalPD.ModelArrayList.Count <> 1 Then
                cboUnit0.Properties.Items.Add(New ListItem(-1, ""))
            End If

            For i As Integer = 0 To .TELBENEXGlobalPD.ModelArrayList.Count - 1 Step 1
                Dim mymodel As TELBENEXData.clsUnit = .TELBENEXGlobalPD.ModelArrayList(i)
                cboUnit0.Properties.Items.Add(New ListItem(i, (i + 1).ToString & IIf(mymodel.UnitTag <> "", " (" & mymodel.UnitTag & ")", "").ToString))

            Next

            lblEERUnits.Visible = True
            txtCapacity.Visible = True
            Label55.Visible = True

            SetLabels()
            FillEERGrid()
            SetCmdPrintAll()
        End With
    End Sub

    Private Sub ctrlCombinedEfficiencyAnalysis_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        If Me.Visible = True Then
        End If


    End Sub


    ''' <summary>
    ''' Enabled only when the list is not empty and every unit has EERDone set.
    ''' </summary>
    Private Sub SetCmdPrintAll()
        With TelbeNexGlobals.gProjectData
            cmdPrintAll.Enabled = .TELBENEXGlobalPD.ModelArrayList.Count > 0
            For Each mymodel As TELBENEXData.clsUnit In .TELBENEXGlobalPD.ModelArrayList
                If mymodel.EERDone = False Then
                    cmdPrintAll.Enabled = False
                End If

            Next

        End With
    End Sub
    ''' <summary>
    ''' Recomputes every unit from the current design conditions on each call, overwriting EER,
    ''' PercentOALoad, CombinedEER and RECSum on the unit objects.
    ''' </summary>
    Public Sub FillEERGrid()

        dtEER.Clear()
        With glP

            If .TELBENEXGlobalPD.ModelArrayList.Count <> 0 Then
                ' Running one-based unit number that matches the numbers shown in the combo.
                Dim i As Int16 = 1
                For Each mymodel As TELBENEXData.clsUnit In .TELBENEXGlobalPD.ModelArrayList

                    Dim AXIn As New AirXDLL.Inputs
                    Dim AXOut As New AirXDLL.Outputs
                    Dim Flags As New List(Of AirXDLL.ErrFlags)
                    AXIn.Elevation = TelbeNexGlobals.gloElevation
                    AXIn.InDBSum = .TELBENEXDesignConditions.SummerDBIndoor
                    AXIn.InWBSum = .TELBENEXDesignConditions.SummerWBIndoor
                    AXIn.OutWBSum = .TELBENEXDesignConditions.SummerWBOutdoor
                    AXIn.OutDBSum = .TELBENEXDesignConditions.SummerDBOutdoor

                    AXIn.EffValues = New AirXDLL.EffectivenessValues
                    AXIn.EffValues.SupSensibleEffectiveness = (mymodel.SupSensibleEffectiveness)
                    AXIn.EffValues.SupLatentEffectiveness = (mymodel.SupLatentEffectiveness)

                    AXIn.NeededValues = New AirXDLL.Values
                    AXIn.NeededValues.EnthSumO = TelbeNexGlobals.gdEnthsumo
                    AXIn.FreshSCFM = mymodel.FreshSCFM
                    AXIn.FanPower = mymodel.FanPower
                    AXIn.Wheels = mymodel.Wheels

                    AXIn.RTUcapacity = mymodel.RTUCapacity
                    AXIn.RTUeer = mymodel.RTUEER

                    Dim AXCalc As New AirXDLL.Calculate
                    AXCalc.CalculateEER(AXIn, AXOut, Flags)

                    mymodel.EER = AXOut.ErvEER

                    mymodel.PercentOALoad = AXOut.PercentOALoad
                    mymodel.CombinedEER = AXOut.CombinedEER
                    ' cmdCalcEER_Click reads this stored RECSum for its low-capacity check.
                    mymodel.RECSum = AXOut.OARecoveredSum
                    Dim ans As String
                    With GridViewEERData
                        Dim row As DataRow
                        row = dtEER.NewRow

                        ' A non-blank tag gives text such as "2 (B)"; otherwise the cell holds
                        ' just the number.
                        If Trim(mymodel.UnitTag) > "" Then
                            ans = i & " " & "(" & mymodel.UnitTag & ")"

                        Else

                            ans = i

                        End If
                        row.Item("Unit") = ans

                        row.Item("Model") = mymodel.OEMmodelName

                        row.Item("ERVRER") = mymodel.EER.ToString("0.00")
                        ' The unitary columns are filled only after a unitary model has been
                        ' entered for the unit; for other units they stay empty, while ERVRER is
                        ' always filled.
                        If mymodel.EERDone = True Then
                            row.Item("UnitaryModel") = mymodel.RTUName
                            ' Shown in display units; the "0.0##" format keeps one to three
                            ' decimals.
                            row.Item("UnitaryCap") = AXConversions.HeatingToDisplay(mymodel.RTUCapacity).ToString("0.0##")
                            row.Item("UnitaryEER") = mymodel.RTUEER.ToString("0.00")
                            row.Item("ERVCap") = mymodel.PercentOALoad.ToString("0")
                            row.Item("CEF") = mymodel.CombinedEER.ToString("0.00")

                        End If
                        dtEER.Rows.Add(row)
                        i += 1
                    End With
                Next
            End If

        End With
        ' Lets pending window messages run before the grid is rebound.
        System.Windows.Forms.Application.DoEvents()
        grdEERData.DataSource = dtEER
    End Sub

    Public Sub SetLabels()

        ' This changes only the label. ChangedSIIP refills the grid through LoadMe, so its text
        ' follows the same units.
        lblEERUnits.Text = IIf(gloMetric, "kW:", "Btu/h:").ToString


    End Sub

    Public Overrides Sub ChangedSIIP()
        LoadMe()
        ' Selecting the first entry again refills or clears the boxes in the new units.
        cboUnit0.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Filling the text boxes here fires their EditValueChanged handlers, so AXOutputs ends up
    ''' holding the selected unit's stored unitary values.
    ''' </summary>
    Private Sub cboUnit0_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUnit0.SelectedIndexChanged
        With glP
            Dim i As Integer

            cmdPrintSelection.Enabled = False

            If .TELBENEXGlobalPD.ModelArrayList.Count = 0 Then
                Exit Sub
            End If

            ' The key is either the ModelArrayList index or -1 for the blank entry.
            i = (CType(cboUnit0.SelectedItem, ListItem).key)


            If i = -1 And cboUnit0.Text = "" Then
                txtName.Text = ""
                txtCapacity.Text = ""
                txtEER.Text = ""

            Else
                If .TELBENEXGlobalPD.ModelArrayList(i).EERDone = True Then
                    txtName.Text = .TELBENEXGlobalPD.ModelArrayList(i).RTUName
                    ' The capacity is shown in display units with the same conversion that
                    ' reads it back, and without rounding.
                    txtCapacity.Text = AXConversions.HeatingToDisplay(.TELBENEXGlobalPD.ModelArrayList(i).RTUCapacity).ToString()
                    txtEER.Text = .TELBENEXGlobalPD.ModelArrayList(i).RTUEER.ToString("0.00")
                    cmdPrintSelection.Enabled = True
                Else

                    txtName.Text = ""
                    txtCapacity.Text = ""
                    txtEER.Text = ""
                End If
                End If
        End With

    End Sub

    Private Sub cmdCalcEER_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcEER.Click

        ' Blank text means the -1 entry or no selection.
        If cboUnit0.Text = "All Units" Or cboUnit0.Text = "" Then
            MessageBox.Show("Please Select a Unit", "Selection Required", MessageBoxButtons.OK)
            Exit Sub
        End If
        Dim modelselection As Integer
        modelselection = CType(cboUnit0.SelectedItem, ListItem).key


        If txtEER.Text = "" Or txtCapacity.Text = "" Or txtName.Text = "" Then
            MessageBox.Show("Please Enter Model Name, EER and Capacity Values", "Data Required", MessageBoxButtons.OK)
            Exit Sub
        End If

        If txtName.Text = "" Then
            MessageBox.Show("Please Enter a Model Name", "Data Required", MessageBoxButtons.OK)

            Exit Sub
        End If
        Dim message As String
        Dim result As MsgBoxResult

        ' Compares the capacity typed into the box, already converted to internal units, with 10%
        ' of the unit's RECSum from the last grid fill; if RECSum is 50000, any capacity below
        ' 5000 asks for confirmation.
        If AXOutputs.RTUCapacity < 0.1 * glP.TELBENEXGlobalPD.ModelArrayList(modelselection).RECSum Then

            message = "Unitary capacity appears low."
            message = message & vbCrLf & "Should be entered in BTU/HR."
            message = message & vbCrLf & vbCrLf & "Do you want to continue?"
            result = MsgBox(message, MsgBoxStyle.YesNo, "Data Check")
            If result = MsgBoxResult.No Then
                Exit Sub

            End If
        End If

        ' Marking EERDone makes the later FillEERGrid call fill this unit's unitary columns and
        ' lets SetCmdPrintAll enable printing once every unit is done.
        With glP.TELBENEXGlobalPD.ModelArrayList(modelselection)

            .RTUCapacity = AXOutputs.RTUCapacity
            .RTUEER = AXOutputs.RTUEER


            .RTUName = txtName.Text
            .EERDone = True
        End With


        FillEERGrid()


        cmdPrintSelection.Enabled = True
        SetCmdPrintAll()

    End Sub

    Private Sub txtName_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.EditValueChanged


    End Sub

    Private Sub txtEER_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEER.EditValueChanged
        ' Val reads only the leading numeric part, so "12.5x" gives 12.5 and blank or non-numeric
        ' text gives 0.
        AXOutputs.RTUEER = Val(txtEER.Text)
    End Sub

    Private Sub txtCapacity_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCapacity.EditValueChanged
        ' Reverses HeatingToDisplay, so both AXOutputs and cmdCalcEER work with capacity in
        ' internal units.
        AXOutputs.RTUCapacity = AXConversions.DisplayToHeating(txtCapacity.Text)
    End Sub

    ''' <summary>
    ''' Merges the whole grid table into the report's dataset and shows it modally; the form and
    ''' report are disposed only after the dialog closes.
    ''' </summary>
    Private Sub cmdPrintAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintAll.Click
        Dim ctrl As New ctrPrint

        Dim report As New rptEERPrintAll

        Dim form As New frmReport(ctrl)
        form.Icon = My.Resources.accounting_book_write_241
        form.Text = "EERPrintAll Report"

        report.ShowPrintMarginsWarning = False

        report.dsERRPrintAll.Merge(dtEER)
        ctrl.ctrPrintArea.PrintingSystem = report.PrintingSystem

        report.CreateDocument()

        form.ShowDialog()
        form.Dispose()
        report.Dispose()
    End Sub

    ''' <summary>
    ''' Prints only the row focused in the grid, whichever unit the combo shows.
    ''' </summary>
    Private Sub cmdPrintSelection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintSelection.Click
        Dim ctrl As New ctrPrint
        Dim report As New rptEERPrintAll

        Dim form As New frmReport(ctrl)
        form.Icon = My.Resources.accounting_book_write_241
        form.Text = "EERPrintAll Report"

        Dim row As DataRow
        Dim dt As New DataTable


        row = Me.GridViewEERData.GetFocusedDataRow
        ' Copy keeps dtEER's columns; clearing the rows and importing the focused row leaves a
        ' one-row table with the same schema for the report.
        dt = Me.dtEER.Copy
        dt.Rows.Clear()
        dt.ImportRow(row)

        report.ShowPrintMarginsWarning = False


        report.dsERRPrintAll.Merge(dt)

        ctrl.ctrPrintArea.PrintingSystem = report.PrintingSystem

        report.CreateDocument()


        form.ShowDialog()
        form.Dispose()
        report.Dispose()
    End Sub
End Class
