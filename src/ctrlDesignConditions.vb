' Edits a project's design conditions: the eight summer and winter, indoor and outdoor dry- and
' wet-bulb temperatures, the site elevation, the weather state and city, and the frost-control
' option with its preheat set point and capacity. RefreshBinding fills the state list, then
' DisplayProjectData copies TelbeNexGlobals.gProjectData into the controls. Picking a state lists
' its cities, and picking a city loads that city's elevation and design temperatures into the
' project. Each temperature box writes back to the project in EditValueChanged and recomputes the
' matching humidity ratio, unless the shared gfLoading flag is set. Its Leave handler checks
' ranges and the dry/wet-bulb order, may copy one box's text into another, and refocuses the bad
' field. Choosing preheat frost control opens a modal ctrlPreheat popup, and PreheatOK or
' PreheatCancel applies the outcome.
Imports TELBENEXData
Imports DevExpress.XtraEditors

Public Class ctrlDesignConditions
    Inherits TelbeNexBaseForm

    Private optFrostEntry As Boolean ' Yes if user is changing values in Preheat popup
    ''' <summary>
    ''' The preheat set point and capacity handed to FrostControl.Preheat2 when a radio selection
    ''' opens the popup. The Catch in btnFrost_Click reloads mSetTemp from the project.
    ''' </summary>
    Private mSetTemp As Double
    Private mSetCapacity As Double
    Private mfLoadingDefaults As Boolean

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.HasProjectBindings = True
        Me.IsInput = True
    End Sub

    ''' <summary>
    ''' Redisplays the project values but, unlike RefreshBinding, does not rebuild the state list
    ''' first.
    ''' </summary>
    Public Overrides Sub ChangedSIIP()
        DisplayProjectData()
    End Sub

    ''' <summary>
    ''' Fills only the state combo, replacing any previous items with every distinct State found
    ''' among the loaded cities, in sorted order. City lists are built per state later, in
    ''' cboState_SelectedIndexChanged.
    ''' </summary>
    Private Sub LoadAllCities()
        Dim aryStates As New ArrayList(50)

        cboState.Properties.Items.Clear()
        For Each MyCity As AIRXCities.City In ModuleData.MyLoadedCitiesCollection.CityArrayList
            ' A state is added once however many cities share it, so the combo never shows
            ' duplicates.
            If Not aryStates.Contains(MyCity.State) Then aryStates.Add(MyCity.State)
        Next
        ' ArrayList.Sort uses the default comparer, so the states appear in ordinary string order.
        aryStates.Sort()
        For Each State As String In aryStates
            cboState.Properties.Items.Add(State)
        Next
    End Sub

    Public Overrides Sub RefreshBinding()
        ' The state list is filled first, so it is already populated when DisplayProjectData
        ' selects the saved WeatherState and lists that state's cities.
        LoadAllCities()
        DisplayProjectData()
    End Sub

    Private Sub ctrlDesignConditions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs the full refresh once, so the combos and fields are filled when the control
        ' first appears.
        RefreshBinding()
    End Sub

    Private Sub ctrlDesignConditions_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
        End If
    End Sub

    ''' <summary>
    ''' Copies the project into the controls. Temperatures and elevation pass through AXConversions'
    ''' display conversions, the unit labels follow TELBENEXGlobalPD.Metric, and optFrost chooses
    ''' the frost section. It writes the text boxes without raising gfLoading itself, so their
    ''' EditValueChanged handlers store the displayed values back into the project unless the flag
    ''' is already set by the caller.
    ''' </summary>
    Private Sub DisplayProjectData()
        Dim aProjectData As TELBENEXData.TELBENEXProjects.TELBENEXProject = TelbeNexGlobals.gProjectData
        'Change field labels depending on Metric/IP
        'Design Conditions
        'Summer
        lblDBTempUnits.Text = IIf(aProjectData.TELBENEXGlobalPD.Metric, "C", "F").ToString
        lblWBTempUnits.Text = IIf(aProjectData.TELBENEXGlobalPD.Metric, "C", "F").ToString
        ' The "#.0" format keeps one decimal and drops a zero integer part: 95.04 shows as "95.0"
        ' and 0.3 as ".3".
        txtDbsumo.Text = AXConversions.TemperatureToDisplay(aProjectData.TELBENEXDesignConditions.SummerDBOutdoor).ToString("#.0")
        txtWbsumo.Text = AXConversions.TemperatureToDisplay(aProjectData.TELBENEXDesignConditions.SummerWBOutdoor).ToString("#.0")
        txtDbsumi.Text = AXConversions.TemperatureToDisplay(aProjectData.TELBENEXDesignConditions.SummerDBIndoor).ToString("#.0")
        txtWbsumi.Text = AXConversions.TemperatureToDisplay(aProjectData.TELBENEXDesignConditions.SummerWBIndoor).ToString("#.0")
        'Winter
        txtDbwino.Text = AXConversions.TemperatureToDisplay(aProjectData.TELBENEXDesignConditions.WinterDBOutdoor).ToString("#.0")
        txtWbwino.Text = AXConversions.TemperatureToDisplay(aProjectData.TELBENEXDesignConditions.WinterWBOutdoor).ToString("#.0")
        txtDbwini.Text = AXConversions.TemperatureToDisplay(aProjectData.TELBENEXDesignConditions.WinterDBIndoor).ToString("#.0")
        txtWbwini.Text = AXConversions.TemperatureToDisplay(aProjectData.TELBENEXDesignConditions.WinterWBIndoor).ToString("#.0")
        'Elevation
        txtElevation.Text = AXConversions.LengthToDisplay(aProjectData.TELBENEXDesignConditions.Elevation).ToString("0")

        If (aProjectData.TELBENEXDesignConditions IsNot Nothing) Then
            If (aProjectData.TELBENEXDesignConditions.WeatherState IsNot Nothing) Then
                cboState.EditValue = aProjectData.TELBENEXDesignConditions.WeatherState
                ' Called directly to rebuild the city list for the saved state. Besides listing
                ' the cities, it writes WeatherState from cboState.Text, selects the first city
                ' and resets grpFrostControl to index 0. The saved city and frost option therefore
                ' have to be applied after this call, which is what the following lines do.
                cboState_SelectedIndexChanged(Nothing, Nothing)
            End If

            If (aProjectData.TELBENEXDesignConditions.WeatherCity IsNot Nothing) Then
                ' This overrides the first-city pick that the state handler just made.
                cboCity.EditValue = aProjectData.TELBENEXDesignConditions.WeatherCity
            End If
        End If

        lblElevUnits.Text = IIf(aProjectData.TELBENEXGlobalPD.Metric, "m:", "ft:").ToString

        'Frost
        grpFrostControl.EditValue = aProjectData.TELBENEXDesignConditions.optFrost '// 0 = None, 1 =Pre, 2=Post
        If aProjectData.TELBENEXDesignConditions.optFrost = 1 Then ' Preheat frost control
            lblSetTemp.Text = "Frost Threshold/Control Set Point is, " & IIf(TelbeNexGlobals.gloMetric, " C", " F").ToString
            txtSetTempValue.Text = AXConversions.TemperatureToDisplay(aProjectData.TELBENEXDesignConditions.ControlTemperature).ToString("#0.00")
            lblCapacity.Text = "Preheat Capacity, Delta-T, is " & IIf(TelbeNexGlobals.gloMetric, " C", " F").ToString
            ' Capacity is a temperature difference, so the metric display only scales it by 5/9
            ' and adds no offset: a stored 18 shows as "10.00".
            txtCapacityValue.Text = CDbl(IIf(TelbeNexGlobals.gloMetric, aProjectData.TELBENEXDesignConditions.ControlCapacity * 5.0# / 9.0#, aProjectData.TELBENEXDesignConditions.ControlCapacity)).ToString("#0.00")
        ElseIf aProjectData.TELBENEXDesignConditions.optFrost = 0 Then ' No frost control
            lblSetTemp.Text = "      No frost control used"
            lblCapacity.Text = ""
            txtCapacityValue.Text = ""
            txtSetTempValue.Text = ""
        End If
        aProjectData = Nothing
    End Sub

    Private Sub cboState_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboState.EditValueChanged

    End Sub


    ''' <summary>
    ''' Rebuilds the city list for the chosen state from the loaded cities, without duplicates and
    ''' in sorted order, and records the state in the project. It reads cboState.EditValue as text,
    ''' so a state must already be selected. Selecting index 0 raises cboCity_SelectedIndexChanged,
    ''' which loads that city's elevation and design temperatures into the project unless gfLoading
    ''' is set.
    ''' </summary>
    Private Sub cboState_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboState.SelectedIndexChanged

        cboCity.Properties.Items.Clear()
        cboCity.SelectedIndex = -1

        Dim aryCities As New ArrayList(50)

        For Each MyCity As TELBENEXData.AIRXCities.City In ModuleData.MyLoadedCitiesCollection.CityArrayList
            ' Cities are matched on the state's text, and a city name shared by several records
            ' for the same state is listed once.
            If MyCity.State = cboState.EditValue.ToString AndAlso Not aryCities.Contains(MyCity.City) Then aryCities.Add(MyCity.City)
        Next
        aryCities.Sort()
        For Each City As String In aryCities
            cboCity.Properties.Items.Add(City)
        Next
        ' The project takes the combo's Text, not its EditValue.
        TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WeatherState = cboState.Text
        ' This happens only when the state has cities; otherwise the city combo keeps no
        ' selection.
        If cboCity.Properties.Items.Count > 0 Then cboCity.SelectedIndex = 0

        'Assume no frost control when loading state or cities under Design Conditions
        grpFrostControl.SelectedIndex = 0
    End Sub


    ''' <summary>
    ''' Opens the preheat popup in one of two modes. With optFrostEntry set, meaning a radio
    ''' selection, it runs FrostControl.Preheat2 on mSetTemp and mSetCapacity, stores both in the
    ''' project and seeds the popup from them. From the button, it seeds the popup from the
    ''' project's stored values instead. In both modes the popup is modal, and PreheatOK or
    ''' PreheatCancel applies the result.
    ''' </summary>
    Private Sub btnFrost_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnFrost.Click
        Try
            ' Index -1 means nothing is selected. In both cases the project is left untouched.
            If grpFrostControl.SelectedIndex = 0 Or grpFrostControl.SelectedIndex = -1 Then
                Windows.Forms.MessageBox.Show("No Frost Control Selected")
                '/* No frost control */
                Exit Sub
            End If
            ' The button stays disabled while the popup is open; PreheatOK, PreheatCancel and the
            ' Catch turn it back on.
            btnFrost.Enabled = False
            If optFrostEntry Then  '/* Radio button selection */
                ' Index 0 is the no-frost item. It is locked out while the popup is open and
                ' re-enabled by PreheatOK, PreheatCancel or the Catch.
                grpFrostControl.Properties.Items(0).Enabled = False
                ' Whatever values mSetTemp and mSetCapacity hold after this call are written to
                ' the project before the popup opens, so the project and the popup start from the
                ' same numbers.
                FrostControl.Preheat2(mSetTemp, mSetCapacity)
                TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlCapacity = mSetCapacity
                TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlTemperature = mSetTemp
                Dim ctr As New ctrlPreheat()
                ctr.lblPreheat0.Text = "Frost Threshold/Control Setpoint, " & IIf(TelbeNexGlobals.gloMetric, "C", "F").ToString
                ctr.lblPreheat1.Text = "Preheat Capacity, Delta-T, " & IIf(TelbeNexGlobals.gloMetric, "C", "F").ToString
                ' The flag is raised while the popup's boxes are filled, so handlers that check
                ' gfLoading, as this control's own do, skip these writes. It is lowered before the
                ' dialog is shown.
                TelbeNexGlobals.gfLoading = True
                ctr.txtControlTemp.Text = AXConversions.TemperatureToDisplay(mSetTemp).ToString("#0.00")
                ' This uses the same 5/9 difference scaling as DisplayProjectData.
                ctr.txtControlCap.Text = CDbl(IIf(TelbeNexGlobals.gloMetric, mSetCapacity * 5.0# / 9.0#, mSetCapacity)).ToString("#0.00")
                TelbeNexGlobals.gfLoading = False
                Dim typeOfFrm As New frmPopup(ctr)
                typeOfFrm.ShowDialog()
                ' The flag is set on return no matter which button closed the popup.
                TelbeNexGlobals.gfChangesMade = True
                ' Closing the popup without OK counts as Cancel, which enables the button and the
                ' radio item again.
                If Not ctr.okClicked Then
                    PreheatCancel()
                Else
                    PreheatOK(ctr)
                End If
            Else
                ' In this mode the popup is seeded from the project's stored set point and
                ' capacity rather than from mSetTemp and mSetCapacity.
                Dim ctr As New ctrlPreheat()
                ctr.lblPreheat0.Text = "Frost Threshold/Control Setpoint, " & IIf(TelbeNexGlobals.gloMetric, "C", "F").ToString
                ctr.lblPreheat1.Text = "Preheat Capacity, Delta-T, " & IIf(TelbeNexGlobals.gloMetric, "C", "F").ToString
                TelbeNexGlobals.gfLoading = True
                ctr.txtControlTemp.Text = AXConversions.TemperatureToDisplay(TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlTemperature).ToString("#0.00")
                ctr.txtControlCap.Text = CDbl(IIf(TelbeNexGlobals.gloMetric, TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlCapacity * 5.0# / 9.0#, TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlCapacity)).ToString("#0.00")
                TelbeNexGlobals.gfLoading = False
                Dim typeOfFrm As New frmPopup(ctr)
                typeOfFrm.ShowDialog()
                TelbeNexGlobals.gfChangesMade = True
                ' If the popup closes with neither flag set, neither handler runs; the lines after
                ' this re-enable the controls either way.
                If ctr.cancelClicked Then
                    PreheatCancel()
                ElseIf ctr.okClicked Then
                    PreheatOK(ctr)
                End If
                TelbeNexGlobals.gfChangesMade = True
                grpFrostControl.Properties.Items(0).Enabled = True
                btnFrost.Enabled = True
            End If
        Catch ex As Exception
            mSetTemp = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlTemperature
            ' The "#0.0#" format shows one or two decimals: 45 shows as "45.0" and 45.25 as
            ' "45.25".
            lblSetTemp.Text = "Exhaust Set Point is " & AXConversions.TemperatureToDisplay(mSetTemp).ToString("#0.0#") & IIf(TelbeNexGlobals.gloMetric, " C", " F").ToString
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.optFrost = 1  ' //2/18/04 - Set in All schools mode (workaround for adding in OA prog)
            grpFrostControl.Properties.Items(0).Enabled = True
            btnFrost.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Removes the popup's lock on the controls. If the project still says no frost control, the
    ''' radio group returns to index 0, so cancelling a fresh radio pick of preheat leaves preheat
    ''' unselected.
    ''' </summary>
    Private Sub PreheatCancel()
        grpFrostControl.Properties.Items(0).Enabled = True
        btnFrost.Enabled = True
        If TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.optFrost = 0 Then
            grpFrostControl.EditValue = 0 '  //Set to "No Frost Control"
        End If
    End Sub

    ''' <summary>
    ''' Applies an OK from the popup. A capacity of 0 means frost control is turned off. Any other
    ''' value shows the frost section using the project's ControlTemperature and ControlCapacity,
    ''' not the popup's text, and sets optFrost to 1. This is only called from inside
    ''' btnFrost_Click's Try, so if CDbl throws on empty or non-numeric text, the Catch there
    ''' handles it.
    ''' </summary>
    Private Sub PreheatOK(ByRef ctr As ctrlPreheat)
        If CDbl(ctr.txtControlCap.Text) = 0 Then
            grpFrostControl.EditValue = 0 '  //Set to "No Frost Control"
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.optFrost = 0
            grpFrostControl.Properties.Items(0).Enabled = True
            btnFrost.Enabled = True
            lblSetTemp.Text = "      No frost control used"
            lblCapacity.Text = ""
            ' The value boxes are hidden rather than cleared, so they keep their old text.
            txtSetTempValue.Visible = False
            txtCapacityValue.Visible = False
            TelbeNexGlobals.gfChangesMade = True
        Else
            lblSetTemp.Text = "Frost Threshold/Control Set Point is, " & IIf(TelbeNexGlobals.gloMetric, " C", " F").ToString
            txtSetTempValue.Text = AXConversions.TemperatureToDisplay(TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlTemperature).ToString("#0.00")
            lblCapacity.Text = "Preheat Capacity, Delta-T, is, " & IIf(TelbeNexGlobals.gloMetric, " C", " F").ToString
            ' This is the same 5/9 difference scaling used elsewhere, with the factors written in
            ' another order.
            txtCapacityValue.Text = CDbl(IIf(TelbeNexGlobals.gloMetric, 5.0# * TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlCapacity / 9.0#, TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlCapacity)).ToString("#0.00")
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.optFrost = 1  ' //2/18/04 - Set in All schools mode (workaround for adding in OA prog)
            grpFrostControl.Properties.Items(0).Enabled = True
            btnFrost.Enabled = True
            txtSetTempValue.Visible = True
            txtCapacityValue.Visible = True
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub


    Private Sub grpFrostControl_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grpFrostControl.MouseDown
    End Sub

    ''' <summary>
    ''' While gfLoading is set, only the labels and the visibility of the boxes follow the
    ''' selection, and the labels quote the stored values to two decimals without unit conversion.
    ''' Otherwise, picking preheat opens the popup, and picking no frost control clears the stored
    ''' set point and capacity.
    ''' </summary>
    Private Sub grpFrostControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpFrostControl.SelectedIndexChanged
        If gfLoading Then
            If grpFrostControl.SelectedIndex = 1 Then ' Preheat frost control
                lblSetTemp.Text = "Frost Threshold/Control Set Point is " & gProjectData.TELBENEXDesignConditions.ControlTemperature.ToString("#0.00") & IIf(gloMetric, " C", " F").ToString()
                lblCapacity.Text = "Preheat Capacity, Delta-T, is " & gProjectData.TELBENEXDesignConditions.ControlCapacity.ToString("#0.00") & IIf(gloMetric, " C", " F").ToString()
                txtSetTempValue.Visible = True
                txtCapacityValue.Visible = True
            ElseIf grpFrostControl.SelectedIndex = 0 Then ' No frost control
                lblSetTemp.Text = "      No frost control used"
                lblCapacity.Text = ""
                txtSetTempValue.Visible = False
                txtCapacityValue.Visible = False
            End If
            Exit Sub
        End If

        If grpFrostControl.SelectedIndex = 1 Then ' Preheat frost control
            ' The flag marks the call as a radio selection for btnFrost_Click. Because the popup
            ' is modal, it is cleared only after the user has closed it.
            optFrostEntry = True
            btnFrost_Click(btnFrost, New System.EventArgs())
            optFrostEntry = False
        ElseIf grpFrostControl.SelectedIndex = 0 Then ' No frost control
            lblSetTemp.Text = "      No frost control used"
            lblCapacity.Text = ""
            txtSetTempValue.Visible = False
            txtCapacityValue.Visible = False
            ' optFrost itself is not changed here; PreheatOK sets it to 0 when the popup returns a
            ' capacity of 0.
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlCapacity = 0.0#
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.ControlTemperature = 0.0#
        End If
    End Sub


    ''' <summary>
    ''' Stores the edited indoor summer dry bulb and recomputes its humidity ratio from the new
    ''' value and the stored wet bulb. The whole update is skipped while gfLoading is set, so
    ''' programmatic fills neither write to the project nor mark changes. The other seven
    ''' temperature boxes follow the same pattern for their own field.
    ''' </summary>
    Private Sub txtDbsumi_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDbsumi.EditValueChanged
        If Not TelbeNexGlobals.gfLoading Then
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerDBIndoor = AXConversions.DisplayToTemperature(txtDbsumi.Text)
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerHRIndoor = Psychrometrics.WetBulbHR(TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerDBIndoor, TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerWBIndoor)
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub


    Private Sub txtDbsumi_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDbsumi.KeyPress
        ' NumericInput gets the key code and the sender. A code of 0 after the call marks the key
        ' as rejected, and setting Handled drops it; any other code it leaves replaces the typed
        ' character.
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Only validates, because EditValueChanged has already stored the value. The checks run in
    ''' order, and the first failure shows a message and moves focus. The range 60 to 90 applies to
    ''' the converted value, and the metric message quotes it as 15.6 to 32.2 C, the same limits in
    ''' Celsius.
    ''' </summary>
    Private Sub txtDbsumi_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDbsumi.Leave
        Dim tDb As Double = AXConversions.DisplayToTemperature(txtDbsumi.Text)
        Dim tWb As Double = AXConversions.DisplayToTemperature(txtWbsumi.Text)
        Dim HR As Double = Psychrometrics.WetBulbHR(tDb, tWb)
        Dim rHum As Double = Psychrometrics.RelativeHumidity(tDb, HR)
        ' The range test is skipped only when both special-mode globals are set; with just one of
        ' them set, the range still applies.
        If (Not gloJimSpecial Or Not gloBedeSpecial) AndAlso (tDb > 90 Or tDb < 60) Then
            XtraMessageBox.Show("Indoor Summer Design Temperature Must Be Between " & IIf(TelbeNexGlobals.gloMetric, "15.6 C and 32.2 C", "60 F and 90 F").ToString, " Message", Windows.Forms.MessageBoxButtons.OK)
            txtDbsumi.Focus()
            Exit Sub
        ElseIf tDb < tWb Then
            XtraMessageBox.Show("Dry Bulb must be greater than or equal to Wet Bulb!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            ' Wet bulb is set equal to dry bulb. That assignment raises txtWbsumi's
            ' EditValueChanged, so the project is updated as well.
            txtWbsumi.Text = txtDbsumi.Text
            txtWbsumi.Focus()
            Exit Sub
        ElseIf Not gloBedeSpecial AndAlso tDb < TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterDBIndoor Then
            XtraMessageBox.Show("Summer Indoor Dry Bulb must be greater than or equal to Winter Indoor Dry Bulb!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtDbsumi.Text = txtDbwini.Text
            txtDbsumi.Focus()
            Exit Sub
        ElseIf rHum < 0 Then
            XtraMessageBox.Show("Relative humidity is negative!" & vbCrLf & vbCrLf & "Raise Twb or reduce Tdb.", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbsumi.Text = txtDbsumi.Text
            txtWbsumi.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub txtDbsumo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDbsumo.EditValueChanged
        If Not TelbeNexGlobals.gfLoading Then
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerDBOutdoor = AXConversions.DisplayToTemperature(txtDbsumo.Text)
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerHROutdoor = Psychrometrics.WetBulbHR(TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerDBOutdoor, TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerWBOutdoor)
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub

    Private Sub txtDbsumo_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDbsumo.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same checks as the indoor summer box, except the range is 70 to 120 (21.1 to 48.9 C) and
    ''' there is no comparison with winter.
    ''' </summary>
    Private Sub txtDbsumo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDbsumo.Leave
        Dim tDb As Double = AXConversions.DisplayToTemperature(txtDbsumo.Text)
        Dim tWb As Double = AXConversions.DisplayToTemperature(txtWbsumo.Text)
        Dim HR As Double = Psychrometrics.WetBulbHR(tDb, tWb)
        Dim rHum As Double = Psychrometrics.RelativeHumidity(tDb, HR)
        If (Not gloJimSpecial Or Not gloBedeSpecial) AndAlso (tDb > 120 Or tDb < 70) Then
            XtraMessageBox.Show("Outdoor Summer Design Temperature Must Be Between " & IIf(TelbeNexGlobals.gloMetric, "21.1 C and 48.9 C", "70 F and 120 F").ToString, " Message", Windows.Forms.MessageBoxButtons.OK)
            txtDbsumo.Focus()
            Exit Sub
        ElseIf tDb < tWb Then
            XtraMessageBox.Show("Dry Bulb must be greater than or equal to Wet Bulb!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbsumo.Text = txtDbsumo.Text
            txtWbsumo.Focus()
            Exit Sub
        ElseIf rHum < 0 Then
            XtraMessageBox.Show("Relative humidity is negative!" & vbCrLf & "Raise Twb or reduce Tdb.", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbsumo.Text = txtDbsumo.Text
            txtWbsumo.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub txtDbwini_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDbwini.EditValueChanged
        If Not TelbeNexGlobals.gfLoading Then
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterDBIndoor = AXConversions.DisplayToTemperature(txtDbwini.Text)
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterHRIndoor = Psychrometrics.WetBulbHR(TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterDBIndoor, TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterWBIndoor)
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub

    Private Sub txtDbwini_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDbwini.KeyPress
        'Only allows valid characters to be entered in a text box
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same checks as the indoor summer box, with the cross-season test reversed: winter indoor may
    ''' not exceed the stored summer indoor value.
    ''' </summary>
    Private Sub txtDbwini_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDbwini.Leave
        Dim tDb As Double = AXConversions.DisplayToTemperature(txtDbwini.Text)
        Dim tWb As Double = AXConversions.DisplayToTemperature(txtWbwini.Text)
        Dim HR As Double = Psychrometrics.WetBulbHR(tDb, tWb)
        Dim rHum As Double = Psychrometrics.RelativeHumidity(tDb, HR)
        If (Not gloJimSpecial Or Not gloBedeSpecial) AndAlso (tDb > 90 Or tDb < 60) Then
            XtraMessageBox.Show("Indoor Winter Design Temperature Must Be Between " & IIf(TelbeNexGlobals.gloMetric, "15.6 C and 32.2 C", "60 F and 90 F").ToString, " Message", Windows.Forms.MessageBoxButtons.OK)
            txtDbwini.Focus()
            Exit Sub
        ElseIf tDb < tWb Then
            XtraMessageBox.Show("Dry Bulb must be greater than or equal to Wet Bulb!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbwini.Text = txtDbwini.Text
            txtWbwini.Focus()
            Exit Sub
        ElseIf Not gloBedeSpecial AndAlso tDb > TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerDBIndoor Then
            XtraMessageBox.Show("Winter Indoor Dry Bulb must be less than or equal to Summer Indoor Dry Bulb!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            ' The summer box is raised to the winter value, and focus returns to the winter box.
            txtDbsumi.Text = txtDbwini.Text
            txtDbwini.Focus()
            Exit Sub
        ElseIf rHum < 0 Then
            XtraMessageBox.Show("Relative humidity is negative!" & vbCrLf & "Raise Twb or reduce Tdb.", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbwini.Text = txtDbwini.Text
            txtWbwini.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub txtDbwino_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDbwino.EditValueChanged
        If Not TelbeNexGlobals.gfLoading Then
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterDBOutdoor = AXConversions.DisplayToTemperature(txtDbwino.Text)
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterHROutdoor = Psychrometrics.WetBulbHR(TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterDBOutdoor, TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WinterWBOutdoor)
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub

    Private Sub txtDbwino_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDbwino.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        ' Only the two winter outdoor boxes pass True as the third argument, and theirs is the
        ' only range that goes below zero.
        GlobalFunctions.NumericInput(KeyAscii, sender, True, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same checks as the outdoor summer box, with a range of -50 to 50 (-45.6 to 10 C).
    ''' </summary>
    Private Sub txtDbwino_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDbwino.Leave
        Dim tDb As Double = AXConversions.DisplayToTemperature(txtDbwino.Text)
        Dim tWb As Double = AXConversions.DisplayToTemperature(txtWbwino.Text)
        Dim HR As Double = Psychrometrics.WetBulbHR(tDb, tWb)
        Dim rHum As Double = Psychrometrics.RelativeHumidity(tDb, HR)
        If (Not gloJimSpecial Or Not gloBedeSpecial) AndAlso (tDb > 50 Or tDb < -50) Then
            XtraMessageBox.Show("Outdoor Winter Design Temperature Must Be Between " & IIf(TelbeNexGlobals.gloMetric, "-45.6 C and 10 C", "-50 F and 50 F").ToString, " Message", Windows.Forms.MessageBoxButtons.OK)
            txtDbwino.Focus()
            Exit Sub
        ElseIf tDb < tWb Then
            XtraMessageBox.Show("Dry Bulb must be greater than or equal to Wet Bulb!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbwino.Text = txtDbwino.Text
            txtWbwino.Focus()
            Exit Sub
        ElseIf rHum < 0 Then
            XtraMessageBox.Show("Relative humidity is negative!" & vbCrLf & "Raise Twb or reduce Tdb.", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbwino.Text = txtDbwino.Text
            txtWbwino.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub txtWbsumi_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWbsumi.EditValueChanged
        If Not TelbeNexGlobals.gfLoading Then
            With TelbeNexGlobals.gProjectData.TELBENEXDesignConditions
                .SummerWBIndoor = AXConversions.DisplayToTemperature(txtWbsumi.Text)
                .SummerHRIndoor = Psychrometrics.WetBulbHR(.SummerDBIndoor, .SummerWBIndoor)
            End With
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub

    Private Sub txtWbsumi_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtWbsumi.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Here the order check runs before the empty check. The converted temperatures are compared,
    ''' and on failure wet bulb is set equal to dry bulb, which rewrites the project through
    ''' EditValueChanged.
    ''' </summary>
    Private Sub txtWbsumi_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWbsumi.Leave
        Dim tDb As Double = AXConversions.DisplayToTemperature(txtDbsumi.Text)
        Dim tWb As Double = AXConversions.DisplayToTemperature(txtWbsumi.Text)
        Dim HR As Double = Psychrometrics.WetBulbHR(tDb, tWb)
        Dim rHum As Double = Psychrometrics.RelativeHumidity(tDb, HR)
        ' The Double is converted to text and back through Val before the comparison.
        If Val(CStr(tWb)) > Val(CStr(tDb)) Then
            XtraMessageBox.Show("Wet Bulb must be less than or equal to Dry Bulb!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbsumi.Text = txtDbsumi.Text
            txtWbsumi.Focus()
            Exit Sub
        ElseIf txtWbsumi.Text = "" Then
            XtraMessageBox.Show("Wet Bulb must be specified!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbsumi.Focus()
            Exit Sub
        ElseIf rHum < 0 Then
            XtraMessageBox.Show("Relative humidity is negative!" & vbCrLf & "Raise Twb or reduce Tdb.", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbsumi.Text = txtDbsumi.Text
            txtWbsumi.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub txtWbsumo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWbsumo.EditValueChanged
        If Not TelbeNexGlobals.gfLoading Then  '/* Will get triggered during "load" and could set to zero */
            With TelbeNexGlobals.gProjectData.TELBENEXDesignConditions
                .SummerWBOutdoor = AXConversions.DisplayToTemperature(txtWbsumo.Text)
                .SummerHROutdoor = Psychrometrics.WetBulbHR(.SummerDBOutdoor, .SummerWBOutdoor)
            End With
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub

    Private Sub txtWbsumo_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtWbsumo.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    Private Sub txtWbsumo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWbsumo.Leave
        Dim tDb As Double = AXConversions.DisplayToTemperature(txtDbsumo.Text)
        Dim tWb As Double = AXConversions.DisplayToTemperature(txtWbsumo.Text)
        Dim HR As Double = Psychrometrics.WetBulbHR(tDb, tWb)
        Dim rHum As Double = Psychrometrics.RelativeHumidity(tDb, HR)
        ' Same comparison of converted values as the indoor summer wet bulb.
        If Val(CStr(tWb)) > Val(CStr(tDb)) Then
            XtraMessageBox.Show("Wet Bulb must be less than or equal to Dry Bulb!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbsumo.Text = txtDbsumo.Text
            txtWbsumo.Focus()
            Exit Sub
        ElseIf txtWbsumo.Text = "" Then
            XtraMessageBox.Show("Wet Bulb must be specified!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbsumo.Focus()
            Exit Sub
        ElseIf rHum < 0 Then
            XtraMessageBox.Show("Relative humidity is negative!" & vbCrLf & "Raise Twb or reduce Tdb.", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbsumo.Text = txtDbsumo.Text
            txtWbsumo.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub txtWbwini_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWbwini.EditValueChanged
        If Not TelbeNexGlobals.gfLoading Then
            With TelbeNexGlobals.gProjectData.TELBENEXDesignConditions
                .WinterWBIndoor = AXConversions.DisplayToTemperature(txtWbwini.Text)
                .WinterHRIndoor = Psychrometrics.WetBulbHR(.WinterDBIndoor, .WinterWBIndoor)
            End With
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub

    Private Sub txtWbwini_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtWbwini.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    Private Sub txtWbwini_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWbwini.Leave
        Dim tDb As Double = AXConversions.DisplayToTemperature(txtDbwini.Text)
        Dim tWb As Double = AXConversions.DisplayToTemperature(txtWbwini.Text)
        Dim HR As Double = Psychrometrics.WetBulbHR(tDb, tWb)
        Dim rHum As Double = Psychrometrics.RelativeHumidity(tDb, HR)
        ' Unlike the other wet-bulb checks, this one compares the raw text with Val, which reads
        ' the leading number and gives 0 for empty text. An empty wet bulb therefore passes this
        ' test whenever the dry bulb text is not negative, and it is caught by the empty check
        ' next.
        If Val(txtWbwini.Text) > Val(txtDbwini.Text) Then
            XtraMessageBox.Show("Wet Bulb must be less than or equal to Dry Bulb!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbwini.Text = txtDbwini.Text
            txtWbwini.Focus()
            Exit Sub
        ElseIf txtWbwini.Text = "" Then
            XtraMessageBox.Show("Wet Bulb must be specified!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbwini.Focus()
            Exit Sub
        ElseIf rHum < 0 Then
            XtraMessageBox.Show("Relative humidity is negative!" & vbCrLf & "Raise Twb or reduce Tdb.", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbwini.Text = txtDbwini.Text
            txtWbwini.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub txtWbwino_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWbwino.EditValueChanged
        If Not TelbeNexGlobals.gfLoading Then
            With TelbeNexGlobals.gProjectData.TELBENEXDesignConditions
                .WinterWBOutdoor = AXConversions.DisplayToTemperature(txtWbwino.Text)
                .WinterHROutdoor = Psychrometrics.WetBulbHR(.WinterDBOutdoor, .WinterWBOutdoor)
            End With
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub

    Private Sub txtWbwino_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtWbwino.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, sender, True, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    Private Sub txtWbwino_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWbwino.Leave
        Dim tDb As Double = AXConversions.DisplayToTemperature(txtDbwino.Text)
        Dim tWb As Double = AXConversions.DisplayToTemperature(txtWbwino.Text)
        Dim HR As Double = Psychrometrics.WetBulbHR(tDb, tWb)
        Dim rHum As Double = Psychrometrics.RelativeHumidity(tDb, HR)
        ' Same test as the other wet-bulb handlers, written as dry bulb less than wet bulb.
        If Val(CStr(tDb)) < Val(CStr(tWb)) Then
            XtraMessageBox.Show("Wet Bulb must be less than or equal to Dry Bulb!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbwino.Text = txtDbwino.Text
            txtWbwino.Focus()
            Exit Sub
        ElseIf txtWbwino.Text = "" Then
            XtraMessageBox.Show("Wet Bulb must be specified!", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbwino.Focus()
            Exit Sub
        ElseIf rHum < 0 Then
            XtraMessageBox.Show("Relative humidity is negative!" & vbCrLf & "Raise Twb or reduce Tdb.", " Stop!", Windows.Forms.MessageBoxButtons.OK)
            txtWbwino.Text = txtDbwino.Text
            txtWbwino.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Loads the chosen city into the project unless gfLoading is set. The city is looked up by the
    ''' city and state text, and a failed lookup clears the selection. Elevation goes to the project
    ''' and to gloElevation before SetAirProperties and before the design temperatures are written,
    ''' because SetDesignTemperatures computes humidity ratios at gloElevation.
    ''' </summary>
    Private Sub cboCity_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCity.SelectedIndexChanged
        If Not TelbeNexGlobals.gfLoading Then
            Dim MyCity As AIRXCities.City
            MyCity = ModuleData.MyLoadedCitiesCollection.City(cboCity.Text, cboState.Text)
            If MyCity IsNot Nothing Then
                ' The elevation box shows the city's value rounded to a whole number in display
                ' units.
                txtElevation.Text = AXConversions.LengthToDisplay(MyCity.Elevation).ToString("0")
                TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.Elevation = MyCity.Elevation
                ' gloElevation must be updated before the humidity ratios below are computed.
                TelbeNexGlobals.gloElevation = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.Elevation '* Note: global variable
                Call Psychrometrics.SetAirProperties()
                '// user data if not loading a saved project
                If (Not gfLoadingSavedData) Then
                    ' Each assignment fires its EditValueChanged handler. Those interim writes
                    ' store "#.0"-rounded values and humidity ratios built from a mix of old and
                    ' new temperatures. SetDesignTemperatures then rewrites all of them from the
                    ' unrounded city data.
                    txtDbsumo.Text = AXConversions.TemperatureToDisplay(MyCity.DesignData.SummerDBOutdoor).ToString("#.0")
                    txtWbsumo.Text = AXConversions.TemperatureToDisplay(MyCity.DesignData.SummerWBOutdoor).ToString("#.0")
                    txtDbsumi.Text = AXConversions.TemperatureToDisplay(MyCity.DesignData.SummerDBIndoor).ToString("#.0")
                    txtWbsumi.Text = AXConversions.TemperatureToDisplay(MyCity.DesignData.SummerWBIndoor).ToString("#.0")
                    txtDbwino.Text = AXConversions.TemperatureToDisplay(MyCity.DesignData.WinterDBOutdoor).ToString("#.0")
                    txtWbwino.Text = AXConversions.TemperatureToDisplay(MyCity.DesignData.WinterWBOutdoor).ToString("#.0")
                    txtDbwini.Text = AXConversions.TemperatureToDisplay(MyCity.DesignData.WinterDBIndoor).ToString("#.0")
                    txtWbwini.Text = AXConversions.TemperatureToDisplay(MyCity.DesignData.WinterWBIndoor).ToString("#.0")
                    SetDesignTemperatures(MyCity)
                End If
                TelbeNexGlobals.gfChangesMade = True
                ' WeatherCity is recorded whether or not the temperatures were copied, so a loaded
                ' saved project also names its city.
                TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WeatherCity = cboCity.Text
            Else
                ' A name that is not found in the loaded collection leaves no city selected.
                cboCity.SelectedIndex = -1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Puts a city's eight design temperatures into the project, with their humidity ratios at
    ''' gloElevation.
    ''' </summary>
    Friend Shared Sub SetDesignTemperatures(ByVal MyCity As AIRXCities.City)
        ' This is Shared and touches only gProjectData, so it does not need an instance of the
        ' control.
        With TelbeNexGlobals.gProjectData.TELBENEXDesignConditions
            .SummerDBOutdoor = MyCity.DesignData.SummerDBOutdoor
            .SummerWBOutdoor = MyCity.DesignData.SummerWBOutdoor
            .SummerDBIndoor = MyCity.DesignData.SummerDBIndoor
            .SummerWBIndoor = MyCity.DesignData.SummerWBIndoor
            .WinterDBOutdoor = MyCity.DesignData.WinterDBOutdoor
            .WinterWBOutdoor = MyCity.DesignData.WinterWBOutdoor
            .WinterDBIndoor = MyCity.DesignData.WinterDBIndoor
            .WinterWBIndoor = MyCity.DesignData.WinterWBIndoor
            ' The humidity ratios come after all eight temperatures are assigned, because each one
            ' reads the dry and wet bulb just stored.
            .SummerHROutdoor = Psychrometrics.WetBulbHR(.SummerDBOutdoor, .SummerWBOutdoor)
            .SummerHRIndoor = Psychrometrics.WetBulbHR(.SummerDBIndoor, .SummerWBIndoor)
            .WinterHROutdoor = Psychrometrics.WetBulbHR(.WinterDBOutdoor, .WinterWBOutdoor)
            .WinterHRIndoor = Psychrometrics.WetBulbHR(.WinterDBIndoor, .WinterWBIndoor)
        End With
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Both combos must hold text. The whole app config is rewritten to TELBENEXAppConfig.xml, not
        ' just the default city.
        If cboCity.Text <> "" And cboState.Text <> "" Then
            ' The lookup uses the combos' text, the same key cboCity_SelectedIndexChanged uses.
            Dim city As AIRXCities.City = ModuleData.MyLoadedCitiesCollection.City(cboCity.Text, cboState.Text)
            ModuleData.TELBENEXAppConfig.DefaultCity = city
            ' The city becomes the configuration's DefaultCity before the whole configuration
            ' object is written out.
            AIRXXML.IO.SaveConfigData("TELBENEXAppConfig.xml", ModuleData.TELBENEXAppConfig, GetType(TELBENEXData.TELBENEXAppConfig), True)
        End If

    End Sub

End Class
