<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuUnits = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuIP = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSI = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDataUpdate = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAutoUpdate = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDefaults = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSwitchOEM = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlHeader = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lstPanels = New System.Windows.Forms.ListBox
        Me.pnlContent = New System.Windows.Forms.Panel
        Me.mnuMain.SuspendLayout()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuUnits, Me.mnuTools, Me.mnuHelp})
        Me.mnuMain.Name = "mnuMain"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuSave, Me.mnuSaveAs, New System.Windows.Forms.ToolStripSeparator, Me.mnuExit})
        Me.mnuFile.Text = "&File"
        Me.mnuNew.Text = "&New Project"
        Me.mnuOpen.Text = "&Open Project..."
        Me.mnuSave.Text = "&Save"
        Me.mnuSaveAs.Text = "Save &As..."
        Me.mnuExit.Text = "E&xit"
        '
        'mnuUnits
        '
        Me.mnuUnits.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIP, Me.mnuSI})
        Me.mnuUnits.Text = "&Units"
        Me.mnuIP.Text = "I-P (F, cfm, in. wc)"
        Me.mnuSI.Text = "SI (C, cu. m/h, Pa)"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDataUpdate, Me.mnuAutoUpdate, Me.mnuDefaults, Me.mnuSwitchOEM})
        Me.mnuTools.Text = "&Tools"
        Me.mnuDataUpdate.Text = "Data &Update..."
        Me.mnuAutoUpdate.Text = "&Automatic Data Update"
        Me.mnuDefaults.Text = "Default &Weather City..."
        Me.mnuSwitchOEM.Text = "Switch &OEM..."
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.mnuHelp.Text = "&Help"
        Me.mnuAbout.Text = "&About and Registration..."
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblTitle)
        Me.pnlHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(1040, 160)
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Padding = New System.Windows.Forms.Padding(12, 0, 0, 0)
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstPanels
        '
        Me.lstPanels.Dock = System.Windows.Forms.DockStyle.Left
        Me.lstPanels.IntegralHeight = False
        Me.lstPanels.ItemHeight = 20
        Me.lstPanels.Name = "lstPanels"
        Me.lstPanels.Size = New System.Drawing.Size(200, 560)
        '
        'pnlContent
        '
        Me.pnlContent.AutoScroll = True
        Me.pnlContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContent.Name = "pnlContent"
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1040, 760)
        Me.Controls.Add(Me.pnlContent)
        Me.Controls.Add(Me.lstPanels)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.mnuMain)
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUnits As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDataUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAutoUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDefaults As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSwitchOEM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlHeader As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lstPanels As System.Windows.Forms.ListBox
    Friend WithEvents pnlContent As System.Windows.Forms.Panel
End Class
