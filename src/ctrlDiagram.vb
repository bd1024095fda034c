' A user control that draws an air-handling unit around a heat-recovery wheel and computes leakage
' airflows from one entered static pressure on each side of the core. Mode 1–4 records which pair
' is entered: 1 = P1/P3, 2 = P1/P4, 3 = P2/P3, 4 = P2/P4. Load fills the boxes from the stored
' defaults or from the unit's saved pressures and derives Mode from which boxes are non-empty.
' Each pressure TextChanged handler blanks the other box on its side and shifts Mode to match.
' CalculateLeakage passes the pair to AirXDLL, writes flows, pressures and drops into the shared
' gTempUnit, and fills all four boxes. CloseMethod later warns when those stored drops exceed
' gloAllowedDP.
#Region " Option Statements "

Option Explicit On
Option Infer Off

#End Region

#Region " Imports Statements "

Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraEditors

#End Region

Public Class ctrlDiagram

#Region " Destination Forms Declarations "
#End Region

#Region " External Data Model Declarations "
#End Region

#Region " Class Level Declarations "

    ''' <summary>
    ''' Fan-layout cycle counter for btnFans. It starts at 0 and is never seeded from
    ''' gTempUnit.FanSetup, so the first click always selects layout 1.
    ''' </summary>
    Dim Index As Integer
    ''' <summary>
    ''' Selects which two of P1–P4 CalculateLeakage uses as inputs; a value outside 1–4 matches no
    ''' Case there, so both input pressures stay 0.
    ''' </summary>
    Dim Mode As Integer
    ''' <summary>
    ''' P1 = outdoor, P2 = supply, P3 = return, P4 = exhaust pressure, held in the internal unit
    ''' that DisplayToPressure returns and that the 249 factor below scales for metric display.
    ''' </summary>
    Dim P3 As Double
    Dim P1 As Double
    Dim P2 As Double
    Dim P4 As Double
    ''' <summary>
    ''' Gate for the TextChanged handlers. It is False until the end of Load and while code writes
    ''' the boxes, so programmatic writes skip the clearing and Mode logic.
    ''' </summary>
    Dim Change As Boolean
    ''' <summary>
    ''' True when the control is opened for a unit being added; Load then takes pressures from the
    ''' global defaults instead of the unit's saved values.
    ''' </summary>
    Private mAddUnit As Boolean

#End Region

#Region " Constructor "
    Public Sub New(ByVal addUnit As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        HasProjectBindings = False
        ' Stays False until btnCalculate succeeds, and any later pressure edit sets it back to
        ' False.
        CanClose = False
        mAddUnit = addUnit
    End Sub
#End Region

#Region " Form Methods "

    Public Overrides Sub CloseMethod()
        Dim strTitle As String = ""
        Dim strMessage As String = ""

        Cursor.Current = Cursors.WaitCursor

        ' gloAllowedDP and both drops are written by CalculateLeakage, so this check reflects the
        ' most recent calculation. The message only warns and does not stop the close.
        If gTempUnit.SupplyPressureDrop > gloAllowedDP Or gTempUnit.ExhaustPressureDrop > gloAllowedDP Then

            strMessage = "There is a problem with the core pressure drop."

            If gTempUnit.SupplyPressureDrop > gloAllowedDP Then
                strMessage &= ControlChars.NewLine & ControlChars.NewLine _
                            & "The supply-side core pressure drop exceeds the allowable pressure drop," _
                            & ControlChars.NewLine & "which is " & PressureToDisplay(gloAllowedDP) _
                            & IIf(gloMetric = True, " Pascals", " in.wc").ToString
            End If
            If gTempUnit.ExhaustPressureDrop > gloAllowedDP Then
                strMessage &= ControlChars.NewLine & ControlChars.NewLine _
                            & "The exhaust-side core pressure drop exceeds the allowable pressure drop," _
                            & ControlChars.NewLine & "which is " & PressureToDisplay(gloAllowedDP) _
                            & IIf(gloMetric = True, " Pascals", " in.wc").ToString
            End If
            strMessage &= ControlChars.NewLine & ControlChars.NewLine _
             & "You might consider the use of a cassette with a larger diameter wheel."
            strMessage &= ControlChars.NewLine _
             & "In order to do this, you need to delete this unit from the project list and select a different one"
            strTitle = "Pressure Drop Check"

            XtraMessageBox.Show(strMessage, strTitle, MessageBoxButtons.OK, MessageBoxIcon.None)

        End If
        ' Set whether or not the warning was shown.
        gfFans = True
    End Sub
#End Region

#Region " Form Tables and Queries"

#End Region

#Region " Events "

#Region " OnLoad "
    Private Sub ctrlDiagram_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Binding is refreshed first so that gTempUnit is current before the image, title and
        ' pressure boxes read from it.
        RefreshBinding()

        ' A Wheels value other than 1 or 2 leaves whatever image the designer assigned.
        If gTempUnit.Wheels = 1 Then
            Image1.Image = My.Resources.WheelSingle
        ElseIf gTempUnit.Wheels = 2 Then
            Image1.Image = My.Resources.WheelDual
        End If

        Text = "Diagram for: " & gTempUnit.OEMmodelName _
                    & IIf(gTempUnit.Sensible = True, " (S)", "").ToString _
                    & " with standard matrix."

        If MyLoadedCustomer.TELBENEXCustomerName = "airxthybar" Or MyLoadedCustomer.TELBENEXCustomerName = "airxmivoto" Then
            btnFans.Visible = False
            btnSetDefaults.Visible = False
            btnRestoreDefaults.Visible = False
        End If

        ' The diagram opens in the saved fan layout, but Index still starts at 0.
        ToggleFans(gTempUnit.FanSetup)

        Mode = giModeS
        'Assign the stored pressure values to the text boxes.

        If gbOAPlenumS = True Then
            ' In the gbOAPlenumS branch only txtP1 is filled, and in the other branch only txtP2,
            ' so exactly one supply-side box starts with text. Change is still False here, so
            ' these writes do not trigger the clearing logic.
            If mAddUnit Then
                txtP1.Text = PressureToDisplay(gdOAPressureS)

                txtP2.Text = ""
                P1 = gdOAPressureS
            Else
                txtP1.Text = Format(PressureToDisplay(gTempUnit.OutdoorPressure), "#,##0.##")
                txtP2.Text = ""
                P1 = gTempUnit.OutdoorPressure
            End If
        Else
            If mAddUnit Then
                txtP1.Text = ""
                txtP2.Text = PressureToDisplay(gdOAPressureS)
                P2 = gdOAPressureS
            Else
                txtP1.Text = ""
                txtP2.Text = Format(PressureToDisplay(gTempUnit.SupplyPressure), "#,##0.##")
                P2 = gTempUnit.SupplyPressure
            End If
        End If

        ' Same rule for the exhaust side: gbRAPlenumS picks txtP3 (return) over txtP4 (exhaust).
        If gbRAPlenumS = True Then
            If mAddUnit Then
                txtP3.Text = PressureToDisplay(gdRAPressureS)
                txtP4.Text = ""
                P3 = gdRAPressureS
            Else
                txtP3.Text = Format(PressureToDisplay(gTempUnit.ReturnPressure), "#,##0.##")
                txtP4.Text = ""
                P3 = gTempUnit.ReturnPressure
            End If
        Else
            If mAddUnit Then
                txtP3.Text = ""
                txtP4.Text = PressureToDisplay(gdRAPressureS)
                P4 = gdRAPressureS
            Else
                txtP3.Text = ""
                txtP4.Text = Format(PressureToDisplay(gTempUnit.ExhaustPressure), "#,##0.##")
                P4 = gTempUnit.ExhaustPressure
            End If
        End If

        ' Mode is re-derived from the filled boxes rather than trusted from giModeS. For example,
        ' P1 filled and P3 empty gives Mode 2 (outdoor plus exhaust).
        If txtP1.Text <> "" Then
            If txtP3.Text <> "" Then
                giModeS = 1
                Mode = 1
            Else
                giModeS = 2
                Mode = 2
            End If
        Else
            If txtP3.Text <> "" Then
                giModeS = 3
                Mode = 3
            Else
                giModeS = 4
                Mode = 4
            End If

        End If

        lblModel.Text = gTempUnit.OEMmodelName.ToString _
                        & IIf(gTempUnit.Sensible = True, " (S)", "").ToString
        lblUnitTag.Text = gTempUnit.UnitTag

        ' Format "#" shows whole units and gives an empty string for zero. Writing these labels
        ' fires their TextChanged handlers, which store the shown value back into gTempUnit.
        lblFreshFlow.Text = VolumeFlowToDisplay(gTempUnit.FreshSupplyFlow).ToString("#")
        lblActualExhaustFlow.Text = VolumeFlowToDisplay(gTempUnit.ExhaustReturnFlow).ToString("#")

        lblSIMetricUnits.Text = IIf(gloMetric, "Pressure is in Pa    Flow is in cu. m/h", "Pressure is in in.wc   Flow is in cfm").ToString

        Cursor.Current = Cursors.Default
        ' Enabled only after all boxes are filled, so user edits from now on run the TextChanged
        ' logic.
        Change = True

    End Sub
#End Region

    Private Sub ctrlDiagram_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus

    End Sub

    Private Sub ctrlDiagram_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible = True Then
        End If
    End Sub

#Region "Button_Events"

    Private Sub btnFans_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnFans.Click

        'Toggle the location of the fans on the diagram
        Index += 1
        ' Cycles through layouts 1, 2, 3. A count of 4 wraps to 1, and 0 or below is forced to 1.
        If Index >= 4 Then Index = 1
        If Index <= 1 Then Index = 1
        ToggleFans(Index)

        ' Every pressure and result is cleared because a new fan layout invalidates the previous
        ' calculation. While Change is True, each cleared box also runs its own TextChanged
        ' handler.
        txtP1.Text = ""
        txtP2.Text = ""
        txtP3.Text = ""
        txtP4.Text = ""
        lblOutdoorAirFlow.Text = ""
        lblReturnAirFlow.Text = ""
        lblSupplyFlow.Text = ""
        lblExhaustFlow.Text = ""
        CanClose = False
    End Sub

    ''' <summary>
    ''' Index 1 shows the supply and exhaust fans, 2 the outdoor and return fans, and 3 the outdoor
    ''' and exhaust fans. Any other value changes no images but is still saved as FanSetup.
    ''' </summary>
    Public Sub ToggleFans(ByVal Index As Integer)

        'Toggle the location of the fans on the diagram
        Select Case Index
            Case 1
                imgExhaustAir.Visible = True
                imgSupplyAir.Visible = True
                imgReturnAir.Visible = False
                imgOutdoorAir.Visible = False
            Case 2
                imgExhaustAir.Visible = False
                imgSupplyAir.Visible = False
                imgReturnAir.Visible = True
                imgOutdoorAir.Visible = True
            Case 3
                imgExhaustAir.Visible = True
                imgSupplyAir.Visible = False
                imgReturnAir.Visible = False
                imgOutdoorAir.Visible = True
        End Select
        gTempUnit.FanSetup = Index
    End Sub

    Private Sub btnRestoreDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestoreDefaults.Click

        RestoreDefaults()

    End Sub

    ''' <summary>
    ''' Resets the global defaults and the boxes to -0.1 on the outdoor and return sides (Mode 1).
    ''' </summary>
    Public Sub RestoreDefaults()
        'Restore the pressure values to their system defaults.
        giModeS = 1
        Mode = 1

        ' When Change is True, this write triggers txtP1_TextChanged, which blanks txtP2 and sets
        ' P1 from the text. Setting txtP2 to empty on the next line then raises no event.
        txtP1.Text = PressureToDisplay(-0.1).ToString("0.0")
        gbOAPlenumS = True
        gdOAPressureS = -0.1

        txtP2.Text = ""

        txtP3.Text = PressureToDisplay(-0.1).ToString("0.0")
        gbRAPlenumS = True
        gdRAPressureS = -0.1

        txtP4.Text = ""

    End Sub

    Private Sub btnSetDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetDefaults.Click

        SetDefaults()

    End Sub

    ''' <summary>
    ''' Saves the boxes as the global defaults for later units. Nothing is saved while gfLoading is
    ''' True, although Mode is still copied from giModeS at the end.
    ''' </summary>
    Public Sub SetDefaults()
        If gfLoading = False Then
            ' The checks run in this order: two values on one side, then no value on a side. After
            ' CalculateLeakage all four boxes are filled, so this rejects the save until the user
            ' edits one box per side, which clears its partner.
            If txtP1.Text <> "" And txtP2.Text <> "" Then
                XtraMessageBox.Show("Define only one pressure per side", "Reset Pressures", MessageBoxButtons.OK, MessageBoxIcon.None)
                Exit Sub
            ElseIf txtP3.Text <> "" And txtP4.Text <> "" Then
                XtraMessageBox.Show("Define only one pressure per side", "Reset Pressures", MessageBoxButtons.OK, MessageBoxIcon.None)
                Exit Sub
            ElseIf txtP1.Text = "" And txtP2.Text = "" Then
                XtraMessageBox.Show("Define at least one pressure per side", "Reset Pressures", MessageBoxButtons.OK, MessageBoxIcon.None)
                Exit Sub
            ElseIf txtP3.Text = "" And txtP4.Text = "" Then
                XtraMessageBox.Show("Define at least one pressure per side", "Reset Pressures", MessageBoxButtons.OK, MessageBoxIcon.None)
                Exit Sub
            Else
                ' The chosen pair sets the plenum flags and giModeS with the same 1–4 mapping that
                ' Load uses.
                If txtP1.Text <> "" Then
                    gbOAPlenumS = True
                    gdOAPressureS = DisplayToPressure(txtP1.Text)
                    If txtP3.Text <> "" Then
                        gbRAPlenumS = True
                        gdRAPressureS = DisplayToPressure(txtP3.Text)
                        giModeS = 1
                    Else
                        gbRAPlenumS = False
                        gdRAPressureS = DisplayToPressure(txtP4.Text)
                        giModeS = 2
                    End If
                Else
                    gbOAPlenumS = False
                    gdOAPressureS = DisplayToPressure(txtP2.Text)
                    If txtP3.Text <> "" Then
                        gbRAPlenumS = True
                        gdRAPressureS = DisplayToPressure(txtP3.Text)
                        giModeS = 3
                    Else
                        gbRAPlenumS = False
                        gdRAPressureS = DisplayToPressure(txtP4.Text)
                        giModeS = 4
                    End If
                End If
            End If
            If txtP3.Text <> "" Then
                gbRAPlenumS = True
                gdRAPressureS = DisplayToPressure(txtP3.Text)
            Else
                gbRAPlenumS = False
                gdRAPressureS = DisplayToPressure(txtP4.Text)
            End If
        End If
        Mode = giModeS

    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click

        ' At least one box per side must hold text. Having both boxes on a side filled is not
        ' rejected here, because the TextChanged handlers normally keep only one.
        If (txtP1.Text = "" And txtP2.Text = "") Or (txtP3.Text = "" And txtP4.Text = "") Then

            Dim strMsg As String = "Please Enter Pressure Values"
            XtraMessageBox.Show(strMsg, "Enter Values", MessageBoxButtons.OK, MessageBoxIcon.None)

            Exit Sub
        Else

            Cursor.Current = Cursors.WaitCursor
            'Use the selected input values to calculate the airflows

            CalculateLeakage()
            ' Set after CalculateLeakage because its writes to the boxes raise TextChanged, and
            ' every handler resets CanClose to False.
            CanClose = True
            Cursor.Current = Cursors.Default

        End If

    End Sub

    Public Sub CalculateLeakage()
        Dim Calculator As AirXDLL.Calculate
        Dim AllErrors As List(Of AirXDLL.ErrFlags)
        Dim LeakInputs As New AirXDLL.Inputs

        ' Declare variables to retrieve from air core leakage function
        Dim ReturnPress As Double, SupplyPress As Double

        ' SSPresT and ESPresT tell the calculator where each supplied pressure is measured
        ' ("oa"/"sa" on the supply side, "ra"/"ea" on the exhaust side). The plenum flags are
        ' updated to match the entered pair.
        Select Case Mode
            Case 1
                SupplyPress = P1
                ReturnPress = P3
                LeakInputs.SSPress = P1
                LeakInputs.ESPress = P3
                LeakInputs.SSPresT = "oa"
                LeakInputs.ESPresT = "ra"
                gbOAPlenumS = True
                gbRAPlenumS = True
            Case 2
                SupplyPress = P1
                ReturnPress = P4
                LeakInputs.SSPress = P1
                LeakInputs.ESPress = P4
                LeakInputs.SSPresT = "oa"
                LeakInputs.ESPresT = "ea"
                gbOAPlenumS = True
                gbRAPlenumS = False
            Case 3
                SupplyPress = P2
                ReturnPress = P3
                LeakInputs.SSPress = P2
                LeakInputs.ESPress = P3
                LeakInputs.SSPresT = "sa"
                LeakInputs.ESPresT = "ra"
                gbOAPlenumS = False
                gbRAPlenumS = True
            Case 4
                SupplyPress = P2
                ReturnPress = P4
                LeakInputs.SSPress = P2
                LeakInputs.ESPress = P4
                LeakInputs.SSPresT = "sa"
                LeakInputs.ESPresT = "ea"
                gbOAPlenumS = False
                gbRAPlenumS = False
        End Select
        LeakInputs.FreshFlow = gTempUnit.FreshSupplyFlow
        LeakInputs.Wheels = gTempUnit.Wheels
        LeakInputs.OutFlow = gTempUnit.ExhaustReturnFlow
        LeakInputs.FanEff = gTempUnit.FanEfficiency
        LeakInputs.Elevation = gloElevation
        ' The calculator reads its configuration from a fixed folder under the user's Documents
        ' directory.
        LeakInputs.ConfigFileLocation = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\MeldaLor ERC 5.0\"
        LeakInputs.ModelID = gsLeakageModel
        Dim Return1 As New AirXDLL.Outputs

        Calculator = New AirXDLL.Calculate
        AllErrors = New List(Of AirXDLL.ErrFlags)

        ' Return1 is filled by the calculator, and its AllowedDP replaces gloAllowedDP for the
        ' next CloseMethod check.
        Calculator.CalculateLeakage(LeakInputs, Return1, AllErrors)

        gTempUnit.EATR = Return1.EATR
        gTempUnit.OACF = Return1.OACF

        gTempUnit.OutdoorFlow = Return1.OutdoorFlow
        gTempUnit.TotalSupplyFlow = Return1.SupplyFlow

        gTempUnit.TotalReturnFlow = Return1.ReturnFlow

        gTempUnit.ExhaustFlow = Return1.ExhaustFlow
        gTempUnit.FanPower = Return1.FanPower
        gloAllowedDP = Return1.AllowedDP

        lblEATR.Text = gTempUnit.EATR.ToString("0.0")
        lblOACF.Text = gTempUnit.OACF.ToString("0.00")

        lblOutdoorAirFlow.Text = VolumeFlowToDisplay(gTempUnit.OutdoorFlow).ToString("#")
        lblSupplyFlow.Text = VolumeFlowToDisplay(gTempUnit.TotalSupplyFlow).ToString("#")

        lblReturnAirFlow.Text = VolumeFlowToDisplay(gTempUnit.TotalReturnFlow).ToString("#")

        lblExhaustFlow.Text = VolumeFlowToDisplay(gTempUnit.ExhaustFlow).ToString("#")

        ' The pressure not entered on each side is found by carrying the entered one across the
        ' core drop. Supply = outdoor − drop, and outdoor = supply + drop. For example, outdoor
        ' −0.10 with SupPressDrop 0.50 gives supply −0.60, and supply −0.60 gives outdoor −0.10.
        ' Exhaust = return − drop, and return = exhaust + drop.
        Select Case Mode
            Case 1
                gTempUnit.SupplyPressure = SupplyPress - Return1.SupPressDrop
                gTempUnit.ExhaustPressure = ReturnPress - Return1.ExhPressDrop
                gTempUnit.OutdoorPressure = DisplayToPressure(txtP1.Text)
                gTempUnit.ReturnPressure = DisplayToPressure(txtP3.Text)
                P1 = SupplyPress
                P2 = gTempUnit.SupplyPressure
                P3 = ReturnPress
                P4 = gTempUnit.ExhaustPressure
            Case 2
                gTempUnit.SupplyPressure = SupplyPress - Return1.SupPressDrop
                gTempUnit.ReturnPressure = ReturnPress + Return1.ExhPressDrop
                gTempUnit.OutdoorPressure = DisplayToPressure(txtP1.Text)
                gTempUnit.ExhaustPressure = DisplayToPressure(txtP4.Text)
                P1 = SupplyPress
                P2 = gTempUnit.SupplyPressure
                P4 = ReturnPress
                P3 = gTempUnit.ReturnPressure
            Case 3
                gTempUnit.OutdoorPressure = SupplyPress + Return1.SupPressDrop
                gTempUnit.ExhaustPressure = ReturnPress - Return1.ExhPressDrop
                gTempUnit.SupplyPressure = DisplayToPressure(txtP2.Text)
                gTempUnit.ReturnPressure = DisplayToPressure(txtP3.Text)
                P2 = SupplyPress
                P1 = gTempUnit.OutdoorPressure
                P3 = ReturnPress
                P4 = gTempUnit.ExhaustPressure
            Case 4
                gTempUnit.OutdoorPressure = SupplyPress + Return1.SupPressDrop
                gTempUnit.ReturnPressure = ReturnPress + Return1.ExhPressDrop
                gTempUnit.SupplyPressure = DisplayToPressure(txtP2.Text)
                gTempUnit.ExhaustPressure = DisplayToPressure(txtP4.Text)
                P2 = SupplyPress
                P1 = gTempUnit.OutdoorPressure
                P4 = ReturnPress
                P3 = gTempUnit.ReturnPressure
        End Select
        gTempUnit.OAPlenumS = gbOAPlenumS
        gTempUnit.RAPlenumS = gbRAPlenumS
        gTempUnit.ExhaustPressureDrop = Return1.ExhPressDrop
        gTempUnit.SupplyPressureDrop = Return1.SupPressDrop
        ' Change is lowered so that filling all four boxes does not make each handler blank its
        ' partner.
        Change = False
        ' With metric on, P × 249 is shown as whole pascals; otherwise two decimals in in.wc. For
        ' example, −0.10 shows as "-25" or "-0.10".
        txtP1.Text = IIf(gloMetric, (249 * P1).ToString("#0"), P1.ToString("#0.00")).ToString
        txtP2.Text = IIf(gloMetric, (249 * P2).ToString("#0"), P2.ToString("#0.00")).ToString
        txtP3.Text = IIf(gloMetric, (249 * P3).ToString("#0"), P3.ToString("#0.00")).ToString
        txtP4.Text = IIf(gloMetric, (249 * P4).ToString("#0"), P4.ToString("#0.00")).ToString
        Change = True
    End Sub
#End Region

    ''' <summary>
    ''' The four pressure handlers follow one pattern. They blank the partner box with Change
    ''' lowered so the partner's handler skips, store the new value, move Mode to the pair that now
    ''' includes this box, and clear the stale EATR/OACF results.
    ''' </summary>
    Private Sub txtP1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP1.TextChanged
        If Change = True Then
            Change = False
            txtP2.Text = ""
            Change = True
            P1 = DisplayToPressure(txtP1.Text)
            ' Editing outdoor (P1) swaps supply for outdoor in Mode: 3→1 and 4→2. Modes 1 and 2
            ' already use P1 and are left as they are.
            If Mode = 3 Then
                Mode = 1
            End If
            If Mode = 4 Then
                Mode = 2
            End If
            lblEATR.Text = ""
            lblOACF.Text = ""
        End If
        ' Runs even when Change is False, so a calculation's own box writes also reset CanClose.
        CanClose = False
    End Sub
    Private Sub txtP1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtP1.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        ' A key code that comes back as 0 is treated as rejected and swallowed by setting Handled.
        GlobalFunctions.NumericInput(KeyAscii, eventSender, True, True)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtP2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP2.TextChanged
        If Change = True Then
            Change = False
            txtP1.Text = ""
            Change = True
            P2 = DisplayToPressure(txtP2.Text)
            ' Editing supply (P2) maps 1→3 and 2→4.
            If Mode = 1 Then
                Mode = 3
            End If
            If Mode = 2 Then
                Mode = 4
            End If
            lblEATR.Text = ""
            lblOACF.Text = ""
        End If
        CanClose = False
    End Sub
    Private Sub txtP2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtP2.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, eventSender, True, True)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    Private Sub txtP3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP3.TextChanged
        If Change = True Then
            Change = False
            txtP4.Text = ""
            Change = True
            P3 = DisplayToPressure(txtP3.Text)
            ' Editing return (P3) maps 2→1 and 4→3.
            If Mode = 2 Then
                Mode = 1
            End If
            If Mode = 4 Then
                Mode = 3
            End If
            lblEATR.Text = ""
            lblOACF.Text = ""
        End If
        CanClose = False
    End Sub

    Private Sub txtP3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtP3.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, eventSender, True, True)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtP4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP4.TextChanged
        If Change = True Then
            Change = False
            txtP3.Text = ""
            Change = True
            P4 = DisplayToPressure(txtP4.Text)
            ' Editing exhaust (P4) maps 1→2 and 3→4.
            If Mode = 1 Then
                Mode = 2
            End If
            If Mode = 3 Then
                Mode = 4
            End If
            lblEATR.Text = ""
            lblOACF.Text = ""
        End If
        CanClose = False
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closes the hosting form, if any, rather than the control itself.
        If Not Me.ParentForm Is Nothing Then Me.ParentForm.Close()
    End Sub

    ''' <summary>
    ''' Copies the displayed flow back into gTempUnit, so the stored value becomes the rounded
    ''' display value. For example, 1234.6 shown as "1235" is stored from "1235". A zero flow
    ''' displays as empty and is not written back.
    ''' </summary>
    Private Sub lblActualExhaustFlow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblActualExhaustFlow.TextChanged
        If lblActualExhaustFlow.Text <> "" Then
            gTempUnit.ExhaustReturnFlow = DisplayToVolumeFlow(lblActualExhaustFlow.Text)
        End If
    End Sub

    Private Sub lblFreshFlow_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFreshFlow.TextChanged
        If lblFreshFlow.Text <> "" Then
            gTempUnit.FreshSupplyFlow = DisplayToVolumeFlow(lblFreshFlow.Text)
        End If
    End Sub
#End Region

End Class
