<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProgressWorker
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
        Me.MarqueeProgressBarControl = New DevExpress.XtraEditors.MarqueeProgressBarControl
        Me.backgroundWorker = New System.ComponentModel.BackgroundWorker
        CType(Me.MarqueeProgressBarControl.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MarqueeProgressBarControl
        '
        Me.MarqueeProgressBarControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MarqueeProgressBarControl.EditValue = 0
        Me.MarqueeProgressBarControl.Location = New System.Drawing.Point(0, 0)
        Me.MarqueeProgressBarControl.Name = "MarqueeProgressBarControl"
        Me.MarqueeProgressBarControl.Properties.AllowFocused = False
        Me.MarqueeProgressBarControl.Properties.ReadOnly = True
        Me.MarqueeProgressBarControl.Size = New System.Drawing.Size(308, 28)
        Me.MarqueeProgressBarControl.TabIndex = 0
        '
        'backgroundWorker
        '
        Me.backgroundWorker.WorkerReportsProgress = True
        Me.backgroundWorker.WorkerSupportsCancellation = True

        '
        'frmProgressWorker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(308, 28)
        Me.Controls.Add(Me.MarqueeProgressBarControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmProgressWorker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmProgressWorker"
        CType(Me.MarqueeProgressBarControl.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MarqueeProgressBarControl As DevExpress.XtraEditors.MarqueeProgressBarControl
    Private WithEvents backgroundWorker As System.ComponentModel.BackgroundWorker
End Class
