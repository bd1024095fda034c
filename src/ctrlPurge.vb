' Runs a purge-setup screen for a wheel unit. The user enters one pressure per side, chooses
' either a purge angle or an allowable EATR, and the form runs the external leakage calculation
' and shows the resulting flows. On load, the pressure boxes are filled either from the stored
' defaults (when adding a unit) or from the unit's last results, and Mode is derived from which
' boxes are filled. The four TextChanged handlers keep one box per side and adjust Mode, using the
' Change flag so their own edits do not cascade. cmdCalculate_Click calls CalculateLeakageP, which
' writes its results into the shared gTempUnit and globals and then rewrites all four boxes.
Imports DevExpress.XtraEditors
Imports TELBENEXData.Calc_Wheel
Imports TELBENEXData.TELBENEXModels
Imports AIRXXML
Imports TELBENEXData
Imports TELBENEXData.TelbeNexUnit
Partial Public Class ctrlPurge
    Inherits TelbeNexBaseForm

    ''' <summary>
    ''' Fan-layout counter advanced by cmdFans_Click. It starts at 0, so the first click selects
    ''' layout 1.
    ''' </summary>
    Dim Index As Integer

    Dim P3 As Double '  Pressure on Exh\Ret
    Dim P1 As Double '  Pressure on OA\Supply
    Dim P2 As Double '  Pressure on OA\Supply
    Dim P4 As Double '   Pressure on Exh\Ret
    Dim Loading As Boolean
    ''' <summary>
    ''' Re-entrancy guard for the pressure TextChanged handlers. While it is False, their
    ''' clear-and-parse logic is skipped. It stays False until the end of Load, so filling the boxes
    ''' there does not clear sibling boxes or move Mode.
    ''' </summary>
    Dim Change As Boolean
    ''' <summary>
    ''' When True, the next txtPurge_EditValueChanged skips its range clamping. The handler resets
    ''' it to False each time it runs.
    ''' </summary>
    Dim mfChMethod As Boolean
    Dim TargetEATR As Double
    Dim SAPressure As Double
    Dim RAPressure As Double
    Dim EAPressure As Double
    Dim OAPressure As Double
    Dim DeltaPSupply As Double
    Dim DeltaPReturn As Double
    Dim B As Double
    Dim Bmod As Double
    Dim Bmodsupply As Double
    Dim Bmodpurge As Double
    Dim Rim As Double
    Dim OD As Double
    Dim Seal As Double
    Dim Hub As Double
    Dim SealPath As Double
    Dim Core As Double
    Dim L As Double
    Dim Spacing As Double
    Dim RPM As Double
    Dim Void As Double
    Dim H As Double
    Dim WheelFlowArea As Double
    Dim PurgeFlow As Double
    Dim SupplyArea As Double
    Dim PurgeArea As Double
    Dim SAFlowIn As Double
    Dim RAFlowOut As Double
    Dim SAFlow As Double
    Dim RAFlow As Double
    Dim OuterSealLeakage As Double
    Dim InnerSealLeakage As Double
    Dim FreshAirAdded As Double
    Dim OACF As Double
    Dim EATR As Double
    Dim OATTotal As Double
    Dim EATTotal As Double
    Dim NSpokes As Integer
    ''' <summary>
    ''' Pressure-pair code. 1 = P1 with P3, 2 = P1 with P4, 3 = P2 with P3, 4 = P2 with P4. The
    ''' supply side uses P1 or P2, and the exhaust side uses P3 or P4.
    ''' </summary>
    Dim Mode As Integer
    Dim PSup As Double
    Dim PExh As Double
    ''' <summary>
    ''' Half of this rectangle's height is used as the radius passed to DrawAngleLine.
    ''' </summary>
    Dim AngleDrawingRect As System.Drawing.Rectangle
    Private m_BufferBitmap As Bitmap '  offscreen bitmap
    Private m_BufferGraphics As Graphics '  graphics for offscreen bitmap
    Dim centerlineTop As Point
    Dim centerlineBottom As Point
    Dim AngleSetFlag As Boolean = False
    Dim lineRadius As Integer, lineAngle As Double
    ''' <summary>
    ''' True when the form was opened to add a unit. Load then seeds the pressures from the saved
    ''' defaults instead of the unit's stored pressures.
    ''' </summary>
    Private mAddUnit As Boolean

    Public Sub New(ByVal addUnit As Boolean)
        MyBase.new()

        InitializeComponent()
        HasProjectBindings = False
        CanClose = False
        mAddUnit = addUnit
        ' Wires the paint handler for the angle picture box in code, not with a Handles clause.
        AddHandler PictureBox2.Paint, AddressOf PictureBox2_Paint
    End Sub

    Public Overrides Sub RefreshBinding()
    End Sub

    Private Sub ctrlPurge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Picks the plain wheel picture by wheel count. Counts other than 1 or 2 leave the image
        ' unchanged.
        If gTempUnit.Wheels = 1 Then
            PictureBox3.Image = My.Resources.WheelSingle
        ElseIf gTempUnit.Wheels = 2 Then
            PictureBox3.Image = My.Resources.WheelDual
        End If

        RefreshBinding()

        ' Loads the leakage model named by gsLeakageModel. Its data supplies the wheel geometry
        ' fields below and the allowed pressure drop.
        Dim MyModel As TELBENEXData.TELBENEXModels.Model = MyLoadedModelsCollection.Model(gsLeakageModel, True)

        'turn off purge fans for Custom designs
        If MyLoadedCustomer.TELBENEXCustomerName = "airxthybar" Or MyLoadedCustomer.TELBENEXCustomerName = "airxmivoto" Then
            Me.cmdFans.Visible = False
            Me.cmdSetDefaults.Visible = False
            Me.cmdRestoreDefaults.Visible = False
        End If

        ' Set up calculation values.
        Seal = MyModel.ModelData.SEALDIM
        Rim = MyModel.ModelData.WHEELOD
        Hub = MyModel.ModelData.WHEELID
        Core = MyModel.ModelData.WHEELDEPTH
        Spacing = MyModel.ModelData.SPACING
        Void = 100 * MyModel.ModelData.VOIDFRACTION
        RPM = MyModel.ModelData.WHEELRPM
        NSpokes = MyModel.ModelData.NUMSPOKES
        B = MyModel.ModelData.B1
        ' Stored globally so CloseMethod can compare the calculated core pressure drops against
        ' it.
        gloAllowedDP = MyModel.ModelData.MAXDELTA
        OD = MyModel.ModelData.WHEELOD
        L = MyModel.ModelData.SEALDIM

        CanClose = False

        Me.Text = "Diagram for: " & gTempUnit.OEMmodel & " with channel matrix and purge."

        ' Applies the unit's saved fan layout before the pressure boxes are filled.
        Call ToggleFans(gTempUnit.FanSetup)
        Mode = giModeC
        ' Supply side: the plenum flag decides whether the pressure goes in the OA box (P1) or the
        ' Supply box (P2), and the other box is blanked. With mAddUnit, the value comes from the
        ' saved defaults; otherwise it comes from the unit's last pressures, formatted to two
        ' decimals.
        If gbOAPlenumC Then
            If mAddUnit Then
                txtP1.Text = AXConversions.PressureToDisplay(gdOAPressureC)
                P1 = gdOAPressureC
                txtP2.Text = ""
            Else
                txtP1.Text = Format(AXConversions.PressureToDisplay(gTempUnit.OutdoorPressure), "#,##0.##")
                txtP2.Text = ""
                P1 = gTempUnit.OutdoorPressure
            End If
        Else
            If mAddUnit Then
                txtP1.Text = ""
                txtP2.Text = AXConversions.PressureToDisplay(gdOAPressureC)
                P2 = gdOAPressureC
            Else
                txtP1.Text = ""
                txtP2.Text = Format(AXConversions.PressureToDisplay(gTempUnit.SupplyPressure), "#,##0.##")
                P2 = gTempUnit.SupplyPressure
            End If
        End If

        ' Exhaust side, handled the same way: the RA box (P3) is used when the RA plenum flag is
        ' set, otherwise the EA box (P4).
        If gbRAPlenumC Then
            If mAddUnit Then
                txtP3.Text = AXConversions.PressureToDisplay(gdRAPressureC)
                P3 = gdRAPressureC
                txtP4.Text = ""
            Else
                txtP3.Text = Format(AXConversions.PressureToDisplay(gTempUnit.ReturnPressure), "#,##0.##")
                txtP4.Text = ""
                P3 = gTempUnit.ReturnPressure
            End If
        Else
            If mAddUnit Then
                txtP3.Text = ""
                txtP4.Text = AXConversions.PressureToDisplay(gdRAPressureC)
                P4 = gdRAPressureC
            Else
                txtP3.Text = ""
                txtP4.Text = Format(AXConversions.PressureToDisplay(gTempUnit.ExhaustPressure), "#,##0.##")
                P4 = gTempUnit.ExhaustPressure
            End If
        End If

        ' Derives Mode from which boxes are non-empty, matching the case codes in
        ' CalculateLeakageP. For example, filled OA and EA boxes give Mode 2. The same value is
        ' also written to giModeS.
        If txtP1.Text <> "" Then
            If txtP3.Text <> "" Then
                giModeS = 1
                Mode = 1
            Else
                giModeS = 2
                Mode = 2
            End If
        ElseIf txtP3.Text <> "" Then
            giModeS = 3
            Mode = 3
        Else
            giModeS = 4
            Mode = 4
        End If

        lblModel.Text = gTempUnit.OEMmodelName
        lblUnitTag.Text = gTempUnit.UnitTag
        lblFreshFlow.Text = AXConversions.VolumeFlowToDisplay(gTempUnit.FreshSupplyFlow).ToString("#")
        lblActualExhaustFlow.Text = AXConversions.VolumeFlowToDisplay(gTempUnit.ExhaustReturnFlow).ToString("#")

        lblSIMetricUnits.Text = IIf(gloMetric, "Pressure is in Pa    Flow is in cu. m/h", "Pressure is in in.wc   Flow is in cfm").ToString

        ' From here on, typing in a pressure box clears the other box on its side and updates
        ' Mode.
        Change = True '"Ok." to change any user-changed pressure field , ie commands to change the other.

        optPurge.SelectedIndex = 1
        ' Calls the handler directly, so the method label and purge text are set even if the event
        ' does not fire for this index.
        optPurge_SelectedIndexChanged(optPurge, Nothing)
        ' Resets the stored purge angle to the offset, which corresponds to a displayed angle of
        ' 0.
        gTempUnit.PurgeAngle = gdPAOffset

        Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub ctrlPurge_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
        End If
    End Sub

    ''' <summary>
    ''' Shows the fan images for layout 1, 2 or 3 and saves the layout on the unit. Any other value
    ''' leaves the images as they are but is still saved.
    ''' </summary>
    Public Sub ToggleFans(ByVal Index As Integer)

        Select Case Index
            Case 1 'Supply fans
                Me.imgExhaustAir.Visible = True
                Me.imgSupplyAir.Visible = True
                Me.imgReturnAir.Visible = False
                Me.imgOutdoorAir.Visible = False
            Case 2 'Exhaust Fans
                Me.imgExhaustAir.Visible = False
                Me.imgSupplyAir.Visible = False
                Me.imgReturnAir.Visible = True
                Me.imgOutdoorAir.Visible = True
            Case 3
                Me.imgExhaustAir.Visible = True
                Me.imgSupplyAir.Visible = False
                Me.imgReturnAir.Visible = False
                Me.imgOutdoorAir.Visible = True
        End Select

        gTempUnit.FanSetup = Index

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click


    End Sub

    ''' <summary>
    ''' Warns when either core pressure drop from the last calculation exceeds gloAllowedDP. The
    ''' message only informs; nothing here stops the close. gfFans is set in every case.
    ''' </summary>
    Public Overrides Sub CloseMethod()

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        If gTempUnit.SupplyPressureDrop > gloAllowedDP Or gTempUnit.ExhaustPressureDrop > gloAllowedDP Then
            Dim strm As String = "There is a problem with the core pressure drop."
            If gTempUnit.SupplyPressureDrop > gloAllowedDP Then
                strm = strm & vbCrLf & vbCrLf & "The supply-side core pressure drop exceeds the allowable pressure drop,"
                strm = strm & vbCrLf & "which is " & AXConversions.PressureToDisplay(gloAllowedDP) & IIf(gloMetric, " Pascals", " in.wc").ToString
            End If
            If gTempUnit.ExhaustPressureDrop > gloAllowedDP Then
                strm = strm & vbCrLf & vbCrLf & "The exhaust-side core pressure drop exceeds the allowable pressure drop,"
                strm = strm & vbCrLf & "which is " & AXConversions.PressureToDisplay(gloAllowedDP) & IIf(gloMetric, " Pascals", " in.wc").ToString
            End If
            strm = strm & vbCrLf & vbCrLf & "You might consider the use of a cassette with a larger diameter wheel."
            strm = strm & vbCrLf & "In order to do this, you need to delete this unit from the project list and select a different one"

            Dim strt As String = "Pressure Drop Check"
            XtraMessageBox.Show(strm, strt, MessageBoxButtons.OK, MessageBoxIcon.None)
        End If
        gfFans = True
    End Sub

    Private Sub cmdCalculate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalculate.Click

        ' Each side needs at least one pressure before the leakage calculation can run.
        If (txtP1.Text = "" And txtP2.Text = "") Or (txtP3.Text = "" And txtP4.Text = "") Then
            Dim strm As String = "Please Enter Pressure Values"
            DevExpress.XtraEditors.XtraMessageBox.Show(strm, "Enter Values", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.None)
            Exit Sub
        End If
        CanClose = False

        ' Lets pending UI messages process before the calculation runs.
        System.Windows.Forms.Application.DoEvents()

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Must run first, because it updates the flows and the purge angle on gTempUnit that the
        ' effectiveness call and the angle drawing below read.
        CalculateLeakageP()


        With gTempUnit

            Call RatedEffectiveness(gsLeakageModel, 0.075 / gloAirDensity * .FreshSupplyFlow, 0.075 / gloAirDensity * .ExhaustReturnFlow)

            ' The angle line is drawn using half the height of the drawing rectangle as its
            ' radius.
            Dim radius As Integer = CInt((AngleDrawingRect.Bottom - AngleDrawingRect.Top) / 2)
            Dim angle As Double

            ' Converts the part of the purge angle above the offset into radians. For example,
            ' with a stored angle of 12 and an offset of 2, the result is 10 × 3.14159 / 180 ≈
            ' 0.1745.
            angle = (.PurgeAngle - gdPAOffset) * (3.14159 / 180)
            ' A stored angle below the offset would give a negative angle, so the drawn angle and
            ' the stored angle are set to 0 after the warning.
            If .PurgeAngle < gdPAOffset Then
                MsgBox("At a purge angle of 0 degrees" & vbCrLf & "the EATR will be lower than specified", , "Purge Angle")

                angle = 0
                .PurgeAngle = 0
            Else
                .PurgeAngle = .PurgeAngle
            End If

            DrawAngleLine(radius, angle, Nothing)
            CanClose = True
            Dim angle2 As Double
            ' Converts back to degrees for the label, so 0.1745 shows as "Purge Angle = 10.0 Deg".
            angle2 = (180 / 3.14159) * angle
            Me.lblPurge.Text = "Purge Angle = " & angle2.ToString("#0.0") & " Deg"

        End With

        Cursor.Current = System.Windows.Forms.Cursors.Default
        CanClose = True
    End Sub

    ''' <summary>
    ''' Builds the calculation inputs from Mode, gTempUnit, the globals and the purge box, then runs
    ''' the external CalculateLeakageP. It copies the outputs back into gTempUnit and the globals
    ''' and updates the labels. The four pressure boxes are then refilled from the returned
    ''' pressures.
    ''' </summary>
    Sub CalculateLeakageP()

        Dim dp As Double, answers As AirXDLL.Outputs, z As AirXDLL.Inputs, results As AirXDLL.Calculate, Errors As List(Of AirXDLL.ErrFlags)
        Dim outp As Double, inp As Double

        With gTempUnit

            'note that calculated leakage is all dirty
            z = New AirXDLL.Inputs

            ' Each Mode picks the supply-side and exhaust-side pressures and their type tags. It
            ' also sets the plenum flags, which are saved on the unit and read by the next Load.
            Select Case Mode

                Case 1
                    outp = P1
                    inp = P3
                    z.SSPress = P1
                    z.ESPress = P3
                    z.SSPresT = "oa"
                    z.ESPresT = "ra"
                    gbOAPlenumC = True
                    gbRAPlenumC = True

                Case 2
                    outp = P1
                    inp = P4
                    z.SSPress = P1
                    z.ESPress = P4
                    z.SSPresT = "oa"
                    z.ESPresT = "ea"
                    gbOAPlenumC = True
                    gbRAPlenumC = False

                Case 3
                    outp = P2
                    inp = P3
                    z.SSPress = P2
                    z.ESPress = P3
                    z.SSPresT = "sa"
                    z.ESPresT = "ra"
                    gbOAPlenumC = False
                    gbRAPlenumC = True

                Case 4
                    outp = P2
                    inp = P4
                    z.SSPress = P2
                    z.ESPress = P4
                    z.SSPresT = "sa"
                    z.ESPresT = "ea"
                    gbOAPlenumC = False
                    gbRAPlenumC = False

            End Select

            z.ModelID = gsLeakageModel
            ' Purge is on only when the angle method (index 1) is selected. The EATR method sends
            ' HasPurge as False.
            If Me.optPurge.SelectedIndex = 1 Then z.HasPurge = True Else z.HasPurge = False

            z.Elevation = gloElevation
            z.FreshSupplyFlow = gTempUnit.FreshSupplyFlow
            z.ExhaustReturnFlow = gTempUnit.ExhaustReturnFlow
            z.Wheels = gTempUnit.Wheels
            z.EATR = gTempUnit.EATR
            z.OACF = gTempUnit.OACF
            z.PurgeAngle = gTempUnit.PurgeAngle
            z.ConfigFileLocation = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\"

            z.Gap = gloGap
            z.SealFactor = gloSealFactor

            ' The numeric value of the purge box is sent as TargetEATR whichever method is
            ' selected.
            z.TargetEATR = Val(txtPurge.EditValue)
            z.FanEff = gTempUnit.FanEfficiency
            answers = New AirXDLL.Outputs
            results = New AirXDLL.Calculate
            Errors = New List(Of AirXDLL.ErrFlags)


            results.CalculateLeakageP(z, answers, Errors)

            gTempUnit.TotalSupplyFlow = answers.SupplyFlow
            gTempUnit.TotalReturnFlow = answers.ReturnFlow
            gTempUnit.FanPower = answers.FanPower
            gTempUnit.OutdoorFlow = answers.OutdoorFlow
            gTempUnit.ExhaustFlow = answers.ExhaustFlow
            gTempUnit.OutdoorPressure = answers.OutdoorPressure
            gTempUnit.SupplyPressure = answers.SupplyPressure
            gTempUnit.ExhaustPressure = answers.ExhaustPressure
            gTempUnit.ReturnPressure = answers.ReturnPressure

            gTempUnit.ExhaustPressureDrop = answers.ExhPressDrop
            gTempUnit.SupplyPressureDrop = answers.SupPressDrop

            DeltaPSupply = answers.SupPressDrop
            DeltaPReturn = answers.ExhPressDrop

            gTempUnit.EATR = answers.EATR
            gTempUnit.OACF = answers.OACF

            gloAverageExhaustFlow = answers.AverageExhaustFlow
            gloAverageSupplyFlow = answers.AverageSupplyFlow

            ' The purge angle returned by the calculation replaces the stored one, and
            ' cmdCalculate_Click draws from it afterwards.
            gTempUnit.PurgeAngle = answers.PurgeAngle

            gTempUnit.OAPlenumS = gbOAPlenumC
            gTempUnit.RAPlenumS = gbRAPlenumC

            ' Results are shown only when the outdoor pressure is above the return pressure.
            ' Otherwise the result labels are blanked and the user is told the results are not
            ' valid, although gTempUnit has already been updated.
            dp = gTempUnit.OutdoorPressure - gTempUnit.ReturnPressure

            If dp > 0 Then
                lblEATR.Text = gTempUnit.EATR.ToString("0.0")
                lblOACF.Text = gTempUnit.OACF.ToString("0.00")

                lblOutdoorAirFlow.Text = AXConversions.VolumeFlowToDisplay(gTempUnit.OutdoorFlow).ToString("#")
                lblSupplyFlow.Text = AXConversions.VolumeFlowToDisplay(gTempUnit.TotalSupplyFlow).ToString("#")
                lblReturnAirFlow.Text = AXConversions.VolumeFlowToDisplay(gTempUnit.TotalReturnFlow).ToString("#")
                lblExhaustFlow.Text = AXConversions.VolumeFlowToDisplay(gTempUnit.ExhaustFlow).ToString("#")

            Else
                lblEATR.Text = ""
                lblOACF.Text = ""
                lblOutdoorAirFlow.Text = ""
                lblSupplyFlow.Text = ""
                lblReturnAirFlow.Text = ""
                lblExhaustFlow.Text = ""

                MsgBox("The driving pressures for purge are incorrect." & vbCrLf & "Results are not valid", , "Purge pressure check")
            End If
        End With

        ' The calculation returns all four pressures, so P1 to P4 are all refilled, not just the
        ' pair that was entered.
        With gTempUnit
            P1 = .OutdoorPressure
            P2 = .SupplyPressure
            P3 = .ReturnPressure
            P4 = .ExhaustPressure
        End With


        ' Change is cleared so that refilling the boxes does not blank the other box on each side
        ' or move Mode. Afterwards all four boxes hold values, so SetDefaults will refuse to run
        ' until one box per side is cleared.
        Change = False
        ' In metric mode the value is multiplied by 249 and shown with no decimals, so 1 becomes
        ' "249"; otherwise it is shown as "1.00".
        txtP1.Text = IIf(gloMetric, (249 * P1).ToString("#0"), P1.ToString("#0.00")).ToString
        txtP2.Text = IIf(gloMetric, (249 * P2).ToString("#0"), P2.ToString("#0.00")).ToString
        txtP3.Text = IIf(gloMetric, (249 * P3).ToString("#0"), P3.ToString("#0.00")).ToString
        txtP4.Text = IIf(gloMetric, (249 * P4).ToString("#0"), P4.ToString("#0.00")).ToString
        Change = True

    End Sub

    ''' <summary>
    ''' Resets the saved defaults to Mode 2, with OA at 1 and EA at -1 in internal units. Each
    ''' non-blank box assignment runs that box's TextChanged handler, which blanks the other box on
    ''' the same side and parses the value into P1 or P4.
    ''' </summary>
    Sub RestoreDefaults()
        giModeC = 2
        Mode = 2
        txtP1.Text = AXConversions.PressureToDisplay(1).ToString("0.0")
        gbOAPlenumC = True
        gdOAPressureC = 1
        txtP2.Text = ""

        txtP4.Text = AXConversions.PressureToDisplay(-1).ToString("0.0")
        gbRAPlenumC = False
        gdRAPressureC = -1
        txtP3.Text = ""
    End Sub

    Private Sub cmdRestoreDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRestoreDefaults.Click
        Call RestoreDefaults()

    End Sub

    Private Sub txtPurge_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPurge.EditValueChanged

        Dim angle As Double
        Dim radius As Integer

        ' Index 1 is the purge-angle method. Values above 15 are clamped unless mfChMethod is set,
        ' and non-numeric text becomes "1". Each clamping assignment raises this event again.
        If Me.optPurge.SelectedIndex = 1 Then
            If mfChMethod = False Then
                If Val(txtPurge.EditValue) > 15 Then txtPurge.EditValue = "15"
            End If
            mfChMethod = False

            If Not (IsNumeric(Me.txtPurge.EditValue)) Then
                Me.txtPurge.EditValue = "1"
            End If

            ' CInt rounds the text to a whole number. A nonzero value is converted to radians, so
            ' 10 gives 0.1745. A value of 0 stays 0 without conversion.
            angle = CInt(Me.txtPurge.EditValue)
            radius = CInt((AngleDrawingRect.Bottom - AngleDrawingRect.Top) / 2)
            If CInt(Me.txtPurge.EditValue) <> 0 Then
                angle = 3.14159 * CInt(Me.txtPurge.EditValue) / 180
            End If

            DrawAngleLine(radius, angle, Nothing)
            Dim angle2 As Double
            angle2 = (180 / 3.14159) * angle
            lblPurge.Text = "Purge Angle = " & angle2.ToString("#0.0") & " Deg"
            ' The stored angle adds the offset to the entered value. Val keeps any fraction here,
            ' so 7.6 stores as 7.6 plus the offset, while the line is drawn at 8 degrees.
            gTempUnit.PurgeAngle = Val(txtPurge.EditValue) + gdPAOffset


        Else

            If mfChMethod = False Then

                ' In EATR mode, values are clamped between 0.5 and 15. A lone "." is left alone so
                ' the user can start typing a decimal.
                If Not (Me.txtPurge.EditValue.ToString = ".") And Val(txtPurge.EditValue) < 0.5 Then txtPurge.EditValue = "0.5"

                If Val(txtPurge.EditValue) > 15 Then txtPurge.EditValue = "15"
            End If
            mfChMethod = False

            ' In EATR mode no angle is drawn. The value is kept in TargetEATR.
            DrawAngleLine(0, 0, Nothing)
            TargetEATR = Val(Me.txtPurge.EditValue)


        End If

        CanClose = False

        ' Shows the purge version of the wheel picture whenever the purge text is anything other
        ' than "0".
        If gTempUnit.Wheels = 1 Then
            If txtPurge.Text <> "0" Then
                PictureBox3.Image = My.Resources.WheelSingle_Purge
            Else
                PictureBox3.Image = My.Resources.WheelSingle
            End If

        ElseIf gTempUnit.Wheels = 2 Then
            If txtPurge.Text <> "0" Then
                PictureBox3.Image = My.Resources.WheelDual_Purge
            Else
                PictureBox3.Image = My.Resources.WheelDual
            End If
        End If

    End Sub

    ''' <summary>
    ''' Switching method blanks the purge box, then loads the method's starting value: 1 for EATR, 0
    ''' for the angle. Each assignment raises txtPurge_EditValueChanged.
    ''' </summary>
    Private Sub optPurge_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPurge.SelectedIndexChanged
        mfChMethod = True  'skip unit test
        txtPurge.Text = " "

        Select Case optPurge.SelectedIndex
            Case 0
                lblMethod.Text = "Indicate allowable EATR (min 0.5%): "
                txtPurge.Text = "1"
                lblPurge.Text = "Purge Angle = "

            Case 1
                lblMethod.Text = "Indicate desired purge angle (max 15 deg): "
                txtPurge.Text = "0"
        End Select

        lblEATR.Text = ""
        lblOACF.Text = ""
    End Sub

    Private Sub cmdSetDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetDefaults.Click

        Call SetDefaults()
    End Sub

    ''' <summary>
    ''' Saves the entered pressures as the defaults used when adding a unit. Exactly one box per
    ''' side must be filled, or a message is shown and nothing is saved. When gfLoading is set, the
    ''' checks and the save are both skipped, and only Mode is reset from giModeC.
    ''' </summary>
    Sub SetDefaults()

        If Not gfLoading Then

            If txtP1.Text <> "" And txtP2.Text <> "" Then
                MsgBox("Define only one pressure per side", , "Reset Pressures")
                Exit Sub
            End If

            If txtP3.Text <> "" And txtP4.Text <> "" Then
                MsgBox("Define only one pressure per side", , "Reset Pressures")
                Exit Sub
            End If

            If txtP1.Text = "" And txtP2.Text = "" Then
                MsgBox("Define at least one pressure per side", , "Reset Pressures")
                Exit Sub
            End If

            If txtP3.Text = "" And txtP4.Text = "" Then
                MsgBox("Define at least one pressure per side", , "Reset Pressures")
                Exit Sub
            End If


            ' The mode code comes from which box is filled on each side, using the same 1 to 4
            ' scheme as Load and CalculateLeakageP.
            If txtP1.Text <> "" Then
                gbOAPlenumC = True
                gdOAPressureC = AXConversions.DisplayToPressure(txtP1.Text)

                If txtP3.Text <> "" Then
                    gbRAPlenumC = True
                    gdRAPressureC = AXConversions.DisplayToPressure(txtP3.Text)
                    giModeC = 1
                Else
                    gbRAPlenumC = False
                    gdRAPressureC = AXConversions.DisplayToPressure(txtP4.Text)
                    giModeC = 2
                End If
            Else
                gbOAPlenumC = False
                gdOAPressureC = AXConversions.DisplayToPressure(txtP2.Text)

                If txtP3.Text <> "" Then
                    gbRAPlenumC = True
                    gdRAPressureC = AXConversions.DisplayToPressure(txtP3.Text)
                    giModeC = 3
                Else
                    gbRAPlenumC = False
                    gdRAPressureC = AXConversions.DisplayToPressure(txtP4.Text)
                    giModeC = 4
                End If
            End If

        End If

        Mode = giModeC

    End Sub

    ''' <summary>
    ''' When a value is typed into the OA box, the Supply box is blanked (with Change off so its
    ''' handler does not run) and Mode moves to an OA pair: 3 becomes 1 and 4 becomes 2. Old results
    ''' are cleared and closing is blocked until the next calculation.
    ''' </summary>
    Private Sub txtP1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP1.TextChanged

        If Change Then
            Change = False
            txtP2.Text = ""
            Change = True
            P1 = AXConversions.DisplayToPressure(txtP1.Text)
            If Mode = 3 Then Mode = 1
            If Mode = 4 Then Mode = 2
            lblEATR.Text = ""
            lblOACF.Text = ""
        End If
        CanClose = False
    End Sub

    Private Sub txtP1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtP1.KeyPress
        ' NumericInput receives the key code and hands back the code to use. A returned 0 marks
        ' the key as handled, so it is not entered.
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        NumericInput(KeyAscii, eventSender, True, True)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A value in the RA box blanks the EA box and moves Mode to an RA pair: 2 becomes 1 and 4
    ''' becomes 3.
    ''' </summary>
    Private Sub txtP3_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP3.TextChanged

        If Change Then
            Change = False
            txtP4.Text = ""
            Change = True
            P3 = AXConversions.DisplayToPressure(txtP3.Text)
            If Mode = 2 Then Mode = 1
            If Mode = 4 Then Mode = 3
            lblEATR.Text = ""
            lblOACF.Text = ""
        End If
        CanClose = False
    End Sub

    'UPGRADE_WARNING: Event txtP3.KeyPress may fire when form is initialized.
    Private Sub txtP3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtP3.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        NumericInput(KeyAscii, eventSender, True, True)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A value in the EA box blanks the RA box and moves Mode to an EA pair: 1 becomes 2 and 3
    ''' becomes 4.
    ''' </summary>
    Private Sub txtP4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP4.TextChanged

        If Change Then
            Change = False
            txtP3.Text = ""
            Change = True
            P4 = AXConversions.DisplayToPressure(txtP4.Text)
            If Mode = 1 Then Mode = 2
            If Mode = 3 Then Mode = 4
            lblEATR.Text = ""
            lblOACF.Text = ""
        End If
        CanClose = False
    End Sub

    Private Sub txtP4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtP4.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        NumericInput(KeyAscii, eventSender, True, True)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A value in the Supply box blanks the OA box and moves Mode to a supply pair: 1 becomes 3 and
    ''' 2 becomes 4.
    ''' </summary>
    Private Sub txtP2_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtP2.TextChanged

        If Change Then
            Change = False
            txtP1.Text = ""
            Change = True
            P2 = AXConversions.DisplayToPressure(txtP2.Text)
            If Mode = 1 Then Mode = 3
            If Mode = 2 Then Mode = 4
            lblEATR.Text = ""
            lblOACF.Text = ""

        End If
        CanClose = False
    End Sub


    Private Sub txtP2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtP2.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        NumericInput(KeyAscii, eventSender, True, True)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtPurge_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtPurge.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        ' Unlike the pressure boxes, the purge box passes False as the third NumericInput
        ' argument.
        NumericInput(KeyAscii, eventSender, False, True)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' The control is closed through the form that hosts it. If it has no parent form, nothing
    ''' happens.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim objForm As System.Windows.Forms.Form = Me.ParentForm
        If objForm IsNot Nothing Then
            objForm.Close()
        End If

    End Sub

    Private Sub cmdFans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFans.Click

        ' Cycles the fan layout 1, 2, 3, 1. Any value outside 1 to 3 is brought back to 1.
        Index += 1

        If Index >= 4 Then Index = 1
        If Index <= 1 Then Index = 1

        ToggleFans(Index)

        ' Changing the fan layout clears all pressures and flows. These assignments pass through
        ' the TextChanged handlers while Change is True, and the user must enter one pressure per
        ' side again before cmdCalculate_Click will run.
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

End Class
