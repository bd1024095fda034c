Imports DALVIVIO
Imports DALVIVIO.ModuleData
Imports TELBENEXData
Imports TELBENEXData.TELBENEXProjects

''' <summary>
''' The data library as the program loads and saves it: the shipped configuration, the OEM
''' customer's own models, project files and the default weather city.
''' </summary>
Public Class DataTests

    ''' <summary>
    ''' Each model must have a one-wheel OEM entry under its own ID and a two-wheel entry named with
    ''' "(2W)" under its ID plus the model count, with twice the flows; with 10 models and MINFLOW
    ''' 400 on model 3, entry 13 must show MinCFM 800.
    ''' </summary>
    <Fact>
    Public Sub ShippedDataLoadsWithAOneAndATwoWheelEntryPerModelAndReloadsWithoutDoubling()
        LoadShippedData()
        ' This load comes after LoadShippedData, so the exact two-to-one count below fails if OEM
        ' entries pile up across loads.
        Utility.LoadConifgData("Customer.xml")
        Dim models As List(Of TELBENEXModels.Model) = MyLoadedModelsCollection.ModelArrayList
        Assert.NotEmpty(models)
        Assert.Equal(2 * models.Count, MyLoadedOEMModelsCollection.OEMModelArrayList.Count)
        For Each model As TELBENEXModels.Model In models
            Dim one As AIRXOEMModels.OEMModel = MyLoadedOEMModelsCollection.OEMModel(model.ID)
            Dim two As AIRXOEMModels.OEMModel = MyLoadedOEMModelsCollection.OEMModel(model.ID + models.Count)
            Assert.Equal({model.ModelName, model.ModelName & "(2W)"}, {one.OEMModelName, two.OEMModelName})
            Assert.Equal({1, 2}, {one.Wheels, two.Wheels})
            Assert.Equal({model.ModelData.MINFLOW, model.ModelData.MAXFLOW}, {one.MinCFM, one.MaxCFM})
            Assert.Equal({2 * one.MinCFM, 2 * one.MaxCFM}, {two.MinCFM, two.MaxCFM})
        Next
        Assert.Equal(-1, MyLoadedCustomer.TELBENEXCustomerID)
        Dim defaultCity As AIRXCities.City = TELBENEXAppConfig.DefaultCity
        ' The configured default city must also be found by name and state in the loaded city
        ' list.
        Assert.NotNull(MyLoadedCitiesCollection.City(defaultCity.City, defaultCity.State))
    End Sub

    <Fact>
    Public Sub CustomerWithOEMModelsGetsItsOwnListInsteadOfTheBuiltOne()
        LoadShippedData()
        Dim customer As TELBENEXCustomers.TELBENEXCustomer = MyLoadedCustomer
        customer.UseOEMModels = True
        ' A separate file name, so the customer file the other tests load is not rewritten.
        AIRXXML.IO.SaveConfigData("Customer-OEM.xml", customer, customer.GetType, True)
        Dim own As New OEMModelsCollection
        own.AddModel(New AIRXOEMModels.OEMModel With {.ID = 7, .OEMModelName = "OEM-7", .TelbeNexModelID = 1})
        ' The file name is built from the customer's registration code, which is the name the load
        ' has to find; Single below fails if any built entry is mixed into the list.
        AIRXXML.IO.SaveConfigData("OEMModels_" & customer.TELBENEXCompanyRegCode & ".xml", own, own.GetType, True)
        Utility.LoadConifgData("Customer-OEM.xml")
        Assert.True(TelbeNexGlobals.gloCustomModels)
        Assert.Equal("OEM-7", MyLoadedOEMModelsCollection.OEMModelArrayList.Single.OEMModelName)
    End Sub

    <Fact>
    Public Sub ProjectSavedAndLoadedBackKeepsEveryValue()
        LoadShippedData()
        Dim project As New TELBENEXProject
        project.TELBENEXProjectInfo.Name = "Tower One"
        project.TELBENEXSubmitterInfo.CompanyEmail = "a@b.example"
        project.TELBENEXDesignConditions.WeatherCity = "Denver"
        ' A double with seventeen significant digits, so the text comparison below fails if values
        ' are rounded when written.
        project.TELBENEXDesignConditions.SummerHROutdoor = 101.83587638929201
        project.TELBENEXDesignConditions.chkTOD = True
        project.TELBENEXGlobalPD.Metric = True
        project.TELBENEXGlobalPD.ModelArrayList.Add(New clsUnit With {.OEMmodelName = "ERC-36(2W)", .Wheels = 2, .Purge = True, .FreshSupplyFlow = 1500, .EATR = 1.9})
        Dim saved As String = Path.Combine(BaseFolder, "saved.axp")
        Dim again As String = Path.Combine(BaseFolder, "again.axp")
        AIRXXML.IO.SaveConfigData(saved, project, GetType(TELBENEXProject), False)
        Dim loaded As TELBENEXProject = AIRXXML.IO.GetConfigData(saved, GetType(TELBENEXProject), False)
        AIRXXML.IO.SaveConfigData(again, loaded, GetType(TELBENEXProject), False)
        ' Comparing the first and second saves catches any field lost or changed by the load,
        ' since such a value would be written differently the second time.
        Assert.Equal(File.ReadAllText(saved), File.ReadAllText(again))
        Assert.Equal(1500.0, loaded.TELBENEXGlobalPD.ModelArrayList.Single.FreshSupplyFlow)
        ' ProjectDate is never set here, so this checks that the value a new project starts with
        ' survives the round trip.
        Assert.Equal(project.TELBENEXProjectInfo.ProjectDate, loaded.TELBENEXProjectInfo.ProjectDate)
    End Sub

    <Fact>
    Public Sub DefaultCitySavedInItsPopupIsReadBackAtTheNextLoad()
        LoadShippedData()
        ' A city outside the default's state, so that saving it is a real change for the reload to
        ' show.
        Dim other As AIRXCities.City = MyLoadedCitiesCollection.CityArrayList.First(Function(c) c.State <> TELBENEXAppConfig.DefaultCity.State)
        Dim defaults As New ctrlDefaults
        Using popup As New frmPopup(defaults)
            popup.Show()
            defaults.cboState.EditValue = other.State
            defaults.cboCity.EditValue = other.City
            defaults.btnSave.PerformClick()
            ' A successful Save closes the popup.
            Assert.False(popup.Visible)
        End Using
        ' Clearing the in-memory settings makes the default city come from what the load reads,
        ' not from the object the popup changed.
        TELBENEXAppConfig = Nothing
        Utility.LoadConifgData("Customer.xml")
        Assert.Equal({other.City, other.State}, {TELBENEXAppConfig.DefaultCity.City, TELBENEXAppConfig.DefaultCity.State})
    End Sub

    <Fact>
    Public Sub ChangingTheStateDropsTheCityAndSaveWaitsForANewOne()
        LoadShippedData()
        Dim defaults As New ctrlDefaults
        Using popup As New frmPopup(defaults)
            popup.Show()
            defaults.cboState.EditValue = MyLoadedCitiesCollection.CityArrayList.First(Function(c) c.State <> TELBENEXAppConfig.DefaultCity.State).State
            ' Picking another state empties the city box, and Save with no city leaves the popup
            ' open.
            Assert.Equal("", defaults.cboCity.Text)
            defaults.btnSave.PerformClick()
            Assert.True(popup.Visible)
        End Using
        Assert.NotNull(TELBENEXAppConfig.DefaultCity)
    End Sub

End Class
