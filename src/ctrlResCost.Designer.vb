<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlResCost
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
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblResHtgCost = New DevExpress.XtraEditors.LabelControl()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.txtResHtgCost = New DevExpress.XtraEditors.TextEdit()
        Me.tbcUtilities = New DevExpress.XtraTab.XtraTabControl()
        Me.tbpgUtilities = New DevExpress.XtraTab.XtraTabPage()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtResHtgCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcUtilities.SuspendLayout()
        Me.tbpgUtilities.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblResHtgCost)
        Me.GroupControl3.Controls.Add(Me.btnOK)
        Me.GroupControl3.Controls.Add(Me.txtResHtgCost)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.Size = New System.Drawing.Size(386, 69)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Resistance Heating Cost"
        '
        'lblResHtgCost
        '
        Me.lblResHtgCost.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResHtgCost.Appearance.Options.UseFont = True
        Me.lblResHtgCost.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblResHtgCost.Location = New System.Drawing.Point(27, 34)
        Me.lblResHtgCost.Name = "lblResHtgCost"
        Me.lblResHtgCost.Size = New System.Drawing.Size(144, 13)
        Me.lblResHtgCost.TabIndex = 2
        Me.lblResHtgCost.Text = "Winter Electricity Cost, $/kWh"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(285, 26)
        Me.btnOK.LookAndFeel.SkinName = "McSkin"
        Me.btnOK.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 30)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'txtResHtgCost
        '
        Me.txtResHtgCost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtResHtgCost.Location = New System.Drawing.Point(188, 31)
        Me.txtResHtgCost.Name = "txtResHtgCost"
        Me.txtResHtgCost.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtResHtgCost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResHtgCost.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtResHtgCost.Properties.Appearance.Options.UseBackColor = True
        Me.txtResHtgCost.Properties.Appearance.Options.UseFont = True
        Me.txtResHtgCost.Properties.Appearance.Options.UseForeColor = True
        Me.txtResHtgCost.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtResHtgCost.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtResHtgCost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtResHtgCost.Size = New System.Drawing.Size(75, 20)
        Me.txtResHtgCost.TabIndex = 0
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
        Me.tbcUtilities.Size = New System.Drawing.Size(395, 89)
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
        Me.tbpgUtilities.Size = New System.Drawing.Size(386, 69)
        '
        'ctrlResCost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcUtilities)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlResCost"
        Me.Size = New System.Drawing.Size(395, 89)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtResHtgCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcUtilities.ResumeLayout(False)
        Me.tbpgUtilities.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcUtilities As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgUtilities As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lblResHtgCost As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtResHtgCost As DevExpress.XtraEditors.TextEdit

End Class
