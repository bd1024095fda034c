''' <summary>
''' Shows and edits the current project's details and its submitter's company details by binding
''' each editor to a property of the objects in TelbeNexGlobals.gProjectData. The project fields
''' bind to TELBENEXProjectInfo and the company and contact fields bind to TELBENEXSubmitterInfo.
''' Bindings are built when the control loads, and RefreshBinding can be called again to point the
''' editors at whatever objects gProjectData holds at that moment. Every edit sets the global
''' changes flag unless the global loading flag is set, and edits to the location text are also
''' copied into a separate global.
''' </summary>
Public Class ctrlProjectInfo
    Inherits TelbeNexBaseForm
    Public Sub New()
        InitializeComponent()
        Me.HasProjectBindings = True
        Me.IsInput = True
    End Sub

    Public Overrides Sub RefreshBinding()

        ' Each binding is cleared before it is added because WinForms throws an ArgumentException
        ' when a second binding targets the same control property. The clear also lets this method
        ' run repeatedly, so the editors can follow newly loaded project data instead of the old
        ' objects.
        Me.txtProjName.DataBindings.Clear()
        Me.txtProjID.DataBindings.Clear()
        Me.txtProjLoc.DataBindings.Clear()
        Me.txtEngineer.DataBindings.Clear()
        Me.txtContractor.DataBindings.Clear()
        Me.dteProjectDate.DataBindings.Clear()


        Me.txtProjName.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXProjectInfo, "Name")
        Me.txtProjID.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXProjectInfo, "ID")
        Me.txtProjLoc.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXProjectInfo, "Location")
        Me.txtEngineer.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXProjectInfo, "Engineer")
        Me.txtContractor.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXProjectInfo, "Contractor")
        ' The date editor binds its DateTime property rather than Text, so ProjectDate moves as a
        ' date value.
        Me.dteProjectDate.DataBindings.Add("DateTime", TelbeNexGlobals.gProjectData.TELBENEXProjectInfo, "ProjectDate")

        ' The submitter fields follow the same clear-then-add pattern, with the source being
        ' TELBENEXSubmitterInfo instead of the project info.
        Me.txtCoAddr.DataBindings.Clear()
        Me.txtCoCity.DataBindings.Clear()
        Me.txtCoFax.DataBindings.Clear()
        Me.txtCoName.DataBindings.Clear()
        Me.txtContact.DataBindings.Clear()
        Me.txtCoPhone.DataBindings.Clear()
        Me.txtCoState.DataBindings.Clear()
        Me.txtCoZip.DataBindings.Clear()
        Me.txtEmail.DataBindings.Clear()
        Me.txtFaxExt.DataBindings.Clear()
        Me.txtPhoneExt.DataBindings.Clear()
        Me.txtWebsite.DataBindings.Clear()

        Me.txtCoAddr.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyAddress")
        Me.txtCoCity.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyCity")
        Me.txtCoFax.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyFax")
        Me.txtCoName.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyName")
        Me.txtContact.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyContact")
        Me.txtCoPhone.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyPhone")
        Me.txtCoState.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyState")
        Me.txtCoZip.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyZip")
        Me.txtEmail.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyEmail")
        Me.txtFaxExt.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyFaxExt")
        Me.txtPhoneExt.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyPhoneExt")
        Me.txtWebsite.DataBindings.Add("Text", TelbeNexGlobals.gProjectData.TELBENEXSubmitterInfo, "CompanyWebsite")

    End Sub

    Private Sub ctrlProjectInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Binding on Load means the editors show the current project data as soon as the control
        ' first appears.
        RefreshBinding()
    End Sub

    Private Sub ctrlProjectInfo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
        End If
    End Sub

    Private Sub txtProjLoc_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjLoc.EditValueChanged
        ' Copies every change of the location text into gloProjectLocation, including changes that
        ' come from the binding itself. Field_Changed also handles this event and applies its own
        ' loading check.
        TelbeNexGlobals.gloProjectLocation = Me.txtProjLoc.Text
    End Sub

    ''' <summary>
    ''' An edit by the user is a change to the project, so closing the project offers to save it.
    ''' </summary>
    Private Sub Field_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProjName.EditValueChanged, txtProjID.EditValueChanged, _
        txtProjLoc.EditValueChanged, txtEngineer.EditValueChanged, txtContractor.EditValueChanged, dteProjectDate.DateTimeChanged, txtCoAddr.EditValueChanged, _
        txtCoCity.EditValueChanged, txtCoFax.EditValueChanged, txtCoName.EditValueChanged, txtContact.EditValueChanged, txtCoPhone.EditValueChanged, _
        txtCoState.EditValueChanged, txtCoZip.EditValueChanged, txtEmail.EditValueChanged, txtFaxExt.EditValueChanged, txtPhoneExt.EditValueChanged, txtWebsite.EditValueChanged
        ' Changes raised while gfLoading is set leave gfChangesMade alone. This covers values
        ' being filled in during a load. The flag is only ever set here, never cleared.
        If Not TelbeNexGlobals.gfLoading Then TelbeNexGlobals.gfChangesMade = True
    End Sub
End Class
