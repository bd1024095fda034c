<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlProjectInfo
    Inherits TelbeNexBaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me._lblCoName_0 = New DevExpress.XtraEditors.LabelControl
        Me._lblCoAddr_1 = New DevExpress.XtraEditors.LabelControl
        Me._lblCoCity_2 = New DevExpress.XtraEditors.LabelControl
        Me._lblCoState_3 = New DevExpress.XtraEditors.LabelControl
        Me._Label3_4 = New DevExpress.XtraEditors.LabelControl
        Me._lblContact_5 = New DevExpress.XtraEditors.LabelControl
        Me._lblCoPhone_6 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me._lblExt_7 = New DevExpress.XtraEditors.LabelControl
        Me._lblCoFax_8 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me._lblEmail_9 = New DevExpress.XtraEditors.LabelControl
        Me.txtWebsite = New DevExpress.XtraEditors.TextEdit
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit
        Me.txtCoFax = New DevExpress.XtraEditors.TextEdit
        Me.txtFaxExt = New DevExpress.XtraEditors.TextEdit
        Me.txtPhoneExt = New DevExpress.XtraEditors.TextEdit
        Me.txtCoPhone = New DevExpress.XtraEditors.TextEdit
        Me.txtContact = New DevExpress.XtraEditors.TextEdit
        Me.txtCoZip = New DevExpress.XtraEditors.TextEdit
        Me.txtCoState = New DevExpress.XtraEditors.TextEdit
        Me.txtCoCity = New DevExpress.XtraEditors.TextEdit
        Me.txtCoAddr = New DevExpress.XtraEditors.TextEdit
        Me.txtCoName = New DevExpress.XtraEditors.TextEdit
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.dteProjectDate = New DevExpress.XtraEditors.DateEdit
        Me._lblProjName_10 = New DevExpress.XtraEditors.LabelControl
        Me._lblProjID_11 = New DevExpress.XtraEditors.LabelControl
        Me.lblEngineer = New DevExpress.XtraEditors.LabelControl
        Me.lblLocation = New DevExpress.XtraEditors.LabelControl
        Me.lblContractor = New DevExpress.XtraEditors.LabelControl
        Me.lblDate = New DevExpress.XtraEditors.LabelControl
        Me.txtEngineer = New DevExpress.XtraEditors.TextEdit
        Me.txtProjID = New DevExpress.XtraEditors.TextEdit
        Me.txtProjName = New DevExpress.XtraEditors.TextEdit
        Me.txtProjLoc = New DevExpress.XtraEditors.TextEdit
        Me.txtContractor = New DevExpress.XtraEditors.TextEdit
        Me.tbcProjectInfo = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgProjInfo = New DevExpress.XtraTab.XtraTabPage
        Me.PanelOuterMost = New System.Windows.Forms.Panel
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFaxExt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneExt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoZip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoAddr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dteProjectDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteProjectDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEngineer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProjLoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContractor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcProjectInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcProjectInfo.SuspendLayout()
        Me.tbpgProjInfo.SuspendLayout()
        Me.PanelOuterMost.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me._lblCoName_0)
        Me.GroupControl3.Controls.Add(Me._lblCoAddr_1)
        Me.GroupControl3.Controls.Add(Me._lblCoCity_2)
        Me.GroupControl3.Controls.Add(Me._lblCoState_3)
        Me.GroupControl3.Controls.Add(Me._Label3_4)
        Me.GroupControl3.Controls.Add(Me._lblContact_5)
        Me.GroupControl3.Controls.Add(Me._lblCoPhone_6)
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Controls.Add(Me._lblExt_7)
        Me.GroupControl3.Controls.Add(Me._lblCoFax_8)
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Controls.Add(Me._lblEmail_9)
        Me.GroupControl3.Controls.Add(Me.txtWebsite)
        Me.GroupControl3.Controls.Add(Me.txtEmail)
        Me.GroupControl3.Controls.Add(Me.txtCoFax)
        Me.GroupControl3.Controls.Add(Me.txtFaxExt)
        Me.GroupControl3.Controls.Add(Me.txtPhoneExt)
        Me.GroupControl3.Controls.Add(Me.txtCoPhone)
        Me.GroupControl3.Controls.Add(Me.txtContact)
        Me.GroupControl3.Controls.Add(Me.txtCoZip)
        Me.GroupControl3.Controls.Add(Me.txtCoState)
        Me.GroupControl3.Controls.Add(Me.txtCoCity)
        Me.GroupControl3.Controls.Add(Me.txtCoAddr)
        Me.GroupControl3.Controls.Add(Me.txtCoName)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(25, 15, 25, 0)
        Me.GroupControl3.Size = New System.Drawing.Size(756, 214)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Submitter Information"
        '
        '_lblCoName_0
        '
        Me._lblCoName_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoName_0.Location = New System.Drawing.Point(34, 36)
        Me._lblCoName_0.LookAndFeel.SkinName = "McSkin"
        Me._lblCoName_0.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblCoName_0.Name = "_lblCoName_0"
        Me._lblCoName_0.Size = New System.Drawing.Size(79, 13)
        Me._lblCoName_0.TabIndex = 0
        Me._lblCoName_0.Text = "Company Name:"
        '
        '_lblCoAddr_1
        '
        Me._lblCoAddr_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoAddr_1.Location = New System.Drawing.Point(34, 68)
        Me._lblCoAddr_1.LookAndFeel.SkinName = "McSkin"
        Me._lblCoAddr_1.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblCoAddr_1.Name = "_lblCoAddr_1"
        Me._lblCoAddr_1.Size = New System.Drawing.Size(43, 13)
        Me._lblCoAddr_1.TabIndex = 2
        Me._lblCoAddr_1.Text = "Address:"
        '
        '_lblCoCity_2
        '
        Me._lblCoCity_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoCity_2.Location = New System.Drawing.Point(34, 100)
        Me._lblCoCity_2.LookAndFeel.SkinName = "McSkin"
        Me._lblCoCity_2.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblCoCity_2.Name = "_lblCoCity_2"
        Me._lblCoCity_2.Size = New System.Drawing.Size(23, 13)
        Me._lblCoCity_2.TabIndex = 4
        Me._lblCoCity_2.Text = "City:"
        '
        '_lblCoState_3
        '
        Me._lblCoState_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoState_3.Location = New System.Drawing.Point(34, 132)
        Me._lblCoState_3.LookAndFeel.SkinName = "McSkin"
        Me._lblCoState_3.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblCoState_3.Name = "_lblCoState_3"
        Me._lblCoState_3.Size = New System.Drawing.Size(30, 13)
        Me._lblCoState_3.TabIndex = 6
        Me._lblCoState_3.Text = "State:"
        '
        '_Label3_4
        '
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Location = New System.Drawing.Point(34, 164)
        Me._Label3_4.LookAndFeel.SkinName = "McSkin"
        Me._Label3_4.LookAndFeel.UseDefaultLookAndFeel = False
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.Size = New System.Drawing.Size(46, 13)
        Me._Label3_4.TabIndex = 8
        Me._Label3_4.Text = "Zip Code:"
        '
        '_lblContact_5
        '
        Me._lblContact_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblContact_5.Location = New System.Drawing.Point(420, 36)
        Me._lblContact_5.LookAndFeel.SkinName = "McSkin"
        Me._lblContact_5.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblContact_5.Margin = New System.Windows.Forms.Padding(90, 3, 3, 3)
        Me._lblContact_5.Name = "_lblContact_5"
        Me._lblContact_5.Size = New System.Drawing.Size(42, 13)
        Me._lblContact_5.TabIndex = 10
        Me._lblContact_5.Text = "Contact:"
        '
        '_lblCoPhone_6
        '
        Me._lblCoPhone_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoPhone_6.Location = New System.Drawing.Point(420, 68)
        Me._lblCoPhone_6.LookAndFeel.SkinName = "McSkin"
        Me._lblCoPhone_6.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblCoPhone_6.Margin = New System.Windows.Forms.Padding(90, 3, 3, 3)
        Me._lblCoPhone_6.Name = "_lblCoPhone_6"
        Me._lblCoPhone_6.Size = New System.Drawing.Size(54, 13)
        Me._lblCoPhone_6.TabIndex = 12
        Me._lblCoPhone_6.Text = "Telephone:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(641, 100)
        Me.LabelControl1.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(90, 3, 3, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(16, 13)
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "ext"
        '
        '_lblExt_7
        '
        Me._lblExt_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblExt_7.Location = New System.Drawing.Point(641, 68)
        Me._lblExt_7.LookAndFeel.SkinName = "McSkin"
        Me._lblExt_7.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblExt_7.Margin = New System.Windows.Forms.Padding(90, 3, 3, 3)
        Me._lblExt_7.Name = "_lblExt_7"
        Me._lblExt_7.Size = New System.Drawing.Size(16, 13)
        Me._lblExt_7.TabIndex = 14
        Me._lblExt_7.Text = "ext"
        '
        '_lblCoFax_8
        '
        Me._lblCoFax_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblCoFax_8.Location = New System.Drawing.Point(420, 100)
        Me._lblCoFax_8.LookAndFeel.SkinName = "McSkin"
        Me._lblCoFax_8.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblCoFax_8.Margin = New System.Windows.Forms.Padding(90, 3, 3, 3)
        Me._lblCoFax_8.Name = "_lblCoFax_8"
        Me._lblCoFax_8.Size = New System.Drawing.Size(22, 13)
        Me._lblCoFax_8.TabIndex = 16
        Me._lblCoFax_8.Text = "Fax:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl2.Location = New System.Drawing.Point(420, 164)
        Me.LabelControl2.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(90, 3, 3, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl2.TabIndex = 22
        Me.LabelControl2.Text = "Website:"
        '
        '_lblEmail_9
        '
        Me._lblEmail_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblEmail_9.Location = New System.Drawing.Point(420, 132)
        Me._lblEmail_9.LookAndFeel.SkinName = "McSkin"
        Me._lblEmail_9.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblEmail_9.Margin = New System.Windows.Forms.Padding(90, 3, 3, 3)
        Me._lblEmail_9.Name = "_lblEmail_9"
        Me._lblEmail_9.Size = New System.Drawing.Size(74, 13)
        Me._lblEmail_9.TabIndex = 20
        Me._lblEmail_9.Text = "E-Mail Address:"
        '
        'txtWebsite
        '
        Me.txtWebsite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtWebsite.EditValue = ""
        Me.txtWebsite.Location = New System.Drawing.Point(518, 161)
        Me.txtWebsite.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtWebsite.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtWebsite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtWebsite.Size = New System.Drawing.Size(200, 20)
        Me.txtWebsite.TabIndex = 23
        '
        'txtEmail
        '
        Me.txtEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEmail.EditValue = ""
        Me.txtEmail.Location = New System.Drawing.Point(518, 129)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEmail.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEmail.Size = New System.Drawing.Size(200, 20)
        Me.txtEmail.TabIndex = 21
        '
        'txtCoFax
        '
        Me.txtCoFax.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoFax.EditValue = ""
        Me.txtCoFax.Location = New System.Drawing.Point(518, 97)
        Me.txtCoFax.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtCoFax.Name = "txtCoFax"
        Me.txtCoFax.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCoFax.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCoFax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoFax.Size = New System.Drawing.Size(114, 20)
        Me.txtCoFax.TabIndex = 17
        '
        'txtFaxExt
        '
        Me.txtFaxExt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFaxExt.EditValue = ""
        Me.txtFaxExt.Location = New System.Drawing.Point(660, 97)
        Me.txtFaxExt.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtFaxExt.Name = "txtFaxExt"
        Me.txtFaxExt.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtFaxExt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFaxExt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFaxExt.Size = New System.Drawing.Size(58, 20)
        Me.txtFaxExt.TabIndex = 19
        '
        'txtPhoneExt
        '
        Me.txtPhoneExt.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPhoneExt.EditValue = ""
        Me.txtPhoneExt.Location = New System.Drawing.Point(660, 65)
        Me.txtPhoneExt.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtPhoneExt.Name = "txtPhoneExt"
        Me.txtPhoneExt.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtPhoneExt.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtPhoneExt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPhoneExt.Size = New System.Drawing.Size(58, 20)
        Me.txtPhoneExt.TabIndex = 15
        '
        'txtCoPhone
        '
        Me.txtCoPhone.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoPhone.EditValue = ""
        Me.txtCoPhone.Location = New System.Drawing.Point(518, 65)
        Me.txtCoPhone.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtCoPhone.Name = "txtCoPhone"
        Me.txtCoPhone.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCoPhone.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCoPhone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoPhone.Size = New System.Drawing.Size(114, 20)
        Me.txtCoPhone.TabIndex = 13
        '
        'txtContact
        '
        Me.txtContact.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtContact.EditValue = ""
        Me.txtContact.Location = New System.Drawing.Point(518, 33)
        Me.txtContact.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtContact.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtContact.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtContact.Size = New System.Drawing.Size(200, 20)
        Me.txtContact.TabIndex = 11
        '
        'txtCoZip
        '
        Me.txtCoZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoZip.EditValue = ""
        Me.txtCoZip.Location = New System.Drawing.Point(137, 161)
        Me.txtCoZip.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtCoZip.Name = "txtCoZip"
        Me.txtCoZip.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCoZip.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCoZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoZip.Size = New System.Drawing.Size(93, 20)
        Me.txtCoZip.TabIndex = 9
        '
        'txtCoState
        '
        Me.txtCoState.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoState.EditValue = ""
        Me.txtCoState.Location = New System.Drawing.Point(137, 129)
        Me.txtCoState.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtCoState.Name = "txtCoState"
        Me.txtCoState.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCoState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCoState.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoState.Size = New System.Drawing.Size(34, 20)
        Me.txtCoState.TabIndex = 7
        '
        'txtCoCity
        '
        Me.txtCoCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoCity.EditValue = ""
        Me.txtCoCity.Location = New System.Drawing.Point(137, 97)
        Me.txtCoCity.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtCoCity.Name = "txtCoCity"
        Me.txtCoCity.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCoCity.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCoCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoCity.Size = New System.Drawing.Size(200, 20)
        Me.txtCoCity.TabIndex = 5
        '
        'txtCoAddr
        '
        Me.txtCoAddr.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoAddr.EditValue = ""
        Me.txtCoAddr.Location = New System.Drawing.Point(137, 65)
        Me.txtCoAddr.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtCoAddr.Name = "txtCoAddr"
        Me.txtCoAddr.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCoAddr.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCoAddr.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoAddr.Size = New System.Drawing.Size(200, 20)
        Me.txtCoAddr.TabIndex = 3
        '
        'txtCoName
        '
        Me.txtCoName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCoName.EditValue = ""
        Me.txtCoName.Location = New System.Drawing.Point(137, 33)
        Me.txtCoName.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtCoName.Name = "txtCoName"
        Me.txtCoName.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCoName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCoName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCoName.Size = New System.Drawing.Size(200, 20)
        Me.txtCoName.TabIndex = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.dteProjectDate)
        Me.GroupControl1.Controls.Add(Me._lblProjName_10)
        Me.GroupControl1.Controls.Add(Me._lblProjID_11)
        Me.GroupControl1.Controls.Add(Me.lblEngineer)
        Me.GroupControl1.Controls.Add(Me.lblLocation)
        Me.GroupControl1.Controls.Add(Me.lblContractor)
        Me.GroupControl1.Controls.Add(Me.lblDate)
        Me.GroupControl1.Controls.Add(Me.txtEngineer)
        Me.GroupControl1.Controls.Add(Me.txtProjID)
        Me.GroupControl1.Controls.Add(Me.txtProjName)
        Me.GroupControl1.Controls.Add(Me.txtProjLoc)
        Me.GroupControl1.Controls.Add(Me.txtContractor)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 214)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(25, 15, 0, 0)
        Me.GroupControl1.Size = New System.Drawing.Size(756, 223)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Project Information"
        '
        'dteProjectDate
        '
        Me.dteProjectDate.EditValue = Nothing
        Me.dteProjectDate.Location = New System.Drawing.Point(518, 97)
        Me.dteProjectDate.Name = "dteProjectDate"
        Me.dteProjectDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteProjectDate.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.dteProjectDate.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.dteProjectDate.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteProjectDate.Size = New System.Drawing.Size(200, 20)
        Me.dteProjectDate.TabIndex = 11
        '
        '_lblProjName_10
        '
        Me._lblProjName_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblProjName_10.Location = New System.Drawing.Point(34, 36)
        Me._lblProjName_10.LookAndFeel.SkinName = "McSkin"
        Me._lblProjName_10.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblProjName_10.Name = "_lblProjName_10"
        Me._lblProjName_10.Size = New System.Drawing.Size(68, 13)
        Me._lblProjName_10.TabIndex = 0
        Me._lblProjName_10.Text = "Project Name:"
        '
        '_lblProjID_11
        '
        Me._lblProjID_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblProjID_11.Location = New System.Drawing.Point(34, 68)
        Me._lblProjID_11.LookAndFeel.SkinName = "McSkin"
        Me._lblProjID_11.LookAndFeel.UseDefaultLookAndFeel = False
        Me._lblProjID_11.Name = "_lblProjID_11"
        Me._lblProjID_11.Size = New System.Drawing.Size(52, 13)
        Me._lblProjID_11.TabIndex = 2
        Me._lblProjID_11.Text = "Project ID:"
        '
        'lblEngineer
        '
        Me.lblEngineer.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEngineer.Location = New System.Drawing.Point(420, 36)
        Me.lblEngineer.LookAndFeel.SkinName = "McSkin"
        Me.lblEngineer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblEngineer.Name = "lblEngineer"
        Me.lblEngineer.Size = New System.Drawing.Size(46, 13)
        Me.lblEngineer.TabIndex = 6
        Me.lblEngineer.Text = "Engineer:"
        '
        'lblLocation
        '
        Me.lblLocation.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLocation.Location = New System.Drawing.Point(34, 100)
        Me.lblLocation.LookAndFeel.SkinName = "McSkin"
        Me.lblLocation.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(44, 13)
        Me.lblLocation.TabIndex = 4
        Me.lblLocation.Text = "Location:"
        '
        'lblContractor
        '
        Me.lblContractor.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContractor.Location = New System.Drawing.Point(420, 68)
        Me.lblContractor.LookAndFeel.SkinName = "McSkin"
        Me.lblContractor.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblContractor.Name = "lblContractor"
        Me.lblContractor.Size = New System.Drawing.Size(56, 13)
        Me.lblContractor.TabIndex = 8
        Me.lblContractor.Text = "Contractor:"
        '
        'lblDate
        '
        Me.lblDate.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblDate.Location = New System.Drawing.Point(420, 100)
        Me.lblDate.LookAndFeel.SkinName = "McSkin"
        Me.lblDate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(27, 13)
        Me.lblDate.TabIndex = 10
        Me.lblDate.Text = "Date:"
        '
        'txtEngineer
        '
        Me.txtEngineer.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEngineer.EditValue = ""
        Me.txtEngineer.Location = New System.Drawing.Point(518, 33)
        Me.txtEngineer.Name = "txtEngineer"
        Me.txtEngineer.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEngineer.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEngineer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEngineer.Size = New System.Drawing.Size(200, 20)
        Me.txtEngineer.TabIndex = 7
        '
        'txtProjID
        '
        Me.txtProjID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProjID.EditValue = ""
        Me.txtProjID.Location = New System.Drawing.Point(137, 65)
        Me.txtProjID.Name = "txtProjID"
        Me.txtProjID.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtProjID.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtProjID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProjID.Size = New System.Drawing.Size(200, 20)
        Me.txtProjID.TabIndex = 3
        '
        'txtProjName
        '
        Me.txtProjName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProjName.EditValue = ""
        Me.txtProjName.Location = New System.Drawing.Point(137, 33)
        Me.txtProjName.Name = "txtProjName"
        Me.txtProjName.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtProjName.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtProjName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProjName.Size = New System.Drawing.Size(200, 20)
        Me.txtProjName.TabIndex = 1
        '
        'txtProjLoc
        '
        Me.txtProjLoc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtProjLoc.EditValue = ""
        Me.txtProjLoc.Location = New System.Drawing.Point(137, 97)
        Me.txtProjLoc.Name = "txtProjLoc"
        Me.txtProjLoc.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtProjLoc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtProjLoc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtProjLoc.Size = New System.Drawing.Size(200, 20)
        Me.txtProjLoc.TabIndex = 5
        '
        'txtContractor
        '
        Me.txtContractor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtContractor.EditValue = ""
        Me.txtContractor.Location = New System.Drawing.Point(518, 65)
        Me.txtContractor.Name = "txtContractor"
        Me.txtContractor.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtContractor.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtContractor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtContractor.Size = New System.Drawing.Size(200, 20)
        Me.txtContractor.TabIndex = 9
        '
        'tbcProjectInfo
        '
        Me.tbcProjectInfo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcProjectInfo.Appearance.Options.UseBackColor = True
        Me.tbcProjectInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcProjectInfo.Location = New System.Drawing.Point(0, 0)
        Me.tbcProjectInfo.LookAndFeel.SkinName = "Black"
        Me.tbcProjectInfo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcProjectInfo.Name = "tbcProjectInfo"
        Me.tbcProjectInfo.SelectedTabPage = Me.tbpgProjInfo
        Me.tbcProjectInfo.Size = New System.Drawing.Size(761, 462)
        Me.tbcProjectInfo.TabIndex = 0
        Me.tbcProjectInfo.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgProjInfo})
        '
        'tbpgProjInfo
        '
        Me.tbpgProjInfo.Appearance.PageClient.BackColor = System.Drawing.Color.DimGray
        Me.tbpgProjInfo.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgProjInfo.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgProjInfo.Controls.Add(Me.GroupControl1)
        Me.tbpgProjInfo.Controls.Add(Me.GroupControl3)
        Me.tbpgProjInfo.Name = "tbpgProjInfo"
        Me.tbpgProjInfo.Size = New System.Drawing.Size(756, 437)
        Me.tbpgProjInfo.Text = "Project Info"
        '
        'PanelOuterMost
        '
        Me.PanelOuterMost.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelOuterMost.Controls.Add(Me.tbcProjectInfo)
        Me.PanelOuterMost.Location = New System.Drawing.Point(0, 0)
        Me.PanelOuterMost.Name = "PanelOuterMost"
        Me.PanelOuterMost.Size = New System.Drawing.Size(761, 462)
        Me.PanelOuterMost.TabIndex = 1
        '
        'ctrlProjectInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelOuterMost)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlProjectInfo"
        Me.Size = New System.Drawing.Size(761, 462)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtWebsite.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoFax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaxExt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneExt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContact.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoZip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoAddr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCoName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.dteProjectDate.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteProjectDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEngineer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProjLoc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContractor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcProjectInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcProjectInfo.ResumeLayout(False)
        Me.tbpgProjInfo.ResumeLayout(False)
        Me.PanelOuterMost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Public WithEvents _lblCoName_0 As DevExpress.XtraEditors.LabelControl
    Public WithEvents _lblCoAddr_1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents _lblCoCity_2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents _lblCoState_3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents _Label3_4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents _lblContact_5 As DevExpress.XtraEditors.LabelControl
    Public WithEvents _lblCoPhone_6 As DevExpress.XtraEditors.LabelControl
    Public WithEvents _lblExt_7 As DevExpress.XtraEditors.LabelControl
    Public WithEvents _lblCoFax_8 As DevExpress.XtraEditors.LabelControl
    Public WithEvents _lblEmail_9 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtCoFax As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtPhoneExt As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtCoPhone As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtContact As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtCoZip As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtCoState As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtCoCity As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtCoAddr As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtCoName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Public WithEvents _lblProjName_10 As DevExpress.XtraEditors.LabelControl
    Public WithEvents _lblProjID_11 As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblEngineer As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblLocation As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblContractor As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtEngineer As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtProjID As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtProjName As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtProjLoc As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtContractor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dteProjectDate As DevExpress.XtraEditors.DateEdit
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtFaxExt As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtWebsite As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbcProjectInfo As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgProjInfo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelOuterMost As System.Windows.Forms.Panel

End Class
