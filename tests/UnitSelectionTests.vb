Imports DALVIVIO
Imports DALVIVIO.TelbeNexGlobals

''' <summary>
''' Runs an action on the control a modal popup hosts, once the popup is shown, while the caller's
''' open() is still waiting for it; a failure inside is thrown again when open() returns.
''' </summary>
Friend Module PopupDriver
    Friend Sub WithPopup(ByVal open As Action, ByVal inside As Action(Of Control))
        Dim failure As Exception = Nothing
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f As frmPopup = Application.OpenForms.OfType(Of frmPopup)().FirstOrDefault(Function(p) p.Visible)
                               If f Is Nothing Then Exit Sub
                               t.Stop()
                               Try
                                   inside(f.PanelControl1.Controls(0))
                               Catch ex As Exception
                                   failure = ex
                               End Try
                               If f.Visible Then f.Close()
                           End Sub
        t.Start()
        open()
        t.Dispose()
        If failure IsNot Nothing Then Throw New InvalidOperationException("In the popup: " & failure.Message, failure)
    End Sub
End Module

Public Class UnitSelectionTests

    Private Shared Function UnitInfo(ByVal main As FrmMain) As ctrlUnitSelections
        Assert.True(main.ShowPanel(GetType(ctrlUnitSelections)))
        Return DirectCast(main.CurrentPanel, ctrlUnitSelections)
    End Function

    Private Shared Sub Pick(ByVal panel As ctrlUnitSelections, ByVal model As String)
        Dim names As List(Of String) = panel.cboModels.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString).ToList
        panel.cboModels.SelectedIndex = names.IndexOf(model)
    End Sub

    Private Shared Function Units() As List(Of TELBENEXData.clsUnit)
        Return gProjectData.TELBENEXGlobalPD.ModelArrayList
    End Function

    <Fact>
    Public Sub ListAllowableUnitsKeepsTheModelsThatReachTheEffectiveness()
        Dim main As FrmMain = OpenMainWindow()
        Try
            Dim panel As ctrlUnitSelections = UnitInfo(main)
            panel.grpSelectionMethod.SelectedIndex = 2
            panel.txtFAFlow.Text = "2670"
            panel.txtExhAF.Text = "2670"
            panel.txtEffectiveness.Text = "70"
            panel.btnListAllowableUnits.PerformClick()
            Assert.Equal({"ERW-48", "ERC-48"}, panel.cboModels.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString))
            Assert.True(panel.btnAddUnits.Enabled)
        Finally
            CloseMainWindow(main)
        End Try
    End Sub

    ''' <summary>In SI the limit is typed in Pa and the flows in cu. m/h: 125 Pa is about 0.5 in. wc.</summary>
    <Fact>
    Public Sub PressureDropSelectionTakesSIUnits()
        Dim main As FrmMain = OpenMainWindow()
        Try
            gloPressureDrop = True
            main.SetUnits(True)
            Dim panel As ctrlUnitSelections = UnitInfo(main)
            panel.grpSelectionMethod.SelectedIndex = 3
            panel.txtFAFlow.Text = "2243"
            panel.txtExhAF.Text = "2243"
            panel.txtPressureDrop.Text = "125"
            panel.btnListAllowableUnits.PerformClick()
            Assert.Equal({"ERW-36", "ERC-36"}, panel.cboModels.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString))
        Finally
            CloseMainWindow(main)
        End Try
    End Sub

    ''' <summary>
    ''' The shipped models have the supply plenum at "sa" and the exhaust plenum at "ra" (fan setup 3),
    ''' so the exhaust side lies one exhaust-side core drop below the exhaust plenum's 0 in. wc.
    ''' </summary>
    <Fact>
    Public Sub AddUnitCalculatesStandardAndChannelUnitsAndListsThem()
        Dim main As FrmMain = OpenMainWindow()
        Try
            Dim panel As ctrlUnitSelections = UnitInfo(main)
            Pick(panel, "ERW-36")
            panel.txtExhAF.Text = "2000"
            panel.btnAddUnits.PerformClick()
            Pick(panel, "ERC-36")
            panel.btnAddUnits.PerformClick()

            Assert.Equal(2, Units.Count)
            Dim u As TELBENEXData.clsUnit = Units(0)
            Assert.Equal({2670.0, 2000.0}, {u.FreshSupplyFlow, u.ExhaustReturnFlow})
            Assert.True(u.EATR > 0 AndAlso u.ExhaustPressureDrop < u.SupplyPressureDrop)
            Assert.Equal(-u.ExhaustPressureDrop, u.ExhaustPressure, 6)
            Assert.Equal(1 + u.SupplyPressureDrop, u.OutdoorPressure, 6)
            Assert.True(Units(1).Purge AndAlso Units(1).EATR > 0)
            Assert.Equal("ERC-36", panel.GridControl1.Rows(1).Cells("colModel").FormattedValue)
            Assert.Equal("2", panel.txtUnitsCount.Text)
        Finally
            CloseMainWindow(main)
        End Try
    End Sub

    ''' <summary>
    ''' With pressures input, Add opens the diagram: closed before Calculate it adds nothing, but the
    ''' pressures set as defaults open the next one; after Calculate it adds the unit; ReCalculate
    ''' opens it on that unit and changes it in place.
    ''' </summary>
    <Fact>
    Public Sub DiagramPopupAddsAndEditsAStandardUnit()
        Dim main As FrmMain = OpenMainWindow()
        Try
            gloPressuresInput = True
            Dim panel As ctrlUnitSelections = UnitInfo(main)
            Pick(panel, "ERW-24")
            panel.txtExhAF.Text = "1000"
            WithPopup(Sub() panel.btnAddUnits.PerformClick(),
                      Sub(c)
                          Dim d As ctrlDiagram = DirectCast(c, ctrlDiagram)
                          d.txtP1.Text = "0.5"
                          d.txtP3.Text = "-0.5"
                          d.btnSetDefaults.PerformClick()
                          d.btnClose.PerformClick()
                      End Sub)
            Assert.Empty(Units)

            WithPopup(Sub() panel.btnAddUnits.PerformClick(),
                      Sub(c)
                          Dim d As ctrlDiagram = DirectCast(c, ctrlDiagram)
                          Assert.Equal({"0.5", "", "-0.5", ""}, {d.txtP1.Text, d.txtP2.Text, d.txtP3.Text, d.txtP4.Text})
                          d.btnCalculate.PerformClick()
                          d.btnClose.PerformClick()
                      End Sub)
            Dim u As TELBENEXData.clsUnit = Assert.Single(Units)
            Assert.True(u.NewVersion AndAlso u.OAPlenumS AndAlso u.RAPlenumS)
            Assert.Equal(0.5 - u.SupplyPressureDrop, u.SupplyPressure, 6)
            Assert.Equal(-0.5 - u.ExhaustPressureDrop, u.ExhaustPressure, 6)

            WithPopup(Sub() panel.btnReCalc.PerformClick(),
                      Sub(c)
                          Dim d As ctrlDiagram = DirectCast(c, ctrlDiagram)
                          Assert.Equal("-0.5", d.txtP3.Text)
                          d.txtP3.Text = "-0.3"
                          d.btnCalculate.PerformClick()
                          d.btnClose.PerformClick()
                      End Sub)
            Assert.Same(u, Assert.Single(Units))
            Assert.Equal(-0.3, u.ReturnPressure, 6)
        Finally
            CloseMainWindow(main)
        End Try
    End Sub

    ''' <summary>
    ''' Typing an angle stores it plus gdPAOffset and draws the purge line at that angle (sampled
    ''' on the picture, part way out from the centre); the stored unit keeps the angle itself.
    ''' </summary>
    <Fact>
    Public Sub PurgePopupStoresAndDrawsTheTypedAngle()
        Dim main As FrmMain = OpenMainWindow()
        Try
            gloPressuresInput = True
            Dim panel As ctrlUnitSelections = UnitInfo(main)
            Pick(panel, "ERC-36")
            Dim stored As Double, lineColor As Color
            WithPopup(Sub() panel.btnAddUnits.PerformClick(),
                      Sub(c)
                          Dim p As ctrlPurge = DirectCast(c, ctrlPurge)
                          p.txtPurge.EditValue = "10"
                          stored = gTempUnit.PurgeAngle
                          Dim size As Size = p.PictureBox2.ClientSize
                          Dim side As Integer = Math.Min(size.Width, size.Height)
                          Dim x As Integer = (size.Width - side) \ 2 + side \ 2, y As Integer = (size.Height - side) \ 2 + side \ 2
                          Using bmp As New Bitmap(size.Width, size.Height)
                              p.PictureBox2.DrawToBitmap(bmp, New Rectangle(Point.Empty, size))
                              Dim a As Double = 10 * Math.PI / 180, r As Double = 0.7 * (side \ 2)
                              lineColor = bmp.GetPixel(CInt(x + r * Math.Sin(a)), CInt(y - r * Math.Cos(a)))
                          End Using
                          p.cmdRestoreDefaults.PerformClick()
                          p.cmdCalculate.PerformClick()
                          p.btnClose.PerformClick()
                      End Sub)
            Assert.Equal(10 + gdPAOffset, stored)
            Assert.True(lineColor.R > 150 AndAlso lineColor.G < 100, lineColor.ToString)
            Dim u As TELBENEXData.clsUnit = Assert.Single(Units)
            Assert.True(u.Purge AndAlso u.EATR > 0)
            Assert.Equal(10, u.PurgeAngle, 6)
        Finally
            CloseMainWindow(main)
        End Try
    End Sub

    ''' <summary>
    ''' In SI the boxes take cu. m/h: picking a row and deleting one load the flows converted from
    ''' the stored cfm. A ticked sensible box makes the next unit sensible only, shown as " (S)".
    ''' </summary>
    <Fact>
    Public Sub SensibleUnitPickedRowAndDeleteUseTheUnitsShown()
        Dim main As FrmMain = OpenMainWindow()
        Try
            gloBedeSpecial = True
            main.SetUnits(True)
            Dim panel As ctrlUnitSelections = UnitInfo(main)
            Pick(panel, "ERW-36")
            panel.btnAddUnits.PerformClick()
            Pick(panel, "ERW-24")
            panel.chkSensible.Checked = True
            panel.btnAddUnits.PerformClick()
            Assert.Equal("ERW-24 (S)", panel.GridControl1.Rows(1).Cells("colModel").FormattedValue)
            Assert.False(Units(0).Sensible)

            panel.gvwUnits.FocusedRowHandle = 0
            Dim row As Rectangle = panel.GridControl1.GetRowDisplayRectangle(0, False)
            GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(panel.GridControl1,
                {New MouseEventArgs(MouseButtons.Left, 1, row.X + 40, row.Y + row.Height \ 2, 0)})
            Assert.Equal("4537", panel.txtFAFlow.Text)

            panel.btnDeleteUnit.PerformClick()
            Assert.Equal("ERW-24", Assert.Single(Units).OEMmodelName)
            Assert.Equal("2243", panel.txtExhAF.Text)
        Finally
            CloseMainWindow(main)
        End Try
    End Sub

    ''' <summary>The suggested maximum shown in SI is stored back in cfm, so I-P shows the model's 2670.</summary>
    <Fact>
    Public Sub SuggestedMaximumFlowSurvivesAUnitSwitch()
        Dim main As FrmMain = OpenMainWindow()
        Try
            main.SetUnits(True)
            Dim panel As ctrlUnitSelections = UnitInfo(main)
            Pick(panel, "ERW-36")
            Assert.Equal("4537", panel.txtMaxSugAirflow.Text)
            main.SetUnits(False)
            Assert.Equal("2670", panel.txtMaxSugAirflow.Text)
        Finally
            CloseMainWindow(main)
        End Try
    End Sub
End Class
