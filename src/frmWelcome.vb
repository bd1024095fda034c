' Runs the start-up welcome screen. On load it reads the date of the last version check from a
' text file in the user's Documents folder and shows a reminder when that date is old enough. It
' then loads the customer configuration, the logo bitmap and the contact labels. The buttons
' either close the form, leaving any chosen project path in gloAFileName, or, for administrators,
' compare the server's program version with the local one, offer a download, and rewrite the date
' file. The background-worker handlers run registration and restart the process when the local
' version number matches the server's.
Imports DALVIVIO.TelbeNexDataService
Imports System.ComponentModel
Imports TELBENEXData

Public Class frmWelcome
    Private logMessage As String = ""

    ''' <summary>
    ''' These are set by CheckLastUpdate from the number of days since the recorded check. With the
    ''' shown MaxDays of 30 and MinDays of 15, a forced check starts after 45 days.
    ''' </summary>
    Dim ForceVersionCheck As Boolean
    Dim DayLeftToForcedCheck As Long
    Dim VersionCheckRequired As Boolean
    Dim DaysPastUpdate As Long


    Private Sub frmWelcome_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Check to see if the version check has been performed in the last Min days.
        ' If not, show the update notice.
        If CheckLastUpdate() Then
            ' CheckLastUpdate returns True once 30 or more days have passed since the stored date,
            ' so this notice appears from day 30 on.
            txtUpdateInfo.Text = "Your software version has not been checked recently." + vbCrLf + " Please use the Check for update button soon. " + vbCrLf + " (REQUIRES ADMINISTRATOR RIGHTS)"
            txtUpdateInfo.Visible = True
        Else
            txtUpdateInfo.Visible = False
        End If

        lblUpdateAvailable.Visible = False
        btnStartNew.Visible = False
        Logger.WriteToLog("Application Started")


        ' The configuration must be loaded first, because the logo file name below is built from
        ' the loaded customer's registration code.
        Utility.LoadConifgData("Customer.xml")

        'Load Logo image
        Dim imgFileName As String = String.Format("{0}\Logo_{1}.bmp", Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0", ModuleData.MyLoadedCustomer.TELBENEXCompanyRegCode)
        Dim fInfo As New IO.FileInfo(imgFileName)
        ' The image is copied into a new Bitmap before the stream is closed. An image made by
        ' FromStream needs its stream to stay open, so the copy keeps the displayed logo valid.
        Dim fs As New IO.FileStream(imgFileName, IO.FileMode.Open, IO.FileAccess.Read)
        Using streamImg As Image = System.Drawing.Image.FromStream(fs)
            Me.imgLogo.Image = New Bitmap(streamImg)
        End Using

        fs.Close()

        ' A customer ID of -1 stops loading here, and the tagline and contact labels keep their
        ' designer text.
        If ModuleData.MyLoadedCustomer.TELBENEXCustomerID = -1 Then Exit Sub

        ' The tagline label is replaced only when the customer has a non-empty tagline.
        If Not ModuleData.MyLoadedCustomer.Tagline.Equals(String.Empty) Then
            Me.lblTagline.Text = ModuleData.MyLoadedCustomer.Tagline
        End If

        Me.lblAddress.Text = ModuleData.MyLoadedCustomer.Address
        Me.lblCityStateZip.Text = String.Format("{0}, {1} {2}", ModuleData.MyLoadedCustomer.City, ModuleData.MyLoadedCustomer.State, ModuleData.MyLoadedCustomer.Zip)
        Me.lblTelephone.Text = "Tel: " & ModuleData.MyLoadedCustomer.Phone
        Me.lblFax.Text = "Fax: " & ModuleData.MyLoadedCustomer.Fax
        Me.lblWebsite.Text = ModuleData.MyLoadedCustomer.Website


    End Sub
    ''' <summary>
    ''' In update mode the form shows Cancel and the update notice. Otherwise it shows the new and
    ''' open project buttons instead, so the two sets are never visible together.
    ''' </summary>
    Private Sub SetUpdateMode(ByVal value As Boolean)
        If value Then
            Logger.WriteToLog("Update option shown.")
        Else
            Logger.WriteToLog("Start project option shown.")
        End If


        Me.btnCancel.Visible = value
        Me.btnStartANewProject.Visible = Not value
        Me.btnOpenAnExistingProject.Visible = Not value
        Me.lblUpdateAvailable.Visible = value

    End Sub
    Private Sub btnStartANewProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartANewProject.Click
        Logger.WriteToLog("Start a new project clicked.")
        Me.Close()
    End Sub
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Logger.WriteToLog("check for Update initiated.")
        ' Check for updates
        If My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) Then
            Using xService As New TelbeNexDataService.TELBENEXDataService
                Dim str As String = xService.GetProgramVersion()
                ' Both strings are parsed as System.Version and compared part by part, so "5.10"
                ' is newer than "5.9". A server string that does not parse as a version throws
                ' here.
                If New Version(str) > New Version(Application.ProductVersion) Then
                    Logger.WriteToLog("update available.")
                    Dim frm As New frmDownloadUpdate
                    Dim Result As DialogResult = frm.ShowDialog()
                    ' OK from the download dialog ends the whole application at once.
                    If Result = Windows.Forms.DialogResult.OK Then
                        End
                    End If
                Else
                    Logger.WriteToLog("no update available")
                    MessageBox.Show("No Updates Available")
                End If
            End Using

            'Update Date Last Version Check was made
            Me.txtUpdateInfo.Visible = False
            ' This date is what CheckUpdateDate reads at the next start, so it resets the 30-day
            ' count. It is written only on the administrator path, whether or not an update was
            ' found.
            Dim file As IO.StreamWriter = IO.File.CreateText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0\ProjectUpdateData.txt")
            file.WriteLine(Today.ToString)
            file.Close()
        Else
            MessageBox.Show("You must have administrator rights to check for updates.", "Administrator Rights Required", MessageBoxButtons.OK)
        End If

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Logger.WriteToLog("Update Cancel clicked.")
        Me.Close()
    End Sub
    Private Sub btnOpenAnExistingProject_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenAnExistingProject.Click

        Logger.WriteToLog("Open an existing project clicked.")

        'Only use the file if the dialog result is OK
        dlgOpenFile.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0\"
        If Me.dlgOpenFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim AFileName As String = Me.dlgOpenFile.FileName
            ' The chosen path reaches the rest of the program through gloAFileName. If the dialog
            ' is cancelled, the form stays open.
            gloAFileName = AFileName
            Me.Close()
        End If

    End Sub
    Private Sub loadProgress_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' A Nothing registration code is passed on as an empty string.
        DoRegistration(If(ModuleData.TELBENEXAppConfig.RegCode = Nothing, "", ModuleData.TELBENEXAppConfig.RegCode))
    End Sub

    Private Sub loadProgress_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

        ' A restart happens only when the local CurrentVersionNumber equals the server's
        ' VersionNumber. The new instance is started before the current process is killed, so the
        ' application comes back up.
        Dim sv As TELBENEXData.TELBENEXVersions.Versions = GetServerVersion(ModuleData.TELBENEXAppConfig.CurrentVersionNumber)
        Dim vn As Integer = sv.VersionNumber

        If TypeOf (ModuleData.TELBENEXAppConfig) Is TELBENEXData.TELBENEXAppConfig Then
            If ModuleData.TELBENEXAppConfig.CurrentVersionNumber = vn Then
                DevExpress.XtraEditors.XtraMessageBox.Show(lafmc, "Update Successful.", title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Logger.WriteToLog("Update successful.")
                System.Diagnostics.Process.Start(Application.ExecutablePath)
                Process.GetCurrentProcess.Kill()
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show(lafmc, "Update Failed", title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Logger.WriteToLog("Update failed.")
            End If
        End If

    End Sub

    Private Shared Sub CheckWebServiceConnection()

        ' The service address comes from the application settings.
        Dim URL As Uri = New Uri(My.Settings.DALVIVIO_TelbeNexDataService_TELBENEXDataService)

        Using client As New System.Net.WebClient
            Try
                Dim dataBuffer As Byte() = client.DownloadData(URL)
                Dim strTemp As String = System.Text.Encoding.UTF8.GetString(dataBuffer)

                ' Only if xml is found the service can be assumed contacted
                If strTemp.IndexOf("xml") > -1 Then
                    Logger.WriteToLog("Connection to Web Service successful.")
                End If
            Catch ex As Exception
                Logger.WriteToLog("Error: " & ex.Message)
            End Try
        End Using
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        End
    End Sub
    Private Sub btnStartNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartNew.Click
        Logger.WriteToLog("Start using 5.0 clicked.")
        Me.Close()
    End Sub

    ''' <summary>
    ''' With MaxDays 30 and MinDays 15, a check 50 days ago is past 45, so it forces a check with 0
    ''' days left. At 35 days an update is needed, with 45 - 35 = 10 days left. At 10 days none is
    ''' needed, with 20 days left. DaysPastUpdate is DeltaDays - 15, so it is negative under 15
    ''' days.
    ''' </summary>
    Private Function CheckLastUpdate() As Boolean

        Dim UpdateNeeded As Boolean
        Dim DeltaDays As Long ' Days since last update

        Dim MinDays As Integer = 15 ' Warn Days Before Due

        Dim MaxDays As Integer = 30 ' Number of days between checks


        Dim NowDate As Date ' Today's date

        Dim VerDate As Date ' Date of last version check (from file)

        NowDate = Today ' Load today's date for comparison

        VerDate = CheckUpdateDate()

        ' DateDiff counts calendar day boundaries. A stored date later than today gives a negative
        ' DeltaDays and falls into the last branch.
        DeltaDays = DateDiff(DateInterval.Day, VerDate, NowDate)

        ' This is a pastdue check
        If DeltaDays > (MaxDays + MinDays) Then
            UpdateNeeded = True
            ForceVersionCheck = True
            DayLeftToForcedCheck = 0
        ElseIf DeltaDays >= MaxDays Then
            UpdateNeeded = True
            ForceVersionCheck = False
            DayLeftToForcedCheck = (MaxDays + MinDays) - DeltaDays
        Else
            UpdateNeeded = False
            ForceVersionCheck = False
            ' VersionCheckRequired is assigned only in this branch.
            VersionCheckRequired = False
            DayLeftToForcedCheck = MaxDays - DeltaDays
        End If

        DaysPastUpdate = DeltaDays - MinDays
        Return UpdateNeeded

    End Function

    ' Check last update file or create one if no file exists
    Private Function CheckUpdateDate() As Date

        Dim sLine As String = "" ' Last date saved to file

        ' Check for a file
        If IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0\ProjectUpdateData.txt") Then
            ' Only the first line of the file is read.
            Dim file As IO.StreamReader = IO.File.OpenText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0\ProjectUpdateData.txt")
            sLine = file.ReadLine()
            file.Close()

        End If

        ' Read Date string from file
        If sLine <> "" Then
            ' CDate parses with the current culture, matching Date.ToString when the file was
            ' written. Text that does not parse as a date throws here.
            Return CDate(sLine)

        Else ' set date to today and create file with it
            ' A missing or empty file is replaced with today's date, so a first run counts as 0
            ' days since the last check and shows no reminder.
            Dim DateToday As Date = Today

            Dim file As IO.StreamWriter = IO.File.CreateText(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0\ProjectUpdateData.txt")

            file.WriteLine(DateToday.ToString)
            file.Close()
            Return DateToday

        End If

    End Function
End Class
