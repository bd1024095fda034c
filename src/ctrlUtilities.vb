' Edits the project's cooling efficiency, summer electricity and demand charges, heating fuel
' choice and time-of-day pricing flag, all held in
' TelbeNexGlobals.gProjectData.TELBENEXDesignConditions. DisplayProjectData copies the stored
' values into the controls on load and whenever RefreshBinding or ChangedSIIP is called. Each edit
' handler writes its value back and sets gfChangesMade, and most skip this while gfLoading is set.
' Picking a heating option or ticking time-of-day pricing opens a modal popup for the matching
' pricing details. Cooling efficiency is always stored as EER, and in metric mode it is shown and
' typed as COP, converted by the factor 3.413.
Imports DevExpress.XtraEditors

Public Class ctrlUtilities
    Inherits TelbeNexBaseForm

#Region "Constructor and Tool Setup"
    Sub New()

        ' Required by the Windows Form Designer
        InitializeComponent()

        Me.HasProjectBindings = True
        Me.IsInput = True
    End Sub
    ''' <summary>
    ''' While True, changing the heating selection only records FuelIndex and opens no pricing
    ''' popup.
    ''' </summary>
    Private mfLoadingDefaults As Boolean

#End Region

#Region " Event Handlers "
    Public Overrides Sub ChangedSIIP()
        Call DisplayProjectData()
    End Sub

    Public Overrides Sub RefreshBinding()
        Call DisplayProjectData()
    End Sub

    Private Sub ctrlUtilities_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call RefreshBinding()

    End Sub

    Private Sub DisplayProjectData()

        With TelbeNexGlobals.gProjectData.TELBENEXDesignConditions
            ' Assigning SelectedIndex raises grpHeating_SelectedIndexChanged when the index
            ' changes, which opens a pricing popup unless gfLoading or mfLoadingDefaults is set.
            grpHeating.SelectedIndex = .FuelIndex
            lblClgEER.Text = IIf(TelbeNexGlobals.gloMetric, "Nominal COP", "Nominal EER, Btu/Whr").ToString

            ' Stored EER is divided by 3.413 for metric display, so a stored 10.24 shows as 3.00.
            txtClgEER.Text = IIf(TelbeNexGlobals.gloMetric, (.CoolingEER / 3.413).ToString("0.00"), .CoolingEER.ToString("0.00")).ToString

            txtClgCost.Text = .SummerElecCost.ToString("0.000")
            txtDmndChg.Text = .SummerDemandCost.ToString("0.00")
            ' When this changes the state, it raises chkTOD_CheckStateChanged, which sets
            ' gfChangesMade and, if now checked, opens the time-of-day dialog.
            chkTOD.Checked = .chkTOD
        End With


    End Sub

    Private Sub chkTOD_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkTOD.CheckStateChanged
        ' The flag is stored before the text box is blanked below, so txtClgCost_EditValueChanged
        ' sees chkTOD True and does not overwrite SummerElecCost with 0.
        TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.chkTOD = chkTOD.Checked

        ' Under time-of-day pricing the flat summer rate is not editable and the box stays empty.
        txtClgCost.Enabled = IIf(chkTOD.Checked, False, True)
        If chkTOD.Checked = False Then
            txtClgCost.Text = TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerElecCost.ToString("#0.000")
            btnEditPricing.Visible = False
        End If
        If chkTOD.Checked = True Then
            btnEditPricing.Visible = True
            txtClgCost.Text = ""
            ShowTODForm()
        End If
        TelbeNexGlobals.gfChangesMade = True

    End Sub
    Private Sub btnEditPricing_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnEditPricing.Click
        ShowTODForm()
        ' Blanking is safe here because SummerElecCost is only written while chkTOD is False.
        txtClgCost.Text = ""
        TelbeNexGlobals.gfChangesMade = True
    End Sub
    ''' <summary>
    ''' ShowDialog is modal, so the caller resumes only after the pricing popup closes.
    ''' </summary>
    Private Sub ShowTODForm()
        Dim frmUseControl As New ctrlTOD
        Dim formpop As New frmPopup(frmUseControl)
        formpop.ShowDialog()
    End Sub

    Private Sub grpHeating_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpHeating.SelectedIndexChanged

        ' Index 0, 1 and 2 open ctrlFuelCost, ctrlHPCost and ctrlResCost respectively; FuelIndex
        ' is recorded after the popup closes.
        If grpHeating.SelectedIndex = 0 Then
            If mfLoadingDefaults = False And TelbeNexGlobals.gfLoading = False Then
                Dim frmUseControl As New ctrlFuelCost
                Dim formpop As New frmPopup(frmUseControl)
                formpop.ShowDialog()
            End If
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.FuelIndex = 0
        End If

        If grpHeating.SelectedIndex = 1 Then
            If mfLoadingDefaults = False And TelbeNexGlobals.gfLoading = False Then
                Dim frmUseControl As New ctrlHPCost
                Dim formpop As New frmPopup(frmUseControl)
                formpop.ShowDialog()
            End If
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.FuelIndex = 1
        End If

        If grpHeating.SelectedIndex = 2 Then
            If mfLoadingDefaults = False And TelbeNexGlobals.gfLoading = False Then
                Dim frmUseControl As New ctrlResCost
                Dim formpop As New frmPopup(frmUseControl)
                formpop.ShowDialog()
            End If
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.FuelIndex = 2
        End If
        TelbeNexGlobals.gfChangesMade = True
    End Sub

    Private Sub txtClgCost_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClgCost.EditValueChanged
        If TelbeNexGlobals.gfLoading = False And TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.chkTOD = False Then
            ' Val reads the leading numeric part and gives 0 for empty or non-numeric text, so
            ' "0.12x" stores 0.12.
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerElecCost = Val(txtClgCost.Text)
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub


    Private Sub txtClgCost_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtClgCost.KeyPress
        ' NumericInput may change KeyAscii; a result of 0 rejects the key by marking it Handled.
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, eventSender, False, True)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then eventArgs.Handled = True
    End Sub


    Private Sub txtClgCost_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClgCost.Leave

        ' Keeps the box empty under time-of-day pricing even if text was typed or pasted into it.
        If chkTOD.CheckState = CheckState.Checked Then
            txtClgCost.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub txtClgEER_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtClgEER.EditValueChanged
        If TelbeNexGlobals.gfLoading = False Then
            ' Metric input is COP and is converted back to EER for storage, so typing 3.0 stores
            ' 10.239.
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.CoolingEER = IIf(TelbeNexGlobals.gloMetric, 3.413 * Val(txtClgEER.Text), Val(txtClgEER.Text))
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub

    Private Sub txtClgEER_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtClgEER.KeyPress

        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then EventArgs.Handled = True
    End Sub
    Private Sub txtClgEER_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtClgEER.Leave
        ' Range checks are skipped when gloSyvolioSpecial is set. The value has already been
        ' stored by EditValueChanged, so this only warns and returns focus.
        If TelbeNexGlobals.gloSyvolioSpecial = False Then
            If TelbeNexGlobals.gloMetric = True Then
                ' The COP limits 0.3 to 6 equal roughly 1.02 to 20.48 in EER, close to the
                ' imperial range below.
                If Val(txtClgEER.Text) > 6 Or Val(txtClgEER.Text) < 0.3 Then
                    XtraMessageBox.Show("Cooling COP must be between 0.3 and 6", " Message", MessageBoxButtons.OK)
                    txtClgEER.Focus()
                End If
            Else
                If Val(txtClgEER.Text) > 20 Or Val(txtClgEER.Text) < 1 Then
                    XtraMessageBox.Show("Cooling EER must be between 1 and 20", " Message", MessageBoxButtons.OK)
                    txtClgEER.Focus()
                End If

            End If
        End If
    End Sub

    Private Sub txtDmndChg_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDmndChg.EditValueChanged
        If TelbeNexGlobals.gfLoading = False Then
            ' As with the cooling cost, empty or non-numeric text stores 0.
            TelbeNexGlobals.gProjectData.TELBENEXDesignConditions.SummerDemandCost = Val(txtDmndChg.Text)
            TelbeNexGlobals.gfChangesMade = True
        End If
    End Sub
    Private Sub txtDmndChg_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtDmndChg.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then EventArgs.Handled = True

    End Sub

    Private Sub btnEditMethod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditMethod.Click
        ' Reruns the selection handler for the current index, reopening that option's pricing
        ' popup without changing the selection and marking the project changed.
        Me.grpHeating_SelectedIndexChanged(Me.grpHeating, Nothing)
    End Sub

#End Region

End Class
