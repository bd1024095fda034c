<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlHPCost
    Inherits DALVIVIO.TelbeNexBaseForm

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
        Me.lblHPCost = New DevExpress.XtraEditors.LabelControl
        Me.lblHPEER = New DevExpress.XtraEditors.LabelControl
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton
        Me.txtHPCost = New DevExpress.XtraEditors.TextEdit
        Me.txtHPEER = New DevExpress.XtraEditors.TextEdit
        Me.tbcUtilities = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgUtilities = New DevExpress.XtraTab.XtraTabPage
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtHPCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHPEER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcUtilities.SuspendLayout()
        Me.tbpgUtilities.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblHPCost)
        Me.GroupControl3.Controls.Add(Me.lblHPEER)
        Me.GroupControl3.Controls.Add(Me.btnOK)
        Me.GroupControl3.Controls.Add(Me.txtHPCost)
        Me.GroupControl3.Controls.Add(Me.txtHPEER)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.Size = New System.Drawing.Size(367, 98)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Heat Pump Cost Information"
        '
        'lblHPCost
        '
        Me.lblHPCost.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHPCost.Appearance.Options.UseFont = True
        Me.lblHPCost.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHPCost.Location = New System.Drawing.Point(27, 60)
        Me.lblHPCost.Name = "lblHPCost"
        Me.lblHPCost.Size = New System.Drawing.Size(144, 13)
        Me.lblHPCost.TabIndex = 1
        Me.lblHPCost.Text = "Winter Electricity Cost, $/kWh"
        '
        'lblHPEER
        '
        Me.lblHPEER.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHPEER.Appearance.Options.UseFont = True
        Me.lblHPEER.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHPEER.Location = New System.Drawing.Point(27, 34)
        Me.lblHPEER.Name = "lblHPEER"
        Me.lblHPEER.Size = New System.Drawing.Size(61, 13)
        Me.lblHPEER.TabIndex = 0
        Me.lblHPEER.Text = "Heating COP"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(277, 41)
        Me.btnOK.LookAndFeel.SkinName = "McSkin"
        Me.btnOK.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 30)
        Me.btnOK.TabIndex = 4
        Me.btnOK.Text = "OK"
        '
        'txtHPCost
        '
        Me.txtHPCost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHPCost.Location = New System.Drawing.Point(193, 57)
        Me.txtHPCost.Name = "txtHPCost"
        Me.txtHPCost.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtHPCost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPCost.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHPCost.Properties.Appearance.Options.UseBackColor = True
        Me.txtHPCost.Properties.Appearance.Options.UseFont = True
        Me.txtHPCost.Properties.Appearance.Options.UseForeColor = True
        Me.txtHPCost.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtHPCost.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtHPCost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHPCost.Size = New System.Drawing.Size(75, 20)
        Me.txtHPCost.TabIndex = 3
        '
        'txtHPEER
        '
        Me.txtHPEER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHPEER.Location = New System.Drawing.Point(193, 31)
        Me.txtHPEER.Name = "txtHPEER"
        Me.txtHPEER.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtHPEER.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHPEER.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHPEER.Properties.Appearance.Options.UseBackColor = True
        Me.txtHPEER.Properties.Appearance.Options.UseFont = True
        Me.txtHPEER.Properties.Appearance.Options.UseForeColor = True
        Me.txtHPEER.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtHPEER.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtHPEER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHPEER.Size = New System.Drawing.Size(75, 20)
        Me.txtHPEER.TabIndex = 2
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
        Me.tbcUtilities.Size = New System.Drawing.Size(376, 118)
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
        Me.tbpgUtilities.Size = New System.Drawing.Size(367, 98)
        '
        'ctrlHPCost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcUtilities)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlHPCost"
        Me.Size = New System.Drawing.Size(376, 118)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtHPCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHPEER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcUtilities.ResumeLayout(False)
        Me.tbpgUtilities.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcUtilities As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgUtilities As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lblHPEER As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtHPEER As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblHPCost As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtHPCost As DevExpress.XtraEditors.TextEdit
End Class
