<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlSwitchOEMs
    Inherits DALVIVIO.TelbeNexBaseForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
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
        Me.tbcSwitchOEMs = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgSwitchOEMs = New DevExpress.XtraTab.XtraTabPage
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.lstOEMs = New System.Windows.Forms.ListBox
        Me.btnSwitch = New DevExpress.XtraEditors.SimpleButton
        CType(Me.tbcSwitchOEMs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcSwitchOEMs.SuspendLayout()
        Me.tbpgSwitchOEMs.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbcSwitchOEMs
        '
        Me.tbcSwitchOEMs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcSwitchOEMs.Appearance.Options.UseBackColor = True
        Me.tbcSwitchOEMs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcSwitchOEMs.Location = New System.Drawing.Point(0, 0)
        Me.tbcSwitchOEMs.LookAndFeel.SkinName = "Stardust"
        Me.tbcSwitchOEMs.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcSwitchOEMs.Name = "tbcSwitchOEMs"
        Me.tbcSwitchOEMs.SelectedTabPage = Me.tbpgSwitchOEMs
        Me.tbcSwitchOEMs.Size = New System.Drawing.Size(262, 248)
        Me.tbcSwitchOEMs.TabIndex = 156
        Me.tbcSwitchOEMs.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgSwitchOEMs})
        '
        'tbpgSwitchOEMs
        '
        Me.tbpgSwitchOEMs.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbpgSwitchOEMs.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgSwitchOEMs.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgSwitchOEMs.Controls.Add(Me.btnCancel)
        Me.tbpgSwitchOEMs.Controls.Add(Me.lstOEMs)
        Me.tbpgSwitchOEMs.Controls.Add(Me.btnSwitch)
        Me.tbpgSwitchOEMs.Name = "tbpgSwitchOEMs"
        Me.tbpgSwitchOEMs.Size = New System.Drawing.Size(256, 222)
        Me.tbpgSwitchOEMs.Text = "Switch OEM"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(139, 180)
        Me.btnCancel.LookAndFeel.SkinName = "McSkin"
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(91, 30)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'lstOEMs
        '
        Me.lstOEMs.FormattingEnabled = True
        Me.lstOEMs.Location = New System.Drawing.Point(14, 15)
        Me.lstOEMs.Name = "lstOEMs"
        Me.lstOEMs.Size = New System.Drawing.Size(164, 134)
        Me.lstOEMs.TabIndex = 1
        '
        'btnSwitch
        '
        Me.btnSwitch.Location = New System.Drawing.Point(14, 180)
        Me.btnSwitch.LookAndFeel.SkinName = "McSkin"
        Me.btnSwitch.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSwitch.Name = "btnSwitch"
        Me.btnSwitch.Size = New System.Drawing.Size(91, 30)
        Me.btnSwitch.TabIndex = 3
        Me.btnSwitch.Text = "Switch OEM"
        '
        'ctrlSwitchOEMs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcSwitchOEMs)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlSwitchOEMs"
        Me.Size = New System.Drawing.Size(262, 248)
        CType(Me.tbcSwitchOEMs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcSwitchOEMs.ResumeLayout(False)
        Me.tbpgSwitchOEMs.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbcSwitchOEMs As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgSwitchOEMs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnSwitch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lstOEMs As System.Windows.Forms.ListBox
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
