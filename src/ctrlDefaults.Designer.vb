<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlDefaults
    Inherits TelbeNexBaseForm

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
        Me.tbcDefaults = New DevExpress.XtraTab.XtraTabControl()
        Me.tbpgDefaults = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.cboCity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboState = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.tbcDefaults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcDefaults.SuspendLayout()
        Me.tbpgDefaults.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.cboCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbcDefaults
        '
        Me.tbcDefaults.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcDefaults.Appearance.Options.UseBackColor = True
        Me.tbcDefaults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcDefaults.Location = New System.Drawing.Point(0, 0)
        Me.tbcDefaults.LookAndFeel.SkinName = "Stardust"
        Me.tbcDefaults.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcDefaults.Name = "tbcDefaults"
        Me.tbcDefaults.SelectedTabPage = Me.tbpgDefaults
        Me.tbcDefaults.Size = New System.Drawing.Size(262, 248)
        Me.tbcDefaults.TabIndex = 156
        Me.tbcDefaults.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgDefaults})
        '
        'tbpgDefaults
        '
        Me.tbpgDefaults.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tbpgDefaults.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgDefaults.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgDefaults.Controls.Add(Me.btnSave)
        Me.tbpgDefaults.Controls.Add(Me.GroupControl4)
        Me.tbpgDefaults.Name = "tbpgDefaults"
        Me.tbpgDefaults.Size = New System.Drawing.Size(258, 223)
        Me.tbpgDefaults.Text = "Defaults"
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(15, 153)
        Me.btnSave.LookAndFeel.SkinName = "McSkin"
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(148, 30)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "Save Defaults"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.cboCity)
        Me.GroupControl4.Controls.Add(Me.LabelControl3)
        Me.GroupControl4.Controls.Add(Me.cboState)
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Location = New System.Drawing.Point(15, 14)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(221, 133)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Default City"
        '
        'cboCity
        '
        Me.cboCity.Location = New System.Drawing.Point(10, 94)
        Me.cboCity.Name = "cboCity"
        Me.cboCity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCity.Properties.LookAndFeel.SkinName = "McSkin"
        Me.cboCity.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboCity.Size = New System.Drawing.Size(200, 20)
        Me.cboCity.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl3.Location = New System.Drawing.Point(10, 75)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "City:"
        '
        'cboState
        '
        Me.cboState.Location = New System.Drawing.Point(10, 49)
        Me.cboState.Name = "cboState"
        Me.cboState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboState.Properties.LookAndFeel.SkinName = "McSkin"
        Me.cboState.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cboState.Size = New System.Drawing.Size(200, 20)
        Me.cboState.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl2.Location = New System.Drawing.Point(10, 30)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(114, 13)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Sate/Province/Country:"
        '
        'ctrlDefaults
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcDefaults)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlDefaults"
        Me.Size = New System.Drawing.Size(262, 248)
        CType(Me.tbcDefaults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcDefaults.ResumeLayout(False)
        Me.tbpgDefaults.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.cboCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tbcDefaults As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgDefaults As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboCity As DevExpress.XtraEditors.ComboBoxEdit
    Public WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboState As DevExpress.XtraEditors.ComboBoxEdit
    Public WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton

End Class
