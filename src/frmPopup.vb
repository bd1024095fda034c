' Hosts one TelbeNexBaseForm control in a dialog that takes its title and size from that control,
' and routes each of the control's close buttons to CloseMe. Every close then passes through
' FormClosing, which cancels while the control's CanClose is False and otherwise calls its
' CloseMethod.
Imports AirXDLL
Public Class frmPopup

    Public Sub New(ByVal ControlToAdd As Control)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The hosted control must stay Controls(0) of the panel, because FormClosing and CloseMe
        ' read it from there.
        Me.PanelControl1.Controls.Add(ControlToAdd)
        Me.Text = DirectCast(ControlToAdd, TelbeNexBaseForm).Title

        Me.ClientSize = ControlToAdd.Size
        ' Add any initialization after the InitializeComponent() call.

        For Each CloseButton As Control In DirectCast(ControlToAdd, TelbeNexBaseForm).CloseButtons
            AddHandler CType(CloseButton, DevExpress.XtraEditors.SimpleButton).Click, AddressOf CloseMe
        Next
    End Sub

    Private Sub frmPopup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim CurrControl As TelbeNexBaseForm = Me.PanelControl1.Controls(0)
        ' For these three controls a refused close still shuts the window: DialogResult becomes
        ' Cancel, and CanClose is forced True so the check below passes.
        If CurrControl.Name = "ctrlDiagram" Or CurrControl.Name = "ctrlPurge" Or CurrControl.Name = "ctrlSwitchOEMs" Then
            If CurrControl.CanClose Then
                Me.DialogResult = DialogResult.OK
            Else
                Me.DialogResult = DialogResult.Cancel
                CurrControl.CanClose = True
            End If
        End If
        If CurrControl.CanClose = False Then
            e.Cancel = True
        Else
            CurrControl.CloseMethod()
        End If
    End Sub


    Public Sub CloseMe(ByVal sender As Object, ByVal e As EventArgs)
        Dim CurrControl As TelbeNexBaseForm = Me.PanelControl1.Controls(0)
        If CurrControl.Name = "ctrlPreheat" Then
            If CurrControl.closeFrm Then
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub
End Class
