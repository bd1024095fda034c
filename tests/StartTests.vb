Public Class StartTests
    <Fact>
    Public Sub NewProjectOpensOnTheDefaultCity()
        Dim main As DALVIVIO.FrmMain = OpenMainWindow()
        Try
            Assert.IsType(Of DALVIVIO.ctrlProjectInfo)(main.CurrentPanel)
            Assert.Equal(DALVIVIO.ModuleData.TELBENEXAppConfig.DefaultCity.City, DALVIVIO.TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WeatherCity)
        Finally
            CloseMainWindow(main)
        End Try
    End Sub
End Class
