' Computes rated effectiveness and pressure drop from a model's fitted coefficients, filters
' keystrokes in numeric DevExpress text boxes, reruns the per-unit AirXDLL calculation and checks
' design conditions, builds the combined printed report, and registers the client against the data
' service. RecalculateOutputs runs each unit of gProjectData through AirXDLL and writes the
' results back onto the units, into AXOutputs and into the global totals. Only on success does it
' fill the city temperature range and then the temperature list. GenerateEntireReport calls it
' before building pages from the updated units, and DoRegistration saves the downloaded data to
' XML config files.
Imports System.Data.SqlClient
Imports System.Web.Services
Imports System.Xml
Imports System.IO
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports AIRXXML

Public Class GlobalFunctions
#Region "Rated effectiveness and pressure drop"
    ''' <summary>
    ''' Returns a weighted blend of the model's latent and sensible fits at the given flows, capped
    ''' at 0.99, or 0 when either flow is outside the model's flow limits.
    ''' </summary>
    Public Shared Function RatedEffectiveness(ByVal ModelID As Integer, ByRef SupplyFlow As Double, ByRef ExhaustFlow As Double) As Double

        ' ERTRef becomes the flow ratio folded to at most 1, and MinFlow becomes the smaller flow.
        ' Supply 2000 with exhaust 1000 gives 2, which is inverted to 0.5 with MinFlow 1000.
        ' Supply 1000 with exhaust 2000 gives 0.5 directly, also with MinFlow 1000. With zero
        ' exhaust the ratio stays 0 and MinFlow is the supply flow.
        Dim ERTRef As Double
        If ExhaustFlow <> 0 Then
            ERTRef = SupplyFlow / ExhaustFlow
        End If
        Dim MinFlow As Double = SupplyFlow
        If ERTRef > 1 Then
            ERTRef = 1 / ERTRef
            MinFlow = ExhaustFlow
        End If
        ' The model found for ModelID supplies the flow limits and both coefficient sets used
        ' below.
        Dim Model As TELBENEXData.TELBENEXModels.Model = ModuleData.MyLoadedModelsCollection.
                    Model(ModelID, True)
        ' Both flows must lie inside the model's inclusive MINFLOW to MAXFLOW range. The
        ' non-short-circuit And evaluates all four comparisons.
        If (SupplyFlow <= Model.ModelData.MAXFLOW And ExhaustFlow <= Model.ModelData.MAXFLOW And SupplyFlow >= Model.ModelData.MINFLOW And ExhaustFlow >= Model.ModelData.MINFLOW) Then

            ' Latent and sensible effectiveness share one curve form with separate coefficient
            ' sets. Both are evaluated at the folded ratio and the smaller flow.
            Dim dLAT As Double = EffectivenessFit(Model.ModelData.A1LAT, Model.ModelData.A2LAT, Model.ModelData.A3LAT, Model.ModelData.A4LAT, Model.ModelData.A5LAT, ERTRef, MinFlow)
            Dim dSens As Double = EffectivenessFit(Model.ModelData.A1SENS, Model.ModelData.A2SENS, Model.ModelData.A3SENS, Model.ModelData.A4SENS, Model.ModelData.A5SENS, ERTRef, MinFlow)
            '6-19-2015
            'corrected weighting factors between latent and sensible rated effectiveness
            ' Have to use values from DDP document
            Dim winterLatent As Double = 3.028571428571429
            Dim winterSens As Double = 4.8
            'winter rated effectiveness
            Try
                ' Weighted mean of the two fits. With dLAT 0.70 and dSens 0.80 this gives (0.70 ×
                ' 3.0286 + 0.80 × 4.8) / 7.8286 ≈ 0.761, so the sensible fit carries about 61% of
                ' the weight.
                RatedEffectiveness = (dLAT * winterLatent + dSens * winterSens) / (winterLatent + winterSens)
            Catch ex As Exception
            End Try
            ' A fit that overshoots is held at 0.99.
            If RatedEffectiveness >= 0.99 Then RatedEffectiveness = 0.99
        Else
            RatedEffectiveness = 0
        End If
        If ERTRef > 1 Then
            RatedEffectiveness = RatedEffectiveness / ERTRef
        End If
    End Function

    ''' <summary>
    ''' A model's effectiveness curve fit, A1 + A2 r + A3 q + A4 (r q)^0.5 + A5 (r q)^0.25, for flow
    ''' ratio r and flow q.
    ''' </summary>
    Public Shared Function EffectivenessFit(ByVal A1 As Double, ByVal A2 As Double, ByVal A3 As Double, ByVal A4 As Double, ByVal A5 As Double, _
                                            ByVal Ratio As Double, ByVal Flow As Double) As Double
        ' Example: Ratio 0.5 and Flow 1000 give a product of 500, so the root terms use 500^0.5 ≈
        ' 22.36 and 500^0.25 ≈ 4.73. A negative product makes both root terms NaN.
        Return A1 + A2 * Ratio + A3 * Flow + A4 * (Ratio * Flow) ^ 0.5 + A5 * (Ratio * Flow) ^ 0.25
    End Function

    ''' <summary>
    ''' Pressure drop is linear in flow through the model's single B1 coefficient, and the side with
    ''' the larger drop is reported. The ByRef flows are only read.
    ''' </summary>
    Public Shared Function PressureDrop(ByVal ModelID As Integer, ByRef SupplyFlow As Double, ByRef ExhaustFlow As Double) As Double
        Dim MaxPD, PDSup, PDExh As Double
        Dim Model As TELBENEXData.TELBENEXModels.Model = ModuleData.MyLoadedModelsCollection.
                    Model(ModelID, True)
        ' An out-of-range flow gives 0 for that side, and a zero on either side forces the whole
        ' result to 0 below.
        If (SupplyFlow <= Model.ModelData.MAXFLOW And SupplyFlow >= Model.ModelData.MINFLOW) Then
            PDSup = SupplyFlow * Model.ModelData.B1
        Else
            PDSup = 0
        End If
        If (ExhaustFlow <= Model.ModelData.MAXFLOW And ExhaustFlow >= Model.ModelData.MINFLOW) Then
            PDExh = ExhaustFlow * Model.ModelData.B1
        Else
            PDExh = 0
        End If
        ' Example with B1 0.0005: supply 1200 and exhaust 1000 give 0.6 and 0.5, so 0.6 is
        ' returned. If exhaust were above MAXFLOW the result would be 0, even though the supply
        ' side is valid.
        If PDExh <> 0 And PDSup <> 0 Then
            If PDExh > PDSup Then
                MaxPD = PDExh
            Else
                MaxPD = PDSup
            End If
        Else
            MaxPD = 0
        End If

        PressureDrop = MaxPD
    End Function


#End Region
#Region "Numeric Input"


    '  This procedure is used to restrict users from inputting invalid characters in certain TextBoxes.  Use the KeyPress() event.
    '  PASSING VARIABLES
    '  pAscii:  KeyAscii parameter from KeyPress().  Must be ByRef.
    '  Negatives: Whether to allow negative values. Optional.  Default = false.
    '  Decimals: Whether to allow decimals. Optional.  Default = true.


    Public Shared Sub NumericInput(ByRef pAscii As Integer, ByRef targetControl As Object, Optional ByVal Negatives As Boolean = False, Optional ByVal Decimals As Boolean = True)
        ' A key is rejected by setting pAscii to 0 through the ByRef parameter. Accepted keys
        ' leave it unchanged.
        Dim UseDecimals As Boolean = Decimals
        Dim UseNegatives As Boolean = Negatives
        ' Any selection counts as text about to be replaced, which lifts the duplicate-minus,
        ' duplicate-period and leading-minus checks below. A failure while reading the selection
        ' leaves this False.
        Dim selLengthGreaterThanZero As Boolean
        Try
            If TypeOf (targetControl) Is DevExpress.XtraEditors.TextEdit Then
                If CType(targetControl, DevExpress.XtraEditors.TextEdit).SelectionLength > 0 Then
                    selLengthGreaterThanZero = True
                End If
            End If
        Catch ex As Exception
            ' do nothing
        End Try
        ' Only backspace, digits, '-' and '.' can get through. Every other code, including other
        ' control characters, is zeroed in Case Else.
        Select Case pAscii
            ' Backspace
            Case 8
                ' Numbers
            Case 48 To 57  ' 0 - 9
                'first check to see if the text box has all the text selected
                '  if it does, then skip the following code.
                '  This allows the user to over type the existing selected text
                'see if first character is negative, if it is, don't allow overwrite
                If CType(targetControl, DevExpress.XtraEditors.TextEdit).SelectionStart = 0 And Not selLengthGreaterThanZero And InStr(CType(targetControl, DevExpress.XtraEditors.TextEdit).Text, "-") > 0 Then
                    pAscii = 0
                End If
                ' Hyphen (minus)
            Case 45
                ' When gloSyvolioSpecial is set, the minus key is never filtered, whatever
                ' Negatives says.
                If Not gloSyvolioSpecial Then
                    ' A minus is allowed only as the first character. The key is rejected when
                    ' negatives are off or the caret is past position 0, and also when a '-'
                    ' already exists and nothing is selected. For a target that is not a TextEdit,
                    ' the key passes through.
                    If TypeOf (targetControl) Is DevExpress.XtraEditors.TextEdit Then
                        If UseNegatives = False Or CType(targetControl, DevExpress.XtraEditors.TextEdit).SelectionStart > 0 Then
                            pAscii = 0
                        End If
                        If InStr(CType(targetControl, DevExpress.XtraEditors.TextEdit).Text, "-") > 0 And Not selLengthGreaterThanZero Then
                            pAscii = 0
                        End If
                    End If
                End If
                'Period (decimal)
            Case 46
                ' Dont allow decimals
                If Not UseDecimals Then pAscii = 0
                'first check to see if the text box has all the text selected
                '  if it does, then skip the following code.
                '  This allows the user to over type the existing selected text
                If InStr(CType(targetControl, DevExpress.XtraEditors.TextEdit).Text, ".") > 0 And Not selLengthGreaterThanZero Then
                    ' A second period is refused unless some text is selected and may be
                    ' overwritten. For example, typing '.' into "12.5" with nothing selected sets
                    ' pAscii to 0.
                    pAscii = 0
                End If
                ' Everything else...
            Case Else
                pAscii = 0
        End Select
    End Sub


#End Region
#Region "Sum ERC Functions"
    ''' <summary>
    ''' Returns True only through the final Else branch, after the design-condition and enthalpy
    ''' checks pass and neither humidity prompt applies. Every other path returns False.
    ''' </summary>
    Public Shared Function RecalculateOutputs() As Boolean
        Dim myProject As TELBENEXData.TELBENEXProjects.TELBENEXProject = gProjectData
        Dim ErrorString As String
        AXOutputs.mfRHError = False 'not used for 5.0
        AXOutputs.SupFlow = 0 'this will hold the total CFM
        AXOutputs.ExhFlow = 0 'this will hold the overall CFM
        ' The loop below only adds to gloTotalHeater, so it is rebuilt from zero on each call.
        gloTotalHeater = 0
        ' Before each early Return False, the cursor is reset to the default.
        Cursor.Current = Cursors.WaitCursor
        'Load AIRX5 Function
        Dim tempInputs As New AirXDLL.Inputs
        Dim tempOutputs As New AirXDLL.Outputs
        ' Design conditions and elevation are copied once into the shared inputs. Only
        ' unit-specific fields change inside the loop.
        With tempInputs
            .Elevation = gloElevation
            .OutDBSum = myProject.TELBENEXDesignConditions.SummerDBOutdoor
            .InDBSum = myProject.TELBENEXDesignConditions.SummerDBIndoor
            .InDBWin = myProject.TELBENEXDesignConditions.WinterDBIndoor
            .OutWBSum = myProject.TELBENEXDesignConditions.SummerWBOutdoor
            .InWBSum = myProject.TELBENEXDesignConditions.SummerWBIndoor
            .InWBWin = myProject.TELBENEXDesignConditions.WinterWBIndoor
            .OutWBWin = myProject.TELBENEXDesignConditions.WinterWBOutdoor
            .OutDBWin = myProject.TELBENEXDesignConditions.WinterDBOutdoor

            ' Each unit's own Wheels overwrites this value before every calculation.
            .Wheels = gTempUnit.Wheels
            .ConfigFileLocation = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0\"
            .OptFrost = myProject.TELBENEXDesignConditions.optFrost
            .ControlTemp = myProject.TELBENEXDesignConditions.ControlTemperature
            .Capacity = myProject.TELBENEXDesignConditions.ControlCapacity
        End With
        Dim myAirXDLL As New AirXDLL.Calculate
        Dim ErrorList As New List(Of AirXDLL.ErrFlags)

        ' One AirXDLL calculation runs per unit. The same input object, output object and error
        ' list are reused for every call.
        For Each myUnit As TELBENEXData.clsUnit In myProject.TELBENEXGlobalPD.ModelArrayList
            'Run airX functions and pass outputs back
            With myUnit
                tempInputs.ModelID = .Cassette
                tempInputs.FreshSCFM = .FreshSCFM
                tempInputs.ExhaustSCFM = .ExhaustSCFM
                tempInputs.FreshFlow = .FreshSupplyFlow
                tempInputs.OutFlow = .ExhaustReturnFlow
                tempInputs.Wheels = .Wheels
                tempInputs.EATR = .EATR
                tempInputs.OACF = .OACF
                tempInputs.Sensible = .Sensible

                ' CalculateOutputs fills tempOutputs, and the values are copied onto the unit
                ' right away, before the next unit reuses the object.
                myAirXDLL.CalculateOutputs(tempInputs, tempOutputs, ErrorList, False)
                .Preheater = tempOutputs.PreHeater
                ' The enthalpies are overwritten on every pass. After the loop, AXOutputs and the
                ' gd globals hold the last unit's values, which the enthalpy check further down
                ' compares.
                AXOutputs.Enthsumo = tempOutputs.NeededValues.EnthSumO
                gdEnthsumo = AXOutputs.Enthsumo
                AXOutputs.Enthsumi = tempOutputs.NeededValues.EnthSumI
                gdEnthsumi = AXOutputs.Enthsumi
                AXOutputs.Enthwini = tempOutputs.NeededValues.EnthWinI
                gdEnthwini = AXOutputs.Enthwini
                AXOutputs.Enthwino = tempOutputs.NeededValues.EnthWinO
                gdEnthwino = AXOutputs.Enthwino
                ' Flows accumulate across units. With two units supplying 1000 and 1500, SupFlow
                ' ends at 2500.
                AXOutputs.SupFlow = AXOutputs.SupFlow + .FreshSupplyFlow
                AXOutputs.ExhFlow = AXOutputs.ExhFlow + .ExhaustReturnFlow
                gloExhFlow = AXOutputs.ExhFlow 'needed for reheat
                ' don't worry about total cfm, just add all the heater values associated with all units
                If myProject.TELBENEXDesignConditions.optFrost = 1 Then
                    gloTotalHeater = gloTotalHeater + tempOutputs.PreHeater
                Else
                    .Preheater = 0.0
                End If

                .LatentEffectiveness = tempOutputs.EffValues.LatentEffectiveness
                .SensibleEffectiveness = tempOutputs.EffValues.SensibleEffectiveness
                .SupLatentEffectiveness = tempOutputs.EffValues.SupLatentEffectiveness
                .SupSensibleEffectiveness = tempOutputs.EffValues.SupSensibleEffectiveness
                .WinterLatentEffectiveness = tempOutputs.EffValues.WinterLatentEffectiveness
                .WinterSensibleEffectiveness = tempOutputs.EffValues.WinterSensibleEffectiveness
                .WinterSupLatentEffectiveness = tempOutputs.EffValues.WinterSupLatentEffectiveness
                .WinterSupSensibleEffectiveness = tempOutputs.EffValues.WinterSupSensibleEffectiveness
                ' The SCFM values returned by the calculation replace the unit's inputs, so the
                ' next recalculation starts from them.
                .FreshSCFM = tempOutputs.FreshSCFM
                .ExhaustSCFM = tempOutputs.ExhaustSCFM
            End With

        Next
        With myProject.TELBENEXDesignConditions
            ' When gloSyvolioSpecial is set, all four design-condition checks here and the
            ' enthalpy check below are skipped.
            If gloSyvolioSpecial = False Then
                If .SummerDBOutdoor < .SummerDBIndoor Then
                    MsgBox("Summer outdoor temperature must be greater than summer indoor temperature." & vbCrLf & "Please return to inputs and adjust." & vbCrLf, MsgBoxStyle.OkOnly, " Invalid input")
                    Cursor.Current = Cursors.Default
                    Return False
                End If
                ' The summer humidity comparison only warns: it shows a message and falls through,
                ' and only when gloExpandedVersion is False.
                If (.SummerHROutdoor < .SummerHRIndoor) And gloExpandedVersion = False Then
                    MsgBox("Summer outdoor humidity should be greater than summer indoor humidity.", MsgBoxStyle.OkOnly, " Invalid input")
                    Cursor.Current = Cursors.Default
                End If
                If .WinterDBOutdoor > .WinterDBIndoor Then
                    MsgBox("Winter outdoor temperature must be less than winter indoor temperature." & vbCrLf & "Please return to inputs and adjust." & vbCrLf, MsgBoxStyle.OkOnly, " Invalid input")
                    Cursor.Current = Cursors.Default
                    Return False
                End If
                If (.WinterHROutdoor > .WinterHRIndoor) Then
                    MsgBox("Winter outdoor humidity must be less than winter indoor humidity." & vbCrLf & "Please return to inputs and adjust." & vbCrLf, MsgBoxStyle.OkOnly, " Invalid input")
                    Cursor.Current = Cursors.Default
                    Return False
                End If
            End If
        End With

        If Not gloSyvolioSpecial Then
            ' This compares the enthalpies left by the last unit's calculation.
            If ((AXOutputs.Enthwini > AXOutputs.Enthsumi)) Then
                MsgBox("Winter indoor Enthalpy must be less than summer indoor Enthalpy." & vbCrLf & "Please return to inputs and adjust." & vbCrLf & "Consider using a lower wet bulb temperature", MsgBoxStyle.OkOnly, " Invalid input")
                Cursor.Current = Cursors.Default
                Return False
            End If
        End If


        With myProject.TELBENEXDesignConditions
            ' Prompts only in the expanded version: when summer outdoor humidity is below indoor
            ' with gloChkSensible False, or above it with gloChkSensible True. Equal humidities,
            ' and every case outside the expanded version, go straight to the Else branch.
            If (.SummerHROutdoor < .SummerHRIndoor) And gloExpandedVersion = True And gloChkSensible = False Then
                ErrorString = "Indoor humidity at summer design is above outdoor humidity."
                ErrorString += vbCrLf & "Moisture will be returned to space."
                ErrorString += vbCrLf & "Sensible recovery is preferred."
                ErrorString += vbCrLf & vbCrLf & "Do you want to return to inputs and "
                ErrorString += vbCrLf & "make all current units to be sensible-only?"
                Dim lMsg As MsgBoxResult = (MsgBox(ErrorString, MsgBoxStyle.YesNo, Main.title))
                If lMsg = MsgBoxResult.Yes Then
                    Return False

                End If
                Cursor.Current = Cursors.Default


            ElseIf (.SummerHROutdoor > .SummerHRIndoor) And gloExpandedVersion = True And gloChkSensible = True Then
                ErrorString = "Indoor humidity at summer design is below outdoor humidity."
                ErrorString += vbCrLf & "Outside air can be dehumidified and energy saved if Enthalpy recovery is chosen."
                ErrorString += vbCrLf & "Enthalpy recovery is preferred."
                ErrorString += vbCrLf & vbCrLf & "Do you want to return to inputs and "
                ErrorString += vbCrLf & "make all current units to be Enthalpy units?"
                Dim lMsg As MsgBoxResult = (MsgBox(ErrorString, MsgBoxStyle.YesNo, Main.title))
                If lMsg = MsgBoxResult.Yes Then
                    Return False

                End If
                Cursor.Current = Cursors.Default
            Else
                ' LoadCityData must run first, because LoadTempData builds its list from the TLmax
                ' and TLmin it sets.
                LoadCityData()
                LoadTempData()
                Return True
            End If
        End With
    End Function

    ''' <summary>
    ''' Builds AXOutputs.Temp as mNumRows + 1 values spaced 5 apart, starting 2.5 above TLmax. For
    ''' example, TLmax 97 and TLmin 2 give Floor(95 / 5) + 1 = 20 rows, so Temp runs 99.5, 94.5 and
    ''' on down to -0.5, 21 values in all.
    ''' </summary>
    Private Shared Sub LoadTempData()
        AXOutputs.Temp = New List(Of Double)
        AXOutputs.mNumRows = Math.Floor((AXOutputs.TLmax - AXOutputs.TLmin) / 5) + 1
        AXOutputs.TLmaxL = AXOutputs.TLmax
        AXOutputs.Temp.Add(AXOutputs.TLmaxL + 2.5)

        ' Each entry is derived from the one before it, so the list must start with exactly the
        ' one seed value added above.
        For i As Integer = 0 To AXOutputs.mNumRows - 1
            AXOutputs.Temp.Add(AXOutputs.Temp.Item(i) - 5)
        Next
    End Sub

    ''' <summary>
    ''' Looks up the project's weather city and scans its TLS column for the highest and lowest
    ''' values, storing them in AXOutputs.TLmax and TLmin.
    ''' </summary>
    Private Shared Sub LoadCityData()
        Dim myProject As TELBENEXData.TELBENEXProjects.TELBENEXProject = gProjectData
        Dim myCity As TELBENEXData.AIRXCities.City
        myCity = ModuleData.MyLoadedCitiesCollection.City(myProject.TELBENEXDesignConditions.WeatherCity, myProject.TELBENEXDesignConditions.WeatherState)
        ' The limits start inverted so that the first reading replaces both. If the city has no
        ' rows they stay at -150 and 150. LoadTempData then computes Floor(-300 / 5) + 1 = -59
        ' rows, skips its loop and leaves only the seed -147.5.
        AXOutputs.TLmax = -150
        AXOutputs.TLmin = 150

        For y = 0 To myCity.DesignData.Temps.RowCount - 1
            Dim iTemp As Double = myCity.DesignData.Temps.TemperatureData(y).TLS
            If IsNumeric(iTemp) = True Then
                AXOutputs.TLmax = IIf(Val(iTemp) > AXOutputs.TLmax, Val(iTemp), AXOutputs.TLmax)
                AXOutputs.TLmin = IIf(Val(iTemp) < AXOutputs.TLmin, Val(iTemp), AXOutputs.TLmin)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Downloads the resource at URL, decodes it as an image and writes it to SaveAs. Any network
    ''' or decoding failure is swallowed, so the only visible result is whether the file exists.
    ''' </summary>
    Public Shared Sub GetImage(ByVal URL As String, ByVal SaveAs As String)
        Try
            Dim myImageRequest As System.Net.WebRequest = System.Net.WebRequest.Create(URL)
            Dim myImageResponse As System.Net.WebResponse = myImageRequest.GetResponse
            Dim myStream As System.IO.Stream = myImageResponse.GetResponseStream
            Image.FromStream(myStream).Save(SaveAs)
        Catch
        End Try

    End Sub
#End Region
#Region "Print"

    ''' <summary>
    ''' Captures unit J's output panel as a bitmap by hosting it in a temporary popup form. Purge
    ''' units use ctrlPOutput, the rest use ctrlOutput, and both are built with isWinter.
    ''' </summary>
    Public Shared Function GenerateFormImage(ByRef J As Integer, ByVal isWinter As Boolean) As Drawing.Bitmap
        Dim tempFrame As Control
        Dim fPopup As frmPopup
        Dim mUnit As TELBENEXData.clsUnit

        mUnit = gProjectData.TELBENEXGlobalPD.ModelArrayList.Item(J)

        If mUnit.Purge Then
            tempFrame = New ctrlPOutput(J, isWinter)
            fPopup = New frmPopup(tempFrame)
            ' The popup is shown, repainted and given a pass of the message loop before capture,
            ' so the bitmap holds the painted controls. It is closed once the image is taken.
            fPopup.Show()
            fPopup.Refresh()
            Application.DoEvents()
            GenerateFormImage = PrintFormStuff.GetFormImage(fPopup, False)
        Else
            tempFrame = New ctrlOutput(J, isWinter)
            fPopup = New frmPopup(tempFrame)
            fPopup.Show()
            fPopup.Refresh()
            Application.DoEvents()
            GenerateFormImage = PrintFormStuff.GetFormImage(fPopup, False)
        End If
        fPopup.Close()
    End Function

    ''' <summary>
    ''' Recalculates outputs, then appends pages to one combined report in this order: cover,
    ''' operating specification, one design-point report per unit, design-point summary, annual
    ''' energy analysis and economics. The combined report is shown modally and disposed afterwards.
    ''' </summary>
    Public Shared Sub GenerateEntireReport()
        RecalculateOutputs()
        Dim ctrlPrint1 As New ctrPrint
        Dim fPopup As New frmReport(ctrlPrint1)
        fPopup.Icon = My.Resources.accounting_book_write_241
        fPopup.Text = "Entire Report"

        Dim EntireReport As New rptEntireReport
        EntireReport.CreateDocument()

        Dim rptCover As New rptCover
        rptCover.CreateDocument()
        EntireReport.Pages.AddRange(rptCover.Pages)

        Dim rptPS As New rptProdSpec
        rptPS.CreateDocument()

        Dim rptOS As New rptOpSpec
        rptOS.CreateDocument()
        EntireReport.Pages.AddRange(rptOS.Pages)

        Dim unitsCount As Integer = gProjectData.TELBENEXGlobalPD.ModelArrayList.Count

        If unitsCount > 0 Then
            'design point performance
            Dim DesignPoint(unitsCount) As rptDesignPoint
            Dim DesignPointPanel As New ctrlDesignPointPerformance

            For J = 0 To gProjectData.TELBENEXGlobalPD.ModelArrayList.Count - 1
                ' SingleDesign(J) runs before the unit's report is built. Each design-point report
                ' gets two images, first with isWinter True and then with False.
                DesignPointPanel.SingleDesign(J)
                DesignPoint(J) = New rptDesignPoint(gProjectData.TELBENEXGlobalPD.ModelArrayList.Item(J), J, GenerateFormImage(J, True),
                                                     GenerateFormImage(J, False))
                DesignPoint(J).CreateDocument()
                EntireReport.Pages.AddRange(DesignPoint(J).Pages)

            Next


            Dim AllDesign As DataTable

            ' AllDesign runs after the per-unit loop, and its table is merged into the summary
            ' report's dataset.
            DesignPointPanel.AllDesign()
            AllDesign = DesignPointPanel.GetAllDesignDataTable()

            Dim rptDPS As New rptDesignPointSummary
            rptDPS.dtDesignPointSummary.Merge(AllDesign)
            rptDPS.CreateDocument()
            EntireReport.Pages.AddRange(rptDPS.Pages)

            'AEA
            Dim ctrlAEA As ctrlAnnualEnergyAnalysis
            ctrlAEA = New ctrlAnnualEnergyAnalysis
            ctrlAEA.LoadForm()
            ' With more than one unit, the unit combo is set to index unitsCount + 1 before
            ' CalculateEnergy, for example 4 with three units. A single unit keeps the index that
            ' LoadForm left.
            If unitsCount <> 1 Then ctrlAEA.cboUnit1.SelectedIndex = unitsCount + 1
            ctrlAEA.CalculateEnergy()

            Dim rptAEA As New rptEnergyAnalysis
            rptAEA.dsEnergyAnalysis.Merge(ctrlAEA.dtEnergyAnalysis)
            rptAEA.CreateDocument()
            EntireReport.Pages.AddRange(rptAEA.Pages)

            'EconomicSummary
            Dim ctrlES As New ctrlEconomicSummary
            ctrlES.LoadForm()
            ctrlES.CalculateEconomics()

            Dim rptES As New rptEconomics
            rptES.dsEconomics.Merge(ctrlES.dtES)
            rptES.CreateDocument()
            EntireReport.Pages.AddRange(rptES.Pages)
        End If

        EntireReport.ShowPrintMarginsWarning = False
        ' Handing the report's printing system to the print control lets the popup preview the
        ' combined pages.
        ctrlPrint1.ctrPrintArea.PrintingSystem = EntireReport.PrintingSystem

        fPopup.ShowDialog()
        fPopup.Dispose()
        EntireReport.Dispose()
    End Sub

#End Region
    ''' <summary>
    ''' Asks the data service for version data for ClientVersion and passes the returned XML to
    ''' AIRXXML for deserializing into a Versions object. Any service, null-node or parse error
    ''' lands in the silent Catch, leaving lVersion as the placeholder Object created here.
    ''' </summary>
    Public Shared Function GetServerVersion(ByVal ClientVersion As Integer) As TELBENEXData.TELBENEXVersions.Versions
        Dim lVersion As Object = New Object
        Using myDS As New TelbeNexDataService.TELBENEXDataService
            Try
                Dim xml As XmlNode = myDS.GetVersion(ClientVersion)
                Dim xmld As XmlDocument
                xmld = New XmlDocument()
                ' With no XmlResolver, the document loads without resolving external resources
                ' such as DTDs. Loading reads the node's OuterXml, so a null node fails at this
                ' point and goes to the Catch.
                xmld.XmlResolver = Nothing
                xmld.LoadXml(xml.OuterXml)
                If xml IsNot Nothing Then
                    AIRXXML.IO.GetConfigDataFromDocument(lVersion, xmld, GetType(TELBENEXData.TELBENEXVersions.Versions))
                End If
                xml = Nothing
            Catch ex As Exception
                'Dont display error message, error will be thrown if conecction is lost, and it will try again
            End Try
        End Using
        Return lVersion
    End Function
    ''' <summary>
    ''' Registers the client with regCode. Returns False when no customer comes back or the customer
    ''' ID is -1. Otherwise returns True after saving the customer, model, city and config files and
    ''' fetching the logo if it is missing.
    ''' </summary>
    Public Shared Function DoRegistration(ByVal regCode As String) As Boolean
        '        Download newest Cities
        '        Download newest OEM Models
        '        Download Custom Models
        '        Download Company Logo      

        ' Customer with the RegCode. get the company ID from the customer
        ' Get newest Models where CustomerID = 1
        ' Exclude Models where Model.Id like '%CustomerID%customer.id%'
        ' Download all custom Models for Customer
        ' Download TELBENEXAppConfig.xml file and set RegCode
        ' Download AIRXVersions & set Version  in AIRXApp Config
        ' Load Customer Files from file

        Dim lCustomer As Object = New Object
        ' Each download target starts as a plain Object and is used only after a TypeOf check
        ' confirms that deserializing replaced it.
        Dim lCities As Object = New Object
        Dim lOEMModels As Object = New Object
        Dim lModels As Object = New Object
        Dim mCity As TELBENEXData.AIRXCities.City = TELBENEXAppConfig.DefaultCity
        Using myDS As New TelbeNexDataService.TELBENEXDataService
            Try
                Dim xml As XmlNode = myDS.GetCustomer(regCode)
                Dim xmld As XmlDocument
                xmld = New XmlDocument()
                xmld.XmlResolver = Nothing
                xmld.LoadXml(xml.OuterXml)
                If xml IsNot Nothing Then
                    AIRXXML.IO.GetConfigDataFromDocument(lCustomer, xmld, GetType(TELBENEXData.TELBENEXCustomers.TELBENEXCustomer))
                End If
                xml = Nothing
            Catch ex As Exception
                'Dont display error message, error will be thrown if conecction is lost, and it will try again
            End Try
        End Using

        ' Without a customer, nothing else is downloaded or saved.
        If TypeOf (lCustomer) IsNot TELBENEXData.TELBENEXCustomers.TELBENEXCustomer Then
            ' Registration failed create error msg and return false
            Logger.WriteToLog("No registration data was found")
            Return False
        End If

        If TypeOf (lCustomer) Is TELBENEXData.TELBENEXCustomers.TELBENEXCustomer Then
            ' Customer.xml is written and MyLoadedCustomer is set before the model downloads,
            ' which read the company reg code from it.
            AIRXXML.IO.SaveConfigData("Customer.xml", lCustomer, GetType(TELBENEXData.TELBENEXCustomers.TELBENEXCustomer), True)
            MyLoadedCustomer = DirectCast(lCustomer, TELBENEXData.TELBENEXCustomers.TELBENEXCustomer)
            Logger.WriteToLog("Customers data downloaded successfully.")
        End If

        ' The flags on this version decide below whether models and cities are fetched. Its
        ' VersionNumber is written into the config at the end.
        Dim lVersion As TELBENEXData.TELBENEXVersions.Versions = GetServerVersion(TELBENEXAppConfig.CurrentVersionNumber)

        Using myDS As New TelbeNexDataService.TELBENEXDataService
            Try
                Dim xml As XmlNode = myDS.GetOEMModels(MyLoadedCustomer.TELBENEXCompanyRegCode.ToString())
                Dim xmld As XmlDocument
                xmld = New XmlDocument()
                xmld.XmlResolver = Nothing
                xmld.LoadXml(xml.OuterXml)
                If xml IsNot Nothing Then
                    AIRXXML.IO.GetConfigDataFromDocument(lOEMModels, xmld, GetType(TELBENEXData.OEMModelsCollection))
                End If
                xml = Nothing
            Catch ex As Exception
                'Dont display error message, error will be thrown if conecction is lost, and it will try again
            End Try

            ' The local OEM models file for this company is read, and its IsCustom entries are
            ' appended to the downloaded list. Local entries not marked custom are dropped in
            ' favor of the download.
            If TypeOf (lOEMModels) Is TELBENEXData.OEMModelsCollection Then
                Dim oOEMModels As New Object
                'check for custom models and add them to the new models.
                oOEMModels = AIRXXML.IO.GetConfigData(String.Format("OEMModels_{0}.xml", MyLoadedCustomer.TELBENEXCompanyRegCode), GetType(TELBENEXData.OEMModelsCollection), True)
                If TypeOf (oOEMModels) Is TELBENEXData.OEMModelsCollection Then
                    For Each lOEMModel As TELBENEXData.AIRXOEMModels.OEMModel In DirectCast(oOEMModels, TELBENEXData.OEMModelsCollection).OEMModelArrayList
                        If lOEMModel.IsCustom = True Then
                            DirectCast(lOEMModels, TELBENEXData.OEMModelsCollection).AddModel(lOEMModel)
                        End If
                    Next
                End If
                ' An empty download is not written to disk, but it still becomes
                ' MyLoadedOEMModelsCollection on the next statement.
                If DirectCast(lOEMModels, TELBENEXData.OEMModelsCollection).OEMModelArrayList.Count > 0 Then
                    AIRXXML.IO.SaveConfigData(String.Format("OEMModels_{0}.xml", MyLoadedCustomer.TELBENEXCompanyRegCode), lOEMModels, GetType(TELBENEXData.OEMModelsCollection), True)
                    Logger.WriteToLog("OEMModels data downloaded successfully.")
                End If
                ' Sync the loaded models data and the downloaded models data
                MyLoadedOEMModelsCollection = lOEMModels
            End If

            ' Models are refreshed only when lVersion.Model or lVersion.ModelData is True.
            ' Otherwise the loaded models collection stays as it was. The merge follows the same
            ' pattern as the OEM models, using Models.xml.
            If lVersion.Model Or lVersion.ModelData Then
                Try
                    Dim xml As XmlNode = myDS.GetModels
                    Dim xmld As XmlDocument
                    xmld = New XmlDocument()
                    xmld.XmlResolver = Nothing
                    xmld.LoadXml(xml.OuterXml)
                    If xml IsNot Nothing Then
                        AIRXXML.IO.GetConfigDataFromDocument(lModels, xmld, GetType(TELBENEXData.ModelsCollection))
                    End If
                    xml = Nothing
                Catch ex As Exception
                    'Dont display error message, error will be thrown if conecction is lost, and it will try again
                End Try

                If TypeOf (lModels) Is TELBENEXData.ModelsCollection Then
                    Dim oModels As New Object
                    'check for custom models and add them to the new models.
                    oModels = AIRXXML.IO.GetConfigData("Models.xml", GetType(TELBENEXData.ModelsCollection), True)
                    If TypeOf (oModels) Is TELBENEXData.ModelsCollection Then
                        For Each lModel As TELBENEXData.TELBENEXModels.Model In DirectCast(oModels, TELBENEXData.ModelsCollection).ModelArrayList
                            If lModel.IsCustom = True Then
                                DirectCast(lModels, TELBENEXData.ModelsCollection).AddModel(lModel)
                            End If
                        Next
                    End If
                    If DirectCast(lModels, TELBENEXData.ModelsCollection).ModelArrayList.Count > 0 Then
                        AIRXXML.IO.SaveConfigData("Models.xml", lModels, GetType(TELBENEXData.ModelsCollection), True)
                        Logger.WriteToLog("Models data downloaded successfully.")
                    End If
                    MyLoadedModelsCollection = lModels
                End If
            End If

            ' Cities are refreshed when any of the four city-related version flags is True. Custom
            ' cities from the local Cities.xml are appended to the downloaded list the same way.
            If lVersion.Cities Or lVersion.CityDesignData Or lVersion.MonthlyTemperatures Or lVersion.YearlyTemperatures Then
                'Dont need to check for new cities but should remove all custom cities so we dont end up with duplicates and no new ones.
                Try
                    Dim xml As XmlNode = myDS.GetCities
                    Dim xmld As XmlDocument
                    xmld = New XmlDocument()
                    xmld.XmlResolver = Nothing
                    xmld.LoadXml(xml.OuterXml)
                    If xml IsNot Nothing Then
                        AIRXXML.IO.GetConfigDataFromDocument(lCities, xmld, GetType(TELBENEXData.CitiesCollection))
                    End If
                    xml = Nothing
                Catch ex As Exception
                    'Dont display error message, error will be thrown if conecction is lost, and it will try again
                End Try

                If TypeOf (lCities) Is TELBENEXData.CitiesCollection Then
                    Dim oCities As New Object
                    'check for custom cities and add them to the new cities.
                    oCities = AIRXXML.IO.GetConfigData("Cities.xml", GetType(TELBENEXData.CitiesCollection), True)
                    If TypeOf (oCities) Is TELBENEXData.CitiesCollection Then
                        For Each lCity As TELBENEXData.AIRXCities.City In DirectCast(oCities, TELBENEXData.CitiesCollection).CityArrayList
                            If lCity.IsCustom = True Then
                                DirectCast(lCities, TELBENEXData.CitiesCollection).AddCity(lCity)
                            End If
                        Next
                    End If
                    If DirectCast(lCities, TELBENEXData.CitiesCollection).CityArrayList.Count > 0 Then
                        AIRXXML.IO.SaveConfigData("Cities.xml", lCities, GetType(TELBENEXData.CitiesCollection), True)
                        Logger.WriteToLog("Cities data downloaded successfully.")
                    End If
                    ' Sync the loaded cities data and the downloaded cities data
                    MyLoadedCitiesCollection = lCities
                    ' The default city is looked up again by city and state in the new collection,
                    ' so the config refers to an entry from the downloaded data. When cities are
                    ' not refreshed, mCity keeps the value read at the start.
                    mCity = ModuleData.MyLoadedCitiesCollection.City(ModuleData.TELBENEXAppConfig.DefaultCity.City, ModuleData.TELBENEXAppConfig.DefaultCity.State)
                End If
            End If
        End Using

        Dim iVers As Integer = lVersion.VersionNumber
        TELBENEXAppConfig.CurrentVersionNumber = iVers

        ' TypeOf is False when TELBENEXAppConfig is Nothing, so a fresh config is created in that
        ' case.
        If TypeOf (TELBENEXAppConfig) Is TELBENEXData.TELBENEXAppConfig Then
            TELBENEXAppConfig.RegCode = regCode
        Else
            TELBENEXAppConfig = New TELBENEXData.TELBENEXAppConfig
            TELBENEXAppConfig.RegCode = regCode

        End If
        TELBENEXAppConfig.DefaultCity = mCity
        AIRXXML.IO.SaveConfigData("TELBENEXAppConfig.xml", TELBENEXAppConfig, GetType(TELBENEXData.TELBENEXAppConfig), True)

        ' This test runs after all files and the config are saved. A customer ID of -1 therefore
        ' still leaves them on disk, but returns False and skips the logo.
        If MyLoadedCustomer.TELBENEXCustomerID = -1 Then
            Return False
        Else
            ' The logo file is named by company reg code under the Documents folder and is
            ' downloaded only when absent. Its URL joins the ImageURL setting with the customer
            ' name minus spaces, so a name such as "North Ridge" becomes "NorthRidge".
            Dim strLogoFile As String = String.Format("{0}\Logo_{1}.bmp", String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "\MeldaLor ERC 5.0"), MyLoadedCustomer.TELBENEXCompanyRegCode)
            Dim fi As FileInfo = New FileInfo(strLogoFile)
            If fi.Exists = False Then
                GetImage(String.Format("{0}Images/{1}/logo.bmp", My.Settings.ImageURL, MyLoadedCustomer.TELBENEXCustomerName.Replace(" ", "")), strLogoFile)
            End If
        End If
        Return True
    End Function

End Class
