''' <summary>
''' Opens a main window on a new project and checks that it starts on the project info panel, with
''' the configured default city as the weather city.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub NewProjectOpensOnTheDefaultCity()
        WithMainWindow(OpenMainWindow(), Sub(main)
            Assert.IsType(Of DALVIVIO.ctrlProjectInfo)(main.CurrentPanel)
            Assert.Equal(DALVIVIO.ModuleData.TELBENEXAppConfig.DefaultCity.City, DALVIVIO.TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.WeatherCity)
        End Sub)
    End Sub
End Class
