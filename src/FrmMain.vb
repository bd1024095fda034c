Imports DevExpress.XtraEditors
Imports TELBENEXData
Imports TELBENEXData.TELBENEXProjects

''' <summary>
''' The main window: the project's file menu, the unit switch, the tools and the About box, the
''' customer logo, and the nine input and output panels, one shown at a time.
''' </summary>
Public Class FrmMain

    ''' <summary>
    ''' The panels in navigation order, five inputs then four outputs, and the caption of each.
    ''' A panel is created the first time it is shown and kept after that.
    ''' </summary>
    Private Shared ReadOnly PanelTypes As Type() = {GetType(ctrlProjectInfo), GetType(ctrlDesignConditions), GetType(ctrlUnitSelections), GetType(ctrlUtilities), GetType(ctrlSchedule), _
        GetType(ctrlDesignPointPerformance), GetType(ctrlAnnualEnergyAnalysis), GetType(ctrlEconomicSummary), GetType(ctrlCombinedEfficiencyAnalysis)}
    Private Shared ReadOnly PanelTitles As String() = {"Project Information", "Design Conditions", "Unit Info", "Utilities", "Schedule", _
        "Design Point Performance", "Annual Energy Analysis", "Economic Summary", "Combined Efficiency Analysis"}

    ' The index in PanelTypes of the first output panel.
    Private Const FirstOutput As Integer = 5
    Private Const ProjectFilter As String = "MeldaLor ERC Project|*.axp"

    Private mPanels(PanelTypes.Length - 1) As TelbeNexBaseForm
    ' Panels whose Load has run; only these can be refreshed, since several build their tables in Load.
    Private mLoaded As New List(Of TelbeNexBaseForm)
    Private mCurrent As TelbeNexBaseForm
    Private mLogo As New ctrlLogo
    ' Set while the window itself moves the list's selection, so the list does not navigate.
    Private mSyncing As Boolean

    Public Sub New()
        InitializeComponent()

        ' The feature switches come from the program's .config file; nothing else writes them.
        gloExpandedVersion = My.Settings.gloExpandedVersion
        gloJimSpecial = My.Settings.gloJimSpecial
        gloBedeSpecial = My.Settings.gloBedeSpecial
        gloMatrixSelection = My.Settings.gloMatrixSelection
        gloPressureDrop = My.Settings.gloPressureDrop
        gloPressuresInput = My.Settings.gloPressuresInput
        gloSyvolioSpecial = My.Settings.gloSyvolioSpecial

        lstPanels.Items.AddRange(PanelTitles)
        mLogo.Dock = DockStyle.Right
        pnlHeader.Controls.Add(mLogo)
    End Sub

    ''' <summary>
    ''' Runs after the welcome dialog: it leaves gloAFileName empty for a new project, or the path
    ''' of the project to open.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If GlobalConstants.gloAFileName <> "" AndAlso OpenProject(GlobalConstants.gloAFileName) Then Exit Sub
        NewProject()
    End Sub

    Friend ReadOnly Property CurrentPanel() As TelbeNexBaseForm
        Get
            Return mCurrent
        End Get
    End Property

#Region "Project"

    ''' <summary>
    ''' Starts a blank project in the current units, in the default weather city (or the first
    ''' city loaded), so that the outputs have a city and design conditions to work from.
    ''' </summary>
    Friend Sub NewProject()
        gProjectData = New TELBENEXProject
        gProjectData.TELBENEXGlobalPD.Metric = gloMetric
        Dim city As AIRXCities.City = Nothing
        Dim defaultCity As AIRXCities.City = Nothing
        If ModuleData.TELBENEXAppConfig IsNot Nothing Then defaultCity = ModuleData.TELBENEXAppConfig.DefaultCity
        If defaultCity IsNot Nothing Then city = ModuleData.MyLoadedCitiesCollection.City(defaultCity.City, defaultCity.State)
        If city Is Nothing AndAlso ModuleData.MyLoadedCitiesCollection.CityArrayList.Count > 0 Then city = ModuleData.MyLoadedCitiesCollection.CityArrayList(0)
        If city IsNot Nothing Then
            With gProjectData.TELBENEXDesignConditions
                .WeatherCity = city.City
                .WeatherState = city.State
                .Elevation = city.Elevation
                ' The humidity ratios depend on the air pressure at this elevation.
                gloElevation = .Elevation
            End With
            ctrlDesignConditions.SetDesignTemperatures(city)
        End If
        GlobalConstants.gloAFileName = ""
        ProjectChanged()
    End Sub

    ''' <summary>
    ''' Returns False, after saying so, when the file holds no project; the current project stays.
    ''' </summary>
    Friend Function OpenProject(ByVal path As String) As Boolean
        Dim project As Object = AIRXXML.IO.GetConfigData(path, GetType(TELBENEXProject), False)
        If Not TypeOf project Is TELBENEXProject Then
            XtraMessageBox.Show(Main.lafmc, "The project could not be read from" & vbCrLf & path, Main.title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If
        gProjectData = DirectCast(project, TELBENEXProject)
        GlobalConstants.gloAFileName = path
        ' Tells the design conditions panel not to replace the saved temperatures with the city's.
        gfLoadingSavedData = True
        Try
            ProjectChanged()
        Finally
            gfLoadingSavedData = False
        End Try
        Return True
    End Function

    Friend Sub SaveProject(ByVal path As String)
        ' The editor being typed in writes to the project only when validated.
        Me.ValidateChildren()
        AIRXXML.IO.SaveConfigData(path, gProjectData, GetType(TELBENEXProject), False)
        GlobalConstants.gloAFileName = path
        gfChangesMade = False
        ShowCaption()
    End Sub

    ''' <summary>
    ''' Puts the globals that follow the project in step with it (units, elevation and air
    ''' properties, the unit being edited) and shows it on every panel. An output panel is left
    ''' for the first input, since its results belong to the previous project.
    ''' </summary>
    Private Sub ProjectChanged()
        gTempUnit = New clsUnit
        gloElevation = gProjectData.TELBENEXDesignConditions.Elevation
        Psychrometrics.SetAirProperties()
        SetUnits(gProjectData.TELBENEXGlobalPD.Metric)
        RefreshPanels()
        If mCurrent Is Nothing OrElse mCurrent.IsOutput Then
            If mCurrent IsNot Nothing Then mCurrent.Visible = False
            SwitchTo(0)
        End If
        gfChangesMade = False
        ShowCaption()
    End Sub

    Private Sub ShowCaption()
        Me.Text = Main.title & " - " & IIf(GlobalConstants.gloAFileName = "", "New Project", IO.Path.GetFileName(GlobalConstants.gloAFileName)).ToString
    End Sub

    ''' <summary>
    ''' False when the user cancels: at the question, or in the Save As dialog.
    ''' </summary>
    Private Function OfferToSave() As Boolean
        If Not gfChangesMade Then Return True
        Select Case XtraMessageBox.Show(Main.lafmc, "Save the changes to this project?", Main.title, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case DialogResult.Yes
                Return Save(False)
            Case DialogResult.No
                Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' Asks for a file name when askName is set or the project has none yet; False if cancelled.
    ''' </summary>
    Private Function Save(ByVal askName As Boolean) As Boolean
        Dim path As String = GlobalConstants.gloAFileName
        If askName OrElse path = "" Then
            Using dlg As New SaveFileDialog
                dlg.Filter = ProjectFilter
                dlg.InitialDirectory = DataFolder()
                If dlg.ShowDialog(Me) <> DialogResult.OK Then Return False
                path = dlg.FileName
            End Using
        End If
        SaveProject(path)
        Return True
    End Function

    Private Shared Function DataFolder() As String
        Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0"
    End Function

    Private Sub mnuNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuNew.Click
        If OfferToSave() Then NewProject()
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOpen.Click
        If Not OfferToSave() Then Exit Sub
        Using dlg As New OpenFileDialog
            dlg.Filter = ProjectFilter
            dlg.InitialDirectory = DataFolder()
            If dlg.ShowDialog(Me) = DialogResult.OK Then OpenProject(dlg.FileName)
        End Using
    End Sub

    Private Sub mnuSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSave.Click, mnuSaveAs.Click
        Save(sender Is mnuSaveAs)
    End Sub

    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        If Not OfferToSave() Then e.Cancel = True
    End Sub

#End Region

#Region "Panels"

    ''' <summary>
    ''' Leaves the current panel for the panel of the given type. Returns False and stays when the
    ''' current panel cannot close, or when the target is an output panel and RecalculateOutputs
    ''' rejects the inputs (it gives its own message).
    ''' </summary>
    Friend Function ShowPanel(ByVal panelType As Type) As Boolean
        Dim i As Integer = Array.IndexOf(PanelTypes, panelType)
        If mCurrent IsNot Nothing Then
            If mCurrent Is mPanels(i) Then Return True
            If Not mCurrent.CanClose Then Return False
        End If
        If i >= FirstOutput AndAlso Not GlobalFunctions.RecalculateOutputs() Then Return False
        If mCurrent IsNot Nothing Then
            mCurrent.CloseMethod()
            mCurrent.Visible = False
        End If
        SwitchTo(i)
        Return True
    End Function

    ''' <summary>
    ''' A new panel sets itself up in its Load, then an input panel is bound to the project as it is
    ''' whenever the project changes; a panel shown before is refreshed.
    ''' </summary>
    Private Sub SwitchTo(ByVal i As Integer)
        Display(Sub()
                    Dim isNew As Boolean = mPanels(i) Is Nothing
                    If isNew Then
                        mPanels(i) = DirectCast(Activator.CreateInstance(PanelTypes(i)), TelbeNexBaseForm)
                        mPanels(i).Title = PanelTitles(i)
                        AddHandler mPanels(i).Load, AddressOf Panel_Load
                        pnlContent.Controls.Add(mPanels(i))
                    ElseIf mLoaded.Contains(mPanels(i)) Then
                        mPanels(i).RefreshBinding()
                    End If
                    mPanels(i).Visible = True
                    mPanels(i).CreateControl()
                    If isNew AndAlso Not mPanels(i).IsOutput Then mPanels(i).RefreshBinding()
                End Sub)
        mCurrent = mPanels(i)
        lblTitle.Text = mCurrent.Title
        mSyncing = True
        lstPanels.SelectedIndex = i
        mSyncing = False
    End Sub

    Private Sub Panel_Load(ByVal sender As Object, ByVal e As EventArgs)
        mLoaded.Add(DirectCast(sender, TelbeNexBaseForm))
    End Sub

    ''' <summary>
    ''' The panels write their editors back into the project unless gfLoading is set, so the
    ''' window's own displays run with it set. What a panel shows is no change to the project, so
    ''' gfChangesMade keeps its value.
    ''' </summary>
    Private Sub Display(ByVal action As Action)
        Dim changes As Boolean = gfChangesMade
        gfLoading = True
        Try
            action()
        Finally
            gfLoading = False
            gfChangesMade = changes
        End Try
    End Sub

    ''' <summary>
    ''' Shows the current project and configuration on the loaded input panels and the logo.
    ''' Output panels are refreshed each time they are shown, after the recalculation.
    ''' </summary>
    Friend Sub RefreshPanels()
        Display(Sub()
                    For Each p As TelbeNexBaseForm In mLoaded
                        If Not p.IsOutput Then p.RefreshBinding()
                    Next
                    mLogo.RefreshBinding()
                End Sub)
    End Sub

    Private Sub lstPanels_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lstPanels.SelectedIndexChanged
        If mSyncing OrElse lstPanels.SelectedIndex < 0 Then Exit Sub
        If Not ShowPanel(PanelTypes(lstPanels.SelectedIndex)) Then
            mSyncing = True
            lstPanels.SelectedIndex = Array.IndexOf(mPanels, mCurrent)
            mSyncing = False
        End If
    End Sub

#End Region

#Region "Units, tools and help"

    ''' <summary>
    ''' Switches the project and the display between SI (metric) and I-P; every loaded panel
    ''' redisplays in the new units.
    ''' </summary>
    Friend Sub SetUnits(ByVal metric As Boolean)
        If metric Then Utility.ChangeUnitsSI() Else Utility.ChangeUnitsIP()
        mnuSI.Checked = metric
        mnuIP.Checked = Not metric
        Display(Sub()
                    For Each p As TelbeNexBaseForm In mLoaded
                        p.ChangedSIIP()
                    Next
                End Sub)
    End Sub

    Private Sub mnuUnits_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuIP.Click, mnuSI.Click
        SetUnits(sender Is mnuSI)
    End Sub

    ''' <summary>
    ''' The update reloads the configuration data, so the panels list the new cities and models.
    ''' </summary>
    Private Sub mnuDataUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuDataUpdate.Click, mnuAutoUpdate.Click
        Using f As New frmUpdate(sender Is mnuAutoUpdate)
            f.ShowDialog(Me)
        End Using
        RefreshPanels()
    End Sub

    Private Sub mnuDefaults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuDefaults.Click
        ShowPopup(New ctrlDefaults, "Default Weather City")
    End Sub

    Private Sub mnuSwitchOEM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSwitchOEM.Click
        If ShowPopup(New ctrlSwitchOEMs, "Switch OEM") = DialogResult.OK Then SwitchOEM(gloSwitchOEM)
    End Sub

    ''' <summary>
    ''' Reloads the configuration with the customer file customerFile & ".xml" (as ctrlSwitchOEMs
    ''' names it, "Customer-&lt;OEM&gt;") and shows it on the panels.
    ''' </summary>
    Friend Sub SwitchOEM(ByVal customerFile As String)
        Utility.LoadConifgData(customerFile & ".xml")
        RefreshPanels()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAbout.Click
        ShowPopup(New ctrlAbout, "About " & Main.title)
    End Sub

    Private Function ShowPopup(ByVal panel As TelbeNexBaseForm, ByVal caption As String) As DialogResult
        panel.Title = caption
        Using f As New frmPopup(panel)
            Return f.ShowDialog(Me)
        End Using
    End Function

#End Region

End Class
