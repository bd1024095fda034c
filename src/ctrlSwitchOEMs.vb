Imports System.IO

''' <summary>
''' Lets the user pick another customer from the customer XML files found on disk and hand that
''' choice back through gloSwitchOEM.
''' </summary>
Public Class ctrlSwitchOEMs

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        HasProjectBindings = True
        ' CanClose stays False until a customer has been chosen in btnSwitch_Click.
        CanClose = False

    End Sub

    Private Sub ctrlSwitchOEMs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        RefreshBinding()

    End Sub

    Private Sub ctrlSwitchOEMs_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged

        If Visible Then
        End If

    End Sub

    Public Overrides Sub RefreshBinding()

        PopulateOEMList()

    End Sub

    ''' <summary>
    ''' Lists only suffixed customer files; each list entry is the part of the file name between
    ''' "Customer-" and ".xml".
    ''' </summary>
    Private Sub PopulateOEMList()

        Dim oDir As New DirectoryInfo(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0")
        Dim oFiles As FileInfo() = oDir.GetFiles("Customer*.xml")
        Dim oFile As FileInfo
        Dim sFileName As String
        Dim sOEM As String

        For Each oFile In oFiles

            sFileName = oFile.Name
            ' A plain "Customer.xml" gives "Customer" here, which the lower-case check below
            ' skips.
            sOEM = sFileName.Substring(0, sFileName.IndexOf(".xml"))

            If Not sOEM.ToLower.Equals("customer") Then
                ' The 9 skips the nine characters of "Customer-"; for "Customer-ABC.xml",
                ' IndexOf(".xml") is 12, so Substring(9, 3) gives "ABC".
                sOEM = sFileName.Substring(9, sFileName.IndexOf(".xml") - 9)
                lstOEMs.Items.Add(sOEM)
            End If

        Next

    End Sub

    Private Sub btnSwitch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwitch.Click

        If lstOEMs.SelectedItem Is Nothing Then
            Exit Sub
        End If

        ' Rebuilds the file base name, reversing the prefix stripping done in PopulateOEMList.
        gloSwitchOEM = "Customer-" & lstOEMs.SelectedItem.ToString

        ' Allow form to be closed
        CanClose = True

        If Not ParentForm Is Nothing Then
            ParentForm.Close()
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        If Not ParentForm Is Nothing Then
            ParentForm.Close()
        End If

    End Sub

End Class
