''' <summary>
''' Puts the shipped data into the program's data folder under Documents (the runner gives each run
''' its own $HOME) and loads it as the welcome screen does, so each test starts from the same data.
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

    Friend Sub CloseMainWindow(ByVal main As DALVIVIO.FrmMain)
        DALVIVIO.TelbeNexGlobals.gfChangesMade = False
        main.Close()
        main.Dispose()
    End Sub
End Module
