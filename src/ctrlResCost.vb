' Shows and edits the winter electricity cost used for resistance heating, held in the shared
' project data, through a single text box. Loading or rebinding writes the stored value into the
' box while a flag is set, so the change handler does not write it back. User edits are parsed and
' stored unless that flag or the global loading flag is set, and keystrokes are filtered through
' NumericInput first.
Imports DevExpress.XtraEditors.Controls
Public Class ctrlResCost

    Private mfDisplaying As Boolean

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        HasProjectBindings = True
        Title = "Resistance Heating Cost"
        CloseButtons.Add(btnOK)
    End Sub

    Overrides Sub RefreshBinding()
        DisplayProjectData()
    End Sub

    Private Sub ctrlResCost_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
                                 Handles MyBase.Load
        RefreshBinding()
    End Sub
    Private Sub ctrlResCost_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then

        End If
    End Sub
    Private Sub DisplayProjectData()
        With gProjectData.TELBENEXDesignConditions
            ' The flag is raised before Text changes so EditValueChanged skips the write-back, and
            ' Finally clears it even if formatting throws.
            mfDisplaying = True
            Try
                ' "#.000" keeps three decimals but drops a leading zero, so 0.125 shows as ".125"
                ' and 12.5 as "12.500".
                txtResHtgCost.Text = .WinterElecCost.ToString("#.000")
            Finally
                mfDisplaying = False
            End Try

        End With

    End Sub

    Private Sub txtResHtgCost_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles txtResHtgCost.EditValueChanged

        If Not gfLoading AndAlso Not mfDisplaying Then
            ' Val reads only the leading numeric part, so "12.5x" stores 12.5 and empty text
            ' stores 0.
            gProjectData.TELBENEXDesignConditions.WinterElecCost = Val(txtResHtgCost.Text)
        End If

    End Sub

    Private Sub txtResHtgCost_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) _
            Handles txtResHtgCost.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        NumericInput(KeyAscii, sender, False, True)
        ' After NumericInput, a KeyAscii of 0 means the key was rejected, so it is marked handled
        ' and never reaches the box.
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If

    End Sub

End Class
