' Lets the user pick energy-recovery wheel models and store them as units in the project's model
' list, then recalculate or delete stored units. Flow, effectiveness and pressure-drop entries are
' pushed into the shared gTempUnit by the EditValueChanged handlers. ListAll then filters the
' loaded OEM model collection against gTempUnit, according to the selection method and wheel type.
' Adding goes btnAddUnits_Click → AddUnit, and recalculating goes btnReCalc_Click → AddUnit with a
' row index; AddUnit either shows a diagram or purge popup and then calls insertModel, or runs
' StandardLeak or the channel leakage routine directly, with insertModel and StandardLeak writing
' into the project list and rebinding the grid. gfLoading is raised around programmatic text
' changes so the guarded handlers neither overwrite gTempUnit nor clear the model list.
Imports DALVIVIO.TelbeNexGlobals
Imports TELBENEXData.TELBENEXModels
Imports AirXDLL
Imports System.ComponentModel

''' <summary>
''' The two overrides, RefreshBinding and ChangedSIIP, both rebuild what is shown from shared
''' project data, so they can run whenever that data or the unit system changes; HasProjectBindings
''' and IsInput are base members set by the constructor.
''' </summary>
Public Class ctrlUnitSelections

    Inherits TelbeNexBaseForm

    ''' <summary>
    ''' Compared against CInt(grpPurge.EditValue). In ListAll the two channel values select models
    ''' whose Purge flag is True, and the two two-wheel values select models with Wheels = 2, so the
    ''' four values cover each pairing of purge type and wheel count.
    ''' </summary>
    Enum PurgeMethod
        StandardMatrix = 0
        ChannelMatrix = 1
        TwoWheelStandardMatrix = 2
        TwoWheelChannelMatrix = 3
    End Enum


    ''' <summary>
    ''' Flow limits, in stored units, of the model last chosen in cboModels while listing all
    ''' available units; DisplayProjectData and cboModels_SelectedIndexChanged convert them for
    ''' display, and txtMaxSugAirflow can overwrite MaxSuggestedFlow.
    ''' </summary>
    Private mFlowLimits As TelbeNexGlobals.TempVals
    Private mfLoadingDefaults As Boolean
    ''' <summary>
    ''' Display-unit flow limits kept as text made by Str$, which prefixes a space for non-negative
    ''' numbers; the flow Leave handlers read them back with Val, which skips that space, so " 2000"
    ''' compares as 2000.
    ''' </summary>
    Private MaxFlow As String = ""
    Private MinFlow As String = ""

    'Binding source over the project's unit list
    Private ProjectModels As BindingSource


    ''' <summary>
    ''' A new BindingSource is built on each call over the project list, so records that were
    ''' appended or changed in place show up in the grid. Callers raise gfLoading around it. The
    ''' count box and the Delete and ReCalc buttons follow the list size: with 0 units both buttons
    ''' are disabled, and with 3 both are enabled.
    ''' </summary>
    Public Overrides Sub RefreshBinding()
        ProjectModels = New BindingSource
        Me.ProjectModels.DataSource = gProjectData.TELBENEXGlobalPD.ModelArrayList

        Me.GridControl1.DataSource = Me.ProjectModels
        Me.txtUnitsCount.Text = gProjectData.TELBENEXGlobalPD.ModelArrayList.Count
        If CInt(Me.txtUnitsCount.Text) > 0 Then
            Me.btnDeleteUnit.Enabled = True
            Me.btnReCalc.Enabled = True
        Else
            Me.btnDeleteUnit.Enabled = False
            Me.btnReCalc.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reapplies the grid's flow captions and reloads every unit-dependent label and text box, so
    ''' after a unit-system change both use the current metric setting.
    ''' </summary>
    Public Overrides Sub ChangedSIIP()
        SetupGrid()
        DisplayProjectData()
    End Sub


    Public Sub New()
        MyBase.New()

        'This call is required by the  Windows Form Designer.
        InitializeComponent()

        HasProjectBindings = True
        IsInput = True

        'Upon Loading, the unit info screen will activate so we need to set loading to true so that
        'when the control is merely instantiated, the unit/flow values will be erased.
        gfLoading = True
    End Sub

    ''' <summary>
    ''' Chr(10) breaks each flow caption onto two lines, with the unit on the second, e.g. "Sup "
    ''' above "cfm" when gloMetric is False. These captions follow gloMetric, while
    ''' DisplayProjectData chooses its label text from the project's Metric property.
    ''' </summary>
    Private Sub SetupGrid()
        Dim metric As Boolean
        metric = gloMetric

        colSup.Caption = String.Concat("Sup ", Chr(10), IIf(metric, "cu. m/h", "cfm"))
        colExh.Caption = String.Concat("Exh ", Chr(10), IIf(metric, "cu. m/h", "cfm"))

    End Sub
    ''' <summary>
    ''' Fills labels and text boxes from gTempUnit and mFlowLimits. gfLoading is held True so the
    ''' guarded EditValueChanged handlers neither convert the displayed text back into gTempUnit nor
    ''' clear the model list; it is left False on exit whatever it was on entry. Flows are kept in
    ''' stored units and converted with VolumeFlowToDisplay, then shown with no decimals.
    ''' </summary>
    Private Sub DisplayProjectData()

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        gfLoading = True
        With gProjectData.TELBENEXGlobalPD

            Me.chkSensible.CheckState = CheckState.Unchecked
            ' The box is cleared first and checked only when both the expanded version and the
            ' shared sensible flag are set, so any other combination shows it unchecked.
            If gloExpandedVersion = True And gloChkSensible = True Then
                Me.chkSensible.CheckState = CheckState.Checked
            End If

            Me.lblSugMinAirflow.Text = IIf(.Metric, "Suggested MIN Airflow, cu. m/h", "Suggested MIN Airflow, cfm").ToString
            Me.txtMinSugAirflow.Text = VolumeFlowToDisplay(mFlowLimits.MinSuggestedFlow).ToString("0")
            Me.lblSugMaxAirflow.Text = IIf(.Metric, "Suggested MAX Airflow, cu. m/h", "Suggested MAX Airflow, cfm").ToString
            Me.txtMaxSugAirflow.Text = VolumeFlowToDisplay(mFlowLimits.MaxSuggestedFlow).ToString("0")
            Me.lblSupplyRate.Text = IIf(.Metric, "Net Outdoor Airflow Rate, cu. m/h", "Net Outdoor Airflow Rate, cfm").ToString
            Me.txtUnitTag.Text = gTempUnit.UnitTag
            Me.txtFAFlow.Text = VolumeFlowToDisplay(gTempUnit.FreshSupplyFlow).ToString("0")
            Me.lblExhaustRate.Text = IIf(.Metric, "Net Exhaust Airflow Rate, cu. m/h", "Net Exhaust Airflow Rate, cfm").ToString
            Me.txtExhAF.Text = VolumeFlowToDisplay(gTempUnit.ExhaustReturnFlow).ToString("0")

            ' Only the first two purge choices are restored from the unit: Purge True selects
            ' index 1 and False selects index 0. When matrix selection is off the group is hidden
            ' and left untouched.
            If gloMatrixSelection = True Then
                If gTempUnit.Purge = True Then
                    Me.grpPurge.SelectedIndex = 1
                Else
                    Me.grpPurge.SelectedIndex = 0
                End If
            End If


            ' Effectiveness is held as a whole percentage, e.g. 70; ListAll divides it by 100
            ' before comparing it with a model's rated value.
            Me.txtEffectiveness.Text = gTempUnit.MinEnthalpyEffectiveness.ToString("0") ' percent at the present time

            Me.lblPressureDrop.Text = IIf(.Metric, "Maximum Pressure Drop, Pa.", "Maximum Pressure Drop, in. wc.").ToString
            ' The stored pressure goes through Str before display conversion, and the format
            ' depends on gloMetric: a value of 1 with gloMetric False shows as "1.00", while
            ' metric values show no decimals.
            Me.txtPressureDrop.Text = AXConversions.PressureToDisplay(Str(gTempUnit.MaxPressureDrop)).ToString((IIf(gloMetric, "0", "0.00")).ToString)

            ' Refreshed on every call so the flow Leave handlers clamp against limits in the
            ' current display units.
            MinFlow = Str$(AXConversions.VolumeFlowToDisplay(mFlowLimits.MinFlow))
            MaxFlow = Str$(AXConversions.VolumeFlowToDisplay(mFlowLimits.MaxFlow))

        End With
        gfLoading = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Order matters here. The grid is bound first, then the selection method is reset and its
    ''' handler run, and optional controls are shown or removed. Only after that does
    ''' DisplayProjectData fill the inputs. gfLoading is cleared at the very end so that user edits
    ''' from then on reach gTempUnit.
    ''' </summary>
    Private Sub ctrlUnitSelections_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        gfLoading = True

        RefreshBinding()

        ' Subtracted from PurgeAngle when StandardLeak or insertModel stores a purge unit, so an
        ' angle of 30 is kept as 29.
        gdPAOffset = 1.0 'Degree offset applied to the purge angle

        Me.txtFanEff.Focus()

        If gfARI = False Then

            'Only used for ARI calculations
            gloFrost = False
            gloPr = 0
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            gfARI = False
        End If

        If gloReturnFrom4 = True Then
            gloReturnFrom4 = False
        End If

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

        ' Calling the handler directly applies the method's defaults and builds the model list
        ' even when the index was already 0.
        Me.grpSelectionMethod.SelectedIndex = 0
        Me.grpSelectionMethod_SelectedIndexChanged(grpSelectionMethod, Nothing)

        If gloBedeSpecial Or gloExpandedVersion Then
            Me.chkSensible.Visible = True
        End If


        SetupGrid()
        ' These shared calculation defaults are reset on every Load, replacing whatever values
        ' they held before.
        gloThruMatrixFactor = 2.0
        gloSealFactor = 1.5 'Used as an estimate in absence of a value from the channel matrix manufacturer
        gloGap = 0.03 'Channel matrix default sector gap of 0.03 inches.
        ' Setting this text fires txtFanEff_EditValueChanged, which has no gfLoading guard, so
        ' gTempUnit.FanEfficiency takes the default at once. Both defaults lie inside the 20–90
        ' range that txtFanEff_Leave enforces.
        Me.txtFanEff.Text = "40" 'Fan efficiency default value of 40%

        ' One specific customer gets a higher default fan efficiency.
        If ModuleData.MyLoadedCustomer.TELBENEXCustomerName = "airxmivoto" Then
            Me.txtFanEff.Text = "80"
        End If

        Me.txtUnitsCount.Text = "0"
        ' Loading is not an edit, so the changed flag is cleared here; insertModel or StandardLeak
        ' raises it again when a unit is stored.
        gfChangesMade = False
        gfLoading = True

        ' Cleared before DisplayProjectData runs, so that call always starts chkSensible
        ' unchecked.
        gloChkSensible = False
        'The wheel type selection is only shown for customers with matrix selection
        If gloMatrixSelection = False Then
            Me.grpPurge.Visible = False
            Me.lblgrpPurge.Text = ""

        End If

        ' The two pressure-drop methods must be the group's last two items, since RemoveAt is
        ' applied twice to the final index. Index 0 was selected earlier, so the current method
        ' stays in place.
        If gloPressureDrop = False Then
            'Remove the two pressure drop selection methods
            Me.grpSelectionMethod.Properties.Items.RemoveAt(Me.grpSelectionMethod.Properties.Items.Count - 1)
            Me.grpSelectionMethod.Properties.Items.RemoveAt(Me.grpSelectionMethod.Properties.Items.Count - 1)
        End If

        DisplayProjectData()

        Call SetAirProperties()
        gfFans = False
        gloCrystalMessage = True 'Used to limit the cassette pressure drop if the first message was canceled
        gloReturnFrom4 = False
        ' The wording matches the behavior: in the expanded version chkSensible_CheckStateChanged
        ' applies the choice to every stored unit, and otherwise AddUnit copies it only into the
        ' unit being stored.
        If gloExpandedVersion Then
            Me.chkSensible.Text = "If checked, all units do sensible recovery only.  Otherwise, all do enthalpy recovery."
        Else
            Me.chkSensible.Text = "If checked, this unit will do sensible recovery only.  Otherwise, will do enthalpy recovery."
        End If

        ' From here on, user edits in the flow, effectiveness and pressure boxes update gTempUnit.
        gfLoading = False
    End Sub

    Private Sub ctrlUnitSelections_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
    End Sub
    ''' <summary>
    ''' Checks only that the inputs the current method filters on are not empty; their numeric
    ''' values already sit in gTempUnit through the EditValueChanged handlers. Listing all available
    ''' units has no case here and goes straight to ListAll, although TextChange hides this button
    ''' in that mode.
    ''' </summary>
    Private Sub btnListAllowableUnits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListAllowableUnits.Click
        If Not Me.grpSelectionMethod.EditValue Is Nothing Then
            Select Case CInt(Me.grpSelectionMethod.EditValue)
                Case TelbeNexGlobals.SelectionMethod.BasedOnAirflow
                    If Me.txtFAFlow.Text = "" Or Me.txtExhAF.Text = "" Then
                        MessageBox.Show("Please enter both Outside Air Flow and Exhaust Air Flow Values", "Values Required")
                        Exit Sub
                    End If
                Case TelbeNexGlobals.SelectionMethod.BasedOnEffectiveness
                    If Me.txtEffectiveness.Text = "" Then
                        MessageBox.Show("Please enter an Effectiveness Value", "Value Required")
                        Exit Sub
                    End If

                    If Me.txtFAFlow.Text = "" Or Me.txtExhAF.Text = "" Then
                        MessageBox.Show("Please enter both Outside Air Flow and Exhaust Air Flow Values", "Values Required")
                        Exit Sub
                    End If
                Case TelbeNexGlobals.SelectionMethod.BasedOnPressureDrop
                    If Me.txtPressureDrop.Text = "" Then
                        MessageBox.Show("Please enter a Pressure Drop Value", "Value Required")
                        Exit Sub
                    End If
                Case TelbeNexGlobals.SelectionMethod.BasedOnPressureDropAndEffectiveness
                    If Me.txtPressureDrop.Text = "" Or Me.txtEffectiveness.Text = "" Then
                        MessageBox.Show("Please enter both Pressure Drop and Effectiveness values", "Values Required")
                        Exit Sub
                    End If

                    If Me.txtFAFlow.Text = "" Or Me.txtExhAF.Text = "" Then
                        MessageBox.Show("Please enter both Outside Air Flow and Exhaust Air Flow Values", "Values Required")
                        Exit Sub
                    End If
            End Select

            ' ListAll reads gTempUnit rather than the text boxes, so it depends on those handlers
            ' having run.
            Call ListAll(Me.grpSelectionMethod.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds cboModels from the loaded OEM models. With matrix selection on, a model must first
    ''' match the chosen purge type and wheel count. Every method except listing all then requires
    ''' both fresh and exhaust flow to lie within the model's MinCFM to MaxCFM range, inclusive,
    ''' before any effectiveness or pressure-drop test. Each passing model is added as a ListItem
    ''' keyed by its ID, and the first item is selected when any model passes.
    ''' </summary>
    Public Sub ListAll(ByVal Index As TelbeNexGlobals.SelectionMethod)

        'Sorts through models that meet selection criteria and adds to cboModels

        Dim RatedEff As Double
        Dim pressuredrop As Double
        Dim factor As Integer
        Dim dry_Fresh, dry_Exh As Double
        Dim fresh_AF As Double
        Dim exh_AF As Double
        Dim matrix As Boolean

        Dim CurrentModel As TELBENEXData.AIRXOEMModels.OEMModel


        ' matrix is True for both channel choices and False for both standard choices; with matrix
        ' selection off it stays False and the purge test is skipped.
        If gloMatrixSelection = True Then
            If CInt(Me.grpPurge.EditValue) = PurgeMethod.StandardMatrix Or CInt(Me.grpPurge.EditValue) = PurgeMethod.TwoWheelStandardMatrix Then
                matrix = False
            Else
                matrix = True
            End If
        End If

        ' factor is read from grpPurge even when matrix selection is off. It also splits flows per
        ' wheel: a two-wheel choice with 4000 of fresh flow tests 2000 per wheel.
        factor = 1 'Number of wheels
        If CInt(Me.grpPurge.EditValue) = PurgeMethod.TwoWheelChannelMatrix Then
            factor = 2
        End If


        If CInt(Me.grpPurge.EditValue) = PurgeMethod.TwoWheelStandardMatrix Then
            factor = 2
        End If

        ' Each call starts from an empty list with Add disabled, so the results of two filters
        ' never mix and Add is enabled only if something passes.
        Me.cboModels.Properties.Items.Clear()
        Me.btnAddUnits.Enabled = False


        Select Case Index

            ' There is no flow test here: every model that matches the purge type and wheel count
            ' is listed, or every model when matrix selection is off.
            Case TelbeNexGlobals.SelectionMethod.FromListOfAvailable 'List all units available
                Me.cboModels.Properties.Items.Clear()
                For Each CurrentModel In ModuleData.MyLoadedOEMModelsCollection.OEMModelArrayList

                    If gloMatrixSelection = True Then
                        If CurrentModel.Purge = matrix And CurrentModel.Wheels = factor Then
                            cboModels.Properties.Items.Add(New ListItem(CurrentModel.ID, CurrentModel.OEMModelName))
                        End If
                    Else
                        cboModels.Properties.Items.Add(New ListItem(CurrentModel.ID, CurrentModel.OEMModelName))

                    End If

                Next

            Case TelbeNexGlobals.SelectionMethod.BasedOnAirflow 'Satisfy on airflow
                For Each CurrentModel In ModuleData.MyLoadedOEMModelsCollection.OEMModelArrayList
                    If gloMatrixSelection = True Then
                        If CurrentModel.Purge = matrix And CurrentModel.Wheels = factor Then

                            ' Example: MinCFM 500 and MaxCFM 2000 with fresh 1800 and exhaust 2100
                            ' fails on the exhaust side, so the model is not listed; values equal
                            ' to either bound pass.
                            If gTempUnit.FreshSupplyFlow >= CurrentModel.MinCFM And gTempUnit.FreshSupplyFlow <= CurrentModel.MaxCFM And gTempUnit.ExhaustReturnFlow >= CurrentModel.MinCFM And gTempUnit.ExhaustReturnFlow <= CurrentModel.MaxCFM Then
                                cboModels.Properties.Items.Add(New ListItem(CurrentModel.ID, CurrentModel.OEMModelName))
                            End If
                        End If
                    Else

                        If gTempUnit.FreshSupplyFlow >= CurrentModel.MinCFM And gTempUnit.FreshSupplyFlow <= CurrentModel.MaxCFM And gTempUnit.ExhaustReturnFlow >= CurrentModel.MinCFM And gTempUnit.ExhaustReturnFlow <= CurrentModel.MaxCFM Then
                            cboModels.Properties.Items.Add(New ListItem(CurrentModel.ID, CurrentModel.OEMModelName))
                        End If
                    End If

                Next

            Case TelbeNexGlobals.SelectionMethod.BasedOnEffectiveness 'Satisfy on effectiveness


                For Each CurrentModel In ModuleData.MyLoadedOEMModelsCollection.OEMModelArrayList
                    If gloMatrixSelection = True Then
                        If CurrentModel.Purge = matrix And CurrentModel.Wheels = factor Then

                            If gTempUnit.FreshSupplyFlow >= CurrentModel.MinCFM And gTempUnit.FreshSupplyFlow <= CurrentModel.MaxCFM And gTempUnit.ExhaustReturnFlow >= CurrentModel.MinCFM And gTempUnit.ExhaustReturnFlow <= CurrentModel.MaxCFM Then
                                ' Effectiveness is rated from the density-corrected SCFM values
                                ' per wheel, while the range test above uses the actual flows.
                                fresh_AF = gTempUnit.FreshSCFM / factor
                                exh_AF = gTempUnit.ExhaustSCFM / factor
                                'The temp unit is not fully loaded at this point, so the fresh and exhaust flows are passed in manually
                                RatedEff = RatedEffectiveness(CurrentModel.TelbeNexModelID, fresh_AF, exh_AF)
                                ' RatedEffectiveness returns a fraction, so the percentage is
                                ' divided by 100: with 70 entered, a rating of 0.72 passes and
                                ' 0.68 does not.
                                If RatedEff >= gTempUnit.MinEnthalpyEffectiveness / 100 Then ' success
                                    cboModels.Properties.Items.Add(New ListItem(CurrentModel.ID, CurrentModel.OEMModelName))
                                End If

                            End If
                        End If
                    Else

                        If gTempUnit.FreshSupplyFlow >= CurrentModel.MinCFM And gTempUnit.FreshSupplyFlow <= CurrentModel.MaxCFM And gTempUnit.ExhaustReturnFlow >= CurrentModel.MinCFM And gTempUnit.ExhaustReturnFlow <= CurrentModel.MaxCFM Then
                            'get rated effectiveness for this model
                            fresh_AF = gTempUnit.FreshSCFM / factor
                            exh_AF = gTempUnit.ExhaustSCFM / factor

                            'The temp unit is not fully loaded at this point, so the fresh and exhaust flows are passed in manually
                            RatedEff = RatedEffectiveness(CurrentModel.TelbeNexModelID, fresh_AF, exh_AF)
                            If RatedEff >= gTempUnit.MinEnthalpyEffectiveness / 100 Then ' success
                                cboModels.Properties.Items.Add(New ListItem(CurrentModel.ID, CurrentModel.OEMModelName))
                            End If

                        End If
                    End If
                Next


            Case TelbeNexGlobals.SelectionMethod.BasedOnPressureDrop 'satisfies on pressure drop

                For Each CurrentModel In ModuleData.MyLoadedOEMModelsCollection.OEMModelArrayList
                    If gloMatrixSelection = True Then
                        If CurrentModel.Purge = matrix And CurrentModel.Wheels = factor Then

                            If gTempUnit.FreshSupplyFlow >= CurrentModel.MinCFM And gTempUnit.FreshSupplyFlow <= CurrentModel.MaxCFM And gTempUnit.ExhaustReturnFlow >= CurrentModel.MinCFM And gTempUnit.ExhaustReturnFlow <= CurrentModel.MaxCFM Then

                                ' Pressure drop is computed from actual flow per wheel, e.g. 3000
                                ' over two wheels gives 1500 per side.
                                dry_Fresh = gTempUnit.FreshSupplyFlow / factor 'flow per wheel, calculated manually at this point
                                dry_Exh = gTempUnit.ExhaustReturnFlow / factor
                                pressuredrop = GlobalFunctions.PressureDrop(CurrentModel.TelbeNexModelID, dry_Fresh, dry_Exh)

                                ' A pressure drop of 0 never passes, so a model for which
                                ' PressureDrop returns 0 is left out; with a limit of 1.0, a drop
                                ' of 0.85 is listed.
                                If pressuredrop <> 0 And pressuredrop <= gTempUnit.MaxPressureDrop Then 'success 
                                    cboModels.Properties.Items.Add(New ListItem(CurrentModel.ID, CurrentModel.OEMModelName))
                                End If

                            End If
                        End If
                    Else

                        If gTempUnit.FreshSupplyFlow >= CurrentModel.MinCFM And gTempUnit.FreshSupplyFlow <= CurrentModel.MaxCFM And gTempUnit.ExhaustReturnFlow >= CurrentModel.MinCFM And gTempUnit.ExhaustReturnFlow <= CurrentModel.MaxCFM Then
                            dry_Fresh = gTempUnit.FreshSupplyFlow / factor
                            dry_Exh = gTempUnit.ExhaustReturnFlow / factor
                            pressuredrop = GlobalFunctions.PressureDrop(CurrentModel.TelbeNexModelID, dry_Fresh, dry_Exh)

                            If pressuredrop <> 0 And pressuredrop <= gTempUnit.MaxPressureDrop Then 'success 
                                cboModels.Properties.Items.Add(New ListItem(CurrentModel.ID, CurrentModel.OEMModelName))
                            End If

                        End If
                    End If

                Next


            Case TelbeNexGlobals.SelectionMethod.BasedOnPressureDropAndEffectiveness 'Satisfy on pressure drop and effectiveness

                'Tests pressure drop and enthalpy effectiveness for each model
                'Only when both tests pass is the model added to the list
                For Each CurrentModel In ModuleData.MyLoadedOEMModelsCollection.OEMModelArrayList
                    If gloMatrixSelection = True Then
                        If CurrentModel.Purge = matrix And CurrentModel.Wheels = factor Then

                            If gTempUnit.FreshSupplyFlow >= CurrentModel.MinCFM And gTempUnit.FreshSupplyFlow <= CurrentModel.MaxCFM And gTempUnit.ExhaustReturnFlow >= CurrentModel.MinCFM And gTempUnit.ExhaustReturnFlow <= CurrentModel.MaxCFM Then
                                dry_Fresh = gTempUnit.FreshSupplyFlow / factor 'flow per wheel, calculated manually at this point
                                dry_Exh = gTempUnit.ExhaustReturnFlow / factor

                                pressuredrop = GlobalFunctions.PressureDrop(CurrentModel.TelbeNexModelID, dry_Fresh, dry_Exh)
                                fresh_AF = gTempUnit.FreshSCFM / factor
                                exh_AF = gTempUnit.ExhaustSCFM / factor
                                RatedEff = RatedEffectiveness(CurrentModel.TelbeNexModelID, fresh_AF, exh_AF)
                                ' Both tests must pass; VB's And evaluates every operand, so both
                                ' values are computed for each model in range.
                                If RatedEff >= gTempUnit.MinEnthalpyEffectiveness / 100 And pressuredrop <> 0 And pressuredrop <= gTempUnit.MaxPressureDrop Then 'success 
                                    cboModels.Properties.Items.Add(New ListItem(CurrentModel.ID, CurrentModel.OEMModelName))
                                End If
                            End If
                        End If
                    Else

                        If gTempUnit.FreshSupplyFlow >= CurrentModel.MinCFM And gTempUnit.FreshSupplyFlow <= CurrentModel.MaxCFM And gTempUnit.ExhaustReturnFlow >= CurrentModel.MinCFM And gTempUnit.ExhaustReturnFlow <= CurrentModel.MaxCFM Then
                            pressuredrop = GlobalFunctions.PressureDrop(CurrentModel.TelbeNexModelID, gTempUnit.FreshSupplyFlow, gTempUnit.ExhaustReturnFlow)
                            fresh_AF = gTempUnit.FreshSCFM / factor
                            exh_AF = gTempUnit.ExhaustSCFM / factor
                            RatedEff = RatedEffectiveness(CurrentModel.TelbeNexModelID, fresh_AF, exh_AF)
                            If RatedEff >= gTempUnit.MinEnthalpyEffectiveness / 100 And pressuredrop <> 0 And pressuredrop <= gTempUnit.MaxPressureDrop Then 'success 
                                cboModels.Properties.Items.Add(New ListItem(CurrentModel.ID, CurrentModel.OEMModelName))
                            End If


                        End If
                    End If


                Next

        End Select

        ' Selecting index 0 changes the index, which raises cboModels_SelectedIndexChanged for the
        ' first item; when listing all units, that handler loads the model's flow limits into the
        ' boxes.
        If cboModels.Properties.Items.Count > 0 Then
            Me.cboModels.SelectedIndex = 0
            Me.btnAddUnits.Enabled = True
        Else
            Me.btnAddUnits.Enabled = False
        End If

    End Sub


    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.Click

    End Sub

    ''' <summary>
    ''' Grid values are held in stored units and converted only here for display, so the unit
    ''' setting never changes the underlying records.
    ''' </summary>
    Private Sub gvwUnits_CustomColumnDisplayText(sender As Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDisplayTextEventArgs) Handles gvwUnits.CustomColumnDisplayText
        If e.RowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then 'InvalidRowHandle is -999997
            Select Case e.Column.Name
                Case "colUnitNo"
                    ' ListSourceRowIndex is the record's position in the bound list, so the first
                    ' record shows as 1 whatever the grid's sort.
                    e.DisplayText = (e.ListSourceRowIndex + 1).ToString
                Case "colModel"
                    ' Rows whose Sensible flag is True show " (S)" after the model name.
                    e.DisplayText = e.Value.ToString & IIf(CBool(gvwUnits.GetRowCellValue(e.RowHandle, "Sensible")), " (S)", "").ToString
                Case "colSup"
                    e.DisplayText = AXConversions.VolumeFlowToDisplay(e.Value).ToString("0")
                Case "colExh"
                    e.DisplayText = AXConversions.VolumeFlowToDisplay(e.Value).ToString("0")
                Case "colSupplydP"
                    ' Pressure drops follow the same format rule as the pressure-drop box: no
                    ' decimals in metric, two otherwise.
                    e.DisplayText = AXConversions.PressureToDisplay(e.Value).ToString((IIf(gloMetric, "0", "0.00")).ToString)
                Case "colReturndP"
                    e.DisplayText = AXConversions.PressureToDisplay(e.Value).ToString((IIf(gloMetric, "0", "0.00")).ToString)
                Case "colEATR"
                    e.DisplayText = CDbl(e.Value).ToString("0.0")
                Case "colOACF"
                    e.DisplayText = CDbl(e.Value).ToString("0.#0")

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Runs the leakage and material balance calculation for a standard matrix unit and stores the
    ''' result as a new project record, or for ReCalc in record curRow. gTempUnit.OEMmodel and
    ''' gsLeakageModel must be set first.
    ''' </summary>
    Public Sub StandardLeak(ByVal isNewUnit As Boolean, ByVal curRow As Integer)

        ' The OEM model is looked up by the ID already in gTempUnit.OEMmodel. Its supply pressure
        ' goes to the supply plenum when the supply plenum is "oa", and otherwise to the RA plenum
        ' variable. Its exhaust pressure goes to the exhaust plenum when that is "ra", and
        ' otherwise to SBExhPress. The variables not chosen stay 0.
        Dim lOEMModel As TELBENEXData.AIRXOEMModels.OEMModel
        lOEMModel = ModuleData.MyLoadedOEMModelsCollection.OEMModel(gTempUnit.OEMmodel, True)

        Dim FanSetup As Integer
        Dim msg As String
        Dim title As String
        Dim SSPress, SupplyPlenumPress, SBSupPress, SBExhPress As Double
        Dim ESPress, ExhaustPlenumPress, RAPlenumPress As Double

        Dim rafactor_fresh, raFactor_Exh As Double

        If lOEMModel.SupplyPlenum = "oa" Then
            SupplyPlenumPress = lOEMModel.SupplyPressure
        Else
            RAPlenumPress = lOEMModel.SupplyPressure
        End If
        If lOEMModel.ExhaustPlenum = "ra" Then
            ExhaustPlenumPress = lOEMModel.ExhaustPressure
        Else
            SBExhPress = lOEMModel.ExhaustPressure
        End If


        ' The model's fan-setup text must be one of three known values; anything else shows a
        ' message and leaves before any calculation, so nothing is stored. The resulting code, 1
        ' to 3, is what gTempUnit keeps.
        Select Case lOEMModel.FanSetup

            Case "pull-pull"
                FanSetup = 1
            Case "push-push"
                FanSetup = 2
            Case "pushs-pulle"
                FanSetup = 3
            Case Else
                DevExpress.XtraEditors.XtraMessageBox.Show("There is a problem with your fan setup in the models data file", "Fan setup not accepted", MessageBoxButtons.OK, MessageBoxIcon.None)
                FanSetup = 0
                Exit Sub
        End Select

        gTempUnit.FanSetup = FanSetup
        ' The local FanSetup is then recomputed from the plenum types alone to choose the pressure
        ' mapping: oa with ra gives 1, oa with anything else gives 2, anything else with ra gives
        ' 3, and any other pair gives 4. For example, a supply plenum of "sa" with an exhaust
        ' plenum of "ra" gives 3, while gTempUnit.FanSetup keeps the text-based code.
        With lOEMModel
            Select Case .SupplyPlenum

                Case "oa"
                    Select Case .ExhaustPlenum
                        Case "ra" 'pull-pull
                            FanSetup = 1

                        Case Else 'push-push
                            FanSetup = 2
                    End Select
                Case Else
                    Select Case .ExhaustPlenum
                        Case "ra" 'pushs-pulle
                            FanSetup = 3

                        Case Else 'push-push
                            FanSetup = 4


                    End Select
            End Select
        End With
        Dim LeakInputs As New AirXDLL.Inputs

        ' Each case passes the two plenum pressures chosen above, together with where they were
        ' measured, as the leakage inputs; in case 3 the supply-side value is the RA plenum
        ' variable, tagged "sa".
        Select Case FanSetup
            Case 1 'nominal pressures and pressure drops are:
                rafactor_fresh = SupplyPlenumPress
                raFactor_Exh = ExhaustPlenumPress
                'We simulate that we measure in the lab:
                LeakInputs.SSPress = SupplyPlenumPress
                LeakInputs.ESPress = ExhaustPlenumPress
                LeakInputs.SSPresT = "oa"
                LeakInputs.ESPresT = "ra"


            Case 2
                rafactor_fresh = SupplyPlenumPress
                raFactor_Exh = SBExhPress
                LeakInputs.SSPress = SupplyPlenumPress
                LeakInputs.ESPress = SBExhPress
                LeakInputs.SSPresT = "oa"
                LeakInputs.ESPresT = "ea"


            Case 3
                rafactor_fresh = RAPlenumPress
                raFactor_Exh = ExhaustPlenumPress
                LeakInputs.SSPress = RAPlenumPress
                LeakInputs.ESPress = ExhaustPlenumPress
                LeakInputs.SSPresT = "sa"
                LeakInputs.ESPresT = "ra"

            Case 4
                rafactor_fresh = RAPlenumPress
                raFactor_Exh = SBExhPress
                LeakInputs.SSPress = RAPlenumPress
                LeakInputs.ESPress = SBExhPress
                LeakInputs.SSPresT = "sa"
                LeakInputs.ESPresT = "ea"

        End Select
        'Fill in Material Balance Inputs
        LeakInputs.FreshFlow = gTempUnit.FreshSupplyFlow
        ' Flows, wheel count and fan efficiency come from gTempUnit, which AddUnit has just filled
        ' from the text boxes and the chosen model.
        LeakInputs.Wheels = gTempUnit.Wheels
        LeakInputs.OutFlow = gTempUnit.ExhaustReturnFlow
        LeakInputs.FanEff = gTempUnit.FanEfficiency

        ' The calculator's configuration folder is a fixed subfolder of the current user's
        ' Documents folder, ending in a backslash.
        LeakInputs.ConfigFileLocation = System.Environment.GetFolderPath _
    (System.Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0\" 'set up path for configuration file
        ' gsLeakageModel is set by btnAddUnits_Click or btnReCalc_Click before AddUnit reaches
        ' this method.
        LeakInputs.ModelID = gsLeakageModel
        Dim MBOutputs As New AirXDLL.Outputs()

        ' CalculateLeakage receives the inputs, the output object and the error list, and the
        ' results are read back from MBOutputs afterwards.
        Dim Calculator As New AirXDLL.Calculate
        Dim ErrSum As New List(Of AirXDLL.ErrFlags)

        'Run Material Balance
        Calculator.CalculateLeakage(LeakInputs, MBOutputs, ErrSum)


        ' Update current measured value with result of Material Balance Code
        gTempUnit.EATR = (MBOutputs.EATR)
        ' gloAllowedDP is shared and is the limit used by the pressure-drop check below.
        gTempUnit.OACF = (MBOutputs.OACF)
        gTempUnit.OutdoorFlow = (MBOutputs.OutdoorFlow)
        gTempUnit.TotalSupplyFlow = (MBOutputs.SupplyFlow)
        gTempUnit.TotalReturnFlow = (MBOutputs.ReturnFlow)
        gTempUnit.ExhaustFlow = MBOutputs.ExhaustFlow
        gTempUnit.FanPower = MBOutputs.FanPower
        gloAllowedDP = MBOutputs.AllowedDP

        ' Plenum pressures on the far side of the core are derived from the drops: a pressure
        ' given on the outdoor or return side loses the drop, and one given on the supply or
        ' exhaust side gains it. With SupplyPlenumPress 1.5 and SupPressDrop 0.4, case 1 stores a
        ' SupplyPressure of 1.1; in case 3 an RA plenum value of 0.5 gives an OutdoorPressure of
        ' 0.9.
        Select Case FanSetup
            Case 1
                gTempUnit.SupplyPressure = SupplyPlenumPress - MBOutputs.SupPressDrop
                gTempUnit.ExhaustPressure = ExhaustPlenumPress - MBOutputs.ExhPressDrop
                SSPress = SupplyPlenumPress
                SBSupPress = gTempUnit.SupplyPressure
                ESPress = ExhaustPlenumPress
                SBExhPress = gTempUnit.ExhaustPressure
            Case 2
                gTempUnit.SupplyPressure = SupplyPlenumPress - MBOutputs.SupPressDrop
                gTempUnit.ReturnPressure = SBExhPress + MBOutputs.ExhPressDrop
                SSPress = SupplyPlenumPress
                SBSupPress = gTempUnit.SupplyPressure
                SBExhPress = ExhaustPlenumPress
                ESPress = gTempUnit.ExhaustPressure

            Case 3
                gTempUnit.OutdoorPressure = RAPlenumPress + MBOutputs.SupPressDrop
                gTempUnit.ExhaustPressure = ExhaustPlenumPress - MBOutputs.ExhPressDrop
                SBSupPress = RAPlenumPress
                SSPress = gTempUnit.SupplyPressure
                ESPress = ExhaustPlenumPress
                SBExhPress = gTempUnit.ExhaustPressure
            Case 4
                gTempUnit.OutdoorPressure = RAPlenumPress + MBOutputs.SupPressDrop
                gTempUnit.ReturnPressure = SBExhPress + MBOutputs.ExhPressDrop
                SBSupPress = RAPlenumPress
                SSPress = gTempUnit.SupplyPressure
                SBExhPress = ExhaustPlenumPress
                ESPress = gTempUnit.ExhaustPressure

        End Select


        gTempUnit.ExhaustPressureDrop = MBOutputs.ExhPressDrop
        gTempUnit.SupplyPressureDrop = MBOutputs.SupPressDrop


        'Figure rated effectiveness from the total airflow per wheel
        With gTempUnit
            ' Each argument converts to per-wheel flow at the ratio 0.075 over gloAirDensity: with
            ' a density of 0.06, 2000 of flow on two wheels gives 1.25 × 2000 / 2 = 1250.
            RatedEffectiveness(gsLeakageModel,
                               0.075 / gloAirDensity * .FreshSupplyFlow / .Wheels,
                               0.075 / gloAirDensity * .ExhaustReturnFlow / .Wheels)
        End With

        ' The check only warns: after the message, the unit is still stored below with the
        ' calculated drops.
        If gTempUnit.SupplyPressureDrop > gloAllowedDP Or gTempUnit.ExhaustPressureDrop > gloAllowedDP Then
            msg = "There is a problem with the core pressure drop."
            If gTempUnit.SupplyPressureDrop > gloAllowedDP Then
                msg += vbCrLf & vbCrLf & "The supply-side core pressure drop exceeds the allowable pressure drop,"
                ' The limit is converted for display, and gloMetric chooses the unit word.
                msg += vbCrLf & "which is " & AXConversions.PressureToDisplay(gloAllowedDP) & IIf(gloMetric, " Pascals", " in.wc").ToString
            End If
            If gTempUnit.ExhaustPressureDrop > gloAllowedDP Then
                msg += vbCrLf & vbCrLf & "The exhaust-side core pressure drop exceeds the allowable pressure drop,"
                msg += vbCrLf & "which is " & AXConversions.PressureToDisplay(gloAllowedDP) & IIf(gloMetric, " Pascals", " in.wc").ToString
            End If
            msg += vbCrLf & vbCrLf & "You might consider the use of a cassette with a larger diameter wheel."
            msg += vbCrLf & "In order to do this, you need to delete this unit from the project list and select a different one"
            title = "Pressure Drop Check"
            DevExpress.XtraEditors.XtraMessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.None)
        End If

        ' The values go into a new clsUnit, or for ReCalc into record curRow, rather than gTempUnit
        ' itself, so later edits to gTempUnit do not change the stored record. NewVersion is not
        ' assigned here, and btnReCalc_Click refuses records whose NewVersion is False.
        Dim tempUnit As TELBENEXData.clsUnit = If(isNewUnit, New TELBENEXData.clsUnit, gProjectData.TELBENEXGlobalPD.ModelArrayList(curRow))
        With tempUnit
            With gTempUnit
                tempUnit.Cassette = .Cassette
                tempUnit.Sensible = .Sensible
                tempUnit.OEMmodel = .OEMmodel
                tempUnit.OEMmodelName = .OEMmodelName
                tempUnit.TotalSupplyFlow = .TotalSupplyFlow
                tempUnit.FreshSupplyFlow = .FreshSupplyFlow
                tempUnit.TotalReturnFlow = .TotalReturnFlow
                tempUnit.ExhaustReturnFlow = .ExhaustReturnFlow
                tempUnit.ExhaustFlow = .ExhaustFlow
                tempUnit.OutdoorFlow = .OutdoorFlow
                tempUnit.FreshSCFM = .FreshSCFM
                tempUnit.ExhaustSCFM = .ExhaustSCFM
                tempUnit.Depth = .Depth
                tempUnit.Diameter = .Diameter
                tempUnit.SealWidth = .SealWidth
                tempUnit.ExhaustPressureDrop = .ExhaustPressureDrop
                tempUnit.SupplyPressureDrop = .SupplyPressureDrop
                tempUnit.SupplyPressure = .SupplyPressure
                tempUnit.ReturnPressure = .ReturnPressure
                tempUnit.ExhaustPressure = .ExhaustPressure
                tempUnit.OutdoorPressure = .OutdoorPressure
                tempUnit.FanSetup = .FanSetup
                tempUnit.FanEfficiency = .FanEfficiency
                tempUnit.FanPower = .FanPower
                tempUnit.EATR = .EATR
                tempUnit.OACF = .OACF
                tempUnit.Wheels = .Wheels
                tempUnit.Purge = .Purge
                tempUnit.UnitTag = .UnitTag
                ' PurgeAngle is written only for purge units, minus gdPAOffset, so 30 becomes 29;
                ' otherwise the record keeps its existing angle, or the new object's default.
                If tempUnit.Purge Then
                    tempUnit.PurgeAngle = .PurgeAngle - gdPAOffset
                End If
                ' Energy-efficiency results are zeroed and EERDone cleared whenever a unit is
                ' stored, so figures from an earlier calculation never stay attached to changed
                ' inputs.
                tempUnit.EERDone = False
                tempUnit.RTUCapacity = 0
                tempUnit.RTUEER = 0
                tempUnit.EER = 0
                tempUnit.PercentOALoad = 0
                tempUnit.CombinedEER = 0
            End With


            ' Only a new record is appended; for ReCalc the record in the list was changed in
            ' place above. Either way the project is marked changed.
            If isNewUnit Then gProjectData.TELBENEXGlobalPD.ModelArrayList.Add(tempUnit)
            gfChangesMade = True
        End With

        gfFans = False

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        gfLoading = True
        RefreshBinding()
        gfLoading = False
    End Sub


    ''' <summary>
    ''' Stores gTempUnit after the diagram or purge popup closes with OK. It copies the same fields
    ''' as StandardLeak plus the plenum flags, and sets NewVersion so btnReCalc_Click accepts the
    ''' record later. With isNewUnit False it writes into record curRow of the project list in
    ''' place; otherwise it appends a new object.
    ''' </summary>
    Private Sub insertModel(ByVal isNewUnit As Boolean, curRow As Integer) ' false edits an existing record

        Dim tempUnit As TELBENEXData.clsUnit
        If Not isNewUnit Then
            tempUnit = gProjectData.TELBENEXGlobalPD.ModelArrayList(curRow) ' not a copy: changes to this record are reflected in the collection
        Else
            tempUnit = New TELBENEXData.clsUnit
        End If

        With tempUnit
            With gTempUnit
                tempUnit.Cassette = .Cassette
                tempUnit.OEMmodel = .OEMmodel
                tempUnit.OEMmodelName = .OEMmodelName
                tempUnit.TotalSupplyFlow = .TotalSupplyFlow
                tempUnit.FreshSupplyFlow = .FreshSupplyFlow
                tempUnit.TotalReturnFlow = .TotalReturnFlow
                tempUnit.ExhaustReturnFlow = .ExhaustReturnFlow
                tempUnit.ExhaustFlow = .ExhaustFlow
                tempUnit.OutdoorFlow = .OutdoorFlow
                tempUnit.FreshSCFM = .FreshSCFM
                tempUnit.ExhaustSCFM = .ExhaustSCFM
                tempUnit.Depth = .Depth
                tempUnit.Diameter = .Diameter
                tempUnit.SealWidth = .SealWidth
                tempUnit.ExhaustPressureDrop = .ExhaustPressureDrop
                tempUnit.SupplyPressureDrop = .SupplyPressureDrop
                tempUnit.SupplyPressure = .SupplyPressure
                tempUnit.ReturnPressure = .ReturnPressure
                tempUnit.ExhaustPressure = .ExhaustPressure
                tempUnit.OutdoorPressure = .OutdoorPressure
                tempUnit.FanSetup = .FanSetup
                tempUnit.FanEfficiency = .FanEfficiency
                tempUnit.FanPower = .FanPower
                tempUnit.EATR = .EATR
                tempUnit.OACF = .OACF
                tempUnit.Purge = .Purge
                tempUnit.UnitTag = .UnitTag
                'Newer properties, so that older records get updated when viewed and saved
                tempUnit.Wheels = .Wheels
                tempUnit.OAPlenumS = .OAPlenumS
                tempUnit.RAPlenumS = .RAPlenumS
                tempUnit.NewVersion = True 'Indicates the recalculate button can be used for this unit
                tempUnit.Sensible = .Sensible
                If tempUnit.Purge Then
                    tempUnit.PurgeAngle = .PurgeAngle - gdPAOffset
                End If
                tempUnit.EERDone = False
                tempUnit.RTUCapacity = 0
                tempUnit.RTUEER = 0
                tempUnit.EER = 0
                tempUnit.PercentOALoad = 0
                tempUnit.CombinedEER = 0
            End With

            If isNewUnit Then
                gProjectData.TELBENEXGlobalPD.ModelArrayList.Add(tempUnit)
            Else
                ' On edit, the flow boxes are rewritten from the stored record. These assignments
                ' raise the flow boxes' EditValueChanged handlers, which update gTempUnit unless
                ' gfLoading is set.
                Me.txtFAFlow.Text = AXConversions.VolumeFlowToDisplay(tempUnit.FreshSupplyFlow).ToString("0")
                Me.txtExhAF.Text = AXConversions.VolumeFlowToDisplay(tempUnit.ExhaustReturnFlow).ToString("0")
            End If


            Me.txtUnitsCount.Text = gProjectData.TELBENEXGlobalPD.ModelArrayList.Count
            gfChangesMade = True
            gfFans = False
            ' Clearing the tag fires txtUnitTag_EditValueChanged, which has no gfLoading guard, so
            ' gTempUnit.UnitTag is emptied too and the next unit starts without a tag.
            txtUnitTag.Text = ""

        End With

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        gfLoading = True
        RefreshBinding()
        ' After a store the list holds at least one record, so Delete and ReCalc can be enabled
        ' directly.
        btnDeleteUnit.Enabled = True
        btnReCalc.Enabled = True
        gfLoading = False
    End Sub


    ''' <summary>
    ''' Shows only the inputs the current gloMethod filters on: the suggested min and max flows when
    ''' listing all units, the effectiveness box, the pressure-drop box, or both. The list button is
    ''' hidden only when listing all units, where the model list fills itself. An unmatched value
    ''' leaves visibility as it was.
    ''' </summary>
    Public Sub TextChange()

        Select Case gloMethod
            Case TelbeNexGlobals.SelectionMethod.FromListOfAvailable 'gloMethod = 0
                Me.lblSugMinAirflow.Visible = True
                Me.lblSugMaxAirflow.Visible = True
                Me.txtMinSugAirflow.Visible = True
                Me.txtMaxSugAirflow.Visible = True
                Me.txtEffectiveness.Visible = False
                Me.lblEffectiveness.Visible = False
                Me.txtPressureDrop.Visible = False
                Me.lblPressureDrop.Visible = False
                Me.btnListAllowableUnits.Visible = False
            Case TelbeNexGlobals.SelectionMethod.BasedOnEffectiveness 'gloMethod = 2
                Me.lblSugMinAirflow.Visible = False
                Me.lblSugMaxAirflow.Visible = False
                Me.txtMinSugAirflow.Visible = False
                Me.txtMaxSugAirflow.Visible = False
                Me.txtEffectiveness.Visible = True
                Me.lblEffectiveness.Visible = True
                Me.txtPressureDrop.Visible = False
                Me.lblPressureDrop.Visible = False
                Me.btnListAllowableUnits.Visible = True
            Case TelbeNexGlobals.SelectionMethod.BasedOnPressureDrop 'gloMethod = 3
                Me.lblSugMinAirflow.Visible = False
                Me.lblSugMaxAirflow.Visible = False
                Me.txtMinSugAirflow.Visible = False
                Me.txtMaxSugAirflow.Visible = False
                Me.txtEffectiveness.Visible = False
                Me.lblEffectiveness.Visible = False
                Me.txtPressureDrop.Visible = True
                Me.lblPressureDrop.Visible = True
                Me.btnListAllowableUnits.Visible = True
            Case TelbeNexGlobals.SelectionMethod.BasedOnPressureDropAndEffectiveness 'gloMethod = 4
                Me.lblSugMinAirflow.Visible = False
                Me.lblSugMaxAirflow.Visible = False
                Me.txtMinSugAirflow.Visible = False
                Me.txtMaxSugAirflow.Visible = False
                Me.txtEffectiveness.Visible = True
                Me.lblEffectiveness.Visible = True
                Me.txtPressureDrop.Visible = True
                Me.lblPressureDrop.Visible = True
                Me.btnListAllowableUnits.Visible = True
            Case TelbeNexGlobals.SelectionMethod.BasedOnAirflow 'gloMethod = 1
                Me.lblSugMinAirflow.Visible = False
                Me.lblSugMaxAirflow.Visible = False
                Me.txtMinSugAirflow.Visible = False
                Me.txtMaxSugAirflow.Visible = False
                Me.txtEffectiveness.Visible = False
                Me.lblEffectiveness.Visible = False
                Me.txtPressureDrop.Visible = False
                Me.lblPressureDrop.Visible = False
                Me.btnListAllowableUnits.Visible = True
        End Select

    End Sub

    ''' <summary>
    ''' All four labels are reset to regular first, and then the ones the method filters on are
    ''' bolded; listing all units leaves every label regular. Each change replaces the label's font
    ''' with a new Font built from the current one.
    ''' </summary>
    Public Sub BoldSelect(ByRef Index As TelbeNexGlobals.SelectionMethod)


        'Bolds labels of important text
        Me.lblSupplyRate.Font = New System.Drawing.Font(lblSupplyRate.Font, System.Drawing.FontStyle.Regular)
        Me.lblExhaustRate.Font = New System.Drawing.Font(lblExhaustRate.Font, System.Drawing.FontStyle.Regular)
        Me.lblEffectiveness.Font = New System.Drawing.Font(lblEffectiveness.Font, System.Drawing.FontStyle.Regular)
        Me.lblPressureDrop.Font = New System.Drawing.Font(lblPressureDrop.Font, System.Drawing.FontStyle.Regular)

        Select Case Index
            Case TelbeNexGlobals.SelectionMethod.FromListOfAvailable

                Exit Sub
            Case TelbeNexGlobals.SelectionMethod.BasedOnAirflow
                Me.lblSupplyRate.Font = New System.Drawing.Font(lblSupplyRate.Font, System.Drawing.FontStyle.Bold)
                Me.lblExhaustRate.Font = New System.Drawing.Font(lblExhaustRate.Font, System.Drawing.FontStyle.Bold)
            Case TelbeNexGlobals.SelectionMethod.BasedOnEffectiveness
                Me.lblEffectiveness.Font = New System.Drawing.Font(lblEffectiveness.Font, System.Drawing.FontStyle.Bold)
            Case TelbeNexGlobals.SelectionMethod.BasedOnPressureDrop
                Me.lblPressureDrop.Font = New System.Drawing.Font(lblPressureDrop.Font, System.Drawing.FontStyle.Bold)
            Case TelbeNexGlobals.SelectionMethod.BasedOnPressureDropAndEffectiveness
                Me.lblEffectiveness.Font = New System.Drawing.Font(lblEffectiveness.Font, System.Drawing.FontStyle.Bold)
                Me.lblPressureDrop.Font = New System.Drawing.Font(lblPressureDrop.Font, System.Drawing.FontStyle.Bold)
        End Select

    End Sub
    ''' <summary>
    ''' The state is kept in gloChkSensible. In the expanded version it is also written to every
    ''' stored unit, and the grid is rebound so the " (S)" suffix updates; otherwise only the flag
    ''' changes, and AddUnit reads Checked when storing. There is no gfLoading check, so in expanded
    ''' mode a CheckState change made by DisplayProjectData also reaches the stored units.
    ''' </summary>
    Private Sub chkSensible_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSensible.CheckStateChanged
        gloChkSensible = chkSensible.Checked
        If gloExpandedVersion Then
            If chkSensible.Checked = False Then
                For Each ProjectUnit As TELBENEXData.clsUnit In (gProjectData.TELBENEXGlobalPD.ModelArrayList)
                    ProjectUnit.Sensible = False
                Next
                gfLoading = True
                RefreshBinding()
                gfLoading = False
            Else
                For Each ProjectUnit As TELBENEXData.clsUnit In (gProjectData.TELBENEXGlobalPD.ModelArrayList)
                    ProjectUnit.Sensible = True
                Next
                gfLoading = True
                RefreshBinding()
                gfLoading = False
            End If
        End If 'for the multiple-unit (expanded) version
    End Sub

    ''' <summary>
    ''' Clearing both the value and the text leaves no stale ListItem for btnAddUnits_Click to
    ''' accept.
    ''' </summary>
    Private Sub ClearModelSelection()
        Me.cboModels.EditValue = Nothing
        Me.cboModels.Text = ""
    End Sub

    ''' <summary>
    ''' Int32.MinValue marks no focused row. DeleteRow removes the record from the bound project
    ''' list, and the row that takes focus then refills the flow and fan boxes. When no row remains,
    ''' the handle is negative, so Delete and ReCalc are disabled and the flows are cleared.
    ''' </summary>
    Private Sub btnDeleteUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteUnit.Click
        If Not Me.gvwUnits.FocusedRowHandle = Int32.MinValue Then
            Me.gvwUnits.DeleteRow(Me.gvwUnits.FocusedRowHandle)
            Me.txtUnitsCount.Text = gProjectData.TELBENEXGlobalPD.ModelArrayList.Count.ToString
            Dim idx As Integer
            idx = Me.gvwUnits.FocusedRowHandle

            If idx >= 0 Then
                ' Row values are in stored units and are converted for display, as in the grid
                ' columns.
                Me.txtFAFlow.Text = AXConversions.VolumeFlowToDisplay(gvwUnits.GetRowCellValue(idx, Me.colSup)).ToString("0")
                Me.txtExhAF.Text = AXConversions.VolumeFlowToDisplay(gvwUnits.GetRowCellValue(idx, Me.colExh)).ToString("0")
                Me.txtFanEff.Text = gvwUnits.GetRowCellValue(idx, Me.colFanMotEff).ToString

            Else
                Me.btnDeleteUnit.Enabled = False
                Me.btnReCalc.Enabled = False
                Me.txtFAFlow.Text = ""
                Me.txtExhAF.Text = ""
            End If
        End If

    End Sub


    ''' <summary>
    ''' Rejects an empty selection or a placeholder entry marked with "*", and requires both flow
    ''' boxes. It then records the model ID and displayed name for StandardLeak and calls AddUnit as
    ''' a new unit; the row argument -1 is not read on that path.
    ''' </summary>
    Private Sub btnAddUnits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddUnits.Click

        'Add item to the project grid
        If Me.cboModels.EditValue Is Nothing OrElse Me.cboModels.EditValue.ToString = "" OrElse Me.cboModels.EditValue.ToString.Contains("*") Then
            ' Please Select A Valid Model From the List
            DevExpress.XtraEditors.XtraMessageBox.Show("Please Select a Unit From the List", "Select Unit", MessageBoxButtons.OK, MessageBoxIcon.None)
            Exit Sub
        End If
        ' Trim makes a box holding only spaces count as empty.
        If Trim(Me.txtFAFlow.Text) = "" Or Trim(Me.txtExhAF.Text) = "" Then 'flow target was not provided
            DevExpress.XtraEditors.XtraMessageBox.Show("Please enter Flow Values before adding unit", "Add Unit Error", MessageBoxButtons.OK, MessageBoxIcon.None)
            Exit Sub
        End If
        Dim imodel As TELBENEXData.AIRXOEMModels.OEMModel
        ' The ListItem's key is the OEM model ID that ListAll put there.
        imodel = ModuleData.MyLoadedOEMModelsCollection.OEMModel(CType(Me.cboModels.EditValue, ListItem).key, True)

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        gsLeakageModel = imodel.TelbeNexModelID
        gsLeakageModelName = Me.cboModels.Text

        AddUnit(imodel, True, -1)


        ' A stored unit is appended at the end, so this focuses it; when nothing was stored, for
        ' example after choosing to re-enter flows, focus just moves to the existing last row.
        Me.gvwUnits.MoveLast()

    End Sub

    ''' <summary>
    ''' Shared path for adding and recalculating. isNewUnit False with a row index means ReCalc, and
    ''' the stored results replace record curRow. The flow check, model fields and fan-setup
    ''' defaults are applied only when gfLoading is False. The unit is then stored either through a
    ''' popup and insertModel, or directly by StandardLeak or the channel leakage routine.
    ''' </summary>
    Private Sub AddUnit(imodel As TELBENEXData.AIRXOEMModels.OEMModel, isNewUnit As Boolean, curRow As Integer)

        Dim tempUnit As TELBENEXData.clsUnit
        Dim msg As String
        Dim title As String

        'Backup orientation selection if the unit is to be edited
        If isNewUnit = False Then
            ' The stored orientation and plenum pressures are restored into the shared state
            ' first, so the popups and the fan-setup defaults below start from the record's
            ' values.
            tempUnit = gProjectData.TELBENEXGlobalPD.ModelArrayList(curRow)
            gbRAPlenumS = tempUnit.RAPlenumS
            gbOAPlenumS = tempUnit.OAPlenumS
            gTempUnit.FanSetup = tempUnit.FanSetup
            gTempUnit.OutdoorPressure = tempUnit.OutdoorPressure
            gTempUnit.ReturnPressure = tempUnit.ReturnPressure
            gTempUnit.SupplyPressure = tempUnit.SupplyPressure
            gTempUnit.ExhaustPressure = tempUnit.ExhaustPressure

        End If

        'Check the flow ratio. If the imbalance is more than 2 to 1, ask whether to re-enter the flow values.
        Dim RATRDifference As Double
        ' Flows are taken from the text boxes, not from gTempUnit, so a recalculation uses what is
        ' currently typed.
        If gfLoading = False Then
            gTempUnit.Sensible = chkSensible.Checked
            gTempUnit.FreshSupplyFlow = DisplayToVolumeFlow(Me.txtFAFlow.Text)
            gTempUnit.ExhaustReturnFlow = DisplayToVolumeFlow(Me.txtExhAF.Text)
            ' The ratio is taken as larger over smaller: fresh 3000 with exhaust 1000 gives 3, and
            ' fresh 1000 with exhaust 1500 gives 0.667, which is inverted to 1.5. Only values
            ' above 2 trigger the prompt. With an exhaust flow of 0, the Double division gives
            ' infinity, which also triggers it.
            RATRDifference = gTempUnit.FreshSupplyFlow / gTempUnit.ExhaustReturnFlow
            If RATRDifference < 1 Then
                RATRDifference = 1 / RATRDifference
            End If
            ' The check is skipped only when both special-mode flags are True.
            If gloJimSpecial = False Or gloBedeSpecial = False Then
                If RATRDifference > 2 Then ' Flow imbalance limiter
                    msg = "The selected flows provide an imbalance of more than 50%,"
                    msg += vbCrLf & "which will result in low system energy recovery and less than optimum economics."
                    msg += vbCrLf & "Consider increasing the lower flow to provide better energy recovery benefit"
                    msg += vbCrLf & "or reducing the larger flow to reduce component size and cost."
                    msg += vbCrLf & " " & vbCrLf & "Do want to re-enter the flows?"
                    title = "Flow Ratio Check"
                    Dim status As DialogResult
                    status = DevExpress.XtraEditors.XtraMessageBox.Show(msg, title, MessageBoxButtons.YesNoCancel, MessageBoxIcon.None)
                    ' Yes stops with nothing stored; No and Cancel both continue.
                    If status = System.Windows.Forms.DialogResult.Yes Then
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                        Exit Sub
                    End If
                End If
            End If
            gTempUnit.UnitTag = Me.txtUnitTag.Text
            gTempUnit.FanEfficiency = Me.txtFanEff.Text
            ' Cassette holds the model's calculation ID and OEMmodel its ID in the OEM list; both
            ' refer to the same model.
            gTempUnit.Cassette = imodel.TelbeNexModelID
            gTempUnit.OEMmodel = imodel.ID
            gTempUnit.OEMmodelName = imodel.OEMModelName
            gTempUnit.Wheels = imodel.Wheels

            gTempUnit.Purge = imodel.Purge


            ' For two specific customers the fan setup and plenum flags come from the model data,
            ' and both the S and C variants of each flag are set. An exhaust plenum of "ra" sets
            ' the RA flags True, and a supply plenum of anything but "sa" sets the OA flags True.
            ' An unknown fan-setup text stops here with nothing stored.
            If ModuleData.MyLoadedCustomer.TELBENEXCustomerName = "airxthybar" Or ModuleData.MyLoadedCustomer.TELBENEXCustomerName = "Mivoto" Then 'default fan setup comes from the model data files
                Select Case imodel.FanSetup
                    Case "pull-pull"
                        gTempUnit.FanSetup = 1
                    Case "push-push"
                        gTempUnit.FanSetup = 2
                    Case "pushs-pulle"
                        gTempUnit.FanSetup = 3
                    Case Else
                        DevExpress.XtraEditors.XtraMessageBox.Show("There is a problem with your fan setup in the models data file", "Fan setup not accepted", MessageBoxButtons.OK, MessageBoxIcon.None)
                        gTempUnit.FanSetup = 0
                        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                        Exit Sub
                End Select
                If imodel.ExhaustPlenum = "ra" Then 'only one of the oa or ra plenums may be used
                    gbRAPlenumS = True
                    gbRAPlenumC = True
                Else
                    gbRAPlenumS = False
                    gbRAPlenumC = False
                End If

                If imodel.SupplyPlenum = "sa" Then
                    gbOAPlenumS = False
                    gbOAPlenumC = False
                Else
                    gbOAPlenumS = True
                    gbOAPlenumC = True
                End If
                ' zero plenum damper positions 
                gdOAPressureS = imodel.SupplyPressure
                ' Both damper pressures on each side take the model's plenum pressure for that
                ' side.
                gdOAPressureC = imodel.SupplyPressure
                gdRAPressureS = imodel.ExhaustPressure
                gdRAPressureC = imodel.ExhaustPressure
            Else
                ' For other customers a new unit defaults to setup 3 for purge and 1 otherwise; an
                ' edited unit keeps the setup restored from its record.
                If isNewUnit = True Then
                    If gTempUnit.Purge = True Then
                        gTempUnit.FanSetup = 3
                    Else
                        gTempUnit.FanSetup = 1
                    End If
                End If
            End If
            gProjectData.ProjectChanged = True
        End If

        'Select Plenum based on project info and call relevant diagram
        If gloPressuresInput = True Then
            ' With pressure input on, storing is left to a modal popup chosen by purge type;
            ' insertModel runs only when the popup returns OK, so closing it any other way stores
            ' nothing.
            If gTempUnit.Purge = False Then
                Dim d As New ctrlDiagram(isNewUnit)
                Dim f As New frmPopup(d)
                f.Text = "Diagram"
                Dim dr As DialogResult = f.ShowDialog()

                If dr = System.Windows.Forms.DialogResult.OK Then
                    insertModel(isNewUnit, curRow)


                End If
            Else
                Dim p As New ctrlPurge(isNewUnit)
                Dim f As New frmPopup(p)
                f.Text = "Purge"
                Dim dr As DialogResult = f.ShowDialog()

                If dr = System.Windows.Forms.DialogResult.OK Then
                    insertModel(isNewUnit, curRow)
                End If
            End If
        Else

            ' Set again here so the flag is current even when the gfLoading block above was
            ' skipped.
            gTempUnit.Sensible = chkSensible.Checked

            If gTempUnit.Purge = False Then
                ' StandardLeak appends a new record, or changes record curRow for ReCalc.
                Call StandardLeak(isNewUnit, curRow)

            Else

                ' StandardLeak rebinds the grid itself, so only this path rebinds here.
                ChannelSubs.ChannelLeak(isNewUnit, curRow) 'channel matrix leakage calculation

                gfLoading = True
                RefreshBinding()
                gfLoading = False

            End If


            ' ReCalc stays disabled until the next RefreshBinding or insertModel enables it.
            btnReCalc.Enabled = False


        End If

    End Sub

    ''' <summary>
    ''' Val keeps only the leading number, so "75%" stores 75. Clearing the list and disabling Add
    ''' stops a list filtered with the old threshold from being used.
    ''' </summary>
    Private Sub txtEffectiveness_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEffectiveness.EditValueChanged
        If gfLoading = False Then

            gTempUnit.MinEnthalpyEffectiveness = Val(Me.txtEffectiveness.Text)
            Me.cboModels.Properties.Items.Clear()
            Me.btnAddUnits.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' NumericInput may rewrite the key code; a result of 0 marks the key as handled, so it never
    ''' reaches the box. The same pattern guards every numeric box here.
    ''' </summary>
    Private Sub txtEffectiveness_KeyPress(ByVal sender As Object, ByVal EventArgs As KeyPressEventArgs) Handles txtEffectiveness.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)

        NumericInput(KeyAscii, sender, False, True)

        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clamps to 0–100 on leaving: 120 becomes "100", -5 becomes "0", and focus returns to the box.
    ''' Setting the text raises txtEffectiveness_EditValueChanged, so gTempUnit follows the clamped
    ''' value unless gfLoading is set.
    ''' </summary>
    Private Sub txtEffectiveness_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEffectiveness.Leave
        If Val(Me.txtEffectiveness.Text) > 100 Then
            Me.txtEffectiveness.Text = "100"
            DevExpress.XtraEditors.XtraMessageBox.Show("Minimum enthalpy effectiveness was not between 0% and 100%!" & vbCrLf _
            & "It has been changed to the closest allowed value." & vbCrLf & "Please check your data.", _
            " Warning", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.txtEffectiveness.Focus()
        ElseIf Val(Me.txtEffectiveness.Text) < 0 Then
            Me.txtEffectiveness.Text = "0"
            DevExpress.XtraEditors.XtraMessageBox.Show("Minimum enthalpy effectiveness was not between 0% and 100%!" & vbCrLf _
            & "It has been changed to the closest allowed value." & vbCrLf & "Please check your data.", _
            " Warning", System.Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.txtEffectiveness.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Val then CStr normalises the text before conversion, so non-numeric text gives 0. SCFM is
    ''' the flow scaled by gloAirDensity over 0.075: a density of 0.06 and a flow of 2000 give 0.8 ×
    ''' 2000 = 1600.
    ''' </summary>
    Private Sub txtExhAF_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtExhAF.EditValueChanged

        If Not gfLoading Then

            gTempUnit.ExhaustReturnFlow = DisplayToVolumeFlow(CStr(Val(Me.txtExhAF.Text)))
            gTempUnit.ExhaustSCFM = (gloAirDensity / 0.075) * gTempUnit.ExhaustReturnFlow
            gTempUnit.WinterExhaustSCFM = (gloAirDensity / 0.075) * gTempUnit.ExhaustReturnFlow
            ' Only filtered lists depend on the flows, and a grid click sets inMouseClick while it
            ' copies a stored row's flows, so neither case clears the list.
            If gloMethod > TelbeNexGlobals.SelectionMethod.FromListOfAvailable And Not inMouseClick Then
                Me.cboModels.Properties.Items.Clear()
                Me.btnAddUnits.Enabled = False
            End If
        End If
    End Sub

    Private Sub txtExhAF_KeyPress(ByVal sender As Object, ByVal EventArgs As KeyPressEventArgs) Handles txtExhAF.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)

        NumericInput(KeyAscii, sender, False, True)

        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' True only while GridControl1_MouseUp writes a stored row's values into the boxes.
    ''' </summary>
    Private inMouseClick As Boolean = False
    ''' <summary>
    ''' Clamps only while listing all units, against the MinFlow and MaxFlow text: with MaxFlow "
    ''' 2000", an entry of 2500 becomes "2000" and focus returns. The same special-mode condition as
    ''' in AddUnit applies.
    ''' </summary>
    Private Sub txtExhAF_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtExhAF.Leave
        Dim msg As String
        Dim title As String
        If gloJimSpecial = False Or gloBedeSpecial = False Then
            If gloMethod = TelbeNexGlobals.SelectionMethod.FromListOfAvailable Then
                If Val(Me.txtExhAF.Text) > Val(Me.MaxFlow) Then
                    Me.txtExhAF.Text = Val(Me.MaxFlow).ToString("0")
                    msg = "Exhaust air flow rate was out of range!"
                    msg += vbCrLf & "It has been changed to the closest allowed value."
                    msg += vbCrLf & "Please check your data."
                    title = " Warning"
                    DevExpress.XtraEditors.XtraMessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.txtExhAF.Focus()
                ElseIf Val(Me.txtExhAF.Text) < Val(Me.MinFlow) Then
                    Me.txtExhAF.Text = Val(Me.MinFlow).ToString("0")
                    msg = "Exhaust air flow rate was out of range!"
                    msg += vbCrLf & "It has been changed to the closest allowed value."
                    msg += vbCrLf & "Please check your data."
                    title = " Warning"
                    DevExpress.XtraEditors.XtraMessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.txtExhAF.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same conversion and list clearing as the exhaust box, applied to the fresh side.
    ''' </summary>
    Private Sub txtFAFlow_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFAFlow.EditValueChanged
        If Not gfLoading Then
            gTempUnit.FreshSupplyFlow = DisplayToVolumeFlow(CStr(Val(Me.txtFAFlow.Text)))
            gTempUnit.FreshSCFM = (gloAirDensity / 0.075) * gTempUnit.FreshSupplyFlow
            gTempUnit.WinterFreshSCFM = (gloAirDensity / 0.075) * gTempUnit.FreshSupplyFlow 'fresh air scfm at winter rating conditions
            If gloMethod > TelbeNexGlobals.SelectionMethod.FromListOfAvailable And Not inMouseClick Then
                Me.cboModels.Properties.Items.Clear()
                Me.btnAddUnits.Enabled = False
            End If
        End If
    End Sub

    Private Sub txtFAFlow_KeyPress(ByVal sender As Object, ByVal EventArgs As KeyPressEventArgs) Handles txtFAFlow.KeyPress

        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)

        NumericInput(KeyAscii, sender, False, True)

        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same clamping as the exhaust box, applied to the fresh side.
    ''' </summary>
    Private Sub txtFAFlow_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFAFlow.Leave
        Dim msg As String
        Dim title As String
        If gloJimSpecial = False Or gloBedeSpecial = False Then
            If gloMethod = TelbeNexGlobals.SelectionMethod.FromListOfAvailable Then
                If Val(Me.txtFAFlow.Text) > Val(Me.MaxFlow) Then
                    Me.txtFAFlow.Text = Val(Me.MaxFlow).ToString("0")
                    msg = "Fresh air flow rate was out of range!"
                    msg += vbCrLf & "It has been changed to the closest allowed value."
                    msg += vbCrLf & "Please check your data."
                    title = " Warning"
                    DevExpress.XtraEditors.XtraMessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.txtFAFlow.Focus()
                ElseIf Val(Me.txtFAFlow.Text) < Val(Me.MinFlow) Then
                    Me.txtFAFlow.Text = Val(Me.MinFlow).ToString("0")
                    msg = "Fresh air flow rate was out of range!"
                    msg += vbCrLf & "It has been changed to the closest allowed value."
                    msg += vbCrLf & "Please check your data."
                    title = " Warning"
                    DevExpress.XtraEditors.XtraMessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Me.txtFAFlow.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' There is no gfLoading guard: every change, programmatic ones included, reaches gTempUnit,
    ''' and non-numeric text gives 0.
    ''' </summary>
    Private Sub txtFanEff_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFanEff.EditValueChanged

        gTempUnit.FanEfficiency = Val(Me.txtFanEff.Text)

    End Sub

    Private Sub txtFanEff_KeyPress(ByVal sender As Object, ByVal EventArgs As KeyPressEventArgs) Handles txtFanEff.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)

        NumericInput(KeyAscii, sender, False, True)

        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Clamps to 20–90 unless a particular special-mode flag is set: 95 becomes "90" and 10 becomes
    ''' "20". The new text reaches gTempUnit through txtFanEff_EditValueChanged.
    ''' </summary>
    Private Sub txtFanEff_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFanEff.Leave
        Dim title As String
        Dim msg As String
        If Not gloBedeSpecial Then
            If Val(Me.txtFanEff.Text) > 90 Then
                Me.txtFanEff.Text = "90"
                msg = "Fan efficiency was not between 20% and 90%!"
                msg += vbCrLf & "It has been changed to the closest allowed value."
                msg += vbCrLf & "Please check your data."
                title = " Warning"
                DevExpress.XtraEditors.XtraMessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.txtFanEff.Focus()
            ElseIf Val(Me.txtFanEff.Text) < 20 Then
                Me.txtFanEff.Text = "20"
                msg = "Fan efficiency was not between 20% and 90%!"
                msg += vbCrLf & "It has been changed to the closest allowed value."
                msg += vbCrLf & "Please check your data."
                title = " Warning"
                DevExpress.XtraEditors.XtraMessageBox.Show(msg, title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Me.txtFanEff.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Metric entries are divided by 249, matching the defaults of 249 for metric and 1 otherwise:
    ''' 498 stores 2, while an imperial 1.5 stores 1.5. The filtered list is cleared because it was
    ''' built with the old limit.
    ''' </summary>
    Private Sub txtPressureDrop_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressureDrop.EditValueChanged
        If Not gfLoading Then
            gTempUnit.MaxPressureDrop = IIf(gloMetric, Val(Me.txtPressureDrop.Text) / 249, Val(Me.txtPressureDrop.Text))
            Me.cboModels.Properties.Items.Clear()
            Me.btnAddUnits.Enabled = False
        End If
    End Sub

    Private Sub txtPressureDrop_KeyPress(ByVal sender As Object, ByVal EventArgs As KeyPressEventArgs) Handles txtPressureDrop.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)

        NumericInput(KeyAscii, sender, False, True)

        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' There is no gfLoading guard, so clearing the box after a store also clears
    ''' gTempUnit.UnitTag.
    ''' </summary>
    Private Sub txtUnitTag_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUnitTag.EditValueChanged
        gTempUnit.UnitTag = Me.txtUnitTag.Text

    End Sub

    ''' <summary>
    ''' Only the suggested maximum can be edited back into mFlowLimits.
    ''' </summary>
    Private Sub txtMaxSugAirflow_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMaxSugAirflow.EditValueChanged
        If Not gfLoading Then
            mFlowLimits.MaxSuggestedFlow = DisplayToVolumeFlow(CStr(Val(Me.txtMaxSugAirflow.Text)))
        End If
    End Sub
    ''' <summary>
    ''' Enables Add and records the chosen key in gTempUnit.OEMmodel. When listing all units it also
    ''' resets gTempUnit to the model's maximum flow with earlier results zeroed, loads the flow
    ''' limits, and fills the flow boxes. An entry whose text starts with "*" is a placeholder: the
    ''' limit and flow boxes are emptied and nothing else is loaded.
    ''' </summary>
    Private Sub cboModels_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboModels.SelectedIndexChanged
        Dim CurrentModel As TELBENEXData.AIRXOEMModels.OEMModel
        If Me.cboModels.EditValue Is Nothing Then
            'No Values in the Models cbo
            Me.btnAddUnits.Enabled = False
            Exit Sub
        End If

        If Me.cboModels.EditValue.ToString = "" Then
            'User did not select a Model from the options of Models
            Me.btnAddUnits.Enabled = False

            Exit Sub
        End If

        Me.btnAddUnits.Enabled = True
        gTempUnit.OEMmodel = CType(Me.cboModels.EditValue, ListItem).key

        CurrentModel = ModuleData.MyLoadedOEMModelsCollection.OEMModel(CType(Me.cboModels.EditValue, ListItem).key, True)

        Me.txtExhAF.Enabled = True
        Me.txtFAFlow.Enabled = True

        If gloMethod = TelbeNexGlobals.SelectionMethod.FromListOfAvailable Then 'Show Model Limits
            Dim CurrentAirXModel As TELBENEXData.TELBENEXModels.Model = ModuleData.MyLoadedModelsCollection.Model(CurrentModel.TelbeNexModelID, True)
            If Me.cboModels.Text.Substring(0, 1) = "*" Then
                Me.txtMinSugAirflow.Text = ""
                Me.txtMaxSugAirflow.Text = ""
                Me.txtFAFlow.Text = ""
                Me.txtExhAF.Text = ""

                Exit Sub
            Else
                'without this, the flow of the previously selected unit would sometimes be used
                With gTempUnit
                    ' Flows start at the model's MaxCFM, with SCFM scaled by gloAirDensity over
                    ' 0.075, and every earlier result is zeroed.
                    .TotalSupplyFlow = 0
                    .FreshSupplyFlow = CurrentModel.MaxCFM
                    'air density over the standard density times the flow
                    .FreshSCFM = (gloAirDensity / 0.075) * .FreshSupplyFlow
                    .TotalReturnFlow = 0
                    .ExhaustReturnFlow = CurrentModel.MaxCFM
                    .ExhaustSCFM = (gloAirDensity / 0.075) * .ExhaustReturnFlow
                    .ExhaustFlow = 0
                    .OutdoorFlow = 0
                    .Depth = 0
                    .Diameter = 0
                    .SealWidth = 0
                    .ExhaustPressureDrop = 0
                    .SupplyPressureDrop = 0
                    .SupplyPressure = 0   'clear these fields for pressure drop/effectiveness optimization in matrix
                    .ReturnPressure = 0
                    .ExhaustPressure = 0
                    .OutdoorPressure = 0
                    .LatentEffectiveness = 0
                    .SensibleEffectiveness = 0
                    .FanSetup = 0
                    .FanEfficiency = Me.txtFanEff.Text
                    .Purge = CurrentModel.Purge
                End With


                ' Custom models use the OEM record's MinCFM and MaxCFM for all four limits.
                ' Otherwise the model data supplies them, doubled when the name contains "(2W)",
                ' so a MAXFLOW of 1500 becomes 3000.
                If gloCustomModels Then
                    mFlowLimits.MinSuggestedFlow = CurrentModel.MinCFM
                    mFlowLimits.MaxSuggestedFlow = CurrentModel.MaxCFM
                    mFlowLimits.MinFlow = CurrentModel.MinCFM
                    mFlowLimits.MaxFlow = CurrentModel.MaxCFM
                Else
                    If Me.cboModels.Text.Contains("(2W)") Then
                        mFlowLimits.MinSuggestedFlow = 2 * CurrentAirXModel.ModelData.MINSUGGFLOW
                        mFlowLimits.MaxSuggestedFlow = 2 * CurrentAirXModel.ModelData.MAXSUGGFLOW
                        mFlowLimits.MinFlow = 2 * CurrentAirXModel.ModelData.MINFLOW
                        mFlowLimits.MaxFlow = 2 * CurrentAirXModel.ModelData.MAXFLOW
                    Else
                        mFlowLimits.MinSuggestedFlow = CurrentAirXModel.ModelData.MINSUGGFLOW
                        mFlowLimits.MaxSuggestedFlow = CurrentAirXModel.ModelData.MAXSUGGFLOW
                        mFlowLimits.MinFlow = CurrentAirXModel.ModelData.MINFLOW
                        mFlowLimits.MaxFlow = CurrentAirXModel.ModelData.MAXFLOW
                    End If
                End If

                Me.txtMinSugAirflow.Text = AXConversions.VolumeFlowToDisplay(mFlowLimits.MinSuggestedFlow).ToString("0")
                Me.txtMaxSugAirflow.Text = AXConversions.VolumeFlowToDisplay(mFlowLimits.MaxSuggestedFlow).ToString("0")
                MinFlow = Str$(AXConversions.VolumeFlowToDisplay(mFlowLimits.MinFlow))
                MaxFlow = Str$(AXConversions.VolumeFlowToDisplay(mFlowLimits.MaxFlow))

                ' These assignments raise the flow boxes' EditValueChanged handlers, so when
                ' gfLoading is False, gTempUnit's flows move from MaxCFM to the suggested maximum.
                Me.txtFAFlow.Text = AXConversions.VolumeFlowToDisplay(mFlowLimits.MaxSuggestedFlow).ToString("0")
                Me.txtExhAF.Text = AXConversions.VolumeFlowToDisplay(mFlowLimits.MaxSuggestedFlow).ToString("0")

            End If
        End If

    End Sub


    ''' <summary>
    ''' Resets the effectiveness and pressure-drop defaults in both the boxes and gTempUnit, and
    ''' updates visibility and bold labels. It then either lists every available model or clears the
    ''' list until the list button is pressed.
    ''' </summary>
    Private Sub grpSelectionMethod_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles grpSelectionMethod.SelectedIndexChanged


        'Update TextBoxes & Labels for SelectionMethod Frame Controls

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        gloMethod = CInt(Me.grpSelectionMethod.EditValue)
        Me.txtEffectiveness.Text = "70"
        gTempUnit.MinEnthalpyEffectiveness = 70 'Default Minimum Enthalpy Effectiveness
        ' The metric default of 249 equals the stored value 1 under the division in
        ' txtPressureDrop_EditValueChanged, so the box agrees with gTempUnit in either unit
        ' system.
        Me.txtPressureDrop.Text = IIf(gloMetric, "249", "1").ToString 'Default Maximum Pressure Drop
        gTempUnit.MaxPressureDrop = 1
        Call TextChange()

        Call BoldSelect(gloMethod)
        'Populate the models list when listing all available units
        If gloMethod = TelbeNexGlobals.SelectionMethod.FromListOfAvailable Then
            Call ListAll(gloMethod)
        Else
            Me.txtExhAF.Enabled = True
            Me.txtFAFlow.Enabled = True
            Me.cboModels.Properties.Items.Clear()
            ClearModelSelection()
            Me.btnAddUnits.Enabled = False
        End If

        'Cursor handled at end so that all procedures can finish updating.
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub


    ''' <summary>
    ''' A new purge type resets the method to listing all units, which re-lists the models for that
    ''' type, and then the first model is selected. Only ChannelMatrix sets gTempUnit.Purge here;
    ''' the other choices leave it until a model is picked.
    ''' </summary>
    Private Sub grpPurge_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles grpPurge.SelectedIndexChanged


        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        grpSelectionMethod.SelectedIndex = 0
        Call grpSelectionMethod_SelectedIndexChanged(grpSelectionMethod, Nothing)
        ClearModelSelection()

        If CInt(Me.grpPurge.EditValue) = PurgeMethod.ChannelMatrix Then
            gTempUnit.Purge = True
        End If
        Call TextChange()

        If Me.cboModels.Properties.Items.Count > 0 Then
            Me.cboModels.SelectedIndex = 0
        End If


        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
    ''' <summary>
    ''' A left click on a row copies that row's stored flows and fan efficiency into the boxes.
    ''' inMouseClick is set meanwhile so the flow handlers do not clear a filtered model list.
    ''' </summary>
    Private Sub GridControl1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles GridControl1.MouseUp

        With Me.gvwUnits
            Dim point As New System.Drawing.Point(e.X, e.Y)
            Dim info As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = .CalcHitInfo(point)


            Dim rowtoSelect As Integer = gvwUnits.FocusedRowHandle
            ' The bit test accepts any button state that includes the left button, and InRow
            ' limits the copy to clicks that land on a row.
            If (e.Button And MouseButtons.Left) <> 0 And info.InRow = True Then
                inMouseClick = True
                Me.txtFAFlow.Text = AXConversions.VolumeFlowToDisplay(Me.gvwUnits.GetRowCellValue(rowtoSelect, Me.colSup)).ToString("0")
                Me.txtExhAF.Text = AXConversions.VolumeFlowToDisplay(Me.gvwUnits.GetRowCellValue(rowtoSelect, Me.colExh)).ToString("0")
                Me.txtFanEff.Text = Me.gvwUnits.GetRowCellValue(rowtoSelect, Me.colFanMotEff).ToString


                inMouseClick = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Recalculates the focused stored unit from the current boxes. Records without NewVersion,
    ''' which only insertModel sets, are refused. Empty boxes are refilled from the grid, and the
    ''' model is looked up by the grid's model text. AddUnit then runs with isNewUnit False so the
    ''' results replace that record, and focus is restored.
    ''' </summary>
    Private Sub btnReCalc_Click(sender As System.Object, e As System.EventArgs) Handles btnReCalc.Click
        Dim rowtoSelect As Integer = gvwUnits.FocusedRowHandle
        Dim ImodelClass As TELBENEXData.AIRXOEMModels.OEMModel
        Dim ImodelRecord As TELBENEXData.clsUnit
        ' The focused row handle is used directly as the list index, so grid rows must be in list
        ' order.
        ImodelRecord = gProjectData.TELBENEXGlobalPD.ModelArrayList(rowtoSelect)
        If Not ImodelRecord.NewVersion Then
            MessageBox.Show("Recalculate function is not available for units saved in a previous version. To use Recalculate for this unit please delete and re-add it", _
                            "Recalculate Error", MessageBoxButtons.OK)
            Exit Sub
        End If
        ' An empty box takes the grid's stored value, converted to display units.
        If Me.txtFAFlow.Text = "" Then 'the unit may have been run before default values were used, so no flows exist
            'take the flow from the grid
            Me.txtFAFlow.Text = AXConversions.VolumeFlowToDisplay(Me.gvwUnits.GetRowCellValue(rowtoSelect, Me.colSup)).ToString("0")
        End If

        If Me.txtExhAF.Text = "" Then
            'take the flow from the grid
            Me.txtExhAF.Text = AXConversions.VolumeFlowToDisplay(Me.gvwUnits.GetRowCellValue(rowtoSelect, Me.colExh)).ToString("0")
        End If

        If Me.txtFanEff.Text = "" Then
            'take the fan efficiency from the grid
            Me.txtFanEff.Text = Me.gvwUnits.GetRowCellValue(rowtoSelect, Me.colFanMotEff).ToString
        End If

        'retrieve unit from unitlist

        ImodelClass = ModuleData.MyLoadedOEMModelsCollection.OEMModel(Me.gvwUnits.GetRowCellValue(rowtoSelect, Me.colModel).ToString)

        ' These globals feed StandardLeak's calculation and must be set before AddUnit runs.
        gsLeakageModel = ImodelClass.TelbeNexModelID
        gsLeakageModelName = Me.gvwUnits.GetRowCellValue(rowtoSelect, Me.colModel).ToString
        'run Calc  based on flow entered in text boxes
        AddUnit(ImodelClass, False, rowtoSelect)

        'reset selected row
        gvwUnits.FocusedRowHandle = rowtoSelect


    End Sub
End Class
