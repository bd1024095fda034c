' Shows an about and registration screen for the loaded customer. On load it fills the labels from
' the loaded customer record and the app config, swaps in a per-company logo bitmap from the
' Documents folder when one exists, and shows the assembly version. The Register button unzips the
' OEM files for the typed registration code and loads the customer file they name. It then saves
' that company's registration code into the config, copies the customer file over Customer.xml,
' and records the code in ProjectData.txt. Finally it restarts the application so the new customer
' data is read at startup.
Imports DevExpress.XtraEditors
Imports System.IO

Public Class ctrlAbout
    Inherits TelbeNexBaseForm
    Dim MyCustomer = New Object
    Dim MyOEMModel = New Object
    Dim MyCities = New Object
    Dim MyModel = New Object
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Me.HasProjectBindings = True
    End Sub

#Region "OVERRIDES"
    Public Overrides Sub RefreshBinding()

    End Sub

    Private Sub ctrlProjectInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The two customer checks differ: an ID of 0 skips the "Registered To" text here but still
        ' passes the "<> -1" test below, so the address labels fill in.
        If MyLoadedCustomer.TELBENEXCustomerID > 0 Then
            Me.txtRegistered.Text = "Registered To " & MyLoadedCustomer.TELBENEXCustomerName
        End If
        If (TELBENEXAppConfig IsNot Nothing) AndAlso (TELBENEXAppConfig.RegCode IsNot Nothing) Then
            Me.txtCustomerRegCode.Text = TELBENEXAppConfig.RegCode
        End If

        Dim sPath As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) + "\MeldaLor ERC 5.0"

        ' For a company reg code of 1234 this gives "<Documents>\MeldaLor ERC 5.0\Logo_1234.bmp";
        ' without that file the designer logo stays.
        Dim imgPath As String = String.Format("{0}\Logo_{1}.bmp", sPath, MyLoadedCustomer.TELBENEXCompanyRegCode)

        Dim logoBmp As System.IO.FileInfo = New System.IO.FileInfo(imgPath)
        If logoBmp.Exists Then
            ' Image.FromStream needs its stream for the image's lifetime, so the image is copied
            ' into a new Bitmap before the stream is closed.
            Dim bmpStream As System.IO.FileStream = New System.IO.FileStream(imgPath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Using streamImg As Image = Image.FromStream(bmpStream)
                Me.imgLogo.Image = New Bitmap(streamImg)
            End Using
            bmpStream.Close()
        End If
        If MyLoadedCustomer.TELBENEXCustomerID <> -1 Then
            If Not MyLoadedCustomer.Tagline.Equals(String.Empty) Then
                Me.lblTagline.Text = MyLoadedCustomer.Tagline
            End If
            Me.lblAddress.Text = MyLoadedCustomer.Address
            Me.lblCityStateZip.Text = String.Format("{0}, {1} {2}", MyLoadedCustomer.City, MyLoadedCustomer.State, MyLoadedCustomer.Zip)
            Me.lblTelephone.Text = "Tel: " & MyLoadedCustomer.Phone
            Me.lblFax.Text = "Fax: " & MyLoadedCustomer.Fax
            Me.lblWebsite.Text = MyLoadedCustomer.Website
        End If
        ' Display our version in the version label.
        lblVersion.Text = "File Version: " & System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
    End Sub

    Private Sub ctrlAbout_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        Dim x As Boolean = Me.Visible
    End Sub

#End Region

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click

        Dim CustomerFileName As String = ""
        ' CustomerFileName is read after this call. A failed unzip only shows a message, and it is
        ' the empty-name check below that stops registration.
        Dim resU As Boolean = UnzipOEMFiles(Me.txtCustomerRegCode.Text, True, CustomerFileName)
        If Not resU Then
            MessageBox.Show("Error occured getting OEM Files")
        End If

        If CustomerFileName = "" Then
            MessageBox.Show("No customer file found in zip")
            Exit Sub
        End If

        ' The customer record must be loaded before the next line reads TELBENEXCompanyRegCode
        ' from it, or the config would save the previous customer's code.
        LoadConifgData(CustomerFileName)
        TELBENEXAppConfig.RegCode = MyLoadedCustomer.TELBENEXCompanyRegCode.ToString
        AIRXXML.IO.SaveConfigData("TELBENEXAppConfig.xml", TELBENEXAppConfig, GetType(TELBENEXData.TELBENEXAppConfig), True)

        ' Passing True overwrites any existing Customer.xml, so the newly registered customer
        ' replaces the old one.
        File.Copy(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\" & CustomerFileName, Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\Customer.xml", True)
        Dim blnAlreadyExists As Boolean = False
        Dim sStr As String
        Dim sr As StreamReader = Nothing

        ' Each line is compared whole and case-sensitively with the typed code. For "1234", a line
        ' "1234" counts as a match but "01234" does not.
        If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\ProjectData.txt") Then
            sr = File.OpenText(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\ProjectData.txt")

            Do While Not (sr.EndOfStream)
                sStr = sr.ReadLine
                If sStr = Me.txtCustomerRegCode.Text Then
                    blnAlreadyExists = True
                    Exit Do
                End If
            Loop

        End If
        If sr IsNot Nothing Then
            sr.Close()
        End If
        ' Appending only unmatched codes keeps each code in the file once. When the file is
        ' missing, StreamWriter in append mode creates it.
        If Not blnAlreadyExists Then
            Dim sw As StreamWriter = New StreamWriter(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\ProjectData.txt", True)
            sw.WriteLine(Me.txtCustomerRegCode.Text)
            sw.Close()
        End If
        ' A new instance is started before the current process is killed, so the restart picks up
        ' the saved config and Customer.xml. Kill ends the process without the usual form closing.
        System.Diagnostics.Process.Start(Application.ExecutablePath)
        System.Diagnostics.Process.GetCurrentProcess.Kill()
    End Sub

    Private Sub loadProgress_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs)
        ' This handler reads the text box from the worker's thread and hands DoRegistration's
        ' result to the completed handler through e.Result.
        e.Result = DoRegistration(txtCustomerRegCode.Text)
    End Sub

    Private Sub loadProgress_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        ' The completed handler treats the worker's result as a Boolean. Success restarts the
        ' application just as the Register button does.
        Dim blnResult As Boolean = CBool(e.Result)
        If blnResult Then
            Me.txtRegistered.Text = "Registered To " & MyLoadedCustomer.TELBENEXCustomerName
            XtraMessageBox.Show(Main.lafmc, "Registration Successful.", Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            System.Diagnostics.Process.Start(Application.ExecutablePath)
            System.Diagnostics.Process.GetCurrentProcess.Kill()
        Else
            XtraMessageBox.Show(Main.lafmc, "No registration data was found", Title, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.txtRegistered.Text = "Unregistered"
        End If
    End Sub

End Class
