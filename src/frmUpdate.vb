''' <summary>
''' Fetches city, model and OEM-model lists from the TELBENEX web service, shows them in a grid, and
''' writes them to the local XML config files. The three Object fields start as plain objects and
''' become typed collections only after a successful download, and every later step tests them with
''' TypeOf, so a failed fetch drops that list out. In manual mode the Find button fills the fields
''' and the grid, and the Update button checks them and calls PerformUpdate. In automatic mode,
''' chosen by the constructor argument, Load runs CheckAutoUpdateAvail and PerformUpdate in one pass
''' and closes the form. PerformUpdate hands each collection to ModuleData and then sets the field
''' to Nothing, so each fetch is applied once.
''' </summary>
Public Class frmUpdate
    ''' <summary>
    ''' Each of these three starts as a bare Object, which fails every TypeOf test below. It holds a
    ''' typed collection only after a download has been passed through GetConfigDataFromDocument,
    ''' and PerformUpdate later sets it to Nothing.
    ''' </summary>
    Dim MyCities = New Object
    Dim MyModel = New Object
    Dim MyOEMModel = New Object
    ''' <summary>
    ''' Set only by the constructor. True makes Load run the whole update unattended and keeps
    ''' PerformUpdate from clearing the grid.
    ''' </summary>
    Dim Auto As Boolean = False

    ''' <summary>
    ''' Load fires after the constructor has stored Auto, so the automatic path starts here with the
    ''' form's controls already built.
    ''' </summary>
    Private Sub frmUpdate_Load(sender As Object, e As EventArgs) Handles Me.Load
        If Auto = True Then
            DoAutoUpdate()
        End If
    End Sub

    ''' <summary>
    ''' Turns skinning off while the form is open in the designer and on at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Downloads all three lists from the URL typed in the text box and shows them as one grid of
    ''' name and type rows. Nothing is saved until the Update button runs PerformUpdate.
    ''' </summary>
    Private Sub btnFindUpdates_Click(sender As Object, e As EventArgs) Handles btnFindUpdates.Click
        Dim dRow As DataRow
        Dim dTable As DataTable

        Cursor = Cursors.WaitCursor

        Using s As New TelbeNexDataService.TELBENEXDataService
            s.Url = txtUpdateURL.Text

            ' The result of the reachability call and any exception it raises are ignored, so an
            ' unreachable URL only shows up as the later fetches failing.
            Try
                'Check to see if Web method could be reached
                s.HelloWorld()
            Catch ex As Exception

            End Try

            ' Each list is fetched in its own Try, so one failing request leaves the other two
            ' unaffected. An exception before GetConfigDataFromDocument leaves that field holding
            ' whatever it had before.
            Try
                'Get models
                Dim xml As Xml.XmlNode
                Dim doc As Xml.XmlDocument
                xml = Nothing
                xml = s.GetModels
                doc = New Xml.XmlDocument
                ' The node is copied into a fresh XmlDocument through its OuterXml text, because
                ' GetConfigDataFromDocument is given a document rather than a node.
                doc.LoadXml(xml.OuterXml)
                If Not xml Is Nothing Then
                    AIRXXML.IO.GetConfigDataFromDocument(MyModel, doc, GetType(TELBENEXData.ModelsCollection))
                End If
                xml = Nothing

            Catch ex As Exception

            End Try

            Try
                'Get  cities
                Dim xml As Xml.XmlNode
                Dim doc As Xml.XmlDocument
                xml = Nothing
                xml = s.GetCities
                doc = New Xml.XmlDocument
                doc.LoadXml(xml.OuterXml)
                If Not xml Is Nothing Then
                    AIRXXML.IO.GetConfigDataFromDocument(MyCities, doc, GetType(TELBENEXData.CitiesCollection))
                End If
                xml = Nothing

            Catch ex As Exception

            End Try

            Try
                'Get OEM models
                Dim xml As Xml.XmlNode
                Dim doc As Xml.XmlDocument
                xml = Nothing
                ' The OEM list is requested per company, keyed by the registration code of the
                ' currently loaded customer.
                xml = s.GetOEMModels(ModuleData.MyLoadedCustomer.TELBENEXCompanyRegCode.ToString)
                doc = New Xml.XmlDocument
                doc.LoadXml(xml.OuterXml)
                If Not doc Is Nothing Then
                    AIRXXML.IO.GetConfigDataFromDocument(MyOEMModel, doc, GetType(TELBENEXData.OEMModelsCollection))
                End If
                xml = Nothing

            Catch ex As Exception

            End Try
        End Using

        ' The table is rebuilt on each click. It shows the latest fetch, plus any list kept from
        ' an earlier fetch that was never applied because a later request for it failed.
        dTable = New DataTable
        dTable.Columns.Add("UpdateName", GetType(String), "")
        dTable.Columns.Add("UpdateType", GetType(String), "")

        ' A list whose fetch failed is still a bare Object, or Nothing after an update, and adds
        ' no rows. The UpdateType text tells the three kinds apart in the single grid.
        If TypeOf MyCities Is TELBENEXData.CitiesCollection Then
            For Each City As TELBENEXData.AIRXCities.City In CType(MyCities, TELBENEXData.CitiesCollection).CityArrayList
                dRow = dTable.Rows.Add()
                With dRow
                    .Item("UpdateName") = City.City
                    .Item("UpdateType") = "City"
                End With
            Next
        End If

        If TypeOf MyModel Is TELBENEXData.ModelsCollection Then
            For Each Model As TELBENEXData.TELBENEXModels.Model In CType(MyModel, TELBENEXData.ModelsCollection).ModelArrayList
                dRow = dTable.Rows.Add()
                With dRow
                    .Item("UpdateName") = Model.ModelName
                    .Item("UpdateType") = "Model"
                End With
            Next
        End If

        If TypeOf MyOEMModel Is TELBENEXData.OEMModelsCollection Then
            For Each OEMModel As TELBENEXData.AIRXOEMModels.OEMModel In CType(MyOEMModel, TELBENEXData.OEMModelsCollection).OEMModelArrayList
                dRow = dTable.Rows.Add()
                With dRow
                    .Item("UpdateName") = OEMModel.OEMModelName
                    .Item("UpdateType") = "OEMModel"
                End With
            Next
        End If
        grdUpdatesAvail.DataSource = dTable

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Refuses to apply when there is nothing to write, then hands over to PerformUpdate, which
    ''' uses whatever the last Find left in the fields.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        If Not TypeOf (MyCities) Is TELBENEXData.CitiesCollection And Not TypeOf (MyModel) Is TELBENEXData.ModelsCollection Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Main.lafmc, "No Updates Are in The List", Main.title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Counts loaded lists that came back empty; the count reaches 3 only when all three lists
        ' are loaded and empty. For example, empty cities and models with no OEM list give 2, and
        ' the update still runs.
        Dim EmptyItems As Integer = 0

        If TypeOf (MyCities) Is TELBENEXData.CitiesCollection Then
            If CType(MyCities, TELBENEXData.CitiesCollection).CityArrayList.Count < 1 Then EmptyItems += 1
        End If

        If TypeOf (MyModel) Is TELBENEXData.ModelsCollection Then
            If CType(MyModel, TELBENEXData.ModelsCollection).ModelArrayList.Count < 1 Then EmptyItems += 1
        End If

        If TypeOf (MyOEMModel) Is TELBENEXData.OEMModelsCollection Then
            If CType(MyOEMModel, TELBENEXData.OEMModelsCollection).OEMModelArrayList.Count < 1 Then EmptyItems += 1
        End If

        If EmptyItems = 3 Then
            DevExpress.XtraEditors.XtraMessageBox.Show(Main.lafmc, "No Updates Are in The List", Main.title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        PerformUpdate()
    End Sub

    ''' <summary>
    ''' Auto is stored here before Load fires, and it also picks which tab page is shown first.
    ''' </summary>
    Sub New(ByVal iAuto As Boolean)
        InitializeComponent()
        Auto = iAuto
        If Auto = True Then
            tbcAutoManual.SelectedTabPage = tpgAutoUpdate
        Else
            tbcAutoManual.SelectedTabPage = tpgManual
        End If
    End Sub

#Region "Automatic Updates"
    ''' <summary>
    ''' Runs the check and the update without user input, and closes the form whether or not
    ''' anything was applied.
    ''' </summary>
    Private Sub DoAutoUpdate()

        ' The check time is stamped before any network call, so it changes even when the check
        ' finds nothing.
        ModuleData.TELBENEXAppConfig.LastUpdateCheck = Now
        ' The status label is looked up by name across all nested controls; indexing the result
        ' with (0) throws if no control of that name exists.
        CType(GroupControl4.Controls.Find("AutoUpdateStatus", True)(0), Label).Text = "Checking for updates..."
        ProgressBarControl2.Position = 0
        ProgressBarControl2.Properties.Minimum = 0
        ProgressBarControl2.Properties.Step = 1
        ' A maximum of 3 with step 1 matches the three lists. This method steps once after the
        ' check, and PerformUpdate steps once for each list it applies.
        ProgressBarControl2.Properties.Maximum = 3

        'Check For Updates
        If Not CheckAutoUpdateAvail() Then
            'no updates, or error connecting
            Me.Close()
            Exit Sub
        End If

        ProgressBarControl2.PerformStep()
        CType(GroupControl4.Controls.Find("AutoUpdateStatus", True)(0), Label).Text = "Updating files..."

        'Download them
        PerformUpdate()

        Close()
    End Sub

    ''' <summary>
    ''' Fetches the same three lists as the Find button, but leaves the proxy's Url as constructed
    ''' instead of reading the text box. It then reports whether anything is worth applying.
    ''' </summary>
    Private Function CheckAutoUpdateAvail() As Boolean
        Cursor = Cursors.WaitCursor

        Using s As New TelbeNexDataService.TELBENEXDataService

            Try
                'Check to see if Web method could be reached
                s.HelloWorld()
            Catch ex As Exception
            End Try

            Try
                'Get models
                Dim xml As Xml.XmlNode
                Dim doc As Xml.XmlDocument
                xml = Nothing
                xml = s.GetModels
                doc = New Xml.XmlDocument
                doc.LoadXml(xml.OuterXml)
                If Not xml Is Nothing Then
                    AIRXXML.IO.GetConfigDataFromDocument(MyModel, doc, GetType(TELBENEXData.ModelsCollection))
                End If
                xml = Nothing

            Catch ex As Exception

            End Try

            Try
                'Get  cities
                Dim xml As Xml.XmlNode
                Dim doc As Xml.XmlDocument
                xml = Nothing
                xml = s.GetCities
                doc = New Xml.XmlDocument
                doc.LoadXml(xml.OuterXml)
                If Not xml Is Nothing Then
                    AIRXXML.IO.GetConfigDataFromDocument(MyCities, doc, GetType(TELBENEXData.CitiesCollection))
                End If
                xml = Nothing

            Catch ex As Exception

            End Try

            Try
                'Get OEM models
                Dim xml As Xml.XmlNode
                Dim doc As Xml.XmlDocument
                xml = Nothing
                xml = s.GetOEMModels(ModuleData.MyLoadedCustomer.TELBENEXCompanyRegCode.ToString)
                doc = New Xml.XmlDocument
                doc.LoadXml(xml.OuterXml)
                If Not xml Is Nothing Then
                    AIRXXML.IO.GetConfigDataFromDocument(MyOEMModel, doc, GetType(TELBENEXData.OEMModelsCollection))
                End If
                xml = Nothing

            Catch ex As Exception

            End Try
        End Using

        ' The function returns Boolean, so Return 0 converts to False and Return 1 to True. It
        ' returns False when neither cities nor models loaded, or when all three loaded and all
        ' are empty.
        If Not TypeOf (MyCities) Is TELBENEXData.CitiesCollection And Not TypeOf (MyModel) Is TELBENEXData.ModelsCollection Then
            Return 0
        Else

            Dim EmptyItems As Integer = 0

            If TypeOf (MyCities) Is TELBENEXData.CitiesCollection Then
                If CType(MyCities, TELBENEXData.CitiesCollection).CityArrayList.Count < 1 Then EmptyItems += 1
            End If

            If TypeOf (MyModel) Is TELBENEXData.ModelsCollection Then
                If CType(MyModel, TELBENEXData.ModelsCollection).ModelArrayList.Count < 1 Then EmptyItems += 1
            End If

            If TypeOf (MyOEMModel) Is TELBENEXData.OEMModelsCollection Then
                If CType(MyOEMModel, TELBENEXData.OEMModelsCollection).OEMModelArrayList.Count < 1 Then EmptyItems += 1
            End If

            If EmptyItems = 3 Then
                Return 0
            End If
            Return 1
        End If
    End Function

#End Region

    ''' <summary>
    ''' Writes each downloaded list to its XML file, merging back local custom entries first. It
    ''' publishes each list through ModuleData, then records the server version and the update time
    ''' in the saved app config.
    ''' </summary>
    Private Sub PerformUpdate()
        Cursor = Cursors.WaitCursor

        If TypeOf MyCities Is TELBENEXData.CitiesCollection Then
            ' Unless the user chose to remove custom items, entries flagged IsCustom in the
            ' existing Cities.xml are added to the downloaded list, so rewriting the file keeps
            ' them.
            If Not chkRemoveCustomItems.Checked Then
                Dim MyCities2 = New Object

                MyCities2 = AIRXXML.IO.GetConfigData("Cities.xml", GetType(TELBENEXData.CitiesCollection), True)
                If TypeOf MyCities2 Is TELBENEXData.CitiesCollection Then
                    For Each City As TELBENEXData.AIRXCities.City In CType(MyCities2, TELBENEXData.CitiesCollection).CityArrayList
                        If City.IsCustom Then
                            CType(MyCities, TELBENEXData.CitiesCollection).AddCity(City)
                        End If
                    Next
                End If
            End If

            ' An empty download is not written, which leaves the existing file as it was;
            ' ModuleData still receives the empty collection below.
            If CType(MyCities, TELBENEXData.CitiesCollection).CityArrayList.Count > 0 Then
                AIRXXML.IO.SaveConfigData("Cities.xml", MyCities, GetType(TELBENEXData.CitiesCollection), True)
                Logger.WriteToLog("Cities data downloaded successfully.")
            End If
            ModuleData.MyLoadedCitiesCollection = MyCities
            ' ModuleData now holds this collection, so the form lets go of it rather than
            ' clearing it; a second Update then finds nothing to apply.
            MyCities = Nothing
            ProgressBarControl2.PerformStep()
        End If

        If TypeOf MyModel Is TELBENEXData.ModelsCollection Then
            If Not chkRemoveCustomItems.Checked Then
                Dim MyModel2 = New Object

                MyModel2 = AIRXXML.IO.GetConfigData("Models.xml", GetType(TELBENEXData.ModelsCollection), True)
                If TypeOf MyModel2 Is TELBENEXData.ModelsCollection Then
                    For Each Model As TELBENEXData.TELBENEXModels.Model In CType(MyModel2, TELBENEXData.ModelsCollection).ModelArrayList
                        If Model.IsCustom Then
                            CType(MyModel, TELBENEXData.ModelsCollection).AddModel(Model)
                        End If
                    Next
                End If
            End If
            If CType(MyModel, TELBENEXData.ModelsCollection).ModelArrayList.Count > 0 Then
                AIRXXML.IO.SaveConfigData("Models.xml", MyModel, GetType(TELBENEXData.ModelsCollection), True)
                Logger.WriteToLog("Models data downloaded successfully.")
            End If
            ModuleData.MyLoadedModelsCollection = MyModel
            MyModel = Nothing
            ProgressBarControl2.PerformStep()
        End If

        If TypeOf MyOEMModel Is TELBENEXData.OEMModelsCollection Then
            If Not chkRemoveCustomItems.Checked Then

                Dim MyOEMModel2 = New Object

                ' OEM files are kept per company. The file name embeds the loaded customer's
                ' registration code, and the same format is used for both the read and the save.
                MyOEMModel2 = AIRXXML.IO.GetConfigData(String.Format("OEMModels_{0}.xml", ModuleData.MyLoadedCustomer.TELBENEXCompanyRegCode), GetType(TELBENEXData.OEMModelsCollection), True)

                If TypeOf MyOEMModel2 Is TELBENEXData.OEMModelsCollection Then
                    For Each Model As TELBENEXData.AIRXOEMModels.OEMModel In CType(MyOEMModel2, TELBENEXData.OEMModelsCollection).OEMModelArrayList
                        If Model.IsCustom Then
                            CType(MyOEMModel, TELBENEXData.OEMModelsCollection).AddModel(Model)
                        End If
                    Next
                End If
            End If
            If CType(MyOEMModel, TELBENEXData.OEMModelsCollection).OEMModelArrayList.Count > 0 Then
                AIRXXML.IO.SaveConfigData(String.Format("OEMModels_{0}.xml", ModuleData.MyLoadedCustomer.TELBENEXCompanyRegCode), MyOEMModel, GetType(TELBENEXData.OEMModelsCollection), True)
                Logger.WriteToLog("OEMModels data downloaded successfully.")
            End If
            ModuleData.MyLoadedOEMModelsCollection = MyOEMModel
            MyOEMModel = Nothing
            ProgressBarControl2.PerformStep()
        End If

        ' If the server version lookup fails, the stored version number stays unchanged and the
        ' update still completes.
        Try
            Dim MyServerVersion As TELBENEXData.TELBENEXVersions.Versions = GlobalFunctions.GetServerVersion(ModuleData.TELBENEXAppConfig.CurrentVersionNumber)
            ModuleData.TELBENEXAppConfig.CurrentVersionNumber = MyServerVersion.VersionNumber
        Catch ex As Exception
        End Try

        ' A missing or wrongly typed configuration is replaced with a new one, so LastUpdate can
        ' always be set and saved.
        If TypeOf ModuleData.TELBENEXAppConfig Is TELBENEXData.TELBENEXAppConfig Then
            ModuleData.TELBENEXAppConfig.LastUpdate = DateTime.Now
        Else
            ModuleData.TELBENEXAppConfig = New TELBENEXData.TELBENEXAppConfig()
            ModuleData.TELBENEXAppConfig.LastUpdate = DateTime.Now
        End If

        AIRXXML.IO.SaveConfigData("TELBENEXAppConfig.xml", ModuleData.TELBENEXAppConfig, GetType(TELBENEXData.TELBENEXAppConfig), True)
        ' The last-update label is found by name inside GroupControl3 and shows the local short
        ' date and time.
        CType(GroupControl3.Controls.Find("txtLastUpdate", True)(0), Label).Text = DateTime.Now.ToShortDateString & " " & DateTime.Now.ToShortTimeString()
        ' Only the manual path clears the grid, emptying the rows of the table that Find bound so
        ' that applied items no longer show.
        If Auto = False Then
            CType(grdUpdatesAvail.DataSource, DataTable).Clear()
        End If
        ' Runs last, after every file above has been saved.
        Utility.LoadConifgData("Customer.xml")
        Cursor = Cursors.Default
    End Sub

End Class
