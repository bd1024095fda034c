' Lets the user choose a default state and city from the loaded city collection and store that
' choice in the application config XML file. On load, RefreshBinding fills the state list and then
' shows any saved default. Picking a state rebuilds the city list from the same collection.
' CanClose starts False and becomes True only once a saved default city is shown or a new one is
' saved.
Imports DevExpress.XtraEditors
Imports TELBENEXUtility
Imports TELBENEXUtility.Utility

Imports AirXDLL
Imports System.Xml.Serialization
Imports System.Xml

Public Class ctrlDefaults

    Private MyCustomer As New Object

    Public Sub New()

        ' This class constructor calls Designer-generated sub named
        ' InitializeComponent(), which is required by the Windows Form Designer.
        InitializeComponent()

        Me.HasProjectBindings = True
        Me.CanClose = False
    End Sub

    Private Sub ctrlDefaults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.RefreshBinding()
    End Sub

    Private Sub ctrlDefaults_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
        End If
    End Sub

#Region "LoadAllCities"

    Private Sub LoadAllCities()

        '0- load states
        Dim StatesList As New ArrayList(50)
        Me.cboState.Properties.Items.Clear()
        ' Each state is added once. For example, cities in states TX, CA and TX give the list TX,
        ' CA, which sorts to CA, TX.
        For Each MyCity As TELBENEXData.AIRXCities.City In ModuleData.MyLoadedCitiesCollection.CityArrayList
            If Not StatesList.Contains(MyCity.State) Then
                StatesList.Add(MyCity.State)
            End If
        Next
        StatesList.Sort()
        For Each MyState As String In StatesList
            Me.cboState.Properties.Items.Add(MyState)
        Next

    End Sub



#End Region

#Region "Overrides"

    Public Overrides Sub RefreshBinding()
        LoadAllCities()
        DisplayDefaults()
    End Sub


#End Region

    Private Sub DisplayDefaults()
        If ModuleData.TELBENEXAppConfig IsNot Nothing Then
            If ModuleData.TELBENEXAppConfig.DefaultCity IsNot Nothing Then
                If ModuleData.TELBENEXAppConfig.DefaultCity.State IsNot Nothing Then
                    Me.cboState.EditValue = ModuleData.TELBENEXAppConfig.DefaultCity.State
                    ' The state handler is called directly so the city list is filled for the
                    ' saved state before the saved city is assigned on the next step.
                    Me.cboState_SelectedIndexChanged(Nothing, Nothing)
                End If
                If ModuleData.TELBENEXAppConfig.DefaultCity.City IsNot Nothing Then
                    Me.cboCity.EditValue = ModuleData.TELBENEXAppConfig.DefaultCity.City
                    Me.CanClose = True
                End If
            End If
        End If


    End Sub

    Private Sub cboState_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboState.SelectedIndexChanged
        'load cities
        Me.cboCity.Properties.Items.Clear()
        ' Clearing the selection keeps a city from the previously chosen state from staying in the
        ' box.
        Me.cboCity.SelectedIndex = -1

        Dim CitiesList As New ArrayList(50)

        For Each MyCity As TELBENEXData.AIRXCities.City In ModuleData.MyLoadedCitiesCollection.CityArrayList
            ' Only cities whose state matches the current state text are kept. This assumes a
            ' state has been chosen.
            If MyCity.State = Me.cboState.EditValue.ToString Then
                If Not CitiesList.Contains(MyCity.City) Then
                    CitiesList.Add(MyCity.City)
                End If
            End If
        Next
        CitiesList.Sort()
        For Each MyCity As String In CitiesList
            Me.cboCity.Properties.Items.Add(MyCity)
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' If either box is empty, the click does nothing and the config is left as it was.
        If Not Me.cboCity.Text = "" And Not Me.cboState.Text = "" Then
            ' The city object is found by its city and state names and then replaces the config's
            ' default city.
            Dim my_city As TELBENEXData.AIRXCities.City = ModuleData.MyLoadedCitiesCollection.City(cboCity.Text, cboState.Text)
            ModuleData.TELBENEXAppConfig.DefaultCity = my_city
            AIRXXML.IO.SaveConfigData("TELBENEXAppConfig.xml", ModuleData.TELBENEXAppConfig, GetType(TELBENEXData.TELBENEXAppConfig), True)
            Me.CanClose = True
            If Me.ParentForm IsNot Nothing Then
                Me.ParentForm.Close()
            End If
        End If

    End Sub
End Class
