' Shared helpers for a desktop application. They convert images to and from bytes, switch the
' global unit system, unpack a customer's files from a password-protected archive in the Documents
' folder, and load cities, models, customer and app settings into global collections.
' UnzipOEMFiles hands the customer file name it finds to LoadConifgData, which reads that file.
' The uninstall path reads the registry entry, starts its uninstaller and polls for the
' maintenance window and its OK button to click it. It then re-extracts the customer's files using
' the registration code from a saved Customer.xml.
Imports System.IO
Imports TELBENEXData
Imports TELBENEXUtility
Imports AIRXXML
Imports System.Data
Imports DALVIVIO.DeploymentUtilities
Imports Ionic.Zip
Imports System.Windows.Forms
Imports Microsoft.Win32
Public Class Utility

    ''' <summary>
    ''' The stream is left open on purpose. An image loaded with Image.FromStream needs its stream
    ''' for the image's whole lifetime, so closing it here could break later drawing or saving.
    ''' </summary>
    Public Shared Function BytesToImg(ByVal bmpBytes() As Byte) As Image


        Dim bmp As Image

        'get bytes as a stream
        Dim strImg As New System.IO.MemoryStream(bmpBytes)

        'load image from a stream
        bmp = Image.FromStream(strImg)

        Return bmp

    End Function
    ''' <summary>
    ''' Encodes as lossy JPEG, so turning the bytes back with BytesToImg does not give back the
    ''' exact original pixels. The result is returned through the function name. The caller's bitmap
    ''' is disposed here, so it must not be used after this call.
    ''' </summary>
    Public Shared Function BmpToBytes_MemStream(ByVal bmp As Bitmap) As Byte()

        'create memory stream
        Dim memoryStream As New System.IO.MemoryStream
        'save bitmap to a stream
        bmp.Save(memoryStream, System.Drawing.Imaging.ImageFormat.Jpeg)
        'get bytes from the stream
        BmpToBytes_MemStream = memoryStream.ToArray()
        'release resources
        bmp.Dispose()
        memoryStream.Close()

    End Function
    ''' <summary>
    ''' Sets the project flag and the global flag together, so code reading either one sees the same
    ''' unit system.
    ''' </summary>
    Public Shared Sub ChangeUnitsIP()
        gProjectData.TELBENEXGlobalPD.Metric = False
        gloMetric = False

    End Sub
    ''' <summary>
    ''' Counterpart of ChangeUnitsIP; both flags must change together.
    ''' </summary>
    Public Shared Sub ChangeUnitsSI()
        gProjectData.TELBENEXGlobalPD.Metric = True
        gloMetric = True

    End Sub

    ''' <summary>
    ''' Extracts every archive entry whose path starts with regCode into the application folder,
    ''' which creates a regCode subfolder. Each file in that subfolder is copied up one level,
    ''' overwriting, and then the subfolder is deleted. Returns False on any exception and True
    ''' otherwise; CustomerFileName receives the copied file whose name starts with "Customer".
    ''' </summary>
    Public Shared Function UnzipOEMFiles(ByVal regCode As String, ByVal closeProject As Boolean, Optional ByRef CustomerFileName As String = "") As Boolean
        Try
            Using zip As ZipFile = ZipFile.Read(System.Environment.GetFolderPath( _
                Environment.SpecialFolder.Personal) _
                & "\MeldaLor ERC 5.0\AllTelbeNexFiles.zip")


                'extract All OEMModels file with customer registeration code
                Dim e As ZipEntry
                For Each e In zip.Entries
                    ' The match is a plain prefix on the full entry path, so regCode "R1" also
                    ' selects entries under "R12/".
                    If e.FileName.StartsWith(regCode) Then
                        e.ExtractWithPassword(System.Environment.GetFolderPath( _
                    Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\", _
                    ExtractExistingFileAction.OverwriteSilently, "ZIP_PASSWORD_PLACEHOLDER")
                    End If

                Next
            End Using

            'Copy all files with storeno like 21154 and  replace existing file
            Dim oemModelsDirectory As New DirectoryInfo(System.Environment.GetFolderPath( _
                Environment.SpecialFolder.Personal) _
                & "\MeldaLor ERC 5.0\" & regCode & "\")
            ' Only top-level files of the extracted folder are listed, and the list is taken once
            ' before any copying.
            Dim files = oemModelsDirectory.GetFiles

            If closeProject Then
                Dim p As System.Diagnostics.Process
                p = System.Diagnostics.Process.GetCurrentProcess()
                p.Close()
            End If

            Dim oemFile As FileInfo
            For Each oemFile In files
                ' When several names start with "Customer", the last one enumerated wins. When
                ' none do, CustomerFileName keeps whatever value the caller passed in.
                If oemFile.Name.StartsWith("Customer") Then
                    CustomerFileName = oemFile.Name
                End If
                File.Copy(oemFile.FullName, Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\" & oemFile.Name, True)
            Next
            ' The recursive delete is safe to do only after the loop, because the copies one level
            ' up are now the only files kept.
            Directory.Delete(System.Environment.GetFolderPath( _
                Environment.SpecialFolder.Personal) _
                & "\MeldaLor ERC 5.0\" & regCode, True)

        Catch ex As Exception
            ' A missing archive, a wrong password or a missing regCode folder all end here with no
            ' log, and any copies already made stay in place.
            Return False
        End Try

        Return True
    End Function

    ''' <summary>
    ''' Clears the loaded collections and reloads each one from XML. Every result is type-checked,
    ''' so a failed load leaves the cleared collection in place and leaves MyLoadedCustomer at its
    ''' earlier value. A missing app config is replaced by a default instance.
    ''' </summary>
    Public Shared Sub LoadConifgData(ByVal customerFileName As String)
        ' Create Data Instances
        Dim configData As Object = Nothing

        ' Load latest Airxes, Models & cities
        MyLoadedCitiesCollection.ClearCities()
        MyLoadedModelsCollection.ClearModels()
        MyLoadedOEMModelsCollection.ClearModels()

        'load cities
        configData = AIRXXML.IO.GetConfigData("Cities.xml", GetType(CitiesCollection), True)
        If TypeOf (configData) Is CitiesCollection Then
            MyLoadedCitiesCollection = configData
            WriteToLog("Cities data loaded successfully.")
        End If
        configData = Nothing

        'load models
        configData = AIRXXML.IO.GetConfigData("Models.xml", GetType(ModelsCollection), True)
        If TypeOf (configData) Is ModelsCollection Then
            MyLoadedModelsCollection = configData
            WriteToLog("Models data loaded successfully.")
        End If
        configData = Nothing

        'load customers 
        configData = AIRXXML.IO.GetConfigData(customerFileName, GetType(TELBENEXCustomers.TELBENEXCustomer), True)
        If TypeOf (configData) Is TELBENEXCustomers.TELBENEXCustomer Then
            MyLoadedCustomer = configData
            WriteToLog("Customers data loaded successfully.")
        End If
        configData = Nothing

        TELBENEXAppConfig = AIRXXML.IO.GetConfigData("TELBENEXAppConfig.xml", GetType(TELBENEXData.TELBENEXAppConfig), True)

        If TELBENEXAppConfig Is Nothing Then
            TELBENEXAppConfig = New TELBENEXData.TELBENEXAppConfig
        End If
        ' Needs a customer loaded by this call or an earlier one; otherwise reading UseOEMModels
        ' fails.
        gloCustomModels = MyLoadedCustomer.UseOEMModels
        If gloCustomModels Then
            ' The file name comes from the registration code; for example, code "R7" reads
            ' OEMModels_R7.xml.
            configData = AIRXXML.IO.GetConfigData(String.Format("OEMModels_{0}.xml", MyLoadedCustomer.TELBENEXCompanyRegCode), GetType(TELBENEXData.OEMModelsCollection), True)
            If TypeOf (configData) Is TELBENEXData.OEMModelsCollection Then
                MyLoadedOEMModelsCollection = configData
                WriteToLog("OEMModels data loaded successfully.")
            End If

        Else
            ' Without customer OEM models, each standard model becomes two OEM entries. This first
            ' pass makes the single-wheel entry, keeping the model's own ID and flow limits.
            Dim oem As AIRXOEMModels.OEMModel
            For Each m As TELBENEXModels.Model In MyLoadedModelsCollection.ModelArrayList
                oem = New AIRXOEMModels.OEMModel
                oem.TelbeNexModelID = m.ID
                oem.ID = m.ID
                oem.ExhaustPlenum = "ra"
                oem.ExhaustPressure = 0
                oem.MaxCFM = m.ModelData.MAXFLOW
                oem.MinCFM = m.ModelData.MINFLOW
                oem.OEMModelName = m.ModelName
                oem.PurgeAngle = 0
                oem.SupplyPlenum = "sa"
                oem.SupplyPressure = 1
                oem.Purge = m.ModelData.Purge
                ' The leakage calculations accept only these fan setups: a channel (purge) wheel
                ' pushes supply and pulls exhaust, the others pull both, as AddUnit defaults them.
                oem.FanSetup = If(m.ModelData.Purge, "pushs-pulle", "pull-pull")
                oem.Wheels = 1
                MyLoadedOEMModelsCollection.AddModel(oem)
            Next

            ' Twin-wheel pass. IDs are shifted by the model count; with 10 models whose IDs are 1
            ' to 10, these entries get 11 to 20. Flows are doubled, so MAXFLOW 2000 gives MaxCFM
            ' 4000, and "(2W)" is added to the name.
            For Each m As TELBENEXModels.Model In MyLoadedModelsCollection.ModelArrayList
                oem = New AIRXOEMModels.OEMModel
                oem.TelbeNexModelID = m.ID
                oem.ID = m.ID + MyLoadedModelsCollection.ModelArrayList.Count
                oem.ExhaustPlenum = "ra"
                oem.ExhaustPressure = 0
                oem.MaxCFM = 2 * m.ModelData.MAXFLOW
                oem.MinCFM = 2 * m.ModelData.MINFLOW
                oem.OEMModelName = m.ModelName & "(2W)"
                oem.PurgeAngle = 0
                oem.SupplyPlenum = "sa"
                oem.SupplyPressure = 1
                oem.Purge = m.ModelData.Purge
                oem.FanSetup = If(m.ModelData.Purge, "pushs-pulle", "pull-pull")
                oem.Wheels = 2
                MyLoadedOEMModelsCollection.AddModel(oem)
            Next
            End If
        End Sub

    Public Shared Sub UnInstallClickOnce()
        Dim newUninsString As String
        Dim myobject As Object
        Dim DisplayName As String = Nothing
        Dim uninstallExe As String
        Dim newProcess As System.Diagnostics.Process
        Dim uiString As String

        ' DisplayName is filled by reference and used later to find the uninstaller window by its
        ' title.
        uiString = GetUninstallString(DisplayName)
        'If uiString is Empty, no previous version is registered as uninstall program
        'so exit
        If uiString.Length <= 0 Then Exit Sub

        'otherwise Parse uninstall string to get exe and parameters
        uninstallExe = uiString.Substring(0, 12)
        newUninsString = uiString.Substring(13)

        'Call process to run uninstall excutable with parameters
        newProcess = System.Diagnostics.Process.Start(uninstallExe, newUninsString)

        'click ok button after sleep some time to let uninstaller start
        PushUninstallOKButton(DisplayName)

        Dim mycustomerfile As TELBENEXData.TELBENEXCustomers.TELBENEXCustomer 'Customer object

        If System.IO.File.Exists(System.IO.Path.GetFullPath(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\DALVIVIO\ERC\Customer.xml")) Then
            ' Opened only for reading, despite the variable name.
            Using writer As New System.IO.FileStream(Path.GetFullPath(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\DALVIVIO\ERC\Customer.xml"), FileMode.Open)
                Dim xs As New System.Xml.Serialization.XmlSerializer(GetType(TELBENEXData.TELBENEXCustomers.TELBENEXCustomer))
                myobject = xs.Deserialize(writer)
            End Using

            mycustomerfile = myobject
            Dim regCode As String = mycustomerfile.TELBENEXCompanyRegCode.ToString
            ' Reinstates the customer's files without closing the process; the success result is
            ' not checked.
            UnzipOEMFiles(regCode, False)


        End If

    End Sub

    ''' <summary>
    ''' Walks the current user's Uninstall subkeys in order and returns the UninstallString of the
    ''' first one whose DisplayName fits. Returns an empty string when nothing matches, and then
    ''' DisplayName holds the last name read, or Nothing.
    ''' </summary>
    Public Shared Function GetUninstallString(ByRef DisplayName As String) As String

        Dim arrSub As String()
        Dim uninstKey As RegistryKey
        Dim uiString As String = Nothing
        Dim jvmSub As RegistryKey
        Dim subkey As String
        Dim nameJVMValue As String = "DiplayName= Meldalor ERC"
        Dim bFound As Boolean


        uninstKey = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall")
        arrSub = uninstKey.GetSubKeyNames()

        DisplayName = Nothing
        bFound = False

        If Not IsDBNull(arrSub) Then

            For Each subkey In arrSub
                jvmSub = uninstKey.OpenSubKey(subkey)

                Try
                    ' GetValue gives Nothing for a missing value, so ToString throws, and the
                    ' Catch skips the subkey. A stale uiString from a skipped subkey is never
                    ' returned because bFound stays False.
                    uiString = jvmSub.GetValue("UninstallString").ToString()
                    DisplayName = jvmSub.GetValue("DisplayName").ToString()

                Catch
                    ''Subkey lacks the needed values, so try another
                    jvmSub.Close()
                    Continue For

                End Try

                jvmSub.Close()
                ' The first subkey whose display name starts with "Meldalor ERC" wins.
                If DisplayName.StartsWith("Meldalor ERC") Then
                    ''Found uninstall entry
                    bFound = True
                    Exit For

                End If


            Next

            uninstKey.Close()
        Else
            bFound = False

        End If

        If bFound Then
            Return uiString
        Else
            Return String.Empty
        End If

    End Function

    ''' <summary>
    ''' Two stages: the window is found first, then its button. A failure at either stage means
    ''' nothing is clicked and no error is raised.
    ''' </summary>
    Private Shared Sub PushUninstallOKButton(ByVal DisplayName As String)

        Dim UninstallerWindow As IntPtr = Nothing
        Dim OK As IntPtr = Nothing
        Dim success As Boolean = False ''Becomes true if module does what we want

        UninstallerWindow = FindUninstallerWindow(DisplayName, success)

        OK = IntPtr.Zero
        If success Then
            OK = FindUninstallerOKButton(UninstallerWindow, success)
        End If

        If success Then
            DeploymentUtilities.DeploymentUtilsWin32.DoButtonClick(OK)
        End If


    End Sub

    Private Shared Function FindUninstallerWindow(ByVal DisplayName As String, ByRef success As Boolean) As System.IntPtr

        Dim retry As Integer = 25
        Dim myDeploymentUtilsWin32 As New DeploymentUtilities.DeploymentUtilsWin32
        Dim UninstallerWindow As IntPtr = IntPtr.Zero

        ' Up to 25 tries, 500 ms apart, so about 12.5 seconds at most. The sleep also runs after a
        ' successful search, adding half a second.
        While (UninstallerWindow = System.IntPtr.Zero) AndAlso retry > 0

            UninstallerWindow = myDeploymentUtilsWin32.SearchForTopLevelWindow(DisplayName & " Maintenance")
            System.Threading.Thread.Sleep(500)

            retry -= 1

        End While

        If UninstallerWindow = System.IntPtr.Zero Then
            success = False
        Else
            success = True
        End If

        Return UninstallerWindow

    End Function

    Private Shared Function FindUninstallerOKButton(ByVal UninstallerWindow As System.IntPtr, ByRef success As Boolean) As IntPtr

        Dim retry As Integer = 25
        Dim myDeploymentUtilsWin32 As New DeploymentUtilities.DeploymentUtilsWin32
        Dim OKButton As IntPtr = IntPtr.Zero

        While (OKButton = System.IntPtr.Zero) AndAlso retry > 0

            ' The ampersand is part of the caption as Windows stores it, marking the O as the
            ' access key.
            OKButton = myDeploymentUtilsWin32.SearchForChildWindow(UninstallerWindow, "&OK")
            System.Threading.Thread.Sleep(500)

            retry -= 1

        End While

        If OKButton = System.IntPtr.Zero Then
            success = False
        Else
            success = True
        End If

        Return OKButton

    End Function

End Class
