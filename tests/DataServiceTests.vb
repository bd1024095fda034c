Imports System.Security.Principal
Imports System.Threading

''' <summary>
''' The data-service jobs against the service's stand-in on this machine: Check for Update on the
''' welcome screen, and frmUpdate's manual and automatic data updates.
''' </summary>
Public Class DataServiceTests
    Implements IClassFixture(Of StandIn)

    Private ReadOnly Service As StandIn
    Private ReadOnly UpdateDateFile As String = Path.Combine(BaseFolder, "ProjectUpdateData.txt")

    Public Sub New(ByVal service As StandIn)
        Me.Service = service
        LoadShippedData()
    End Sub

    ' The program is version 5.0.0.0; "No Updates Available" is a message box.
    <Theory>
    <InlineData("5.0.0.0", "MessageBoxForm")>
    <InlineData("5.1.0.0", "frmDownloadUpdate")>
    <InlineData("10.0.0.0", "frmDownloadUpdate")>
    Public Sub CheckForUpdateOffersOnlyANewerVersionAndWritesTheDate(ByVal served As String, ByVal dialog As String)
        File.WriteAllText(Path.Combine(Service.Folder, "ProgramVersion.xml"), "<ProgramVersion>" & served & "</ProgramVersion>")
        Dim shown As List(Of String) = ClickCheckForUpdate({"Administrator"})
        Assert.Equal({dialog}, shown)
        Assert.Equal(Today, CDate(File.ReadAllLines(UpdateDateFile)(0)))
    End Sub

    <Fact>
    Public Sub CheckForUpdateRefusesAUserWithoutAdministratorRights()
        Assert.Equal({"MessageBoxForm"}, ClickCheckForUpdate({}))
        Assert.Equal(Today.AddDays(-40), CDate(File.ReadAllLines(UpdateDateFile)(0)))
    End Sub

    <Fact>
    Public Sub FindUpdatesThenUpdateSavesAndReloadsTheServedData()
        Dim city As TELBENEXData.AIRXCities.City = ServeRenamedData()
        Using f As New DALVIVIO.frmUpdate(False)
            f.Show()
            f.btnFindUpdates.PerformClick()
            Dim listed = CType(f.grdUpdatesAvail.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("UpdateType")) & ":" & CStr(r("UpdateName"))).ToList
            Assert.Contains("City:Served City", listed)
            Assert.Contains("Model:Served Model", listed)
            Assert.Contains("OEMModel:Served OEM Model", listed)
            f.btnUpdate.PerformClick()
        End Using
        Assert.NotNull(DALVIVIO.ModuleData.MyLoadedCitiesCollection.City("Served City", city.State))
        Assert.Equal("Served Model", DALVIVIO.ModuleData.MyLoadedModelsCollection.Model(0, False).ModelName)
        Assert.Contains("Served OEM Model", File.ReadAllText(Path.Combine(BaseFolder, "OEMModels_0.xml")))
    End Sub

    <Fact>
    Public Sub AutomaticUpdateSavesTheServedDataAndTheTimeOfTheCheck()
        ServeRenamedData()
        Dim started As Date = Now.AddSeconds(-1)
        Using f As New DALVIVIO.frmUpdate(True)
            f.ShowDialog()
        End Using
        Assert.Equal("Served Model", DALVIVIO.ModuleData.MyLoadedModelsCollection.Model(0, False).ModelName)
        Assert.InRange(DALVIVIO.ModuleData.TELBENEXAppConfig.LastUpdateCheck, started, Now)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub UpdateKeepsCustomModelsUnlessRemoveCustomItemsIsChecked(ByVal remove As Boolean)
        ServeRenamedData()
        Dim models = CType(AIRXXML.IO.GetConfigData("Models.xml", GetType(TELBENEXData.ModelsCollection), True), TELBENEXData.ModelsCollection)
        models.AddModel(New TELBENEXData.TELBENEXModels.Model With {.ID = 99, .ModelName = "Custom Model", .IsCustom = True})
        AIRXXML.IO.SaveConfigData("Models.xml", models, GetType(TELBENEXData.ModelsCollection), True)
        Using f As New DALVIVIO.frmUpdate(False)
            f.Show()
            f.chkRemoveCustomItems.Checked = remove
            f.btnFindUpdates.PerformClick()
            f.btnUpdate.PerformClick()
        End Using
        Assert.Equal(Not remove, DALVIVIO.ModuleData.MyLoadedModelsCollection.ModelArrayList.Exists(Function(m) m.ModelName = "Custom Model"))
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub AnUnreachableServiceChangesNoData(ByVal auto As Boolean)
        Dim models As String = File.ReadAllText(Path.Combine(BaseFolder, "Models.xml"))
        Service.PointAt("http://127.0.0.1:" & StandIn.FreePort() & "/")
        Try
            Using f As New DALVIVIO.frmUpdate(auto)
                If auto Then
                    f.ShowDialog()
                Else
                    f.Show()
                    f.btnFindUpdates.PerformClick()
                    Assert.Equal(0, CType(f.grdUpdatesAvail.DataSource, DataTable).Rows.Count)
                    Assert.Equal({"MessageBoxForm"}, AnswerDialogs(AddressOf f.btnUpdate.PerformClick))
                End If
            End Using
        Finally
            Service.PointAt(Service.Address)
        End Try
        Assert.Equal(models, File.ReadAllText(Path.Combine(BaseFolder, "Models.xml")))
    End Sub

    ''' <summary>
    ''' Clicks Check for Update on a welcome screen whose last check was 40 days ago, as a user in
    ''' these roles; returns the dialogs it showed.
    ''' </summary>
    Private Function ClickCheckForUpdate(ByVal roles As String()) As List(Of String)
        File.WriteAllText(UpdateDateFile, Today.AddDays(-40).ToString)
        Dim user As IPrincipal = Thread.CurrentPrincipal
        Thread.CurrentPrincipal = New GenericPrincipal(New GenericIdentity("user"), roles)
        Try
            Using welcome As New DALVIVIO.frmWelcome
                welcome.Show()
                Assert.True(welcome.txtUpdateInfo.Visible)
                Return AnswerDialogs(AddressOf welcome.btnUpdate.PerformClick)
            End Using
        Finally
            Thread.CurrentPrincipal = user
        End Try
    End Function

    ''' <summary>
    ''' Runs action and answers each dialog it opens as a user would (Install Later on the download
    ''' prompt, OK on a message box); returns the dialogs' type names.
    ''' </summary>
    Private Shared Function AnswerDialogs(ByVal action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Answer(action, Sub(f)
                           shown.Add(f.GetType.Name)
                           If TypeOf f Is DALVIVIO.frmDownloadUpdate Then DirectCast(f, DALVIVIO.frmDownloadUpdate).btnOK.PerformClick()
                       End Sub)
        Return shown
    End Function

    ''' <summary>
    ''' Has the stand-in serve the shipped cities, models and OEM models with the first of each
    ''' renamed "Served ...", then reloads the shipped data; returns the renamed city.
    ''' </summary>
    Private Function ServeRenamedData() As TELBENEXData.AIRXCities.City
        Dim cities As TELBENEXData.CitiesCollection = DALVIVIO.ModuleData.MyLoadedCitiesCollection
        Dim city As TELBENEXData.AIRXCities.City = cities.CityArrayList(0)
        city.City = "Served City"
        DALVIVIO.ModuleData.MyLoadedModelsCollection.ModelArrayList(0).ModelName = "Served Model"
        DALVIVIO.ModuleData.MyLoadedOEMModelsCollection.OEMModelArrayList(0).OEMModelName = "Served OEM Model"
        AIRXXML.IO.SaveConfigData(Path.Combine(Service.Folder, "Cities.xml"), cities, GetType(TELBENEXData.CitiesCollection), False)
        AIRXXML.IO.SaveConfigData(Path.Combine(Service.Folder, "Models.xml"), DALVIVIO.ModuleData.MyLoadedModelsCollection, GetType(TELBENEXData.ModelsCollection), False)
        AIRXXML.IO.SaveConfigData(Path.Combine(Service.Folder, "OEMModels_0.xml"), DALVIVIO.ModuleData.MyLoadedOEMModelsCollection, GetType(TELBENEXData.OEMModelsCollection), False)
        LoadShippedData()
        Return city
    End Function
End Class

''' <summary>
''' The data service's stand-in (stubs/DataServiceStandIn) on a free port of 127.0.0.1, serving the
''' files put in Folder (then its own Data), with the program's four addresses pointed at it. It
''' stops when disposed, and by itself when the test process ends.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Friend ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Friend ReadOnly Address As String
    Private ReadOnly Server As Process
    Private ReadOnly Defaults As New Dictionary(Of String, Object)

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Dim bin As String = AppDomain.CurrentDomain.BaseDirectory
        ' The stand-in's exe in the artifacts layout, then in the default build layout.
        Dim exe As String = {Path.Combine(bin, "..", "..", "DataServiceStandIn", "release", "DataServiceStandIn.exe"),
                             Path.Combine(bin, "..", "..", "..", "..", "stubs", "DataServiceStandIn", "bin", "Release", "net48", "DataServiceStandIn.exe")}.First(AddressOf File.Exists)
        Dim port As Integer = FreePort()
        Server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" 900 {3}", exe, port, Folder, Process.GetCurrentProcess.Id)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Assert.StartsWith("Listening", Server.StandardOutput.ReadLine())
        Address = String.Format("http://127.0.0.1:{0}/", port)
        PointAt(Address)
    End Sub

    ''' <summary>Puts baseAddress in place of the fixed address in the program's address settings.</summary>
    Friend Sub PointAt(ByVal baseAddress As String)
        For Each name As String In {"ImageURL", "DALVIVIO_TelbeNexDataService_TELBENEXDataService", "UpdateServiceURL", "InstallerURL"}
            If Not Defaults.ContainsKey(name) Then Defaults(name) = DALVIVIO.My.MySettings.Default(name)
            DALVIVIO.My.MySettings.Default(name) = CStr(Defaults(name)).Replace("http://203.0.113.10/", baseAddress)
        Next
    End Sub

    Friend Shared Function FreePort() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each setting In Defaults
            DALVIVIO.My.MySettings.Default(setting.Key) = setting.Value
        Next
        If Not Server.HasExited Then Server.Kill()
        Directory.Delete(Folder, True)
    End Sub
End Class
