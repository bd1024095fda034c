''' <summary>
''' Shows the computed airflow, pressure and psychrometric results for one unit as formatted labels
''' on a process diagram, for either the winter or the summer case. The constructor stores the
''' unit's position in the project's model list and the season flag. RefreshBinding uses them to
''' fetch the unit into field u and fill every label from the unit, the design conditions and global
''' net supply and exhaust states. It also shows or hides the airflow arrow images according to the
''' fan arrangement. The Load handler calls RefreshBinding first because u is only assigned there,
''' then reads u.Wheels to pick the wheel picture.
''' </summary>
Public Class ctrlOutput
    Inherits TelbeNexBaseForm

    ''' <summary>
    ''' Zero-based position in ModelArrayList. It is shown as Index + 1 in titles when the unit has
    ''' no tag, so Index 0 with a blank tag reads "Unit: 1".
    ''' </summary>
    Private Index As Integer
    ''' <summary>
    ''' Chosen once in the constructor. It decides whether RefreshBinding reads the Winter or the
    ''' Summer design conditions and globals.
    ''' </summary>
    Dim IsWinter As Boolean = False
    ''' <summary>
    ''' Holds nothing until RefreshBinding runs, so any code reading u (such as the Wheels check in
    ''' Load) must come after that call.
    ''' </summary>
    Dim u As TELBENEXData.clsUnit

    Public Sub New(ByVal iIndex As Integer, ByVal iIsWinter As Boolean)
        MyBase.New()
        InitializeComponent()
        Me.HasProjectBindings = True
        Index = iIndex
        IsWinter = iIsWinter
    End Sub

    ''' <summary>
    ''' Fetches the unit again on every call, so changes made to the list entry show up on the next
    ''' refresh. Unit labels follow gloMetric through the ToDisplay helpers.
    ''' </summary>
    Public Overloads Overrides Sub RefreshBinding()
        ' Set before the season branch, so the same unit legend applies to both seasons.
        Me.lblSIMetricUnits.Text = IIf(gloMetric, "Pressure is in Pa    Flow is in cu. m/h   Temperature is in C", "Pressure is in in. wc   Flow is in cfm   Temperature is in F").ToString
        u = gProjectData.TELBENEXGlobalPD.ModelArrayList.Item(Me.Index)
        If IsWinter Then
            With Me
                ' Adds " (S)" after the model name when the unit is flagged Sensible, for example
                ' "ABC (S)".
                .lblModel.Text = u.OEMmodelName & IIf(u.Sensible, " (S)", "").ToString

                ' EATR and OACF are shown as stored, with no unit conversion: one decimal for EATR
                ' and two for OACF.
                .lblEATR.Text = u.EATR.ToString("0.0")
                .lblOACF.Text = u.OACF.ToString("0.00")

                ' "#0.0#" always gives at least one decimal and at most two. For example, 21
                ' displays as "21.0" and 21.456 as "21.46".
                .lblOutdoorDBTemp.Text = TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.WinterDBOutdoor).ToString("#0.0#")
                .lblOutdoorWBTemp.Text = TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.WinterWBOutdoor).ToString("#0.0#")
                ' The outdoor and indoor enthalpies come from module-level globals rather than
                ' from u, so they must already be computed before this refresh.
                .lblOAEnthalpy.Text = EnthalpyToDisplay(gdEnthwino).ToString("#0.0#")
                .lblReturnDBTemp.Text = TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.WinterDBIndoor).ToString("#0.0#")
                .lblReturnWBTemp.Text = TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.WinterWBIndoor).ToString("#0.0#")
                .lblRAEnthalpy.Text = EnthalpyToDisplay(gdEnthwini).ToString("#0.0#")
                ' Format "#" rounds to a whole number and prints nothing for zero, so a zero flow
                ' leaves the label blank instead of showing "0".
                .lblFreshFlow.Text = VolumeFlowToDisplay(u.FreshSupplyFlow).ToString("#")
                .lblActualExhaustFlow.Text = VolumeFlowToDisplay(u.ExhaustReturnFlow).ToString("#")
                .lblOutdoorAirFlow.Text = VolumeFlowToDisplay(u.OutdoorFlow).ToString("#")
                .lblSupplyFlow.Text = VolumeFlowToDisplay(u.TotalSupplyFlow).ToString("#")
                .lblReturnAirFlow.Text = VolumeFlowToDisplay(u.TotalReturnFlow).ToString("#")
                .lblExhaustFlow.Text = VolumeFlowToDisplay(u.ExhaustFlow).ToString("#")

                ' Metric pressures are shown as whole pascals, imperial as two decimals. For
                ' example, 0.254 in. wc displays as "0.25".
                .lblP1.Text = PressureToDisplay(u.OutdoorPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP2.Text = PressureToDisplay(u.SupplyPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP3.Text = PressureToDisplay(u.ReturnPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP4.Text = PressureToDisplay(u.ExhaustPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)

                ' Uses the unit tag when it is non-blank, otherwise the one-based position. The
                ' winter branch writes the form's Text here, while the summer branch writes Title.
                .Text = "Winter Unit Process Diagram for Unit: " & IIf(u.UnitTag <> "", u.UnitTag, "" & Me.Index + 1).ToString
                Me.tbpgOutput.Text = "Winter Unit Process Diagram for Unit: " & IIf(u.UnitTag <> "", u.UnitTag, "" & Me.Index + 1).ToString
                ' Net exhaust and supply states come from the winter globals, whose names end in
                ' "w" before "Net". The summer branch reads the matching "s" globals.
                .lblExhaustDBTemp.Text = TemperatureToDisplay(gDbexhwNet).ToString("#0.0#")
                .lblExhaustWBTemp.Text = TemperatureToDisplay(gWbexhwNet).ToString("#0.0#")
                .lblExhaustEnthalpy.Text = EnthalpyToDisplay(gEnthexhwNet).ToString("#0.0#")
                .lblSupplyTemp.Text = TemperatureToDisplay(gDbsupwNet).ToString("#0.0#")
                .lblSupplyWBTemp.Text = TemperatureToDisplay(gWbsupwNet).ToString("#0.0#")
                .lblSAEnthalpy.Text = EnthalpyToDisplay(gEnthsupwNet).ToString("#0.0#")


                .lblUnitTag.Text = u.UnitTag

                ' Each fan arrangement shows a different pair of arrow images. Any FanSetup value
                ' other than 1, 2 or 3 leaves the images as they already were.
                Select Case u.FanSetup
                    Case 1 'Exhaust-Blow Thru
                        .imgExhaustAir.Visible = True
                        .imgSupplyAir.Visible = True

                        .imgReturnAir.Visible = False
                        .imgOutdoorAir.Visible = False

                    Case 2 'Draw Thru
                        .imgExhaustAir.Visible = False
                        .imgSupplyAir.Visible = False

                        .imgReturnAir.Visible = True
                        .imgOutdoorAir.Visible = True

                    Case 3 'Blow Thru
                        .imgExhaustAir.Visible = True
                        .imgSupplyAir.Visible = False

                        .imgReturnAir.Visible = False
                        .imgOutdoorAir.Visible = True

                End Select
            End With
        Else
            ' Fills the same labels as the winter branch, but from the Summer design conditions
            ' and the summer globals.
            With Me
                .lblModel.Text = u.OEMmodelName & IIf(u.Sensible, " (S)", "").ToString
                Me.lblUnitTag.Text = u.UnitTag
                .lblEATR.Text = u.EATR.ToString("0.0")
                .lblOACF.Text = u.OACF.ToString("0.00")

                .lblOutdoorDBTemp.Text = TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.SummerDBOutdoor).ToString("#0.0#")
                .lblOutdoorWBTemp.Text = TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.SummerWBOutdoor).ToString("#0.0#")
                .lblOAEnthalpy.Text = EnthalpyToDisplay(gdEnthsumo).ToString("#0.0#")
                .lblReturnDBTemp.Text = TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.SummerDBIndoor).ToString("#0.0#")
                .lblReturnWBTemp.Text = TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.SummerWBIndoor).ToString("#0.0#")
                .lblRAEnthalpy.Text = EnthalpyToDisplay(gdEnthsumi).ToString("#0.0#")
                .lblFreshFlow.Text = VolumeFlowToDisplay(u.FreshSupplyFlow).ToString("#")
                .lblActualExhaustFlow.Text = VolumeFlowToDisplay(u.ExhaustReturnFlow).ToString("#")
                .lblOutdoorAirFlow.Text = VolumeFlowToDisplay(u.OutdoorFlow).ToString("#")
                .lblSupplyFlow.Text = VolumeFlowToDisplay(u.TotalSupplyFlow).ToString("#")
                .lblReturnAirFlow.Text = VolumeFlowToDisplay(u.TotalReturnFlow).ToString("#")
                .lblExhaustFlow.Text = VolumeFlowToDisplay(u.ExhaustFlow).ToString("#")

                .lblP1.Text = PressureToDisplay(u.OutdoorPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP2.Text = PressureToDisplay(u.SupplyPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP3.Text = PressureToDisplay(u.ReturnPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP4.Text = PressureToDisplay(u.ExhaustPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)

                ' Same fallback as the winter title: a blank tag on the unit at Index 2 gives
                ' "Summer Unit Process Diagram for Unit: 3".
                .Title = "Summer Unit Process Diagram for Unit: " & IIf(u.UnitTag <> "", u.UnitTag, "" & Me.Index + 1).ToString
                Me.tbpgOutput.Text = "Summer Unit Process Diagram for Unit: " & IIf(u.UnitTag <> "", u.UnitTag, "" & Me.Index + 1).ToString
                .lblExhaustDBTemp.Text = TemperatureToDisplay(gDbexhsNet).ToString("#0.0#")
                .lblExhaustWBTemp.Text = TemperatureToDisplay(gWbexhsNet).ToString("#0.0#")
                .lblExhaustEnthalpy.Text = EnthalpyToDisplay(gEnthexhsNet).ToString("#0.0#")
                .lblSupplyTemp.Text = TemperatureToDisplay(gDbsupsNet).ToString("#0.0#")
                .lblSupplyWBTemp.Text = TemperatureToDisplay(gWbsupsNet).ToString("#0.0#")
                .lblSAEnthalpy.Text = EnthalpyToDisplay(gEnthsupsNet).ToString("#0.0#")
                .lblUnitTag.Text = u.UnitTag

                Select Case u.FanSetup
                    Case 1 'Exhaust-Blow Thru
                        .imgExhaustAir.Visible = True
                        .imgSupplyAir.Visible = True

                        .imgReturnAir.Visible = False
                        .imgOutdoorAir.Visible = False

                    Case 2 'Draw Thru
                        .imgExhaustAir.Visible = False
                        .imgSupplyAir.Visible = False

                        .imgReturnAir.Visible = True
                        .imgOutdoorAir.Visible = True

                    Case 3 'Blow Thru
                        .imgExhaustAir.Visible = True
                        .imgSupplyAir.Visible = False

                        .imgReturnAir.Visible = False
                        .imgOutdoorAir.Visible = True

                End Select

            End With

        End If

    End Sub

    ''' <summary>
    ''' The order of steps matters here: RefreshBinding must assign u before u.Wheels can be read.
    ''' </summary>
    Private Sub ctrlOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshBinding()
        ' One or two wheels choose the matching report image. Any other count leaves Image1
        ' unchanged.
        If u.Wheels = 1 Then
            Image1.Image = My.Resources.Resources.WheelSingle_Report
        ElseIf u.Wheels = 2 Then
            Image1.Image = My.Resources.Resources.WheelDual_Report
        End If
    End Sub

    Private Sub ctrlOutput_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
    End Sub

    ''' <summary>
    ''' These click handlers have no Handles clause and an empty body, so nothing in this class
    ''' attaches them and running them has no effect.
    ''' </summary>
    Private Sub btnFans_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnRestoreDefaults_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnSetDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
