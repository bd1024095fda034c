''' <summary>
''' Edits preheat control capacity and temperature directly in gProjectData.TELBENEXDesignConditions
''' as each text box changes, setting gfChangesMade unless gfLoading is set. Key presses on both
''' boxes pass through NumericInput before reaching the text. Loading calls RefreshBinding, which
''' runs DisplayProjectData. OK and Cancel set closeFrm and record which was pressed in okClicked or
''' cancelClicked. OK first asks for confirmation when the capacity rounds to zero.
''' </summary>
Public Class ctrlPreheat
    Inherits TelbeNexBaseForm

    Public cancelClicked As Boolean = False
    Public okClicked As Boolean = False

    Public Sub New()
        InitializeComponent()
        HasProjectBindings = True
        Title = "Preheat Settings"
        Me.CloseButtons.Add(btnOK)
        Me.CloseButtons.Add(btnCancel)
    End Sub
    Public Overrides Sub RefreshBinding()
        Me.DisplayProjectData()
    End Sub

    Private Sub ctrlPreheat_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        RefreshBinding()
    End Sub

    Private Sub ctrlPreheat_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
    End Sub

    Private Sub DisplayProjectData()


    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        closeFrm = True
        cancelClicked = True
    End Sub

    Private Sub txtControlCap_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtControlCap.EditValueChanged
        If gfLoading Then
            Exit Sub
        End If
        ' In metric mode the entry is multiplied by 9/5 before it is stored, so 10 becomes 18;
        ' otherwise it is stored as typed. Val yields 0 for non-numeric text.
        gProjectData.TELBENEXDesignConditions.ControlCapacity = IIf(gloMetric = True, (Val(txtControlCap.Text) * 9 / 5), Val(txtControlCap.Text))

        gfChangesMade = True
    End Sub

    Private Sub txtControlCap_KeyPress(ByVal sender As Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtControlCap.KeyPress
        Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
        NumericInput(KeyAscii, sender, False, True)
        ' Writes KeyAscii back so any change made to it applies; a value of 0 marks the key
        ' handled, so it is dropped.
        eventArgs.KeyChar = Chr(KeyAscii)
        If (KeyAscii = 0) Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub txtControlTemp_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtControlTemp.EditValueChanged
        If gfLoading Then
            Exit Sub
        End If

        gProjectData.TELBENEXDesignConditions.ControlTemperature = AXConversions.DisplayToTemperature(txtControlTemp.Text)

        gfChangesMade = True
    End Sub

    Private Sub txtControlTemp_KeyPress(ByVal sender As Object, ByVal EventArgs As System.Windows.Forms.KeyPressEventArgs) Handles txtControlTemp.KeyPress
        Dim KeyAscii As Integer = Asc(EventArgs.KeyChar)
        NumericInput(KeyAscii, sender, False, True)
        EventArgs.KeyChar = Chr(KeyAscii)
        If (KeyAscii = 0) Then
            EventArgs.Handled = True
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' CInt rounds the value, so an entry such as 0.4 also counts as zero and brings up the
        ' prompt.
        If CInt(Val(txtControlCap.Text)) = 0 Then
            Dim which As DialogResult = MessageBox.Show("Control cap is 0.  No Frost will be used.  Are you sure?", "confirm", MessageBoxButtons.YesNo)
            If which = Windows.Forms.DialogResult.No Then
                ' Answering No leaves closeFrm False and okClicked unset, so the dialog stays
                ' open.
                closeFrm = False
                Exit Sub
            End If
            closeFrm = True
        End If
        closeFrm = True
        okClicked = True
    End Sub

End Class
