<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlTOD
    Inherits DALVIVIO.TelbeNexBaseForm

    'UserControl overrides dispose to clean up the component list.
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
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTOD5 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTOD4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtTOD2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtTOD1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtTOD3 = New DevExpress.XtraEditors.TextEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTOD0 = New DevExpress.XtraEditors.TextEdit()
        Me.tbcUtilities = New DevExpress.XtraTab.XtraTabControl()
        Me.tbpgUtilities = New DevExpress.XtraTab.XtraTabPage()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtTOD5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTOD4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTOD2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTOD1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTOD3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTOD0.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcUtilities.SuspendLayout()
        Me.tbpgUtilities.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.LabelControl5)
        Me.GroupControl3.Controls.Add(Me.LabelControl6)
        Me.GroupControl3.Controls.Add(Me.LabelControl4)
        Me.GroupControl3.Controls.Add(Me.LabelControl2)
        Me.GroupControl3.Controls.Add(Me.LabelControl3)
        Me.GroupControl3.Controls.Add(Me.txtTOD5)
        Me.GroupControl3.Controls.Add(Me.LabelControl1)
        Me.GroupControl3.Controls.Add(Me.txtTOD4)
        Me.GroupControl3.Controls.Add(Me.txtTOD2)
        Me.GroupControl3.Controls.Add(Me.txtTOD1)
        Me.GroupControl3.Controls.Add(Me.txtTOD3)
        Me.GroupControl3.Controls.Add(Me.btnOK)
        Me.GroupControl3.Controls.Add(Me.txtTOD0)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.Size = New System.Drawing.Size(495, 125)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Time-of-Day Usage Cost Schedule in $/kWh"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl5.Location = New System.Drawing.Point(218, 81)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl5.TabIndex = 5
        Me.LabelControl5.Text = "8pm - Midnight"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl6.Location = New System.Drawing.Point(27, 81)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl6.TabIndex = 2
        Me.LabelControl6.Text = "8am - Noon"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl4.Location = New System.Drawing.Point(218, 55)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "4pm - 8pm"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl2.Location = New System.Drawing.Point(27, 55)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "4am - 8am"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl3.Location = New System.Drawing.Point(218, 29)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Noon - 4pm"
        '
        'txtTOD5
        '
        Me.txtTOD5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTOD5.Location = New System.Drawing.Point(294, 78)
        Me.txtTOD5.Name = "txtTOD5"
        Me.txtTOD5.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtTOD5.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTOD5.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTOD5.Properties.Appearance.Options.UseBackColor = True
        Me.txtTOD5.Properties.Appearance.Options.UseFont = True
        Me.txtTOD5.Properties.Appearance.Options.UseForeColor = True
        Me.txtTOD5.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtTOD5.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTOD5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTOD5.Size = New System.Drawing.Size(75, 20)
        Me.txtTOD5.TabIndex = 11
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl1.Location = New System.Drawing.Point(27, 29)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Midnight - 4am"
        '
        'txtTOD4
        '
        Me.txtTOD4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTOD4.Location = New System.Drawing.Point(294, 52)
        Me.txtTOD4.Name = "txtTOD4"
        Me.txtTOD4.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtTOD4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTOD4.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTOD4.Properties.Appearance.Options.UseBackColor = True
        Me.txtTOD4.Properties.Appearance.Options.UseFont = True
        Me.txtTOD4.Properties.Appearance.Options.UseForeColor = True
        Me.txtTOD4.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtTOD4.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTOD4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTOD4.Size = New System.Drawing.Size(75, 20)
        Me.txtTOD4.TabIndex = 10
        '
        'txtTOD2
        '
        Me.txtTOD2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTOD2.Location = New System.Drawing.Point(103, 78)
        Me.txtTOD2.Name = "txtTOD2"
        Me.txtTOD2.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtTOD2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTOD2.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTOD2.Properties.Appearance.Options.UseBackColor = True
        Me.txtTOD2.Properties.Appearance.Options.UseFont = True
        Me.txtTOD2.Properties.Appearance.Options.UseForeColor = True
        Me.txtTOD2.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtTOD2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTOD2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTOD2.Size = New System.Drawing.Size(75, 20)
        Me.txtTOD2.TabIndex = 8
        '
        'txtTOD1
        '
        Me.txtTOD1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTOD1.Location = New System.Drawing.Point(103, 52)
        Me.txtTOD1.Name = "txtTOD1"
        Me.txtTOD1.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtTOD1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTOD1.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTOD1.Properties.Appearance.Options.UseBackColor = True
        Me.txtTOD1.Properties.Appearance.Options.UseFont = True
        Me.txtTOD1.Properties.Appearance.Options.UseForeColor = True
        Me.txtTOD1.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtTOD1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTOD1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTOD1.Size = New System.Drawing.Size(75, 20)
        Me.txtTOD1.TabIndex = 7
        '
        'txtTOD3
        '
        Me.txtTOD3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTOD3.Location = New System.Drawing.Point(294, 26)
        Me.txtTOD3.Name = "txtTOD3"
        Me.txtTOD3.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtTOD3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTOD3.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTOD3.Properties.Appearance.Options.UseBackColor = True
        Me.txtTOD3.Properties.Appearance.Options.UseFont = True
        Me.txtTOD3.Properties.Appearance.Options.UseForeColor = True
        Me.txtTOD3.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtTOD3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTOD3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTOD3.Size = New System.Drawing.Size(75, 20)
        Me.txtTOD3.TabIndex = 9
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(399, 46)
        Me.btnOK.LookAndFeel.SkinName = "McSkin"
        Me.btnOK.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 30)
        Me.btnOK.TabIndex = 12
        Me.btnOK.Tag = "frmCloseBTN"
        Me.btnOK.Text = "OK"
        '
        'txtTOD0
        '
        Me.txtTOD0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTOD0.Location = New System.Drawing.Point(103, 26)
        Me.txtTOD0.Name = "txtTOD0"
        Me.txtTOD0.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtTOD0.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTOD0.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTOD0.Properties.Appearance.Options.UseBackColor = True
        Me.txtTOD0.Properties.Appearance.Options.UseFont = True
        Me.txtTOD0.Properties.Appearance.Options.UseForeColor = True
        Me.txtTOD0.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtTOD0.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTOD0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtTOD0.Size = New System.Drawing.Size(75, 20)
        Me.txtTOD0.TabIndex = 6
        '
        'tbcUtilities
        '
        Me.tbcUtilities.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcUtilities.Appearance.Options.UseBackColor = True
        Me.tbcUtilities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcUtilities.Location = New System.Drawing.Point(0, 0)
        Me.tbcUtilities.LookAndFeel.SkinName = "Black"
        Me.tbcUtilities.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcUtilities.Name = "tbcUtilities"
        Me.tbcUtilities.SelectedTabPage = Me.tbpgUtilities
        Me.tbcUtilities.Size = New System.Drawing.Size(500, 141)
        Me.tbcUtilities.TabIndex = 0
        Me.tbcUtilities.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgUtilities})
        '
        'tbpgUtilities
        '
        Me.tbpgUtilities.Appearance.PageClient.BackColor = System.Drawing.Color.DimGray
        Me.tbpgUtilities.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgUtilities.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgUtilities.Controls.Add(Me.GroupControl3)
        Me.tbpgUtilities.Name = "tbpgUtilities"
        Me.tbpgUtilities.Size = New System.Drawing.Size(495, 125)
        '
        'ctrlTOD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcUtilities)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ctrlTOD"
        Me.Size = New System.Drawing.Size(500, 141)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtTOD5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTOD4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTOD2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTOD1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTOD3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTOD0.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcUtilities.ResumeLayout(False)
        Me.tbpgUtilities.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcUtilities As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgUtilities As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtTOD0 As DevExpress.XtraEditors.TextEdit
    Public WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtTOD5 As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtTOD4 As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtTOD2 As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtTOD1 As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtTOD3 As DevExpress.XtraEditors.TextEdit

End Class
