Imports DALVIVIO
Imports DALVIVIO.TelbeNexGlobals
Imports TELBENEXData.TELBENEXProjects

''' <summary>
''' The welcome screen and the main window as a user drives them: the project file menu, units,
''' the tools popups, About and registration, and the move to an output panel.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Each test writes its project files into BaseFolder under the given name with the .axp
    ''' extension, so that reopening them finds the same path.
    ''' </summary>
    Private Shared Function ProjectPath(ByVal name As String) As String
        Return Path.Combine(BaseFolder, name & ".axp")
    End Function

    ''' <summary>
    ''' The two cases sit on either side of the threshold: a last check 29 days ago shows no update
    ''' notice, and one 30 days ago shows it.
    ''' </summary>
    <Theory>
    <InlineData(29, False)>
    <InlineData(30, True)>
    Public Sub WelcomeShowsTheUpdateNoticeAfter30DaysAndStartsANewProject(ByVal daysSinceCheck As Integer, ByVal notice As Boolean)
        LoadShippedData()
        ' The last-check date must be written before the welcome form is shown, because the
        ' notice's visibility is read straight after Show.
        File.WriteAllText(Path.Combine(BaseFolder, "ProjectUpdateData.txt"), Today.AddDays(-daysSinceCheck).ToString)
        Using welcome As New frmWelcome
            welcome.Show()
            Assert.Equal(notice, welcome.txtUpdateInfo.Visible)
            Assert.NotNull(welcome.imgLogo.Image)
            welcome.btnStartANewProject.PerformClick()
            ' Starting a new project hides the welcome screen rather than leaving it open behind
            ' the main window.
            Assert.False(welcome.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ProjectPickedOnTheWelcomeScreenOpensInTheMainWindow()
        LoadShippedData()
        ' Builds a one-unit project by hand (ERW-24, 1500 cfm each way) and saves it to disk, so
        ' the main window has a real file to open.
        Dim picked As New TELBENEXProject
        picked.TELBENEXProjectInfo.Name = "Picked"
        picked.TELBENEXGlobalPD.ModelArrayList.Add(New TELBENEXData.clsUnit With {.Cassette = 1, .OEMmodel = 1, .OEMmodelName = "ERW-24", .FreshSupplyFlow = 1500, .ExhaustReturnFlow = 1500})
        AIRXXML.IO.SaveConfigData(ProjectPath("picked"), picked, GetType(TELBENEXProject), False)
        ' Setting gloAFileName before the window is shown stands in for the user's pick on the
        ' welcome screen; showing FrmMain opens that file.
        GlobalConstants.gloAFileName = ProjectPath("picked")
        WithMainWindow(New FrmMain, Sub(main)
            main.Show()
            Assert.Equal("Picked", DirectCast(main.CurrentPanel, ctrlProjectInfo).txtProjName.Text)
            ' A freshly opened project counts as unchanged, so closing at once would not prompt.
            Assert.False(gfChangesMade)
            Assert.Equal("1", Panel(Of ctrlUnitSelections)(main).txtUnitsCount.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub NewProjectWithAUnitIsSavedAndOpenedAgain()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim units As ctrlUnitSelections = Panel(Of ctrlUnitSelections)(main)
            units.txtFAFlow.Text = "1200"
            units.txtExhAF.Text = "1200"
            units.btnAddUnits.PerformClick()
            ' Adding a unit marks the project changed, and saving clears the mark again.
            Assert.True(gfChangesMade)
            main.SaveProject(ProjectPath("oneunit"))
            Assert.False(gfChangesMade)
            ' New empties the unit list, so the count of 1 after reopening can only come from the
            ' saved file.
            main.mnuNew.PerformClick()
            Assert.Equal("0", units.txtUnitsCount.Text)
            Assert.True(main.OpenProject(ProjectPath("oneunit")))
            Assert.Equal(1200.0, gProjectData.TELBENEXGlobalPD.ModelArrayList.Single.FreshSupplyFlow)
            Assert.Equal("1", units.txtUnitsCount.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub AFileHoldingNoProjectIsRefusedAndTheProjectStays()
        WithMainWindow(OpenMainWindow(), Sub(main)
            File.WriteAllText(ProjectPath("notaproject"), "not a project")
            Dim project As TELBENEXProject = gProjectData
            Dim opened As Boolean = True
            ' Opening a non-project file shows exactly one message and returns False.
            Assert.Single(Answer(Sub() opened = main.OpenProject(ProjectPath("notaproject"))))
            Assert.False(opened)
            ' The same project instance stays loaded, which shows that the failed open never
            ' replaced gProjectData.
            Assert.Same(project, gProjectData)
            Assert.Equal("", GlobalConstants.gloAFileName)
        End Sub)
    End Sub

    <Fact>
    Public Sub ProjectInfoTypedInIsSavedAndAnUnsavedEditMakesClosingOfferToSave()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim info As ctrlProjectInfo = DirectCast(main.CurrentPanel, ctrlProjectInfo)
            info.txtProjName.Text = "Tower One"
            main.SaveProject(ProjectPath("typed"))
            Dim saved As TELBENEXProject = AIRXXML.IO.GetConfigData(ProjectPath("typed"), GetType(TELBENEXProject), False)
            Assert.Equal("Tower One", saved.TELBENEXProjectInfo.Name)
            ' This edit comes after the save, so it alone is unsaved and Close prompts once; the
            ' answer Answer gives leaves the window open.
            info.txtCoName.Text = "Acme Air"
            Assert.Single(Answer(Sub() main.Close()))
            Assert.True(main.Visible)
        End Sub)
    End Sub

    ''' <summary>The days per week and the Time-of-Day prices, each changed alone, make closing offer to save.</summary>
    <Fact>
    Public Sub DaysPerWeekOrTimeOfDayPricesChangedAloneMakeClosingOfferToSave()
        WithMainWindow(OpenMainWindow(), Sub(main)
            ' The days-per-week choice alone marks the project changed.
            Panel(Of ctrlSchedule)(main).grpDays.SelectedIndex = 1
            Assert.Single(Answer(Sub() main.Close()))
            main.SaveProject(ProjectPath("days"))
            Dim utilities As ctrlUtilities = Panel(Of ctrlUtilities)(main)
            ' Each following save clears the earlier change. Ticking Time-of-Day, then editing its
            ' prices after another save, isolates the pricing edit as the change that makes Close
            ' prompt.
            Answer(Sub() utilities.chkTOD.Checked = True)
            main.SaveProject(ProjectPath("days"))
            Answer(Sub() utilities.btnEditPricing.PerformClick())
            Assert.Single(Answer(Sub() main.Close()))
            Assert.True(main.Visible)
        End Sub)
    End Sub

    <Fact>
    Public Sub SwitchingToSIRedisplaysEveryLoadedPanel()
        WithMainWindow(WindowWithUnits(1), Sub(main)
            Dim utilities As ctrlUtilities = Panel(Of ctrlUtilities)(main)
            Dim conditions As ctrlDesignConditions = Panel(Of ctrlDesignConditions)(main)
            Dim economics As ctrlEconomicSummary = Panel(Of ctrlEconomicSummary)(main)
            ' Calculating the economic summary first loads its grid, so the switch to SI must
            ' refill a table that already holds IP numbers.
            economics.cmdCalcEc.PerformClick()
            main.mnuSI.PerformClick()
            Assert.Equal(AXConversions.VolumeFlowToDisplay(Units()(0).FreshSupplyFlow).ToString("#"), economics.dtES.Rows(0)("Sup"))
            Assert.True(gProjectData.TELBENEXGlobalPD.Metric)
            ' The 75 F summer indoor default shows as (75 - 32) x 5/9 = 23.89, formatted to 23.9
            ' C, and returns to 75.0 after switching back to IP.
            Assert.Equal("23.9", conditions.txtDbsumi.Text)
            Assert.Equal("Nominal COP", utilities.lblClgEER.Text)
            main.mnuIP.PerformClick()
            Assert.Equal("75.0", conditions.txtDbsumi.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub SwitchingOEMReloadsWithThatCustomerFileAndShowsItsLogo()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Dim customer As TELBENEXData.TELBENEXCustomers.TELBENEXCustomer = ModuleData.MyLoadedCustomer
            ' The loaded customer is changed and saved as Customer-Second.xml with a 4 x 3 PNG
            ' logo, so the switcher lists "Second" and the logo can be recognised by its size.
            customer.Tagline = "Second OEM"
            Using logo As New Drawing.Bitmap(4, 3), stream As New MemoryStream
                logo.Save(stream, Drawing.Imaging.ImageFormat.Png)
                customer.Logo = stream.ToArray
            End Using
            AIRXXML.IO.SaveConfigData("Customer-Second.xml", customer, customer.GetType, True)
            Dim switcher As New ctrlSwitchOEMs
            Using popup As New frmPopup(switcher)
                popup.Show()
                Assert.Contains("Second", switcher.lstOEMs.Items.Cast(Of String))
                switcher.lstOEMs.SelectedItem = "Second"
                switcher.btnSwitch.PerformClick()
                ' Clicking Switch closes the popup with OK and sets gloSwitchOEM, which SwitchOEM
                ' then reloads.
                Assert.Equal(DialogResult.OK, popup.DialogResult)
            End Using
            main.SwitchOEM(gloSwitchOEM)
            Assert.Equal("Second OEM", ModuleData.MyLoadedCustomer.Tagline)
            ' The header logo's 4 x 3 size proves that the new customer's image replaced the
            ' shipped one.
            Assert.Equal(New Drawing.Size(4, 3), main.pnlHeader.Controls.OfType(Of ctrlLogo).Single.imgLogo.Image.Size)
        End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersionAndRefusesARegistrationCode()
        LoadShippedData()
        Dim about As New ctrlAbout
        Using popup As New frmPopup(about)
            popup.Show()
            Assert.Equal("Unregistered", about.txtRegistered.Text)
            Assert.Contains(GetType(FrmMain).Assembly.GetName.Version.ToString, about.lblVersion.Text)
            about.txtCustomerRegCode.Text = "12345"
            ' A made-up registration code is refused with at least one message, and the customer
            ' stays unregistered with ID -1.
            Assert.NotEmpty(Answer(Sub() about.btnRegister.PerformClick()))
            Assert.Equal("Unregistered", about.txtRegistered.Text)
        End Using
        Assert.Equal(-1, ModuleData.MyLoadedCustomer.TELBENEXCustomerID)
        ' No ProjectData.txt is written when registration fails.
        Assert.False(File.Exists(Path.Combine(BaseFolder, "ProjectData.txt")))
    End Sub

    <Fact>
    Public Sub OutputPanelIsRefusedWhenSummerOutdoorIsCoolerThanIndoor()
        WithMainWindow(OpenMainWindow(), Sub(main)
            ' The design condition is set straight on the project data, bypassing the panel's own
            ' checks, so the check on leaving for an output panel is the one under test.
            gProjectData.TELBENEXDesignConditions.SummerDBOutdoor = 60
            Dim boxes As List(Of String) = Answer(Sub() main.lstPanels.SelectedIndex = 5)
            Assert.Equal({" Invalid input"}, boxes)
            Assert.IsType(Of ctrlProjectInfo)(main.CurrentPanel)
            ' After the " Invalid input" message the list goes back to the first entry and Project
            ' Info stays the current panel.
            Assert.Equal(0, main.lstPanels.SelectedIndex)
        End Sub)
    End Sub

End Class
