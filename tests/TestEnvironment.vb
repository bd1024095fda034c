''' <summary>
''' What the tests share. LoadShippedData puts the shipped data into the program's data folder under
''' Documents (the runner gives each run its own $HOME) and loads it as the welcome screen does, so
''' each test starts from the same data; the main window's panels; and Answer, which answers the
''' modal windows a click opens.
''' </summary>
Friend Module TestEnvironment
    Friend ReadOnly BaseFolder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "MeldaLor ERC 5.0")

    Friend Sub LoadShippedData()
        Directory.CreateDirectory(BaseFolder)
        For Each dataFile As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data"))
            File.Copy(dataFile, Path.Combine(BaseFolder, Path.GetFileName(dataFile)), True)
        Next
        DALVIVIO.Utility.LoadConifgData("Customer.xml")
        DALVIVIO.Utility.ChangeUnitsIP()
        DALVIVIO.TelbeNexGlobals.gfLoading = False
        DALVIVIO.TelbeNexGlobals.gfLoadingSavedData = False
        DALVIVIO.TelbeNexGlobals.gfChangesMade = False
        DALVIVIO.GlobalConstants.gloAFileName = ""
    End Sub

    ''' <summary>A main window on a new project in the shipped default city, shown so the panels load.</summary>
    Friend Function OpenMainWindow() As DALVIVIO.FrmMain
        LoadShippedData()
        Dim main As New DALVIVIO.FrmMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' A main window on a new project with count units of the model, tagged AHU1.., each with 1200 cfm
    ''' outdoor air and 1300, 1100, ... cfm exhaust.
    ''' </summary>
    Friend Function WindowWithUnits(ByVal count As Integer, Optional ByVal model As String = "ERW-24") As DALVIVIO.FrmMain
        Dim main As DALVIVIO.FrmMain = OpenMainWindow()
        Dim units As DALVIVIO.ctrlUnitSelections = Panel(Of DALVIVIO.ctrlUnitSelections)(main)
        Pick(units, model)
        Assert.Empty(Answer(Sub()
                                For i As Integer = 1 To count
                                    units.txtUnitTag.Text = "AHU" & i
                                    units.txtFAFlow.Text = "1200"
                                    units.txtExhAF.Text = (1500 - 200 * i).ToString
                                    units.btnAddUnits.PerformClick()
                                Next
                            End Sub))
        Return main
    End Function

    ''' <summary>Runs test on the main window, then closes the window whatever the test did.</summary>
    Friend Sub WithMainWindow(ByVal main As DALVIVIO.FrmMain, ByVal test As Action(Of DALVIVIO.FrmMain))
        Try
            test(main)
        Finally
            CloseMainWindow(main)
        End Try
    End Sub

    Friend Sub CloseMainWindow(ByVal main As DALVIVIO.FrmMain)
        DALVIVIO.TelbeNexGlobals.gfChangesMade = False
        main.Close()
        main.Dispose()
        DALVIVIO.GlobalConstants.gloAFileName = ""
    End Sub

    Friend Function Panel(Of T As DALVIVIO.TelbeNexBaseForm)(ByVal main As DALVIVIO.FrmMain) As T
        Assert.True(main.ShowPanel(GetType(T)))
        Return DirectCast(main.CurrentPanel, T)
    End Function

    ''' <summary>Picks the model in Unit Info's model list.</summary>
    Friend Sub Pick(ByVal units As DALVIVIO.ctrlUnitSelections, ByVal model As String)
        units.cboModels.SelectedIndex = units.cboModels.Properties.Items.Cast(Of Object).Select(Function(i) i.ToString).ToList.IndexOf(model)
    End Sub

    Friend Function Conditions() As TELBENEXData.TELBENEXProjects.DesignConditions
        Return DALVIVIO.TelbeNexGlobals.gProjectData.TELBENEXDesignConditions
    End Function

    Friend Function Units() As List(Of TELBENEXData.clsUnit)
        Return DALVIVIO.TelbeNexGlobals.gProjectData.TELBENEXGlobalPD.ModelArrayList
    End Function

    ''' <summary>
    ''' Runs open; each modal window it shows (message box, popup, report window) is handed to inside
    ''' and then closed, a report window with its own Close button. Returns the windows' captions in
    ''' order. A failure inside is thrown again when open returns.
    ''' </summary>
    Friend Function Answer(ByVal open As Action, Optional ByVal inside As Action(Of Form) = Nothing) As List(Of String)
        Dim captions As New List(Of String)
        Dim failure As Exception = Nothing
        Dim answering As New HashSet(Of Form)
        Dim reply As Action(Of Form) = Sub(f)
                                            captions.Add(f.Text)
                                            Try
                                                If inside IsNot Nothing Then inside(f)
                                            Catch ex As Exception
                                                failure = If(failure, ex)
                                            End Try
                                            If TypeOf f Is DALVIVIO.frmReport Then Hosted(Of DALVIVIO.ctrPrint)(f).btnClose.PerformClick()
                                            If f.Visible Then f.Close()
                                        End Sub
        Using timer As New Timer With {.Interval = 50}
            ' Answered outside the tick, so that a window opened while answering gets a tick too.
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(o) o.Modal AndAlso o.Visible AndAlso answering.Add(o)).ToList
                                           f.BeginInvoke(reply, f)
                                       Next
                                   End Sub
            timer.Start()
            open()
        End Using
        If failure IsNot Nothing Then Throw New InvalidOperationException("In " & captions.Last() & ": " & failure.Message, failure)
        Return captions
    End Function

    ''' <summary>The control a popup or report window hosts: the one control of its one panel.</summary>
    Friend Function Hosted(Of T As Control)(ByVal window As Form) As T
        Return DirectCast(window.Controls(0).Controls(0), T)
    End Function
End Module
