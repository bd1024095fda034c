<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrlSchedule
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
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.chk8PMMid = New DevExpress.XtraEditors.CheckEdit
        Me.chk4PM8PM = New DevExpress.XtraEditors.CheckEdit
        Me.chkNoon4PM = New DevExpress.XtraEditors.CheckEdit
        Me.chk8AMNoon = New DevExpress.XtraEditors.CheckEdit
        Me.chk4AM8Am = New DevExpress.XtraEditors.CheckEdit
        Me.chkMid4AM = New DevExpress.XtraEditors.CheckEdit
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.chkDec = New DevExpress.XtraEditors.CheckEdit
        Me.chkNov = New DevExpress.XtraEditors.CheckEdit
        Me.chkOct = New DevExpress.XtraEditors.CheckEdit
        Me.chkSep = New DevExpress.XtraEditors.CheckEdit
        Me.chkAug = New DevExpress.XtraEditors.CheckEdit
        Me.chkJul = New DevExpress.XtraEditors.CheckEdit
        Me.chkJun = New DevExpress.XtraEditors.CheckEdit
        Me.chkMay = New DevExpress.XtraEditors.CheckEdit
        Me.chkApr = New DevExpress.XtraEditors.CheckEdit
        Me.chkMar = New DevExpress.XtraEditors.CheckEdit
        Me.chkFeb = New DevExpress.XtraEditors.CheckEdit
        Me.chkJan = New DevExpress.XtraEditors.CheckEdit
        Me.lblgrpFrostControl = New DevExpress.XtraEditors.GroupControl
        Me.grpDays = New DevExpress.XtraEditors.RadioGroup
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.tbcSchedule = New DevExpress.XtraTab.XtraTabControl
        Me.tbpgSchedule = New DevExpress.XtraTab.XtraTabPage
        Me.PanelOuterMost = New System.Windows.Forms.Panel
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chk8PMMid.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4PM8PM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoon4PM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk8AMNoon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk4AM8Am.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMid4AM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.chkDec.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNov.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOct.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSep.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAug.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJul.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkApr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFeb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkJan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblgrpFrostControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.lblgrpFrostControl.SuspendLayout()
        CType(Me.grpDays.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbcSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbcSchedule.SuspendLayout()
        Me.tbpgSchedule.SuspendLayout()
        Me.PanelOuterMost.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.Appearance.Options.UseFont = True
        Me.GroupControl3.Appearance.Options.UseTextOptions = True
        Me.GroupControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl3.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl3.Controls.Add(Me.GroupControl1)
        Me.GroupControl3.Controls.Add(Me.GroupControl4)
        Me.GroupControl3.Controls.Add(Me.lblgrpFrostControl)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupControl3.Size = New System.Drawing.Size(570, 391)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Operating Schedule For Ventilation"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chk8PMMid)
        Me.GroupControl1.Controls.Add(Me.chk4PM8PM)
        Me.GroupControl1.Controls.Add(Me.chkNoon4PM)
        Me.GroupControl1.Controls.Add(Me.chk8AMNoon)
        Me.GroupControl1.Controls.Add(Me.chk4AM8Am)
        Me.GroupControl1.Controls.Add(Me.chkMid4AM)
        Me.GroupControl1.Location = New System.Drawing.Point(380, 26)
        Me.GroupControl1.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(180, 353)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Hours of Ventilation"
        '
        'chk8PMMid
        '
        Me.chk8PMMid.Location = New System.Drawing.Point(8, 163)
        Me.chk8PMMid.Name = "chk8PMMid"
        Me.chk8PMMid.Properties.Caption = "8pm to Midnight"
        Me.chk8PMMid.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chk8PMMid.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chk8PMMid.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chk8PMMid.Size = New System.Drawing.Size(120, 20)
        Me.chk8PMMid.TabIndex = 5
        '
        'chk4PM8PM
        '
        Me.chk4PM8PM.Location = New System.Drawing.Point(8, 137)
        Me.chk4PM8PM.Name = "chk4PM8PM"
        Me.chk4PM8PM.Properties.Caption = "4pm to 8pm"
        Me.chk4PM8PM.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chk4PM8PM.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chk4PM8PM.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chk4PM8PM.Size = New System.Drawing.Size(120, 20)
        Me.chk4PM8PM.TabIndex = 4
        '
        'chkNoon4PM
        '
        Me.chkNoon4PM.Location = New System.Drawing.Point(8, 111)
        Me.chkNoon4PM.Name = "chkNoon4PM"
        Me.chkNoon4PM.Properties.Caption = "Noon to 4pm"
        Me.chkNoon4PM.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkNoon4PM.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkNoon4PM.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkNoon4PM.Size = New System.Drawing.Size(120, 20)
        Me.chkNoon4PM.TabIndex = 3
        '
        'chk8AMNoon
        '
        Me.chk8AMNoon.Location = New System.Drawing.Point(8, 85)
        Me.chk8AMNoon.Name = "chk8AMNoon"
        Me.chk8AMNoon.Properties.Caption = "8am to Noon"
        Me.chk8AMNoon.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chk8AMNoon.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chk8AMNoon.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chk8AMNoon.Size = New System.Drawing.Size(120, 20)
        Me.chk8AMNoon.TabIndex = 2
        '
        'chk4AM8Am
        '
        Me.chk4AM8Am.Location = New System.Drawing.Point(8, 59)
        Me.chk4AM8Am.Name = "chk4AM8Am"
        Me.chk4AM8Am.Properties.Caption = "4am to 8am"
        Me.chk4AM8Am.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chk4AM8Am.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chk4AM8Am.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chk4AM8Am.Size = New System.Drawing.Size(120, 20)
        Me.chk4AM8Am.TabIndex = 1
        '
        'chkMid4AM
        '
        Me.chkMid4AM.Location = New System.Drawing.Point(8, 33)
        Me.chkMid4AM.Name = "chkMid4AM"
        Me.chkMid4AM.Properties.Caption = "Midnight to 4am"
        Me.chkMid4AM.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkMid4AM.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkMid4AM.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkMid4AM.Size = New System.Drawing.Size(120, 20)
        Me.chkMid4AM.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.chkDec)
        Me.GroupControl4.Controls.Add(Me.chkNov)
        Me.GroupControl4.Controls.Add(Me.chkOct)
        Me.GroupControl4.Controls.Add(Me.chkSep)
        Me.GroupControl4.Controls.Add(Me.chkAug)
        Me.GroupControl4.Controls.Add(Me.chkJul)
        Me.GroupControl4.Controls.Add(Me.chkJun)
        Me.GroupControl4.Controls.Add(Me.chkMay)
        Me.GroupControl4.Controls.Add(Me.chkApr)
        Me.GroupControl4.Controls.Add(Me.chkMar)
        Me.GroupControl4.Controls.Add(Me.chkFeb)
        Me.GroupControl4.Controls.Add(Me.chkJan)
        Me.GroupControl4.Location = New System.Drawing.Point(8, 26)
        Me.GroupControl4.LookAndFeel.SkinName = "The Asphalt World"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(180, 353)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "Months of The Year"
        '
        'chkDec
        '
        Me.chkDec.Location = New System.Drawing.Point(8, 319)
        Me.chkDec.Name = "chkDec"
        Me.chkDec.Properties.Caption = "December"
        Me.chkDec.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkDec.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkDec.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkDec.Size = New System.Drawing.Size(100, 20)
        Me.chkDec.TabIndex = 11
        '
        'chkNov
        '
        Me.chkNov.Location = New System.Drawing.Point(8, 293)
        Me.chkNov.Name = "chkNov"
        Me.chkNov.Properties.Caption = "November"
        Me.chkNov.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkNov.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkNov.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkNov.Size = New System.Drawing.Size(100, 20)
        Me.chkNov.TabIndex = 10
        '
        'chkOct
        '
        Me.chkOct.Location = New System.Drawing.Point(8, 267)
        Me.chkOct.Name = "chkOct"
        Me.chkOct.Properties.Caption = "October"
        Me.chkOct.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkOct.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkOct.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkOct.Size = New System.Drawing.Size(100, 20)
        Me.chkOct.TabIndex = 9
        '
        'chkSep
        '
        Me.chkSep.Location = New System.Drawing.Point(8, 241)
        Me.chkSep.Name = "chkSep"
        Me.chkSep.Properties.Caption = "September"
        Me.chkSep.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSep.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkSep.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkSep.Size = New System.Drawing.Size(100, 20)
        Me.chkSep.TabIndex = 8
        '
        'chkAug
        '
        Me.chkAug.Location = New System.Drawing.Point(8, 215)
        Me.chkAug.Name = "chkAug"
        Me.chkAug.Properties.Caption = "August"
        Me.chkAug.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAug.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkAug.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkAug.Size = New System.Drawing.Size(100, 20)
        Me.chkAug.TabIndex = 7
        '
        'chkJul
        '
        Me.chkJul.Location = New System.Drawing.Point(8, 189)
        Me.chkJul.Name = "chkJul"
        Me.chkJul.Properties.Caption = "July"
        Me.chkJul.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkJul.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkJul.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkJul.Size = New System.Drawing.Size(100, 20)
        Me.chkJul.TabIndex = 6
        '
        'chkJun
        '
        Me.chkJun.Location = New System.Drawing.Point(8, 163)
        Me.chkJun.Name = "chkJun"
        Me.chkJun.Properties.Caption = "June"
        Me.chkJun.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkJun.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkJun.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkJun.Size = New System.Drawing.Size(100, 20)
        Me.chkJun.TabIndex = 5
        '
        'chkMay
        '
        Me.chkMay.Location = New System.Drawing.Point(8, 137)
        Me.chkMay.Name = "chkMay"
        Me.chkMay.Properties.Caption = "May"
        Me.chkMay.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkMay.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkMay.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkMay.Size = New System.Drawing.Size(100, 20)
        Me.chkMay.TabIndex = 4
        '
        'chkApr
        '
        Me.chkApr.Location = New System.Drawing.Point(8, 111)
        Me.chkApr.Name = "chkApr"
        Me.chkApr.Properties.Caption = "April"
        Me.chkApr.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkApr.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkApr.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkApr.Size = New System.Drawing.Size(100, 20)
        Me.chkApr.TabIndex = 3
        '
        'chkMar
        '
        Me.chkMar.Location = New System.Drawing.Point(8, 85)
        Me.chkMar.Name = "chkMar"
        Me.chkMar.Properties.Caption = "March"
        Me.chkMar.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkMar.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkMar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkMar.Size = New System.Drawing.Size(100, 20)
        Me.chkMar.TabIndex = 2
        '
        'chkFeb
        '
        Me.chkFeb.Location = New System.Drawing.Point(8, 59)
        Me.chkFeb.Name = "chkFeb"
        Me.chkFeb.Properties.Caption = "February"
        Me.chkFeb.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFeb.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkFeb.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkFeb.Size = New System.Drawing.Size(100, 20)
        Me.chkFeb.TabIndex = 1
        '
        'chkJan
        '
        Me.chkJan.Location = New System.Drawing.Point(8, 33)
        Me.chkJan.Name = "chkJan"
        Me.chkJan.Properties.Caption = "January"
        Me.chkJan.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkJan.Properties.LookAndFeel.SkinName = "McSkin"
        Me.chkJan.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkJan.Size = New System.Drawing.Size(100, 20)
        Me.chkJan.TabIndex = 0
        '
        'lblgrpFrostControl
        '
        Me.lblgrpFrostControl.Controls.Add(Me.grpDays)
        Me.lblgrpFrostControl.Controls.Add(Me.LabelControl5)
        Me.lblgrpFrostControl.Location = New System.Drawing.Point(194, 26)
        Me.lblgrpFrostControl.LookAndFeel.SkinName = "The Asphalt World"
        Me.lblgrpFrostControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblgrpFrostControl.Name = "lblgrpFrostControl"
        Me.lblgrpFrostControl.Size = New System.Drawing.Size(180, 353)
        Me.lblgrpFrostControl.TabIndex = 1
        Me.lblgrpFrostControl.Text = "Days of The Week"
        '
        'grpDays
        '
        Me.grpDays.Location = New System.Drawing.Point(6, 35)
        Me.grpDays.Name = "grpDays"
        Me.grpDays.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpDays.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Five"), New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Six"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Seven")})
        Me.grpDays.Properties.LookAndFeel.SkinName = "McSkin"
        Me.grpDays.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grpDays.Size = New System.Drawing.Size(169, 83)
        Me.grpDays.TabIndex = 0
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.DarkRed
        Me.LabelControl5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelControl5.Location = New System.Drawing.Point(6, 300)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(147, 39)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Note:  Summer utility rates are " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "assumed to apply from May " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "through October"
        '
        'tbcSchedule
        '
        Me.tbcSchedule.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.tbcSchedule.Appearance.Options.UseBackColor = True
        Me.tbcSchedule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbcSchedule.Location = New System.Drawing.Point(0, 0)
        Me.tbcSchedule.LookAndFeel.SkinName = "Black"
        Me.tbcSchedule.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tbcSchedule.Name = "tbcSchedule"
        Me.tbcSchedule.SelectedTabPage = Me.tbpgSchedule
        Me.tbcSchedule.Size = New System.Drawing.Size(575, 416)
        Me.tbcSchedule.TabIndex = 0
        Me.tbcSchedule.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbpgSchedule})
        '
        'tbpgSchedule
        '
        Me.tbpgSchedule.Appearance.PageClient.BackColor = System.Drawing.Color.DimGray
        Me.tbpgSchedule.Appearance.PageClient.BackColor2 = System.Drawing.Color.Silver
        Me.tbpgSchedule.Appearance.PageClient.Options.UseBackColor = True
        Me.tbpgSchedule.Controls.Add(Me.GroupControl3)
        Me.tbpgSchedule.Name = "tbpgSchedule"
        Me.tbpgSchedule.Size = New System.Drawing.Size(570, 391)
        Me.tbpgSchedule.Text = "Schedule"
        '
        'PanelOuterMost
        '
        Me.PanelOuterMost.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelOuterMost.Controls.Add(Me.tbcSchedule)
        Me.PanelOuterMost.Location = New System.Drawing.Point(0, 0)
        Me.PanelOuterMost.Name = "PanelOuterMost"
        Me.PanelOuterMost.Size = New System.Drawing.Size(575, 416)
        Me.PanelOuterMost.TabIndex = 1
        '
        'ctrlSchedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelOuterMost)
        Me.LookAndFeel.SkinName = "McSkin"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ctrlSchedule"
        Me.Size = New System.Drawing.Size(575, 416)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chk8PMMid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4PM8PM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoon4PM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk8AMNoon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk4AM8Am.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMid4AM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.chkDec.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNov.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOct.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSep.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAug.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJul.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkApr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFeb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkJan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblgrpFrostControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.lblgrpFrostControl.ResumeLayout(False)
        Me.lblgrpFrostControl.PerformLayout()
        CType(Me.grpDays.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbcSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbcSchedule.ResumeLayout(False)
        Me.tbpgSchedule.ResumeLayout(False)
        Me.PanelOuterMost.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbcSchedule As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tbpgSchedule As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblgrpFrostControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpDays As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chkJan As DevExpress.XtraEditors.CheckEdit
    Public WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkMay As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkApr As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFeb As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkDec As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNov As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOct As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSep As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAug As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkJul As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkJun As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chk8PMMid As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4PM8PM As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNoon4PM As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk8AMNoon As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chk4AM8Am As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkMid4AM As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PanelOuterMost As System.Windows.Forms.Panel

End Class
