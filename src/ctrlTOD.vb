' Edits six time-of-day usage cost values held in the global project data's design conditions.
' Loading the control calls RefreshBinding, which copies each value into its text box rounded to
' three decimals. Each box's EditValueChanged handler then writes its parsed text back to the
' matching property. The mfDisplaying flag is shared between these two paths, so that filling the
' boxes is not written back. One KeyPress handler filters the keys typed into all six boxes.
Option Explicit On

Imports DALVIVIO.TelbeNexGlobals
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid

Public Class ctrlTOD

    ''' <summary>
    ''' True only while DisplayProjectData fills the boxes; the change handlers skip writing back
    ''' while it is set.
    ''' </summary>
    Private mfDisplaying As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        HasProjectBindings = True
        Title = "Time-of-Day Usage Cost Schedule in $/kWh"

        CloseButtons.Add(btnOK)
    End Sub

    ''' <summary>
    ''' Rereads the design conditions into the boxes, and is also what runs when the control loads.
    ''' </summary>
    Public Overrides Sub RefreshBinding()
        DisplayProjectData()

    End Sub
    Private Sub ctrlTOD_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        RefreshBinding()
    End Sub

    Private Sub ctrlTOD_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged


        If Me.Visible = True Then

        Else

        End If

    End Sub
    Private Sub DisplayProjectData()

        With gProjectData.TELBENEXDesignConditions

            ' Setting Text raises EditValueChanged; mfDisplaying keeps the values shown, rounded to
            ' three places, from being written back.
            mfDisplaying = True
            txtTOD0.Text = .TOD0.ToString("0.000")
            txtTOD1.Text = .TOD1.ToString("0.000")
            txtTOD2.Text = .TOD2.ToString("0.000")
            txtTOD3.Text = .TOD3.ToString("0.000")
            txtTOD4.Text = .TOD4.ToString("0.000")
            txtTOD5.Text = .TOD5.ToString("0.000")
            mfDisplaying = False

        End With


    End Sub
    Private Sub txtTOD0_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTOD0.EditValueChanged
        ' Val parses only the leading numeric part of the text and gives 0 when there is none, so
        ' an empty box stores 0, and "0.12a" stores 0.12.
        If Not mfDisplaying Then gProjectData.TELBENEXDesignConditions.TOD0 = Val(txtTOD0.Text)
    End Sub

    Private Sub txtTOD1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTOD1.EditValueChanged
        If Not mfDisplaying Then gProjectData.TELBENEXDesignConditions.TOD1 = Val(txtTOD1.Text)
    End Sub

    Private Sub txtTOD2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTOD2.EditValueChanged
        If Not mfDisplaying Then gProjectData.TELBENEXDesignConditions.TOD2 = Val(txtTOD2.Text)
    End Sub

    Private Sub txtTOD3_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTOD3.EditValueChanged
        If Not mfDisplaying Then gProjectData.TELBENEXDesignConditions.TOD3 = Val(txtTOD3.Text)
    End Sub

    Private Sub txtTOD4_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTOD4.EditValueChanged
        If Not mfDisplaying Then gProjectData.TELBENEXDesignConditions.TOD4 = Val(txtTOD4.Text)
    End Sub

    Private Sub txtTOD5_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTOD5.EditValueChanged
        If Not mfDisplaying Then gProjectData.TELBENEXDesignConditions.TOD5 = Val(txtTOD5.Text)
    End Sub

    Private Sub txtTOD_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtTOD0.KeyPress, txtTOD1.KeyPress, txtTOD2.KeyPress, txtTOD3.KeyPress, txtTOD4.KeyPress, txtTOD5.KeyPress

        ' The key's character code is read back after NumericInput, and when that code is 0 the
        ' key is marked handled so the box does not receive it.
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then EventArgs.Handled = True

    End Sub

End Class
