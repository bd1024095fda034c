' Shows and edits the heat pump's heating efficiency and winter electricity cost, which are held
' in gProjectData's TELBENEXDesignConditions. On load and on RefreshBinding, the stored values are
' copied into the text boxes while mfDisplaying is set. The EditValueChanged handlers write edits
' back only when neither gfLoading nor mfDisplaying is set. Efficiency is stored as EER but shown
' as COP, converted with the factor 3.413 in each direction.
Imports DevExpress.XtraEditors

Public Class ctrlHPCost

    ''' <summary>
    ''' True while DisplayProjectData fills the boxes, so the change handlers don't write the
    ''' displayed text back into the project.
    ''' </summary>
    Private mfDisplaying As Boolean

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        HasProjectBindings = True
        Title = "Heat Pump Cost Information"
        CloseButtons.Add(btnOK)

    End Sub

#End Region

    Public Overrides Sub RefreshBinding()
        DisplayProjectData()
    End Sub

    Private Sub ctrlHPCost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshBinding()
    End Sub


    Private Sub ctrlHPCost_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
    End Sub
    Private Sub DisplayProjectData()
        Dim DesignCond As TELBENEXData.TELBENEXProjects.DesignConditions

        DesignCond = gProjectData.TELBENEXDesignConditions
        mfDisplaying = True

        lblHPEER.Text = "Heating COP"
        ' Stored EER divided by 3.413 gives the COP; for example, an EER of 10.239 shows as 3.000.
        txtHPEER.Text = (DesignCond.HeatingEER / 3.413).ToString("0.000")

        txtHPCost.Text = DesignCond.WinterElecCost.ToString("0.000")
        mfDisplaying = False
        DesignCond = Nothing

    End Sub

    Private Sub txtHPCost_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHPCost.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)

        ' If NumericInput leaves KeyAscii at zero, the key is marked handled and never reaches the
        ' box.
        NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If
    End Sub

    Private Sub txtHPCost_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHPCost.EditValueChanged
        If Not gfLoading AndAlso Not mfDisplaying Then
            ' Val reads only the leading number of the text, so empty or non-numeric text stores
            ' 0.
            gProjectData.TELBENEXDesignConditions.WinterElecCost = Val(txtHPCost.Text)
        End If
    End Sub

    Private Sub txtHPEER_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHPEER.EditValueChanged
        If Not gfLoading AndAlso Not mfDisplaying Then
            ' Inverse of the display conversion: a COP of 3.000 is stored as an EER of 10.239.
            gProjectData.TELBENEXDesignConditions.HeatingEER = 3.413 * Val(txtHPEER.Text)
        End If
    End Sub

    Private Sub txtHPEER_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtHPEER.KeyPress

        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)

        NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            EventArgs.Handled = True
        End If

    End Sub

    Private Sub txtHPEER_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHPEER.Leave
        If Not gloSyvolioSpecial Then
            ' The bounds apply to the displayed COP, not the stored EER. The check is skipped when
            ' gloSyvolioSpecial is set.
            If Val(txtHPEER.Text) > 7.5 Or Val(txtHPEER.Text) < 0.3 Then
                XtraMessageBox.Show("Heat Pump COP must be between 0.3 and 7.5", " Message", MessageBoxButtons.OK)
                ' The value typed is already stored by EditValueChanged; this only returns the
                ' cursor to the box.
                txtHPEER.Focus()
            End If
        End If

    End Sub

End Class
