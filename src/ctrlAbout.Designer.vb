<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlAbout
    Inherits TelbeNexBaseForm
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlAbout))
        Me.tbcAbout = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgAbout = New DevExpress.XtraTab.XtraTabPage
        Me.lblVersion = New System.Windows.Forms.Label
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me.lblWebsite = New System.Windows.Forms.Label
        Me.lblFax = New System.Windows.Forms.Label
        Me.lblTelephone = New System.Windows.Forms.Label
        Me.lblCityStateZip = New System.Windows.Forms.Label
        Me.lblAddress = New System.Windows.Forms.Label
        Me.lblTagline = New System.Windows.Forms.Label
        Me.Image4 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Image2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.btnRegister = New DevExpress.XtraEditors.SimpleButton
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.txtRegistered = New DevExpress.XtraEditors.TextEdit
        Me.txtCustomerRegCode = New DevExpress.XtraEditors.TextEdit
        CType(Me.tbcAbout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcAbout.SuspendLayout()
        Me.tbpgAbout.SuspendLayout()
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtRegistered.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomerRegCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbcAbout
        '
        Me.tbcAbout.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcAbout.Appearance.Options.UseBackColor = True
        Me.tbcAbout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcAbout.Location = New System.Drawing.Point(0, 0)
        Me.tbcAbout.LookAndFeel.SkinName = "Stardust"
        Me.tbcAbout.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcAbout.Name = "tbcAbout"
        Me.tbcAbout.SelectedTabPage = Me.tbpgAbout
        Me.tbcAbout.Size = New System.Drawing.Size(666, 638)
        Me.tbcAbout.TabIndex = 156
        Me.tbcAbout.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgAbout})
        '
        'tbpgAbout
        '
        Me.tbpgAbout.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbpgAbout.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgAbout.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgAbout.Controls.Add(Me.lblVersion)
        Me.tbpgAbout.Controls.Add(Me.imgLogo)
        Me.tbpgAbout.Controls.Add(Me.lblWebsite)
        Me.tbpgAbout.Controls.Add(Me.lblFax)
        Me.tbpgAbout.Controls.Add(Me.lblTelephone)
        Me.tbpgAbout.Controls.Add(Me.lblCityStateZip)
        Me.tbpgAbout.Controls.Add(Me.lblAddress)
        Me.tbpgAbout.Controls.Add(Me.lblTagline)
        Me.tbpgAbout.Controls.Add(Me.Image4)
        Me.tbpgAbout.Controls.Add(Me.PictureBox1)
        Me.tbpgAbout.Controls.Add(Me.Image2)
        Me.tbpgAbout.Controls.Add(Me.Label2)
        Me.tbpgAbout.Controls.Add(Me._Label1_9)
        Me.tbpgAbout.Controls.Add(Me._Label1_2)
        Me.tbpgAbout.Controls.Add(Me.GroupControl1)
        Me.tbpgAbout.Name = "tbpgAbout"
        Me.tbpgAbout.Size = New System.Drawing.Size(660, 612)
        Me.tbpgAbout.Text = "About DalviVio"
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(273, 304)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersion.Size = New System.Drawing.Size(115, 24)
        Me.lblVersion.TabIndex = 157
        Me.lblVersion.Text = "File Version: 1.0.0.12"
        '
        'imgLogo
        '
        Me.imgLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgLogo.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(120, 130)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(422, 156)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLogo.TabIndex = 156
        Me.imgLogo.TabStop = False
        Me.imgLogo.Tag = "Airxpro2"
        '
        'lblWebsite
        '
        Me.lblWebsite.BackColor = System.Drawing.Color.Transparent
        Me.lblWebsite.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblWebsite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebsite.ForeColor = System.Drawing.Color.Black
        Me.lblWebsite.Location = New System.Drawing.Point(251, 560)
        Me.lblWebsite.Name = "lblWebsite"
        Me.lblWebsite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWebsite.Size = New System.Drawing.Size(159, 20)
        Me.lblWebsite.TabIndex = 155
        Me.lblWebsite.Text = "http://www.vendor.example/"
        Me.lblWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFax
        '
        Me.lblFax.BackColor = System.Drawing.Color.Transparent
        Me.lblFax.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFax.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFax.ForeColor = System.Drawing.Color.Black
        Me.lblFax.Location = New System.Drawing.Point(355, 543)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFax.Size = New System.Drawing.Size(105, 17)
        Me.lblFax.TabIndex = 154
        Me.lblFax.Text = "Fax:  555-555-0199"
        '
        'lblTelephone
        '
        Me.lblTelephone.BackColor = System.Drawing.Color.Transparent
        Me.lblTelephone.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTelephone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelephone.ForeColor = System.Drawing.Color.Black
        Me.lblTelephone.Location = New System.Drawing.Point(355, 527)
        Me.lblTelephone.Name = "lblTelephone"
        Me.lblTelephone.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTelephone.Size = New System.Drawing.Size(105, 17)
        Me.lblTelephone.TabIndex = 153
        Me.lblTelephone.Text = "Tel:  555-555-0100"
        '
        'lblCityStateZip
        '
        Me.lblCityStateZip.BackColor = System.Drawing.Color.Transparent
        Me.lblCityStateZip.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCityStateZip.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCityStateZip.ForeColor = System.Drawing.Color.Black
        Me.lblCityStateZip.Location = New System.Drawing.Point(203, 543)
        Me.lblCityStateZip.Name = "lblCityStateZip"
        Me.lblCityStateZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCityStateZip.Size = New System.Drawing.Size(137, 17)
        Me.lblCityStateZip.TabIndex = 152
        Me.lblCityStateZip.Text = "Anytown, ST  00000"
        '
        'lblAddress
        '
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.Black
        Me.lblAddress.Location = New System.Drawing.Point(203, 527)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddress.Size = New System.Drawing.Size(129, 17)
        Me.lblAddress.TabIndex = 151
        Me.lblAddress.Text = "100 Sample Road"
        '
        'lblTagline
        '
        Me.lblTagline.BackColor = System.Drawing.Color.Transparent
        Me.lblTagline.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTagline.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTagline.ForeColor = System.Drawing.Color.Black
        Me.lblTagline.Location = New System.Drawing.Point(199, 495)
        Me.lblTagline.Name = "lblTagline"
        Me.lblTagline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTagline.Size = New System.Drawing.Size(265, 17)
        Me.lblTagline.TabIndex = 150
        Me.lblTagline.Text = "Energy Recovery Solutions Since 1981"
        Me.lblTagline.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
        Me.Image4.Location = New System.Drawing.Point(336, 386)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(262, 100)
        Me.Image4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image4.TabIndex = 148
        Me.Image4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(99, 395)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(89, 79)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 149
        Me.PictureBox1.TabStop = False
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
        Me.Image2.Location = New System.Drawing.Point(202, 395)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(103, 79)
        Me.Image2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image2.TabIndex = 149
        Me.Image2.TabStop = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(154, 325)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(353, 24)
        Me.Label2.TabIndex = 147
        Me.Label2.Text = "Copyright Example Company 1997, 1998, 2001, 2002, 2006, and 2011,2013"
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.Color.Black
        Me._Label1_9.Location = New System.Drawing.Point(227, 289)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(209, 25)
        Me._Label1_9.TabIndex = 146
        Me._Label1_9.Text = "Version 5.0 (I-P and SI)"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.Color.Black
        Me._Label1_2.Location = New System.Drawing.Point(219, 349)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(225, 33)
        Me._Label1_2.TabIndex = 145
        Me._Label1_2.Text = "Selection, Performance, and Energy Analysis Software"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.Controls.Add(Me.btnRegister)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.txtRegistered)
        Me.GroupControl1.Controls.Add(Me.txtCustomerRegCode)
        Me.GroupControl1.Location = New System.Drawing.Point(120, 10)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(25, 15, 25, 0)
        Me.GroupControl1.Size = New System.Drawing.Size(422, 104)
        Me.GroupControl1.TabIndex = 143
        Me.GroupControl1.Text = "Customer Registration"
        '
        'btnRegister
        '
        Me.btnRegister.Location = New System.Drawing.Point(321, 64)
        Me.btnRegister.LookAndFeel.SkinName = "McSkin"
        Me.btnRegister.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(86, 23)
        Me.btnRegister.TabIndex = 141
        Me.btnRegister.Text = "Register"
        '
        'LabelControl1
        '
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(12, 71)
        Me.LabelControl1.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl1.TabIndex = 140
        Me.LabelControl1.Text = "Registered:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl6.Location = New System.Drawing.Point(12, 39)
        Me.LabelControl6.LookAndFeel.SkinName = "McSkin"
        Me.LabelControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl6.TabIndex = 140
        Me.LabelControl6.Text = "RegCode:"
        '
        'txtRegistered
        '
        Me.txtRegistered.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRegistered.EditValue = "Unregistered"
        Me.txtRegistered.Location = New System.Drawing.Point(74, 69)
        Me.txtRegistered.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtRegistered.Name = "txtRegistered"
        Me.txtRegistered.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtRegistered.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtRegistered.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtRegistered.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRegistered.Size = New System.Drawing.Size(242, 18)
        Me.txtRegistered.TabIndex = 130
        '
        'txtCustomerRegCode
        '
        Me.txtCustomerRegCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtCustomerRegCode.EditValue = ""
        Me.txtCustomerRegCode.Location = New System.Drawing.Point(74, 36)
        Me.txtCustomerRegCode.Margin = New System.Windows.Forms.Padding(25, 3, 3, 3)
        Me.txtCustomerRegCode.Name = "txtCustomerRegCode"
        Me.txtCustomerRegCode.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtCustomerRegCode.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtCustomerRegCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtCustomerRegCode.Size = New System.Drawing.Size(333, 20)
        Me.txtCustomerRegCode.TabIndex = 130
        '
        'ctrlAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcAbout)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlAbout"
        Me.Size = New System.Drawing.Size(666, 638)
        CType(Me.tbcAbout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcAbout.ResumeLayout(False)
        Me.tbpgAbout.ResumeLayout(False)
        CType(Me.imgLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtRegistered.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustomerRegCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbcAbout As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgAbout As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Public WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtCustomerRegCode As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRegister As DevExpress.XtraEditors.SimpleButton
    Public WithEvents txtRegistered As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblWebsite As System.Windows.Forms.Label
    Public WithEvents lblFax As System.Windows.Forms.Label
    Public WithEvents lblTelephone As System.Windows.Forms.Label
    Public WithEvents lblCityStateZip As System.Windows.Forms.Label
    Public WithEvents lblAddress As System.Windows.Forms.Label
    Public WithEvents lblTagline As System.Windows.Forms.Label
    Public WithEvents Image4 As System.Windows.Forms.PictureBox
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents imgLogo As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents lblVersion As System.Windows.Forms.Label

End Class
