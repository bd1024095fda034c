Imports AirXDLL
Public Class frmReport

    Public Sub New(ByVal ControlToAdd As Control)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.PanelControl1.Controls.Add(ControlToAdd)
        Me.Text = DirectCast(ControlToAdd, TelbeNexBaseForm).Title
        Me.ClientSize = ControlToAdd.Size
        ' Fill, set once the window has the hosted panel's own size, lets the panel follow this
        ' window when it is resized.
        ControlToAdd.Dock = DockStyle.Fill

        ' Add any initialization after the InitializeComponent() call.

        For Each CloseButton As Control In DirectCast(ControlToAdd, TelbeNexBaseForm).CloseButtons
            AddHandler CType(CloseButton, DevExpress.XtraEditors.SimpleButton).Click, AddressOf CloseMe
        Next

    End Sub

    Public Sub CloseMe(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub frmReport_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The hosted panel must be the first child of PanelControl1; while its CanClose is False,
        ' every close is cancelled.
        Dim CurrControl As TelbeNexBaseForm = Me.PanelControl1.Controls(0)
        If CurrControl.CanClose = False Then
            e.Cancel = True
        Else
            CurrControl.CloseMethod()
        End If
    End Sub

End Class
