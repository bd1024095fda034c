Imports DALVIVIO
Imports DALVIVIO.TelbeNexGlobals

Public Class UnitSelectionTests

    <Fact>
    Public Sub ListAllowableUnitsKeepsTheModelsThatReachTheEffectiveness()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim unitInfo As ctrlUnitSelections = Panel(Of ctrlUnitSelections)(main)
            unitInfo.grpSelectionMethod.SelectedIndex = 2
            unitInfo.txtFAFlow.Text = "2670"
            unitInfo.txtExhAF.Text = "2670"
            unitInfo.txtEffectiveness.Text = "70"
            unitInfo.btnListAllowableUnits.PerformClick()
            Assert.Equal({"ERW-48", "ERC-48"}, unitInfo.cboModels.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString))
            Assert.True(unitInfo.btnAddUnits.Enabled)
        End Sub)
    End Sub

    ''' <summary>In SI the limit is typed in Pa and the flows in cu. m/h: 125 Pa is about 0.5 in. wc.</summary>
    <Fact>
    Public Sub PressureDropSelectionTakesSIUnits()
        WithMainWindow(OpenMainWindow(), Sub(main)
            gloPressureDrop = True
            main.SetUnits(True)
            Dim unitInfo As ctrlUnitSelections = Panel(Of ctrlUnitSelections)(main)
            unitInfo.grpSelectionMethod.SelectedIndex = 3
            unitInfo.txtFAFlow.Text = "2243"
            unitInfo.txtExhAF.Text = "2243"
            unitInfo.txtPressureDrop.Text = "125"
            unitInfo.btnListAllowableUnits.PerformClick()
            Assert.Equal({"ERW-36", "ERC-36"}, unitInfo.cboModels.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString))
        End Sub)
    End Sub

    ''' <summary>
    ''' The shipped models have the supply plenum at "sa" and the exhaust plenum at "ra" (fan setup 3),
    ''' so the exhaust side lies one exhaust-side core drop below the exhaust plenum's 0 in. wc.
    ''' </summary>
    <Fact>
    Public Sub AddUnitCalculatesStandardAndChannelUnitsAndListsThem()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim unitInfo As ctrlUnitSelections = Panel(Of ctrlUnitSelections)(main)
            Pick(unitInfo, "ERW-36")
            unitInfo.txtExhAF.Text = "2000"
            unitInfo.btnAddUnits.PerformClick()
            Pick(unitInfo, "ERC-36")
            unitInfo.btnAddUnits.PerformClick()

            Assert.Equal(2, Units.Count)
            Dim u As TELBENEXData.clsUnit = Units(0)
            Assert.Equal({2670.0, 2000.0}, {u.FreshSupplyFlow, u.ExhaustReturnFlow})
            Assert.True(u.EATR > 0 AndAlso u.ExhaustPressureDrop < u.SupplyPressureDrop)
            Assert.Equal(-u.ExhaustPressureDrop, u.ExhaustPressure, 6)
            Assert.Equal(1 + u.SupplyPressureDrop, u.OutdoorPressure, 6)
            Assert.True(Units(1).Purge AndAlso Units(1).EATR > 0)
            Assert.Equal("ERC-36", unitInfo.GridControl1.Rows(1).Cells("colModel").FormattedValue)
            Assert.Equal("2", unitInfo.txtUnitsCount.Text)
        End Sub)
    End Sub

    ''' <summary>
    ''' With pressures input, Add opens the diagram: closed before Calculate it adds nothing, but the
    ''' pressures set as defaults open the next one; after Calculate it adds the unit; ReCalculate
    ''' opens it on that unit and changes it in place, as it does without pressures input.
    ''' </summary>
    <Fact>
    Public Sub DiagramPopupAddsAndEditsAStandardUnit()
        WithMainWindow(OpenMainWindow(), Sub(main)
            gloPressuresInput = True
            Dim unitInfo As ctrlUnitSelections = Panel(Of ctrlUnitSelections)(main)
            Pick(unitInfo, "ERW-24")
            unitInfo.txtExhAF.Text = "1000"
            Answer(Sub() unitInfo.btnAddUnits.PerformClick(),
                   Sub(f)
                       Dim d As ctrlDiagram = Hosted(Of ctrlDiagram)(f)
                       d.txtP1.Text = "0.5"
                       d.txtP3.Text = "-0.5"
                       d.btnSetDefaults.PerformClick()
                       d.btnClose.PerformClick()
                   End Sub)
            Assert.Empty(Units)

            Answer(Sub() unitInfo.btnAddUnits.PerformClick(),
                   Sub(f)
                       Dim d As ctrlDiagram = Hosted(Of ctrlDiagram)(f)
                       Assert.Equal({"0.5", "", "-0.5", ""}, {d.txtP1.Text, d.txtP2.Text, d.txtP3.Text, d.txtP4.Text})
                       d.btnCalculate.PerformClick()
                       d.btnClose.PerformClick()
                   End Sub)
            Dim u As TELBENEXData.clsUnit = Assert.Single(Units)
            Assert.True(u.NewVersion AndAlso u.OAPlenumS AndAlso u.RAPlenumS)
            Assert.Equal(0.5 - u.SupplyPressureDrop, u.SupplyPressure, 6)
            Assert.Equal(-0.5 - u.ExhaustPressureDrop, u.ExhaustPressure, 6)

            Answer(Sub() unitInfo.btnReCalc.PerformClick(),
                   Sub(f)
                       Dim d As ctrlDiagram = Hosted(Of ctrlDiagram)(f)
                       Assert.Equal("-0.5", d.txtP3.Text)
                       d.txtP3.Text = "-0.3"
                       d.btnCalculate.PerformClick()
                       d.btnClose.PerformClick()
                   End Sub)
            Assert.Same(u, Assert.Single(Units))
            Assert.Equal(-0.3, u.ReturnPressure, 6)

            gloPressuresInput = False
            unitInfo.txtFAFlow.Text = "1200"
            Answer(Sub() unitInfo.btnReCalc.PerformClick())
            Assert.Same(u, Assert.Single(Units))
            Assert.Equal(1200.0, u.FreshSupplyFlow)
        End Sub)
    End Sub

    ''' <summary>
    ''' In SI the popup shows cu. m/h and Pa and stores cfm and in. wc: 1700 m3/h is 1000.45 cfm and
    ''' 125 Pa 0.502 in. wc, and a ReCalculate with no edits keeps them.
    ''' </summary>
    <Fact>
    Public Sub DiagramPopupInSIStoresTheUnitsConverted()
        WithMainWindow(OpenMainWindow(), Sub(main)
            gloPressuresInput = True
            main.SetUnits(True)
            Dim unitInfo As ctrlUnitSelections = Panel(Of ctrlUnitSelections)(main)
            Pick(unitInfo, "ERW-24")
            unitInfo.txtFAFlow.Text = "1700"
            unitInfo.txtExhAF.Text = "1700"
            For Each edit As Action(Of ctrlDiagram) In {Sub(d As ctrlDiagram)
                                                             d.txtP1.Text = "125"
                                                             d.txtP3.Text = "-125"
                                                         End Sub, Sub(d As ctrlDiagram) Return}
                Answer(Sub() If Units.Count = 0 Then unitInfo.btnAddUnits.PerformClick() Else unitInfo.btnReCalc.PerformClick(),
                       Sub(f)
                           Dim d As ctrlDiagram = Hosted(Of ctrlDiagram)(f)
                           edit(d)
                           d.btnCalculate.PerformClick()
                           d.btnClose.PerformClick()
                       End Sub)
                Dim u As TELBENEXData.clsUnit = Assert.Single(Units)
                Assert.Equal(1000.45, u.FreshSupplyFlow, 0.5)
                Assert.Equal(1000.45, u.ExhaustReturnFlow, 0.5)
                Assert.Equal(125 / 249, u.OutdoorPressure, 0.005)
                Assert.Equal(-125 / 249, u.ReturnPressure, 0.005)
                Assert.Equal(125 / 249 - u.SupplyPressureDrop, u.SupplyPressure, 2)
            Next
        End Sub)
    End Sub

    ''' <summary>
    ''' Typing an angle stores it plus gdPAOffset and draws the purge line at that angle (sampled
    ''' on the picture, part way out from the centre); the stored unit keeps the angle itself.
    ''' ReCalculate without pressures input changes that unit in place.
    ''' </summary>
    <Fact>
    Public Sub PurgePopupStoresAndDrawsTheTypedAngle()
        WithMainWindow(OpenMainWindow(), Sub(main)
            gloPressuresInput = True
            Dim unitInfo As ctrlUnitSelections = Panel(Of ctrlUnitSelections)(main)
            Pick(unitInfo, "ERC-36")
            Dim stored As Double, lineColor As Color
            Answer(Sub() unitInfo.btnAddUnits.PerformClick(),
                   Sub(f)
                       Dim p As ctrlPurge = Hosted(Of ctrlPurge)(f)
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

            gloPressuresInput = False
            Answer(Sub() unitInfo.btnReCalc.PerformClick())
            Assert.Same(u, Assert.Single(Units))
        End Sub)
    End Sub

    ''' <summary>
    ''' In SI the boxes take cu. m/h: picking a row and deleting one load the flows converted from
    ''' the stored cfm. A ticked sensible box makes the next unit sensible only, shown as " (S)".
    ''' </summary>
    <Fact>
    Public Sub SensibleUnitPickedRowAndDeleteUseTheUnitsShown()
        WithMainWindow(OpenMainWindow(), Sub(main)
            gloBedeSpecial = True
            main.SetUnits(True)
            Dim unitInfo As ctrlUnitSelections = Panel(Of ctrlUnitSelections)(main)
            Pick(unitInfo, "ERW-36")
            unitInfo.btnAddUnits.PerformClick()
            Pick(unitInfo, "ERW-24")
            unitInfo.chkSensible.Checked = True
            unitInfo.btnAddUnits.PerformClick()
            Assert.Equal("ERW-24 (S)", unitInfo.GridControl1.Rows(1).Cells("colModel").FormattedValue)
            Assert.False(Units(0).Sensible)

            unitInfo.gvwUnits.FocusedRowHandle = 0
            Dim row As Rectangle = unitInfo.GridControl1.GetRowDisplayRectangle(0, False)
            GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(unitInfo.GridControl1,
                {New MouseEventArgs(MouseButtons.Left, 1, row.X + 40, row.Y + row.Height \ 2, 0)})
            Assert.Equal("4537", unitInfo.txtFAFlow.Text)

            unitInfo.btnDeleteUnit.PerformClick()
            Assert.Equal("ERW-24", Assert.Single(Units).OEMmodelName)
            Assert.Equal("2243", unitInfo.txtExhAF.Text)
        End Sub)
    End Sub

    ''' <summary>The suggested maximum shown in SI is stored back in cfm, so I-P shows the model's 2670.</summary>
    <Fact>
    Public Sub SuggestedMaximumFlowSurvivesAUnitSwitch()
        WithMainWindow(OpenMainWindow(), Sub(main)
            main.SetUnits(True)
            Dim unitInfo As ctrlUnitSelections = Panel(Of ctrlUnitSelections)(main)
            Pick(unitInfo, "ERW-36")
            Assert.Equal("4537", unitInfo.txtMaxSugAirflow.Text)
            main.SetUnits(False)
            Assert.Equal("2670", unitInfo.txtMaxSugAirflow.Text)
        End Sub)
    End Sub
End Class
