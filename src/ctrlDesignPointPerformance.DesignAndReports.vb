' Runs the AirXDLL heat-recovery calculation for the project's units and opens the related process
' diagrams and printed reports. AllDesign runs the calculation for every unit in ModelArrayList.
' It fills per-unit arrays in AXOutputs, writes per-unit results back onto each unit and adds up
' summer and winter totals in shared globals. SingleDesign runs the same calculation for one unit
' and overwrites those totals with that unit's values alone. The report handlers read these shared
' results, and cmdPrAll_Click recalculates through AllDesign first when AXOutputs.DPChkAll is
' zero. Both calculation methods write the same globals, so whichever ran last decides what the
' globals hold.
Option Strict Off
Option Explicit On
Imports AirXDLL
Imports DevExpress.XtraEditors
Imports TELBENEXData.TELBENEXProjects
Imports System.Data

Partial Public Class ctrlDesignPointPerformance
    Inherits TelbeNexBaseForm

    ''' <summary>
    ''' Calculates every unit in order. Per-unit supply states and loads go into AXOutputs arrays
    ''' indexed like ModelArrayList, and the seasonal totals are accumulated across all units.
    ''' </summary>
    Sub AllDesign()
        Dim Inputs As AirXDLL.Inputs

        Dim Calculator As AirXDLL.Calculate
        Dim lErr As List(Of AirXDLL.ErrFlags)
        Dim Outputs As AirXDLL.Outputs
        Dim iCount As Integer
        Dim iLoop As Integer

        Dim listOfRecovered() As Double

        ' ReDim without Preserve clears earlier results. A VB array declared with bound iCount has
        ' iCount+1 slots: with 3 units each array has indices 0 to 3, the loop fills 0 to 2 and
        ' index 3 stays zero.
        iCount = glP.TELBENEXGlobalPD.ModelArrayList.Count
        ReDim AXOutputs.Dbss(iCount)
        ReDim AXOutputs.Dbsw(iCount)
        ReDim AXOutputs.Hrss(iCount)
        ReDim AXOutputs.Hrsw(iCount)
        ReDim AXOutputs.Enthss(iCount)
        ReDim AXOutputs.Enthsw(iCount)
        ReDim AXOutputs.Wbss(iCount)
        ReDim AXOutputs.Wbsw(iCount)
        ReDim AXOutputs.Rhss(iCount)
        ReDim AXOutputs.Rhsw(iCount)

        ReDim AXOutputs.Dbssm(iCount)
        ReDim AXOutputs.Dbswm(iCount)
        ReDim AXOutputs.Hrssm(iCount)
        ReDim AXOutputs.Hrswm(iCount)
        ReDim AXOutputs.Enthssm(iCount)
        ReDim AXOutputs.Enthswm(iCount)
        ReDim AXOutputs.Wbssm(iCount)
        ReDim AXOutputs.Wbswm(iCount)
        ReDim AXOutputs.Rhssm(iCount)
        ReDim AXOutputs.Rhswm(iCount)

        ReDim AXOutputs.OASs(iCount)
        ReDim AXOutputs.OATs(iCount)
        ReDim AXOutputs.OALs(iCount)
        ReDim AXOutputs.RECs(iCount)
        ReDim AXOutputs.NETs(iCount)
        ReDim AXOutputs.OASw(iCount)
        ReDim AXOutputs.OATw(iCount)
        ReDim AXOutputs.OALw(iCount)
        ReDim AXOutputs.RECw(iCount)
        ReDim AXOutputs.NETw(iCount)
        ReDim AXOutputs.PreUnitDes(iCount)
        ReDim AXOutputs.RECSensS(iCount)
        ReDim AXOutputs.RECLatS(iCount)
        ReDim AXOutputs.RECSensW(iCount)
        ' Winter recovered latent values are kept in this local array rather than in AXOutputs.
        ' They only feed the gRLwin total.
        ReDim listOfRecovered(iCount)

        ' These scalar supply values are only set by SingleDesign. After AllDesign they remain
        ' zero, because per-unit values go into the arrays instead.
        AXOutputs.Dbsups = 0
        AXOutputs.Dbsupw = 0
        AXOutputs.Enthsups = 0
        AXOutputs.Enthsupw = 0

        ' The totals are reset because the loop adds to them with +=. Without the reset, a second
        ' run would add onto the previous run's totals.
        gOASsum = 0 : gOALsum = 0 : gOATsum = 0
        gRECsum = 0 : gRSsum = 0 : gRLsum = 0
        gRSwin = 0 : gRLwin = 0 : gNETsum = 0

        gOASwin = 0 : gOALwin = 0 : gOATwin = 0
        gRECwin = 0 : gNETwin = 0
        gCLGSav = 0 : gHTGSav = 0
        AXOutputs.TOTAIR = 0
        AXOutputs.TOTEXH = 0
        AXOutputs.Preheat = 0

        ' One Inputs object is reused for all units. Every field is reassigned on each pass, so no
        ' value carries over from the previous unit.
        Inputs = New AirXDLL.Inputs
        For iLoop = 0 To glP.TELBENEXGlobalPD.ModelArrayList.Count - 1

            Inputs.Elevation = gloElevation
            Inputs.ModelID = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).Cassette
            Inputs.FreshSCFM = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).FreshSCFM
            Inputs.ExhaustSCFM = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ExhaustSCFM
            Inputs.FreshFlow = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).FreshSupplyFlow
            Inputs.OutFlow = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ExhaustReturnFlow
            Inputs.OutDBSum = glP.TELBENEXDesignConditions.SummerDBOutdoor
            Inputs.InDBSum = glP.TELBENEXDesignConditions.SummerDBIndoor
            Inputs.InDBWin = glP.TELBENEXDesignConditions.WinterDBIndoor
            Inputs.OutWBSum = glP.TELBENEXDesignConditions.SummerWBOutdoor
            Inputs.InWBSum = glP.TELBENEXDesignConditions.SummerWBIndoor
            Inputs.InWBWin = glP.TELBENEXDesignConditions.WinterWBIndoor
            Inputs.OutWBWin = glP.TELBENEXDesignConditions.WinterWBOutdoor
            Inputs.OutDBWin = glP.TELBENEXDesignConditions.WinterDBOutdoor
            Inputs.Wheels = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).Wheels
            Inputs.Sensible = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).Sensible
            ' The calculator's configuration folder sits under the current user's Personal
            ' (Documents) folder.
            Inputs.ConfigFileLocation = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\"
            Inputs.EATR = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).EATR
            Inputs.OACF = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).OACF
            Inputs.OptFrost = gProjectData.TELBENEXDesignConditions.optFrost
            Inputs.ControlTemp = gProjectData.TELBENEXDesignConditions.ControlTemperature
            Inputs.Capacity = gProjectData.TELBENEXDesignConditions.ControlCapacity
            Inputs.SyvolioSpecial = gloSyvolioSpecial
            Inputs.ExpandedVersion = gloExpandedVersion
            Inputs.FreshSupplyFlow = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).FreshSupplyFlow
            Inputs.ExhaustReturnFlow = glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ExhaustReturnFlow

            ' A new Outputs, Calculate and error list are created for each unit, so one unit's
            ' results cannot carry over into the next.
            Outputs = New AirXDLL.Outputs
            Calculator = New AirXDLL.Calculate
            lErr = New List(Of ErrFlags)
            Calculator.CalculateOutputs(Inputs, Outputs, lErr, True)


            ' The preheater value is stored on the unit and also added to the running total, which
            ' is clamped after the loop.
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).Preheater = Outputs.PreHeater

            AXOutputs.Preheat += Outputs.PreHeater

            ' These enthalpies come from the design conditions shared by all units. They are
            ' overwritten on each pass, so they keep the last unit's values.
            gdEnthsumo = Outputs.NeededValues.EnthSumO
            gdEnthsumi = Outputs.NeededValues.EnthSumI
            gdEnthwino = Outputs.NeededValues.EnthWinO
            gdEnthwini = Outputs.NeededValues.EnthWinI


            AXOutputs.Dbss(iLoop) = Outputs.SupDBSum
            AXOutputs.Hrss(iLoop) = Outputs.SupHRSum
            AXOutputs.Enthss(iLoop) = Outputs.SupEnthSum
            ' The scalar net globals are overwritten on every pass, so after the loop they
            ' describe only the last unit in ModelArrayList.
            gDbsupsNet = Outputs.DBSupSNet
            gHrsupsNet = Outputs.HRSupSNet
            gEnthsupsNet = Outputs.EnthSupSNet
            AXOutputs.Wbss(iLoop) = Outputs.WBSupSNet
            AXOutputs.Rhss(iLoop) = Outputs.RHSupSNet
            AXOutputs.TwbEsts = Outputs.TwbEsts

            gWbsupsNet = Outputs.WBSupSNet
            gRhsupsNet = Outputs.RHSupSNet

            ' mfRHError is overwritten per unit, so after the loop it carries the last unit's
            ' flag. cmdPrAll_Click reads this value to decide whether to stop.
            AXOutputs.mfRHError = Outputs.mfRHError
            AXOutputs.TempWIn = Outputs.TempWIn
            AXOutputs.EnthWIn = Outputs.EnthWIn

            AXOutputs.Dbsw(iLoop) = Outputs.SupDBWin
            AXOutputs.Hrsw(iLoop) = Outputs.SupHRWin
            AXOutputs.Enthsw(iLoop) = Outputs.SupEnthWin
            gDbsupwNet = Outputs.DbsupwNet
            gHrsupwNet = Outputs.HRsupwNet
            gEnthsupwNet = Outputs.EnthsupwNet
            AXOutputs.TwbEstw = Outputs.TwbEstw

            ' Winter wet-bulb and RH are stored only in the arrays here. SingleDesign also copies
            ' them into gWbsupwNet and gRhsupwNet.
            AXOutputs.Wbsw(iLoop) = Outputs.WBsupwNet
            AXOutputs.Rhsw(iLoop) = Outputs.RHsupwNet

            AXOutputs.OASs(iLoop) = Outputs.OASensSum
            AXOutputs.OATs(iLoop) = Outputs.OATotalSum
            AXOutputs.OALs(iLoop) = Outputs.OALatentSum
            AXOutputs.RECSensS(iLoop) = Outputs.OARecoveredSensibleSum
            AXOutputs.RECs(iLoop) = Outputs.OARecoveredSum
            AXOutputs.RECLatS(iLoop) = Outputs.OARecoveredLatentSum
            AXOutputs.NETs(iLoop) = Outputs.OANetSum

            AXOutputs.OASw(iLoop) = Outputs.OASensibleWin
            AXOutputs.OATw(iLoop) = Outputs.OATotalWin
            AXOutputs.OALw(iLoop) = Outputs.OALatentWin
            AXOutputs.RECSensW(iLoop) = Outputs.OARecoveredSensibleWin
            AXOutputs.RECw(iLoop) = Outputs.OARecoveredWin
            listOfRecovered(iLoop) = Outputs.OARecoveredLatentWin
            AXOutputs.NETw(iLoop) = Outputs.OANetWin

            ' gHTGSav is accumulated here but replaced after the loop; gCLGSav keeps its summed
            ' value.
            gCLGSav += Outputs.CLGSav
            gHTGSav += Outputs.HTGSav

            ' All twelve E-prefixed results are copied onto the unit record. The diagram and
            ' report code can then read them per unit without recalculating.
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ESSM = Outputs.ESSM
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ELSM = Outputs.ELSM
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ETSM = Outputs.ETSM
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ESSN = Outputs.ESSN
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ELSN = Outputs.ELSN
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ETSN = Outputs.ETSN
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ESWM = Outputs.ESWM
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ELWM = Outputs.ELWM
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ETWM = Outputs.ETWM
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ESWN = Outputs.ESWN
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ELWN = Outputs.ELWN
            glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ETWN = Outputs.ETwN

            gDbexhsNet = Outputs.DbexhsNet
            gHrexhsNet = Outputs.HrexhsNet
            gEnthexhsNet = Outputs.EnthexhsNet
            gWbexhsNet = Outputs.WbexhsNet
            gRhexhsNet = Outputs.RhexhsNet

            gDbexhwNet = Outputs.DbexhwNet
            gHrexhwNet = Outputs.HrexhwNet
            gEnthexhwNet = Outputs.EnthexhwNet
            gWbexhwNet = Outputs.WbexhwNet
            gRhexhwNet = Outputs.RhexhwNet


            ' The totals are built from the array slots just filled, so each total always equals
            ' the sum of its array over the processed units. gRLwin uses the local winter latent
            ' array.
            gOASsum += AXOutputs.OASs(iLoop)
            gOALsum += AXOutputs.OALs(iLoop)
            gOATsum += AXOutputs.OATs(iLoop)
            gRECsum += AXOutputs.RECs(iLoop)
            gRSsum += AXOutputs.RECSensS(iLoop)
            gRLsum += AXOutputs.RECLatS(iLoop)
            gNETsum += AXOutputs.NETs(iLoop)
            gOASwin += AXOutputs.OASw(iLoop)
            gOALwin += AXOutputs.OALw(iLoop)
            gOATwin += AXOutputs.OATw(iLoop)
            gRECwin += AXOutputs.RECw(iLoop)
            gRSwin += AXOutputs.RECSensW(iLoop)
            gRLwin += listOfRecovered(iLoop)
            gNETwin += AXOutputs.NETw(iLoop)

            ' Total supply and exhaust flow are summed from the unit inputs, not from calculator
            ' output.
            AXOutputs.TOTAIR += glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).FreshSupplyFlow
            AXOutputs.TOTEXH += glP.TELBENEXGlobalPD.ModelArrayList.Item(iLoop).ExhaustReturnFlow
        Next

        ' A negative preheat total is clamped to zero. For example, preheaters of -2 and 5 give 3,
        ' which is kept, while -4 and 1 give -3, which becomes 0.
        AXOutputs.Preheat = IIf(AXOutputs.Preheat > 0, AXOutputs.Preheat, 0)
        ' Heating savings are recomputed from the magnitude of the winter recovered total plus the
        ' clamped preheat, discarding the sum built in the loop. For example, gRECwin = -120000
        ' and Preheat = 5000 give 125000.
        gHTGSav = System.Math.Abs(gRECwin) + AXOutputs.Preheat


    End Sub
    ''' <summary>
    ''' Calculates a single unit at index J, which must be in 0 to Count-1. Results go into scalar
    ''' AXOutputs fields, and the totals are assigned with =, not +=, so afterwards they describe
    ''' this unit only. The arrays, TOTAIR and TOTEXH are left as they were, and J itself is not
    ''' changed.
    ''' </summary>
    Sub SingleDesign(ByRef J As Integer)

        Dim Inputs As New AirXDLL.Inputs
        Dim Calculator As AirXDLL.Calculate
        Dim lErr As List(Of AirXDLL.ErrFlags)

        Inputs.Elevation = gloElevation
        Inputs.ModelID = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).Cassette
        Inputs.FreshSCFM = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).FreshSCFM
        Inputs.ExhaustSCFM = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ExhaustSCFM
        Inputs.FreshFlow = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).FreshSupplyFlow
        Inputs.OutFlow = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ExhaustReturnFlow
        Inputs.OutDBSum = glP.TELBENEXDesignConditions.SummerDBOutdoor
        Inputs.InDBSum = glP.TELBENEXDesignConditions.SummerDBIndoor
        Inputs.InDBWin = glP.TELBENEXDesignConditions.WinterDBIndoor
        Inputs.OutWBSum = glP.TELBENEXDesignConditions.SummerWBOutdoor
        Inputs.InWBSum = glP.TELBENEXDesignConditions.SummerWBIndoor
        Inputs.InWBWin = glP.TELBENEXDesignConditions.WinterWBIndoor
        Inputs.OutWBWin = glP.TELBENEXDesignConditions.WinterWBOutdoor
        Inputs.OutDBWin = glP.TELBENEXDesignConditions.WinterDBOutdoor
        Inputs.Wheels = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).Wheels
        Inputs.ConfigFileLocation = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\"
        Inputs.EATR = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).EATR
        Inputs.OACF = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).OACF
        Inputs.OptFrost = gProjectData.TELBENEXDesignConditions.optFrost
        Inputs.ControlTemp = gProjectData.TELBENEXDesignConditions.ControlTemperature
        Inputs.Capacity = gProjectData.TELBENEXDesignConditions.ControlCapacity
        Inputs.SyvolioSpecial = gloSyvolioSpecial
        Inputs.ExpandedVersion = gloExpandedVersion
        Inputs.FreshSupplyFlow = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).FreshSupplyFlow
        Inputs.ExhaustReturnFlow = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ExhaustReturnFlow
        ' Sensible is set last here and before the loop's other fields in AllDesign. The order
        ' does not matter, since all inputs are set before the call.
        Inputs.Sensible = glP.TELBENEXGlobalPD.ModelArrayList.Item(J).Sensible

        Dim Outputs As New AirXDLL.Outputs
        Calculator = New AirXDLL.Calculate
        lErr = New List(Of ErrFlags)
        Calculator.CalculateOutputs(Inputs, Outputs, lErr, True)


        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).Preheater = Outputs.PreHeater
        ' Unlike AllDesign, this preheat value is not clamped at zero.
        AXOutputs.Preheat = Outputs.PreHeater

        gdEnthsumo = Outputs.NeededValues.EnthSumO
        gdEnthsumi = Outputs.NeededValues.EnthSumI
        gdEnthwino = Outputs.NeededValues.EnthWinO
        gdEnthwini = Outputs.NeededValues.EnthWinI

        AXOutputs.Dbsups = Outputs.SupDBSum
        AXOutputs.Hrsups = Outputs.SupHRSum
        AXOutputs.Enthsups = Outputs.SupEnthSum
        gDbsupsNet = Outputs.DBSupSNet
        gHrsupsNet = Outputs.HRSupSNet
        gEnthsupsNet = Outputs.EnthSupSNet
        AXOutputs.TwbEsts = Outputs.TwbEsts
        gWbsupsNet = Outputs.WBSupSNet
        gRhsupsNet = Outputs.RHSupSNet
        AXOutputs.mfRHError = Outputs.mfRHError
        AXOutputs.TempWIn = Outputs.TempWIn
        AXOutputs.EnthWIn = Outputs.EnthWIn

        AXOutputs.Dbsupw = Outputs.SupDBWin
        AXOutputs.Hrsupw = Outputs.SupHRWin
        AXOutputs.Enthsupw = Outputs.SupEnthWin
        gDbsupwNet = Outputs.DbsupwNet
        gHrsupwNet = Outputs.HRsupwNet
        gEnthsupwNet = Outputs.EnthsupwNet
        AXOutputs.TwbEstw = Outputs.TwbEstw
        gWbsupwNet = Outputs.WBsupwNet
        gRhsupwNet = Outputs.RHsupwNet

        gOASsum = Outputs.OASensSum
        gOATsum = Outputs.OATotalSum
        gOALsum = Outputs.OALatentSum
        gRSsum = Outputs.OARecoveredSensibleSum
        gRECsum = Outputs.OARecoveredSum
        gRLsum = Outputs.OARecoveredLatentSum
        gNETsum = Outputs.OANetSum

        gOASwin = Outputs.OASensibleWin
        gOATwin = Outputs.OATotalWin
        gOALwin = Outputs.OALatentWin
        gRSwin = Outputs.OARecoveredSensibleWin
        gRECwin = Outputs.OARecoveredWin
        gRLwin = Outputs.OARecoveredLatentWin
        gNETwin = Outputs.OANetWin

        gCLGSav = Outputs.CLGSav
        ' Heating savings are taken straight from the calculator, not recomputed from recovered
        ' heat and preheat as AllDesign does.
        gHTGSav = Outputs.HTGSav

        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ESSM = Outputs.ESSM
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ELSM = Outputs.ELSM
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ETSM = Outputs.ETSM
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ESSN = Outputs.ESSN
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ELSN = Outputs.ELSN
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ETSN = Outputs.ETSN
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ESWM = Outputs.ESWM
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ELWM = Outputs.ELWM
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ETWM = Outputs.ETWM
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ESWN = Outputs.ESWN
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ELWN = Outputs.ELWN
        glP.TELBENEXGlobalPD.ModelArrayList.Item(J).ETWN = Outputs.ETWN

        gDbexhsNet = Outputs.DbexhsNet
        gHrexhsNet = Outputs.HrexhsNet
        gEnthexhsNet = Outputs.EnthexhsNet
        gWbexhsNet = Outputs.WbexhsNet
        gRhexhsNet = Outputs.RhexhsNet

        gDbexhwNet = Outputs.DbexhwNet
        gHrexhwNet = Outputs.HrexhwNet
        gEnthexhwNet = Outputs.EnthexhwNet
        gWbexhwNet = Outputs.WbexhwNet
        gRhexhwNet = Outputs.RhexhwNet

    End Sub


    ''' <summary>
    ''' Opens a modal process diagram for the unit selected in cboUnit2, for the season chosen in
    ''' grpDiagram.
    ''' </summary>
    Private Sub cmdDiagram_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDiagram.Click

        ' An empty txtUnit0 means no unit is selected. The user is prompted, focus moves to the
        ' unit list and the cursor is restored before leaving.
        If txtUnit0.Text = "" Then
            MsgBox("You must make a selection!", MsgBoxStyle.OkOnly, " Message")
            cboUnit2.Focus()
            Cursor.Current = Cursors.Default
            Exit Sub
        End If
        Dim i As Integer
        Dim m As TELBENEXData.clsUnit
        Dim cm As ctrlOutput
        Dim f As frmPopup
        Dim PurgeDiagram As ctrlPOutput
        Dim fpop As frmPopup

        ' The selected item's key serves directly as the index into ModelArrayList and as the unit
        ' index passed to the diagram control.
        i = DirectCast(cboUnit2.SelectedItem, ListItem).key
        m = gProjectData.TELBENEXGlobalPD.ModelArrayList(i)

        ' Purge units use the ctrlPOutput diagram and all others use ctrlOutput. Both receive the
        ' same index and season flag.
        If m.Purge Then
            Dim IsWinter As Boolean
            IsWinter = False
            ' Only index 1 of grpDiagram selects winter; any other index gives the summer diagram.
            If grpDiagram.SelectedIndex = 1 Then
                IsWinter = True
            End If
            PurgeDiagram = New ctrlPOutput(i, IsWinter)
            fpop = New frmPopup(PurgeDiagram)


            ' The title uses the unit tag when present, otherwise the 1-based position: with an
            ' empty tag and i = 2 it reads "Unit: 3". It is first set for summer and then replaced
            ' when IsWinter is true.
            fpop.Text = "Summer Unit Process Diagram for Unit: " & CStr(IIf(Not m.UnitTag = "", m.UnitTag, i + 1))
            If IsWinter Then
                fpop.Text = "Winter Unit Process Diagram for Unit: " & CStr(IIf(Not m.UnitTag = "", m.UnitTag, i + 1))
            End If
            fpop.ShowDialog()
        Else
            Dim IsWinter As Boolean
            IsWinter = False
            If grpDiagram.SelectedIndex = 1 Then
                IsWinter = True
            End If
            cm = New ctrlOutput(i, IsWinter)
            f = New frmPopup(cm)


            f.Text = "Summer Unit Process Diagram for Unit: " & CStr(IIf(Not m.UnitTag = "", m.UnitTag, i + 1))
            If IsWinter Then
                f.Text = "Winter Unit Process Diagram for Unit: " & CStr(IIf(Not m.UnitTag = "", m.UnitTag, i + 1))
            End If
            f.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Builds and previews the single-unit design point report.
    ''' </summary>
    Private Sub cmdPrDPP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrDPP.Click
        Dim ctl As New ctrPrint()
        Dim f As frmReport
        Dim i As Integer
        Dim iKey As Integer
        ' With more than one entry in the list, the first entry is treated as not being a unit, so
        ' the position shifts down by one. With 3 items and SelectedIndex 2, unit 1 is printed.
        ' With a single item, its index is used as is.
        If cboUnit2.Properties.Items.Count > 1 Then
            i = cboUnit2.SelectedIndex - 1
        Else
            i = cboUnit2.SelectedIndex
        End If
        ' The unit comes from the list position i, while the two generated images use the item's
        ' key. Both are expected to point at the same unit.
        iKey = DirectCast(cboUnit2.SelectedItem, ListItem).key
        Dim m As TELBENEXData.clsUnit
        m = gProjectData.TELBENEXGlobalPD.ModelArrayList(i)
        Dim rpt As New rptDesignPoint(m, i, GenerateFormImage(iKey, True), GenerateFormImage(iKey, False))
        f = New frmReport(ctl)

        f.Icon = My.Resources.Resources.accounting_book_write_241
        f.Text = "Design Point"
        rpt.ShowPrintMarginsWarning = False
        ' The preview control shows the report's printing system. CreateDocument must run before
        ' ShowDialog, otherwise the preview has no pages.
        ctl.ctrPrintArea.PrintingSystem = rpt.PrintingSystem

        rpt.CreateDocument()

        f.ShowDialog()
        ' The form and report are disposed only after the modal preview closes.
        f.Dispose()
        rpt.Dispose()
    End Sub

    ''' <summary>
    ''' Previews the summary report for all units, recalculating first when required.
    ''' </summary>
    Private Sub cmdPrAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrAll.Click
        ' A DPChkAll of zero forces a fresh AllDesign run; any other value reuses the results
        ' already in AXOutputs and the globals.
        If AXOutputs.DPChkAll = 0 Then
            AllDesign()
            ' The RH error check only happens when a recalculation ran. It stops before any report
            ' is built and restores the cursor.
            If AXOutputs.mfRHError Then
                MsgBox("Condensation or icing can occur" & vbCrLf &
                       "Calculation is not valid" & vbCrLf &
                       "Please check operating conditions", MsgBoxStyle.OkOnly, " Calculation Terminated")
                Cursor.Current = Cursors.Default
                Exit Sub
            End If
        End If

        Dim ctl As ctrPrint
        Dim f As frmReport
        Dim r As rptDesignPointSummary
        ' The summary table is built only after any recalculation, so it reflects the updated
        ' results.
        Dim dt As DataTable = GetAllDesignDataTable()

        ctl = New ctrPrint()
        r = New rptDesignPointSummary()
        f = New frmReport(ctl)

        f.Icon = My.Resources.Resources.accounting_book_write_241
        f.Text = "Design Point Summary"
        r.ShowPrintMarginsWarning = False
        ctl.ctrPrintArea.PrintingSystem = r.PrintingSystem

        ' The table's rows are merged into the report's dataset table before CreateDocument, so
        ' the generated pages include them.
        r.dtDesignPointSummary.Merge(dt)
        r.CreateDocument()

        f.ShowDialog()
        f.Dispose()
        r.Dispose()

    End Sub

End Class
