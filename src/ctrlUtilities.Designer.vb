<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlUtilities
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
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.grpHeating = New DevExpress.XtraEditors.RadioGroup
        Me.btnEditMethod = New DevExpress.XtraEditors.SimpleButton
        Me.lblgrpFrostControl = New DevExpress.XtraEditors.GroupControl
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.chkTOD = New DevExpress.XtraEditors.CheckEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.txtDmndChg = New DevExpress.XtraEditors.TextEdit
        Me.lblClgEER = New DevExpress.XtraEditors.LabelControl
        Me.txtClgCost = New DevExpress.XtraEditors.TextEdit
        Me.btnEditPricing = New DevExpress.XtraEditors.SimpleButton
        Me.txtClgEER = New DevExpress.XtraEditors.TextEdit
        Me.tbcUtilities = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgUtilities = New DevExpress.XtraTab.XtraTabPage
        Me.PanelOuterMost = New System.Windows.Forms.Panel
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.grpHeating.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblgrpFrostControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblgrpFrostControl.SuspendLayout()
        CType(Me.chkTOD.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDmndChg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClgCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClgEER.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcUtilities.SuspendLayout()
        Me.tbpgUtilities.SuspendLayout()
        Me.PanelOuterMost.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.GroupControl4)
        Me.GroupControl3.Controls.Add(Me.lblgrpFrostControl)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.Size = New System.Drawing.Size(508, 320)
        Me.GroupControl3.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.grpHeating)
        Me.GroupControl4.Controls.Add(Me.btnEditMethod)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 26)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(225, 280)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Heating Method"
        '
        'grpHeating
        '
        Me.grpHeating.Location = New System.Drawing.Point(5, 31)
        Me.grpHeating.Name = "grpHeating"
        Me.grpHeating.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpHeating.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Fossil Fuel Heating"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Electric Heat Pump"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Electric Resistance Heating")})
        Me.grpHeating.Properties.LookAndFeel.SkinName = "McSkin"
        Me.grpHeating.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpHeating.Size = New System.Drawing.Size(182, 83)
        Me.grpHeating.TabIndex = 0
        '
        'btnEditMethod
        '
        Me.btnEditMethod.Location = New System.Drawing.Point(5, 178)
        Me.btnEditMethod.LookAndFeel.SkinName = "McSkin"
        Me.btnEditMethod.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEditMethod.Name = "btnEditMethod"
        Me.btnEditMethod.Size = New System.Drawing.Size(148, 30)
        Me.btnEditMethod.TabIndex = 1
        Me.btnEditMethod.Text = "Edit Method"
        '
        'lblgrpFrostControl
        '
        Me.lblgrpFrostControl.Controls.Add(Me.LabelControl5)
        Me.lblgrpFrostControl.Controls.Add(Me.chkTOD)
        Me.lblgrpFrostControl.Controls.Add(Me.LabelControl4)
        Me.lblgrpFrostControl.Controls.Add(Me.LabelControl3)
        Me.lblgrpFrostControl.Controls.Add(Me.txtDmndChg)
        Me.lblgrpFrostControl.Controls.Add(Me.lblClgEER)
        Me.lblgrpFrostControl.Controls.Add(Me.txtClgCost)
        Me.lblgrpFrostControl.Controls.Add(Me.btnEditPricing)
        Me.lblgrpFrostControl.Controls.Add(Me.txtClgEER)
        Me.lblgrpFrostControl.Location = New System.Drawing.Point(242, 26)
        Me.lblgrpFrostControl.LookAndFeel.SkinName = "The Asphalt World"
        Me.lblgrpFrostControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblgrpFrostControl.Name = "lblgrpFrostControl"
        Me.lblgrpFrostControl.Size = New System.Drawing.Size(253, 280)
        Me.lblgrpFrostControl.TabIndex = 1
        Me.lblgrpFrostControl.Text = "Cooling System"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelControl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl5.Location = New System.Drawing.Point(6, 231)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(192, 26)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Note:  Summer utility rates are assumed " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to apply from May throug" & _
            "h October"
        '
        'chkTOD
        '
        Me.chkTOD.Location = New System.Drawing.Point(5, 142)
        Me.chkTOD.Name = "chkTOD"
        Me.chkTOD.Properties.Caption = "Use Time of Day Pricing"
        Me.chkTOD.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkTOD.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkTOD.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkTOD.Size = New System.Drawing.Size(226, 20)
        Me.chkTOD.TabIndex = 6
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl4.Location = New System.Drawing.Point(6, 101)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(137, 13)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "Summer Demand Cost, $/kW"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl3.Location = New System.Drawing.Point(6, 68)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(134, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Summer Usage Cost, $/kWh"
        '
        'txtDmndChg
        '
        Me.txtDmndChg.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDmndChg.Location = New System.Drawing.Point(156, 98)
        Me.txtDmndChg.Name = "txtDmndChg"
        Me.txtDmndChg.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtDmndChg.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDmndChg.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDmndChg.Properties.Appearance.Options.UseBackColor = True
        Me.txtDmndChg.Properties.Appearance.Options.UseFont = True
        Me.txtDmndChg.Properties.Appearance.Options.UseForeColor = True
        Me.txtDmndChg.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtDmndChg.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDmndChg.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDmndChg.Size = New System.Drawing.Size(75, 20)
        Me.txtDmndChg.TabIndex = 5
        '
        'lblClgEER
        '
        Me.lblClgEER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblClgEER.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClgEER.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblClgEER.Location = New System.Drawing.Point(6, 35)
        Me.lblClgEER.Name = "lblClgEER"
        Me.lblClgEER.Size = New System.Drawing.Size(106, 13)
        Me.lblClgEER.TabIndex = 0
        Me.lblClgEER.Text = "Nominal EER, Btu/Whr"
        '
        'txtClgCost
        '
        Me.txtClgCost.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtClgCost.Location = New System.Drawing.Point(156, 65)
        Me.txtClgCost.Name = "txtClgCost"
        Me.txtClgCost.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtClgCost.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClgCost.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtClgCost.Properties.Appearance.Options.UseBackColor = True
        Me.txtClgCost.Properties.Appearance.Options.UseFont = True
        Me.txtClgCost.Properties.Appearance.Options.UseForeColor = True
        Me.txtClgCost.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtClgCost.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtClgCost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtClgCost.Size = New System.Drawing.Size(75, 20)
        Me.txtClgCost.TabIndex = 3
        '
        'btnEditPricing
        '
        Me.btnEditPricing.Location = New System.Drawing.Point(6, 178)
        Me.btnEditPricing.LookAndFeel.SkinName = "McSkin"
        Me.btnEditPricing.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEditPricing.Name = "btnEditPricing"
        Me.btnEditPricing.Size = New System.Drawing.Size(148, 30)
        Me.btnEditPricing.TabIndex = 7
        Me.btnEditPricing.Text = "Edit Pricing"
        Me.btnEditPricing.Visible = False
        '
        'txtClgEER
        '
        Me.txtClgEER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtClgEER.Location = New System.Drawing.Point(156, 32)
        Me.txtClgEER.Name = "txtClgEER"
        Me.txtClgEER.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtClgEER.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClgEER.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtClgEER.Properties.Appearance.Options.UseBackColor = True
        Me.txtClgEER.Properties.Appearance.Options.UseFont = True
        Me.txtClgEER.Properties.Appearance.Options.UseForeColor = True
        Me.txtClgEER.Properties.LookAndFeel.SkinName = "iMaginary"
        Me.txtClgEER.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtClgEER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtClgEER.Size = New System.Drawing.Size(75, 20)
        Me.txtClgEER.TabIndex = 1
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
        Me.tbcUtilities.Size = New System.Drawing.Size(513, 345)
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
        Me.tbpgUtilities.Size = New System.Drawing.Size(508, 320)
        Me.tbpgUtilities.Text = "Utilities"
        '
        'PanelOuterMost
        '
        Me.PanelOuterMost.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelOuterMost.Controls.Add(Me.tbcUtilities)
        Me.PanelOuterMost.Location = New System.Drawing.Point(0, 0)
        Me.PanelOuterMost.Name = "PanelOuterMost"
        Me.PanelOuterMost.Size = New System.Drawing.Size(513, 345)
        Me.PanelOuterMost.TabIndex = 1
        '
        'ctrlUtilities
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelOuterMost)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlUtilities"
        Me.Size = New System.Drawing.Size(513, 345)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.grpHeating.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblgrpFrostControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblgrpFrostControl.ResumeLayout(False)
        Me.lblgrpFrostControl.PerformLayout()
        CType(Me.chkTOD.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDmndChg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClgCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClgEER.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcUtilities, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcUtilities.ResumeLayout(False)
        Me.tbpgUtilities.ResumeLayout(False)
        Me.PanelOuterMost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcUtilities As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgUtilities As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblgrpFrostControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnEditPricing As DevExpress.XtraEditors.SimpleButton
    Public WithEvents txtClgEER As DevExpress.XtraEditors.TextEdit
    Friend WithEvents grpHeating As DevExpress.XtraEditors.RadioGroup
    Public WithEvents lblClgEER As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Public WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtDmndChg As DevExpress.XtraEditors.TextEdit
    Public WithEvents txtClgCost As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkTOD As DevExpress.XtraEditors.CheckEdit
    Public WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEditMethod As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelOuterMost As System.Windows.Forms.Panel
End Class
