<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdate
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim lblLastUpdate As System.Windows.Forms.Label
        Dim lblCompany As System.Windows.Forms.Label
        Dim lblUpdateURL As System.Windows.Forms.Label
        Dim txtLastUpdate As System.Windows.Forms.Label
        Dim txtCompany As System.Windows.Forms.Label
        Dim lblRemoveCustom As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim AutoUpdateStatus As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdate))
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.tbcUpdatesAvailable = New DevExpress.XtraTab.XtraTabControl()
        Me.tbpgUpdateAvail = New DevExpress.XtraTab.XtraTabPage()
        Me.chkRemoveCustomItems = New DevExpress.XtraEditors.CheckEdit()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.grdUpdatesAvail = New DevExpress.XtraGrid.GridControl()
        Me.gvwUpdatesAvail = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUpdateType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUpdateName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.txtUpdateURL = New DevExpress.XtraEditors.TextEdit()
        Me.btnFindUpdates = New DevExpress.XtraEditors.SimpleButton()
        Me.tbcAutoManual = New DevExpress.XtraTab.XtraTabControl()
        Me.tpgManual = New DevExpress.XtraTab.XtraTabPage()
        Me.tpgAutoUpdate = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.ProgressBarControl2 = New DevExpress.XtraEditors.ProgressBarControl()
        lblLastUpdate = New System.Windows.Forms.Label()
        lblCompany = New System.Windows.Forms.Label()
        lblUpdateURL = New System.Windows.Forms.Label()
        txtLastUpdate = New System.Windows.Forms.Label()
        txtCompany = New System.Windows.Forms.Label()
        lblRemoveCustom = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        AutoUpdateStatus = New System.Windows.Forms.Label()
        Label11 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.tbcUpdatesAvailable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcUpdatesAvailable.SuspendLayout()
        Me.tbpgUpdateAvail.SuspendLayout()
        CType(Me.chkRemoveCustomItems.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdUpdatesAvail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvwUpdatesAvail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtUpdateURL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcAutoManual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcAutoManual.SuspendLayout()
        Me.tpgManual.SuspendLayout()
        Me.tpgAutoUpdate.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblLastUpdate
        '
        lblLastUpdate.AutoSize = True
        lblLastUpdate.Location = New System.Drawing.Point(10, 25)
        lblLastUpdate.Name = "lblLastUpdate"
        lblLastUpdate.Size = New System.Drawing.Size(75, 13)
        lblLastUpdate.TabIndex = 0
        lblLastUpdate.Text = "Last Updated:"
        '
        'lblCompany
        '
        lblCompany.AutoSize = True
        lblCompany.Location = New System.Drawing.Point(193, 25)
        lblCompany.Name = "lblCompany"
        lblCompany.Size = New System.Drawing.Size(56, 13)
        lblCompany.TabIndex = 0
        lblCompany.Text = "Company:"
        '
        'lblUpdateURL
        '
        lblUpdateURL.AutoSize = True
        lblUpdateURL.Location = New System.Drawing.Point(10, 58)
        lblUpdateURL.Name = "lblUpdateURL"
        lblUpdateURL.Size = New System.Drawing.Size(68, 13)
        lblUpdateURL.TabIndex = 9
        lblUpdateURL.Text = "Update URL:"
        '
        'txtLastUpdate
        '
        txtLastUpdate.AutoSize = True
        txtLastUpdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        txtLastUpdate.Location = New System.Drawing.Point(91, 25)
        txtLastUpdate.Margin = New System.Windows.Forms.Padding(3)
        txtLastUpdate.Name = "txtLastUpdate"
        txtLastUpdate.Size = New System.Drawing.Size(36, 13)
        txtLastUpdate.TabIndex = 0
        txtLastUpdate.Text = "Never"
        '
        'txtCompany
        '
        txtCompany.AutoSize = True
        txtCompany.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        txtCompany.Location = New System.Drawing.Point(255, 25)
        txtCompany.Name = "txtCompany"
        txtCompany.Size = New System.Drawing.Size(32, 13)
        txtCompany.TabIndex = 0
        txtCompany.Text = "None"
        '
        'lblRemoveCustom
        '
        lblRemoveCustom.AutoSize = True
        lblRemoveCustom.Location = New System.Drawing.Point(233, 176)
        lblRemoveCustom.Name = "lblRemoveCustom"
        lblRemoveCustom.Size = New System.Drawing.Size(119, 13)
        lblRemoveCustom.TabIndex = 12
        lblRemoveCustom.Text = "Remove Custom Items:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Label1.Location = New System.Drawing.Point(96, 25)
        Label1.Margin = New System.Windows.Forms.Padding(3)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(36, 13)
        Label1.TabIndex = 0
        Label1.Text = "Never"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(10, 25)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(75, 13)
        Label2.TabIndex = 0
        Label2.Text = "Last Updated:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        Label4.Location = New System.Drawing.Point(255, 25)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(32, 13)
        Label4.TabIndex = 0
        Label4.Text = "None"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(193, 25)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(56, 13)
        Label5.TabIndex = 0
        Label5.Text = "Company:"
        '
        'AutoUpdateStatus
        '
        AutoUpdateStatus.AutoSize = True
        AutoUpdateStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Underline)
        AutoUpdateStatus.Location = New System.Drawing.Point(102, 28)
        AutoUpdateStatus.Margin = New System.Windows.Forms.Padding(3)
        AutoUpdateStatus.Name = "AutoUpdateStatus"
        AutoUpdateStatus.Size = New System.Drawing.Size(62, 13)
        AutoUpdateStatus.TabIndex = 0
        AutoUpdateStatus.Text = "Running...."
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(16, 62)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(91, 13)
        Label11.TabIndex = 9
        Label11.Text = "Update Progress:"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(16, 28)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(80, 13)
        Label12.TabIndex = 9
        Label12.Text = "Update Status:"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 1.0!)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.Controls.Add(Me.tbcUpdatesAvailable)
        Me.GroupControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupControl2.Size = New System.Drawing.Size(408, 377)
        Me.GroupControl2.TabIndex = 2
        '
        'tbcUpdatesAvailable
        '
        Me.tbcUpdatesAvailable.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tbcUpdatesAvailable.Location = New System.Drawing.Point(6, 141)
        Me.tbcUpdatesAvailable.LookAndFeel.SkinName = "Black"
        Me.tbcUpdatesAvailable.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcUpdatesAvailable.Name = "tbcUpdatesAvailable"
        Me.tbcUpdatesAvailable.SelectedTabPage = Me.tbpgUpdateAvail
        Me.tbcUpdatesAvailable.Size = New System.Drawing.Size(396, 230)
        Me.tbcUpdatesAvailable.TabIndex = 11
        Me.tbcUpdatesAvailable.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgUpdateAvail})
        '
        'tbpgUpdateAvail
        '
        Me.tbpgUpdateAvail.Appearance.PageClient.BackColor = System.Drawing.Color.DimGray
        Me.tbpgUpdateAvail.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgUpdateAvail.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgUpdateAvail.Controls.Add(lblRemoveCustom)
        Me.tbpgUpdateAvail.Controls.Add(Me.chkRemoveCustomItems)
        Me.tbpgUpdateAvail.Controls.Add(Me.btnUpdate)
        Me.tbpgUpdateAvail.Controls.Add(Me.grdUpdatesAvail)
        Me.tbpgUpdateAvail.Name = "tbpgUpdateAvail"
        Me.tbpgUpdateAvail.Size = New System.Drawing.Size(391, 204)
        Me.tbpgUpdateAvail.Text = "Updates Available"
        '
        'chkRemoveCustomItems
        '
        Me.chkRemoveCustomItems.Location = New System.Drawing.Point(356, 174)
        Me.chkRemoveCustomItems.Name = "chkRemoveCustomItems"
        Me.chkRemoveCustomItems.Properties.Caption = ""
        Me.chkRemoveCustomItems.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.chkRemoveCustomItems.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkRemoveCustomItems.Properties.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        Me.chkRemoveCustomItems.Size = New System.Drawing.Size(27, 19)
        Me.chkRemoveCustomItems.TabIndex = 13
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(0, 171)
        Me.btnUpdate.LookAndFeel.SkinName = "McSkin"
        Me.btnUpdate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 1
        Me.btnUpdate.Text = "Update"
        '
        'grdUpdatesAvail
        '
        Me.grdUpdatesAvail.Dock = System.Windows.Forms.DockStyle.Top
        Me.grdUpdatesAvail.Location = New System.Drawing.Point(0, 0)
        Me.grdUpdatesAvail.LookAndFeel.SkinName = "iMaginary"
        Me.grdUpdatesAvail.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdUpdatesAvail.MainView = Me.gvwUpdatesAvail
        Me.grdUpdatesAvail.Name = "grdUpdatesAvail"
        Me.grdUpdatesAvail.Size = New System.Drawing.Size(391, 165)
        Me.grdUpdatesAvail.TabIndex = 0
        Me.grdUpdatesAvail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvwUpdatesAvail})
        '
        'gvwUpdatesAvail
        '
        Me.gvwUpdatesAvail.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUpdateType, Me.colUpdateName})
        Me.gvwUpdatesAvail.GridControl = Me.grdUpdatesAvail
        Me.gvwUpdatesAvail.Name = "gvwUpdatesAvail"
        Me.gvwUpdatesAvail.OptionsBehavior.Editable = False
        Me.gvwUpdatesAvail.OptionsCustomization.AllowColumnMoving = False
        Me.gvwUpdatesAvail.OptionsCustomization.AllowColumnResizing = False
        Me.gvwUpdatesAvail.OptionsCustomization.AllowFilter = False
        Me.gvwUpdatesAvail.OptionsCustomization.AllowGroup = False
        Me.gvwUpdatesAvail.OptionsCustomization.AllowSort = False
        Me.gvwUpdatesAvail.OptionsMenu.EnableColumnMenu = False
        Me.gvwUpdatesAvail.OptionsView.ShowGroupPanel = False
        '
        'colUpdateType
        '
        Me.colUpdateType.Caption = "Update Type"
        Me.colUpdateType.FieldName = "UpdateType"
        Me.colUpdateType.Name = "colUpdateType"
        Me.colUpdateType.Visible = True
        Me.colUpdateType.VisibleIndex = 0
        Me.colUpdateType.Width = 164
        '
        'colUpdateName
        '
        Me.colUpdateName.Caption = "Update Name"
        Me.colUpdateName.FieldName = "UpdateName"
        Me.colUpdateName.Name = "colUpdateName"
        Me.colUpdateName.Visible = True
        Me.colUpdateName.VisibleIndex = 1
        Me.colUpdateName.Width = 190
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(txtLastUpdate)
        Me.GroupControl3.Controls.Add(lblLastUpdate)
        Me.GroupControl3.Controls.Add(lblUpdateURL)
        Me.GroupControl3.Controls.Add(txtCompany)
        Me.GroupControl3.Controls.Add(Me.txtUpdateURL)
        Me.GroupControl3.Controls.Add(Me.btnFindUpdates)
        Me.GroupControl3.Controls.Add(lblCompany)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl3.Location = New System.Drawing.Point(6, 15)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(396, 118)
        Me.GroupControl3.TabIndex = 8
        '
        'txtUpdateURL
        '
        Me.txtUpdateURL.EditValue = My.Settings.UpdateServiceURL
        Me.txtUpdateURL.Location = New System.Drawing.Point(94, 55)
        Me.txtUpdateURL.Name = "txtUpdateURL"
        Me.txtUpdateURL.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtUpdateURL.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtUpdateURL.Size = New System.Drawing.Size(283, 20)
        Me.txtUpdateURL.TabIndex = 10
        '
        'btnFindUpdates
        '
        Me.btnFindUpdates.Location = New System.Drawing.Point(3, 90)
        Me.btnFindUpdates.LookAndFeel.SkinName = "McSkin"
        Me.btnFindUpdates.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFindUpdates.Name = "btnFindUpdates"
        Me.btnFindUpdates.Size = New System.Drawing.Size(86, 23)
        Me.btnFindUpdates.TabIndex = 1
        Me.btnFindUpdates.Text = "Find Updates"
        '
        'tbcAutoManual
        '
        Me.tbcAutoManual.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcAutoManual.Location = New System.Drawing.Point(7, 7)
        Me.tbcAutoManual.Name = "tbcAutoManual"
        Me.tbcAutoManual.Padding = New System.Windows.Forms.Padding(3)
        Me.tbcAutoManual.SelectedTabPage = Me.tpgManual
        Me.tbcAutoManual.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
        Me.tbcAutoManual.Size = New System.Drawing.Size(414, 383)
        Me.tbcAutoManual.TabIndex = 3
        Me.tbcAutoManual.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpgManual, Me.tpgAutoUpdate})
        '
        'tpgManual
        '
        Me.tpgManual.Controls.Add(Me.GroupControl2)
        Me.tpgManual.Name = "tpgManual"
        Me.tpgManual.Size = New System.Drawing.Size(408, 377)
        Me.tpgManual.Text = "Manual Update"
        '
        'tpgAutoUpdate
        '
        Me.tpgAutoUpdate.Controls.Add(Me.GroupControl1)
        Me.tpgAutoUpdate.Name = "tpgAutoUpdate"
        Me.tpgAutoUpdate.Size = New System.Drawing.Size(408, 377)
        Me.tpgAutoUpdate.Text = "Automatic Update"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl1.Controls.Add(Label1)
        Me.GroupControl1.Controls.Add(Label2)
        Me.GroupControl1.Controls.Add(Label4)
        Me.GroupControl1.Controls.Add(Label5)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(408, 377)
        Me.GroupControl1.TabIndex = 9
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 5.0!)
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.Controls.Add(Me.ProgressBarControl2)
        Me.GroupControl4.Controls.Add(AutoUpdateStatus)
        Me.GroupControl4.Controls.Add(Label11)
        Me.GroupControl4.Controls.Add(Label12)
        Me.GroupControl4.Location = New System.Drawing.Point(15, 108)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(375, 158)
        Me.GroupControl4.TabIndex = 11
        '
        'ProgressBarControl2
        '
        Me.ProgressBarControl2.Location = New System.Drawing.Point(19, 89)
        Me.ProgressBarControl2.Name = "ProgressBarControl2"
        Me.ProgressBarControl2.Size = New System.Drawing.Size(340, 35)
        Me.ProgressBarControl2.TabIndex = 10
        '
        'frmUpdate
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(428, 397)
        Me.Controls.Add(Me.tbcAutoManual)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpdate"
        Me.Padding = New System.Windows.Forms.Padding(7)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Updates"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.tbcUpdatesAvailable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcUpdatesAvailable.ResumeLayout(False)
        Me.tbpgUpdateAvail.ResumeLayout(False)
        Me.tbpgUpdateAvail.PerformLayout()
        CType(Me.chkRemoveCustomItems.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdUpdatesAvail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvwUpdatesAvail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtUpdateURL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcAutoManual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcAutoManual.ResumeLayout(False)
        Me.tpgManual.ResumeLayout(False)
        Me.tpgAutoUpdate.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.ProgressBarControl2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcUpdatesAvailable As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgUpdateAvail As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdUpdatesAvail As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvwUpdatesAvail As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtUpdateURL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnFindUpdates As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colUpdateType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUpdateName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents chkRemoveCustomItems As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents tbcAutoManual As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpgManual As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tpgAutoUpdate As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ProgressBarControl2 As DevExpress.XtraEditors.ProgressBarControl
End Class
