<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlPreheat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrlPreheat))
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.lblPreheat2 = New DevExpress.XtraEditors.MemoEdit
        Me.lblPreheat1 = New DevExpress.XtraEditors.LabelControl
        Me.lblPreheat0 = New DevExpress.XtraEditors.LabelControl
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton
        Me.txtControlCap = New DevExpress.XtraEditors.TextEdit
        Me.txtControlTemp = New DevExpress.XtraEditors.TextEdit
        Me.tbcUtilities = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgUtilities = New DevExpress.XtraTab.XtraTabPage
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.lblPreheat2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtControlCap.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtControlTemp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcUtilities.SuspendLayout()
        Me.tbpgUtilities.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblPreheat2)
        Me.GroupControl3.Controls.Add(Me.lblPreheat1)
        Me.GroupControl3.Controls.Add(Me.lblPreheat0)
        Me.GroupControl3.Controls.Add(Me.btnCancel)
        Me.GroupControl3.Controls.Add(Me.btnOK)
        Me.GroupControl3.Controls.Add(Me.txtControlCap)
        Me.GroupControl3.Controls.Add(Me.txtControlTemp)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.Size = New System.Drawing.Size(402, 187)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Preheat Settings"
        '
        'lblPreheat2
        '
        Me.lblPreheat2.EditValue = resources.GetString("lblPreheat2.EditValue")
        Me.lblPreheat2.Location = New System.Drawing.Point(27, 99)
        Me.lblPreheat2.Name = "lblPreheat2"
        Me.lblPreheat2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblPreheat2.Properties.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.lblPreheat2.Properties.Appearance.Options.UseBackColor = True
        Me.lblPreheat2.Properties.Appearance.Options.UseForeColor = True
        Me.lblPreheat2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblPreheat2.Properties.ReadOnly = True
        Me.lblPreheat2.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblPreheat2.Size = New System.Drawing.Size(268, 76)
        Me.lblPreheat2.TabIndex = 4
        Me.lblPreheat2.TabStop = False
        '
        'lblPreheat1
        '
        Me.lblPreheat1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreheat1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPreheat1.Location = New System.Drawing.Point(27, 60)
        Me.lblPreheat1.Name = "lblPreheat1"
        Me.lblPreheat1.Size = New System.Drawing.Size(138, 13)
        Me.lblPreheat1.TabIndex = 210
        Me.lblPreheat1.Text = "Preheat Capacity, Delta-T, F"
        '
        'lblPreheat0
        '
        Me.lblPreheat0.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPreheat0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPreheat0.Location = New System.Drawing.Point(27, 34)
        Me.lblPreheat0.Name = "lblPreheat0"
        Me.lblPreheat0.Size = New System.Drawing.Size(170, 13)
        Me.lblPreheat0.TabIndex = 210
        Me.lblPreheat0.Text = "Frost Threshold/Control Setpoint, F"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(315, 26)
        Me.btnCancel.LookAndFeel.SkinName = "McSkin"
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 30)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(315, 60)
        Me.btnOK.LookAndFeel.SkinName = "McSkin"
        Me.btnOK.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 30)
        Me.btnOK.TabIndex = 3
        Me.btnOK.Text = "OK"
        '
        'txtControlCap
        '
        Me.txtControlCap.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtControlCap.Location = New System.Drawing.Point(220, 57)
        Me.txtControlCap.Name = "txtControlCap"
        Me.txtControlCap.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtControlCap.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtControlCap.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtControlCap.Properties.Appearance.Options.UseBackColor = True
        Me.txtControlCap.Properties.Appearance.Options.UseFont = True
        Me.txtControlCap.Properties.Appearance.Options.UseForeColor = True
        Me.txtControlCap.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtControlCap.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtControlCap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtControlCap.Size = New System.Drawing.Size(75, 20)
        Me.txtControlCap.TabIndex = 1
        '
        'txtControlTemp
        '
        Me.txtControlTemp.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtControlTemp.Location = New System.Drawing.Point(220, 31)
        Me.txtControlTemp.Name = "txtControlTemp"
        Me.txtControlTemp.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtControlTemp.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtControlTemp.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtControlTemp.Properties.Appearance.Options.UseBackColor = True
        Me.txtControlTemp.Properties.Appearance.Options.UseFont = True
        Me.txtControlTemp.Properties.Appearance.Options.UseForeColor = True
        Me.txtControlTemp.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtControlTemp.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtControlTemp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtControlTemp.Size = New System.Drawing.Size(75, 20)
        Me.txtControlTemp.TabIndex = 0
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
        Me.tbcUtilities.Size = New System.Drawing.Size(407, 203)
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
        Me.tbpgUtilities.Size = New System.Drawing.Size(402, 187)
        '
        'ctrlPreheat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcUtilities)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlPreheat"
        Me.Size = New System.Drawing.Size(407, 203)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.lblPreheat2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtControlCap.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtControlTemp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcUtilities.ResumeLayout(False)
        Me.tbpgUtilities.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcUtilities As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgUtilities As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lblPreheat0 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtControlTemp As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblPreheat1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtControlCap As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPreheat2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton

End Class
