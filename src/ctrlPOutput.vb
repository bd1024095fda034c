' Shows a read-only process diagram for one unit from the project's model list, filling labels
' with either the winter or the summer design conditions and results. The constructor records
' which unit and which season to show. The Load handler calls RefreshBinding, which looks up the
' unit by index, formats temperatures, enthalpies, flows and pressures into the labels and toggles
' the fan images. The Load handler then picks the wheel picture from that same unit. The field u
' is shared between these steps and holds a unit only after RefreshBinding has run.
Imports TELBENEXData
Imports DevExpress.XtraEditors
Imports AirXDLL
Public Class ctrlPOutput
    Inherits TelbeNexBaseForm
    ''' <summary>
    ''' Position of the unit in gProjectData.TELBENEXGlobalPD.ModelArrayList; plus one, it is also
    ''' the displayed unit number when the unit has no tag.
    ''' </summary>
    Dim Index As Integer
    ''' <summary>
    ''' When True, RefreshBinding takes the winter branch, otherwise the summer branch; it is set
    ''' once in the constructor.
    ''' </summary>
    Dim IsWinter As Boolean = False
    ''' <summary>
    ''' Unit currently shown; it is Nothing until RefreshBinding first assigns it, so any code
    ''' reading it must run after that call.
    ''' </summary>
    Dim u As clsUnit
    Public Sub New(ByVal iIndex As Integer, ByVal iIsWinter As Boolean)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Me.HasProjectBindings = True
        ' Index and season are stored after InitializeComponent and never reassigned, so an
        ' instance always shows the same unit and season.
        Index = iIndex
        IsWinter = iIsWinter
    End Sub
    ''' <summary>
    ''' Rebuilds every label from current project data instead of cached values, so calling it again
    ''' picks up changed design conditions, unit results or the metric setting. Both season branches
    ''' fill the same controls; only the source values and the caption differ.
    ''' </summary>
    Public Overrides Sub RefreshBinding()
        ' The unit legend follows gloMetric, matching the pressure formats chosen further down.
        Me.lblSIMetricUnits.Text = IIf(gloMetric, "Pressure is in Pa    Flow is in cu. m/h   Temperature is in C", _
                                "Pressure is in in. wc   Flow is in cfm   Temperature is in F").ToString()
        ' Index must be a valid position in ModelArrayList or this lookup fails; the unit is
        ' fetched again on every call.
        u = gProjectData.TELBENEXGlobalPD.ModelArrayList(Index)
        If IsWinter Then
            With Me
                .lblModel.Text = u.OEMmodelName + IIf(u.Sensible, " (S)", "").ToString
                .lblEATR.Text = u.EATR.ToString("0.0")
                .lblOACF.Text = u.OACF.ToString("0.00")
                ' "#0.0#" always prints at least one digit before the point and one after, adding
                ' a second decimal only when it is not zero: 21.456 becomes "21.46", 21.4 becomes
                ' "21.4" and 0 becomes "0.0".
                .lblOutdoorDBTemp.Text = AXConversions.TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.WinterDBOutdoor).ToString("#0.0#")
                .lblOutdoorWBTemp.Text = AXConversions.TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.WinterWBOutdoor).ToString("#0.0#")
                ' Outdoor and indoor enthalpies come from globals rather than from the design
                ' conditions object, while exhaust and supply values further down come from the
                ' net globals for the same season.
                .lblOAEnthalpy.Text = AXConversions.EnthalpyToDisplay(gdEnthwino).ToString("#0.0#")
                .lblReturnDBTemp.Text = AXConversions.TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.WinterDBIndoor).ToString("#0.0#")
                .lblReturnWBTemp.Text = AXConversions.TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.WinterWBIndoor).ToString("#0.0#")
                .lblRAEnthalpy.Text = AXConversions.EnthalpyToDisplay(gdEnthwini).ToString("#0.0#")
                ' "#" rounds to a whole number and prints no digits for zero, so a zero flow
                ' leaves the label empty, while 1234.6 shows as "1235".
                .lblFreshFlow.Text = AXConversions.VolumeFlowToDisplay(u.FreshSupplyFlow).ToString("#")
                .lblActualExhaustFlow.Text = AXConversions.VolumeFlowToDisplay(u.ExhaustReturnFlow).ToString("#")
                .lblOutdoorAirFlow.Text = AXConversions.VolumeFlowToDisplay(u.OutdoorFlow).ToString("#")
                .lblSupplyFlow.Text = AXConversions.VolumeFlowToDisplay(u.TotalSupplyFlow).ToString("#")
                .lblReturnAirFlow.Text = AXConversions.VolumeFlowToDisplay(u.TotalReturnFlow).ToString("#")
                .lblExhaustFlow.Text = AXConversions.VolumeFlowToDisplay(u.ExhaustFlow).ToString("#")
                ' Metric pressures are shown as whole numbers and imperial ones with two decimals,
                ' so 124.6 prints "125" in metric and 0.456 prints "0.46" otherwise.
                .lblP1.Text = AXConversions.PressureToDisplay(u.OutdoorPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP2.Text = AXConversions.PressureToDisplay(u.SupplyPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP3.Text = AXConversions.PressureToDisplay(u.ReturnPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP4.Text = AXConversions.PressureToDisplay(u.ExhaustPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                ' The caption uses the unit tag when it is not empty and otherwise the one-based
                ' position, so an untagged unit at Index 0 reads "Unit: 1".
                .Text = "Winter Unit Process Diagram for Unit: " & IIf(u.UnitTag <> "", u.UnitTag, CStr(Index + 1)).ToString
                .tbpgOutput.Text = "Winter Unit Process Diagram for Unit: " & IIf(u.UnitTag <> "", u.UnitTag, CStr(Index + 1)).ToString
                .lblExhaustDBTemp.Text = AXConversions.TemperatureToDisplay(gDbexhwNet).ToString("#0.0#")
                .lblExhaustWBTemp.Text = AXConversions.TemperatureToDisplay(gWbexhwNet).ToString("#0.0#")
                .lblExhaustEnthalpy.Text = AXConversions.EnthalpyToDisplay(gEnthexhwNet).ToString("#0.0#")
                .lblSupplyTemp.Text = AXConversions.TemperatureToDisplay(gDbsupwNet).ToString("#0.0#")
                .lblSupplyWBTemp.Text = AXConversions.TemperatureToDisplay(gWbsupwNet).ToString("#0.0#")
                .lblSAEnthalpy.Text = AXConversions.EnthalpyToDisplay(gEnthsupwNet).ToString("#0.0#")
                .lblUnitTag.Text = u.UnitTag
                ' FanSetup 1 shows the exhaust and supply images, 2 the return and outdoor images,
                ' and 3 the exhaust and outdoor images; any other value matches no case and leaves
                ' the images as they were.
                Select Case u.FanSetup
                    Case 1
                        .imgExhaustAir.Visible = True
                        .imgSupplyAir.Visible = True
                        .imgReturnAir.Visible = False
                        .imgOutdoorAir.Visible = False
                    Case 2
                        .imgExhaustAir.Visible = False
                        .imgSupplyAir.Visible = False
                        .imgReturnAir.Visible = True
                        .imgOutdoorAir.Visible = True
                    Case 3
                        .imgExhaustAir.Visible = True
                        .imgSupplyAir.Visible = False
                        .imgReturnAir.Visible = False
                        .imgOutdoorAir.Visible = True
                End Select
            End With
            ' The purge angle is shown with one decimal; whether it is zero also decides the wheel
            ' picture in the Load handler.
            Me.lblPurge.Text = u.PurgeAngle.ToString("0.0")
        Else
            With Me
                .lblModel.Text = u.OEMmodelName + IIf(u.Sensible, " (S)", "").ToString
                Me.lblUnitTag.Text = u.UnitTag
                .lblEATR.Text = u.EATR.ToString("0.0")
                .lblOACF.Text = u.OACF.ToString("0.00")
                .lblOutdoorDBTemp.Text = AXConversions.TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.SummerDBOutdoor).ToString("#0.0#")
                .lblOutdoorWBTemp.Text = AXConversions.TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.SummerWBOutdoor).ToString("#0.0#")
                .lblOAEnthalpy.Text = AXConversions.EnthalpyToDisplay(gdEnthsumo).ToString("#0.0#")
                .lblReturnDBTemp.Text = AXConversions.TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.SummerDBIndoor).ToString("#0.0#")
                .lblReturnWBTemp.Text = AXConversions.TemperatureToDisplay(gProjectData.TELBENEXDesignConditions.SummerWBIndoor).ToString("#0.0#")
                .lblRAEnthalpy.Text = AXConversions.EnthalpyToDisplay(gdEnthsumi).ToString("#0.0#")
                .lblFreshFlow.Text = AXConversions.VolumeFlowToDisplay(u.FreshSupplyFlow).ToString("#")
                .lblActualExhaustFlow.Text = AXConversions.VolumeFlowToDisplay(u.ExhaustReturnFlow).ToString("#")
                .lblOutdoorAirFlow.Text = AXConversions.VolumeFlowToDisplay(u.OutdoorFlow).ToString("#")
                .lblSupplyFlow.Text = AXConversions.VolumeFlowToDisplay(u.TotalSupplyFlow).ToString("#")
                .lblReturnAirFlow.Text = AXConversions.VolumeFlowToDisplay(u.TotalReturnFlow).ToString("#")
                .lblExhaustFlow.Text = AXConversions.VolumeFlowToDisplay(u.ExhaustFlow).ToString("#")
                .lblP1.Text = AXConversions.PressureToDisplay(u.OutdoorPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP2.Text = AXConversions.PressureToDisplay(u.SupplyPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP3.Text = AXConversions.PressureToDisplay(u.ReturnPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .lblP4.Text = AXConversions.PressureToDisplay(u.ExhaustPressure).ToString(IIf(gloMetric, "0", "0.00").ToString)
                .Title = "Summer Unit Process Diagram for Unit: " & IIf(u.UnitTag <> "", u.UnitTag, CStr(Index + 1)).ToString
                .tbpgOutput.Text = "Summer Unit Process Diagram for Unit: " & IIf(u.UnitTag <> "", u.UnitTag, CStr(Index + 1)).ToString
                .lblExhaustDBTemp.Text = AXConversions.TemperatureToDisplay(gDbexhsNet).ToString("#0.0#")
                .lblExhaustWBTemp.Text = AXConversions.TemperatureToDisplay(gWbexhsNet).ToString("#0.0#")
                .lblExhaustEnthalpy.Text = AXConversions.EnthalpyToDisplay(gEnthexhsNet).ToString("#0.0#")
                .lblSupplyTemp.Text = AXConversions.TemperatureToDisplay(gDbsupsNet).ToString("#0.0#")
                .lblSupplyWBTemp.Text = AXConversions.TemperatureToDisplay(gWbsupsNet).ToString("#0.0#")
                .lblSAEnthalpy.Text = AXConversions.EnthalpyToDisplay(gEnthsupsNet).ToString("#0.0#")
                .lblUnitTag.Text = u.UnitTag
                ' Same image mapping as the winter branch, so a change to one FanSetup case has to
                ' be made in both places.
                Select Case u.FanSetup
                    Case 1
                        .imgExhaustAir.Visible = True
                        .imgSupplyAir.Visible = True
                        .imgReturnAir.Visible = False
                        .imgOutdoorAir.Visible = False
                    Case 2
                        .imgExhaustAir.Visible = False
                        .imgSupplyAir.Visible = False
                        .imgReturnAir.Visible = True
                        .imgOutdoorAir.Visible = True
                    Case 3
                        .imgExhaustAir.Visible = True
                        .imgSupplyAir.Visible = False
                        .imgReturnAir.Visible = False
                        .imgOutdoorAir.Visible = True
                End Select
            End With
            Me.lblPurge.Text = u.PurgeAngle.ToString("0.0")
        End If
    End Sub

    ''' <summary>
    ''' RefreshBinding must run first because it assigns u; the picture selection below reads u and
    ''' would fail on Nothing otherwise.
    ''' </summary>
    Private Sub ctrlPOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        RefreshBinding()
        ' A zero purge angle selects a plain wheel picture and any other angle a purge picture.
        ' Within each, Wheels 1 picks the single picture and Wheels 2 the dual one; any other
        ' wheel count leaves Image1 unchanged.
        If u.PurgeAngle = 0 Then
            If u.Wheels = 1 Then
                Me.Image1.Image = My.Resources.WheelSingle_Report
            ElseIf u.Wheels = 2 Then
                Me.Image1.Image = My.Resources.WheelDual_Report
            End If
        Else
            If u.Wheels = 1 Then
                Me.Image1.Image = My.Resources.WheelSingle_Purge_Report
            ElseIf u.Wheels = 2 Then
                Me.Image1.Image = My.Resources.WheelDual_Purge_Report
            End If
        End If
    End Sub

    Private Sub ctrlPOutput_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
    End Sub
End Class
