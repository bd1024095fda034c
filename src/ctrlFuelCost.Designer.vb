<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlFuelCost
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
        Me.lblElecWin = New DevExpress.XtraEditors.LabelControl
        Me.lblFuelCost = New DevExpress.XtraEditors.LabelControl
        Me.lblEff = New DevExpress.XtraEditors.LabelControl
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton
        Me.txtElecWin = New DevExpress.XtraEditors.TextEdit
        Me.txtFuelCost = New DevExpress.XtraEditors.TextEdit
        Me.txtEff = New DevExpress.XtraEditors.TextEdit
        Me.tbcUtilities = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgUtilities = New DevExpress.XtraTab.XtraTabPage
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtElecWin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFuelCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEff.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcUtilities.SuspendLayout()
        Me.tbpgUtilities.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblElecWin)
        Me.GroupControl3.Controls.Add(Me.lblFuelCost)
        Me.GroupControl3.Controls.Add(Me.lblEff)
        Me.GroupControl3.Controls.Add(Me.btnOK)
        Me.GroupControl3.Controls.Add(Me.txtElecWin)
        Me.GroupControl3.Controls.Add(Me.txtFuelCost)
        Me.GroupControl3.Controls.Add(Me.txtEff)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.Size = New System.Drawing.Size(365, 125)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Fuel Cost Information"
        '
        'lblElecWin
        '
        Me.lblElecWin.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblElecWin.Appearance.Options.UseFont = True
        Me.lblElecWin.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblElecWin.Location = New System.Drawing.Point(27, 86)
        Me.lblElecWin.Name = "lblElecWin"
        Me.lblElecWin.Size = New System.Drawing.Size(144, 13)
        Me.lblElecWin.TabIndex = 2
        Me.lblElecWin.Text = "Winter Electricity Cost, $/kWh"
        '
        'lblFuelCost
        '
        Me.lblFuelCost.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFuelCost.Appearance.Options.UseFont = True
        Me.lblFuelCost.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFuelCost.Location = New System.Drawing.Point(27, 60)
        Me.lblFuelCost.Name = "lblFuelCost"
        Me.lblFuelCost.Size = New System.Drawing.Size(109, 13)
        Me.lblFuelCost.TabIndex = 1
        Me.lblFuelCost.Text = "Fuel Cost, $/million Btu"
        '
        'lblEff
        '
        Me.lblEff.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEff.Appearance.Options.UseFont = True
        Me.lblEff.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEff.Location = New System.Drawing.Point(27, 34)
        Me.lblEff.Name = "lblEff"
        Me.lblEff.Size = New System.Drawing.Size(142, 13)
        Me.lblEff.TabIndex = 0
        Me.lblEff.Text = "Heating System Efficiency, %"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(274, 53)
        Me.btnOK.LookAndFeel.SkinName = "McSkin"
        Me.btnOK.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 30)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Tag = "frmCloseBTN"
        Me.btnOK.Text = "OK"
        '
        'txtElecWin
        '
        Me.txtElecWin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtElecWin.Location = New System.Drawing.Point(193, 83)
        Me.txtElecWin.Name = "txtElecWin"
        Me.txtElecWin.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtElecWin.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElecWin.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtElecWin.Properties.Appearance.Options.UseBackColor = True
        Me.txtElecWin.Properties.Appearance.Options.UseFont = True
        Me.txtElecWin.Properties.Appearance.Options.UseForeColor = True
        Me.txtElecWin.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtElecWin.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtElecWin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtElecWin.Size = New System.Drawing.Size(75, 20)
        Me.txtElecWin.TabIndex = 5
        '
        'txtFuelCost
        '
        Me.txtFuelCost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFuelCost.Location = New System.Drawing.Point(193, 57)
        Me.txtFuelCost.Name = "txtFuelCost"
        Me.txtFuelCost.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtFuelCost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFuelCost.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtFuelCost.Properties.Appearance.Options.UseBackColor = True
        Me.txtFuelCost.Properties.Appearance.Options.UseFont = True
        Me.txtFuelCost.Properties.Appearance.Options.UseForeColor = True
        Me.txtFuelCost.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtFuelCost.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtFuelCost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtFuelCost.Size = New System.Drawing.Size(75, 20)
        Me.txtFuelCost.TabIndex = 4
        '
        'txtEff
        '
        Me.txtEff.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEff.Location = New System.Drawing.Point(193, 31)
        Me.txtEff.Name = "txtEff"
        Me.txtEff.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtEff.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEff.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtEff.Properties.Appearance.Options.UseBackColor = True
        Me.txtEff.Properties.Appearance.Options.UseFont = True
        Me.txtEff.Properties.Appearance.Options.UseForeColor = True
        Me.txtEff.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtEff.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtEff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtEff.Size = New System.Drawing.Size(75, 20)
        Me.txtEff.TabIndex = 3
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
        Me.tbcUtilities.Size = New System.Drawing.Size(374, 145)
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
        Me.tbpgUtilities.Size = New System.Drawing.Size(365, 125)
        '
        'ctrlFuelCost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tbcUtilities)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlFuelCost"
        Me.Size = New System.Drawing.Size(374, 145)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.txtElecWin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFuelCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEff.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcUtilities.ResumeLayout(False)
        Me.tbpgUtilities.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcUtilities As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgUtilities As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lblEff As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtEff As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblFuelCost As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtFuelCost As DevExpress.XtraEditors.TextEdit
    Public WithEvents lblElecWin As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtElecWin As DevExpress.XtraEditors.TextEdit
End Class
