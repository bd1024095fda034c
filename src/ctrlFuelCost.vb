' Edits the heating efficiency, fuel cost and winter electricity cost held in
' gProjectData.TELBENEXDesignConditions. On load and on RefreshBinding, DisplayProjectData copies
' the stored values into the text boxes. Each EditValueChanged handler writes the parsed text
' back, but not while gfLoading or mfDisplaying is set. Fuel cost is stored in one unit and, when
' gloMetric is set, is shown and entered multiplied by 3.413. The KeyPress handlers pass each key
' through NumericInput.
Option Strict Off
Option Explicit On

Imports DevExpress.XtraEditors

Public Class ctrlFuelCost
    Inherits DALVIVIO.TelbeNexBaseForm

    ''' <summary>
    ''' True only while DisplayProjectData is filling the boxes.
    ''' </summary>
    Private mfDisplaying As Boolean

    Public Sub New()
        InitializeComponent() 'This call is required by the designer.
        HasProjectBindings = True
        Title = "Fuel Cost Information"
        CloseButtons.Add(btnOK)
    End Sub

    Public Overrides Sub RefreshBinding()
        DisplayProjectData()

    End Sub

    Private Sub ctrlFuelCost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshBinding()

    End Sub

    Private Sub ctrlFuelCost_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.VisibleChanged
    End Sub

    Private Sub DisplayProjectData()
        ' Setting Text here raises EditValueChanged; mfDisplaying keeps the rounded display values
        ' from being written back.
        mfDisplaying = True
        With gProjectData.TELBENEXDesignConditions
            txtEff.Text = CStr(.HeatingEfficiency)
            ' The unit label follows gloMetric, so it always matches the scaling applied on the
            ' next line.
            lblFuelCost.Text = IIf(gloMetric, "$/mWh", "$/MMBtu").ToString
            ' For example, a stored 10 shows as 34.1300 in metric, and
            ' txtFuelCost_EditValueChanged divides by 3.413 to store 10 again.
            txtFuelCost.Text = CDbl(IIf(gloMetric, _
                    (3.413 * .FuelCost), _
                    (.FuelCost))).ToString("0.0000")
            ' With "#.000", 0.5 displays as ".500" without a leading zero.
            txtElecWin.Text = .WinterElecCost.ToString("#.000")
        End With 'gProjectData.TELBENEXDesignConditions
        mfDisplaying = False

    End Sub

    Private Sub txtEff_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEff.EditValueChanged
        If Not gfLoading AndAlso Not mfDisplaying Then
            ' Val reads only the leading number, so "85%" stores 85, and empty or non-numeric text
            ' stores 0.
            gProjectData.TELBENEXDesignConditions.HeatingEfficiency = Val(txtEff.Text)
        End If 'Loading

    End Sub

    Private Sub txtEff_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtEff.KeyPress
        ' The possibly changed KeyAsc is written back to KeyChar. If it comes back as 0, the key
        ' is marked handled and is not entered.
        Dim KeyAsc As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAsc, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAsc)
        If KeyAsc = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    Private Sub txtEff_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEff.Leave
        ' When gloSyvolioSpecial is set, any value is accepted. Otherwise, a value such as 20 or
        ' 120 shows the message and returns focus to the box.
        If (gloSyvolioSpecial = False) AndAlso (Val(txtEff.Text) > 100 Or Val(txtEff.Text) < 25) Then
            XtraMessageBox.Show("Heating Efficiency must be between 25% and 100%", " Message", MessageBoxButtons.OK)
            txtEff.Focus()
        End If

    End Sub

    Private Sub txtElecWin_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtElecWin.EditValueChanged
        If Not gfLoading AndAlso Not mfDisplaying Then
            gProjectData.TELBENEXDesignConditions.WinterElecCost = Val(txtElecWin.Text)
        End If 'Loading
        
    End Sub

    Private Sub txtElecWin_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtElecWin.KeyPress
        Dim KeyAsc As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAsc, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAsc)
        If KeyAsc = 0 Then
            EventArgs.Handled = True
        End If

    End Sub

    Private Sub txtFuelCost_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFuelCost.EditValueChanged
        If Not gfLoading AndAlso Not mfDisplaying Then
            ' A metric entry of 34.13 is divided by 3.413 and stored as 10.
            gProjectData.TELBENEXDesignConditions.FuelCost = IIf(gloMetric, _
                                        Val(txtFuelCost.Text) / 3.413, _
                                        Val(txtFuelCost.Text))
        End If 'Loading

    End Sub

    Private Sub txtFuelCost_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtFuelCost.KeyPress
        Dim KeyAsc As Integer = Asc(EventArgs.KeyChar)
        GlobalFunctions.NumericInput(KeyAsc, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAsc)
        If KeyAsc = 0 Then
            EventArgs.Handled = True
        End If

    End Sub


End Class
