<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWelcome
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWelcome))
        Me.Label2 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me.btnStartANewProject = New DevExpress.XtraEditors.SimpleButton
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.txtUpdateInfo = New System.Windows.Forms.TextBox
        Me.btnStartNew = New System.Windows.Forms.Button
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblWebsite = New System.Windows.Forms.Label
        Me.lblFax = New System.Windows.Forms.Label
        Me.lblTelephone = New System.Windows.Forms.Label
        Me.lblCityStateZip = New System.Windows.Forms.Label
        Me.lblAddress = New System.Windows.Forms.Label
        Me.lblTagline = New System.Windows.Forms.Label
        Me.btnOpenAnExistingProject = New DevExpress.XtraEditors.SimpleButton
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton
        Me.lblUpdateAvailable = New System.Windows.Forms.Label
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(281, 557)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(262, 16)
        Me.Label2.TabIndex = 153
        Me.Label2.Text = "Copyright Meldalor 1997, 1998, 2001, 2002, 2006, and 2011"
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.Color.Black
        Me._Label1_9.Location = New System.Drawing.Point(164, 82)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(209, 25)
        Me._Label1_9.TabIndex = 152
        Me._Label1_9.Text = "Version 5.0 (I-P and SI)"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.Color.Black
        Me._Label1_2.Location = New System.Drawing.Point(105, 107)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(323, 33)
        Me._Label1_2.TabIndex = 151
        Me._Label1_2.Text = "Selection, Performance, and Energy Analysis Software"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'imgLogo
        '
        Me.imgLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(68, 274)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(422, 156)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLogo.TabIndex = 150
        Me.imgLogo.TabStop = False
        Me.imgLogo.Tag = "Airxpro2"
        '
        'btnStartANewProject
        '
        Me.btnStartANewProject.Location = New System.Drawing.Point(122, 199)
        Me.btnStartANewProject.Name = "btnStartANewProject"
        Me.btnStartANewProject.Size = New System.Drawing.Size(138, 23)
        Me.btnStartANewProject.TabIndex = 156
        Me.btnStartANewProject.Text = "Start a New Project"
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.PanelControl1.Controls.Add(Me.PictureBox2)
        Me.PanelControl1.Controls.Add(Me.txtUpdateInfo)
        Me.PanelControl1.Controls.Add(Me.btnStartNew)
        Me.PanelControl1.Controls.Add(Me.btnExit)
        Me.PanelControl1.Controls.Add(Me.PictureBox1)
        Me.PanelControl1.Controls.Add(Me.lblWebsite)
        Me.PanelControl1.Controls.Add(Me.lblFax)
        Me.PanelControl1.Controls.Add(Me.lblTelephone)
        Me.PanelControl1.Controls.Add(Me.lblCityStateZip)
        Me.PanelControl1.Controls.Add(Me.lblAddress)
        Me.PanelControl1.Controls.Add(Me.lblTagline)
        Me.PanelControl1.Controls.Add(Me.btnOpenAnExistingProject)
        Me.PanelControl1.Controls.Add(Me.btnCancel)
        Me.PanelControl1.Controls.Add(Me.btnUpdate)
        Me.PanelControl1.Controls.Add(Me.btnStartANewProject)
        Me.PanelControl1.Controls.Add(Me.imgLogo)
        Me.PanelControl1.Controls.Add(Me._Label1_9)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me._Label1_2)
        Me.PanelControl1.Controls.Add(Me.lblUpdateAvailable)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(548, 573)
        Me.PanelControl1.TabIndex = 157
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(42, -21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(501, 100)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 173
        Me.PictureBox2.TabStop = False
        '
        'txtUpdateInfo
        '
        Me.txtUpdateInfo.BackColor = System.Drawing.SystemColors.Info
        Me.txtUpdateInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUpdateInfo.Location = New System.Drawing.Point(108, 143)
        Me.txtUpdateInfo.Multiline = True
        Me.txtUpdateInfo.Name = "txtUpdateInfo"
        Me.txtUpdateInfo.Size = New System.Drawing.Size(353, 50)
        Me.txtUpdateInfo.TabIndex = 172
        '
        'btnStartNew
        '
        Me.btnStartNew.Location = New System.Drawing.Point(205, 170)
        Me.btnStartNew.Name = "btnStartNew"
        Me.btnStartNew.Size = New System.Drawing.Size(143, 23)
        Me.btnStartNew.TabIndex = 171
        Me.btnStartNew.Text = "Start Using DalviVio 5.0"
        Me.btnStartNew.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(290, 228)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(137, 23)
        Me.btnExit.TabIndex = 170
        Me.btnExit.Text = "Exit "
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(9, 468)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(207, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 167
        Me.PictureBox1.TabStop = False
        '
        'lblWebsite
        '
        Me.lblWebsite.BackColor = System.Drawing.Color.Transparent
        Me.lblWebsite.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWebsite.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebsite.ForeColor = System.Drawing.Color.Black
        Me.lblWebsite.Location = New System.Drawing.Point(268, 468)
        Me.lblWebsite.Name = "lblWebsite"
        Me.lblWebsite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWebsite.Size = New System.Drawing.Size(243, 25)
        Me.lblWebsite.TabIndex = 166
        Me.lblWebsite.Text = "www.vendor.example"
        Me.lblWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFax
        '
        Me.lblFax.BackColor = System.Drawing.Color.Transparent
        Me.lblFax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFax.ForeColor = System.Drawing.Color.Black
        Me.lblFax.Location = New System.Drawing.Point(415, 525)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFax.Size = New System.Drawing.Size(128, 20)
        Me.lblFax.TabIndex = 165
        Me.lblFax.Text = "Fax:  555-010-0199"
        '
        'lblTelephone
        '
        Me.lblTelephone.BackColor = System.Drawing.Color.Transparent
        Me.lblTelephone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTelephone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelephone.ForeColor = System.Drawing.Color.Black
        Me.lblTelephone.Location = New System.Drawing.Point(415, 506)
        Me.lblTelephone.Name = "lblTelephone"
        Me.lblTelephone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTelephone.Size = New System.Drawing.Size(128, 16)
        Me.lblTelephone.TabIndex = 164
        Me.lblTelephone.Text = "Tel:  555-010-0100"
        '
        'lblCityStateZip
        '
        Me.lblCityStateZip.BackColor = System.Drawing.Color.Transparent
        Me.lblCityStateZip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCityStateZip.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCityStateZip.ForeColor = System.Drawing.Color.Black
        Me.lblCityStateZip.Location = New System.Drawing.Point(257, 525)
        Me.lblCityStateZip.Name = "lblCityStateZip"
        Me.lblCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCityStateZip.Size = New System.Drawing.Size(171, 17)
        Me.lblCityStateZip.TabIndex = 163
        Me.lblCityStateZip.Text = "Sampletown, ST  00000"
        '
        'lblAddress
        '
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.Black
        Me.lblAddress.Location = New System.Drawing.Point(257, 506)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddress.Size = New System.Drawing.Size(158, 16)
        Me.lblAddress.TabIndex = 162
        Me.lblAddress.Text = "100 Example Street"
        '
        'lblTagline
        '
        Me.lblTagline.BackColor = System.Drawing.Color.Transparent
        Me.lblTagline.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTagline.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTagline.ForeColor = System.Drawing.Color.Black
        Me.lblTagline.Location = New System.Drawing.Point(150, 433)
        Me.lblTagline.Name = "lblTagline"
        Me.lblTagline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTagline.Size = New System.Drawing.Size(265, 17)
        Me.lblTagline.TabIndex = 161
        Me.lblTagline.Text = "Energy Recovery Solutions Since 1981"
        Me.lblTagline.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnOpenAnExistingProject
        '
        Me.btnOpenAnExistingProject.Location = New System.Drawing.Point(290, 199)
        Me.btnOpenAnExistingProject.Name = "btnOpenAnExistingProject"
        Me.btnOpenAnExistingProject.Size = New System.Drawing.Size(138, 23)
        Me.btnOpenAnExistingProject.TabIndex = 160
        Me.btnOpenAnExistingProject.Text = "Open an Existing Project"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(290, 228)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(137, 23)
        Me.btnCancel.TabIndex = 158
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Visible = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(123, 228)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(137, 23)
        Me.btnUpdate.TabIndex = 157
        Me.btnUpdate.Text = "Check for Update"
        '
        'lblUpdateAvailable
        '
        Me.lblUpdateAvailable.BackColor = System.Drawing.Color.Transparent
        Me.lblUpdateAvailable.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUpdateAvailable.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUpdateAvailable.ForeColor = System.Drawing.Color.Firebrick
        Me.lblUpdateAvailable.Location = New System.Drawing.Point(163, 143)
        Me.lblUpdateAvailable.Name = "lblUpdateAvailable"
        Me.lblUpdateAvailable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUpdateAvailable.Size = New System.Drawing.Size(225, 33)
        Me.lblUpdateAvailable.TabIndex = 159
        Me.lblUpdateAvailable.Text = "Update Available"
        Me.lblUpdateAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.DefaultExt = "axp"
        Me.dlgOpenFile.Filter = "MeldaLor ERC Project|*.axp"
        Me.dlgOpenFile.Title = "Open MeldaLor ERC Project"
        '
        'frmWelcome
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 573)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmWelcome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welcome"
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnStartANewProject As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lblUpdateAvailable As System.Windows.Forms.Label
    Friend WithEvents btnOpenAnExistingProject As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dlgOpenFile As System.Windows.Forms.OpenFileDialog
    Public WithEvents lblWebsite As System.Windows.Forms.Label
    Public WithEvents lblFax As System.Windows.Forms.Label
    Public WithEvents lblTelephone As System.Windows.Forms.Label
    Public WithEvents lblCityStateZip As System.Windows.Forms.Label
    Public WithEvents lblAddress As System.Windows.Forms.Label
    Public WithEvents lblTagline As System.Windows.Forms.Label
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStartNew As System.Windows.Forms.Button
    Friend WithEvents txtUpdateInfo As System.Windows.Forms.TextBox
    Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox

End Class
