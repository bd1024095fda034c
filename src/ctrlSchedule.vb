''' <summary>
''' Input panel that edits the operating schedule held in gProjectData.TELBENEXDesignConditions. It
''' keeps no copy of its own: every control maps to one field there.
''' </summary>
Public Class ctrlSchedule

    ''' <summary>
    ''' InitializeComponent runs first so the designer controls exist before the two base-class
    ''' flags are set on the panel.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        Me.HasProjectBindings = True
        Me.IsInput = True
    End Sub


    ''' <summary>
    ''' Project-wide changes are handled by reading every field back into the controls. The panel
    ''' keeps no state of its own, so a full redisplay is all it needs.
    ''' </summary>
    Public Overrides Sub ChangedSIIP()
        DisplayProjectData()
    End Sub

    ''' <summary>
    ''' Does the same as ChangedSIIP: a rebind is simply a full redisplay from gProjectData.
    ''' </summary>
    Public Overrides Sub RefreshBinding()
        DisplayProjectData()
    End Sub

    ''' <summary>
    ''' Fills the controls when the panel loads, so they show the stored schedule before the user
    ''' edits anything.
    ''' </summary>
    Private Sub ctrlSchedule_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RefreshBinding()
    End Sub

    Private Sub ctrlSchedule_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
    End Sub

    ''' <summary>
    ''' Pushes the twelve month flags, the day selection and the six time-slot flags from
    ''' gProjectData into the controls. Any assignment that changes a control's state can raise that
    ''' control's change event. The matching handler below then writes the same value back and sets
    ''' gfChangesMade. A redisplay can therefore leave that flag True even though no field changed
    ''' value.
    ''' </summary>
    Public Sub DisplayProjectData()

        With gProjectData.TELBENEXDesignConditions

            chkJan.Checked = .chkJanuary
            chkFeb.Checked = .chkFebruary
            chkMar.Checked = .chkMarch
            chkApr.Checked = .chkApril
            chkMay.Checked = .chkMay
            chkJun.Checked = .chkJune
            chkJul.Checked = .chkJuly
            chkAug.Checked = .chkAugust
            chkSep.Checked = .chkSeptember
            chkOct.Checked = .chkOctober
            chkNov.Checked = .chkNovember
            chkDec.Checked = .chkDecember

            ' The stored index is written here through EditValue but read back from SelectedIndex
            ' in grpDays_SelectedIndexChanged. Both sides must use the same numbering for a value
            ' to survive a display-then-edit round trip.
            grpDays.EditValue = .DaysIndex

            chkMid4AM.Checked = .chkMid4AM
            chk4AM8Am.Checked = .chk4AM8Am
            chk8AMNoon.Checked = .chk8AMNoon
            chkNoon4PM.Checked = .chkNoon4PM
            chk4PM8PM.Checked = .chk4PM8PM
            chk8PMMid.Checked = .chk8PMMid

        End With

    End Sub

    ''' <summary>
    ''' Each check box handler from here down copies its box's Checked value into one matching field
    ''' and sets gfChangesMade. The month handlers are ordered alphabetically rather than by
    ''' calendar. A new schedule flag needs both a line in DisplayProjectData and a handler like
    ''' this one.
    ''' </summary>
    Private Sub chkApr_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkApr.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkApril = chkApr.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkAug_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkAug.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkAugust = chkAug.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkDec_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkDec.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkDecember = chkDec.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkFeb_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkFeb.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkFebruary = chkFeb.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkJan_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkJan.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkJanuary = chkJan.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkJul_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkJul.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkJuly = chkJul.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkJun_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkJun.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkJune = chkJun.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkMar_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMar.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkMarch = chkMar.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkMay_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMay.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkMay = chkMay.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkNov_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkNov.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkNovember = chkNov.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkOct_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkOct.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkOctober = chkOct.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkSep_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkSep.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkSeptember = chkSep.Checked
        gfChangesMade = True
    End Sub

    ''' <summary>
    ''' The time-slot handlers follow the same pattern. Each box writes the field that shares its
    ''' name.
    ''' </summary>
    Private Sub chkMid4AM_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkMid4AM.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkMid4AM = chkMid4AM.Checked
        gfChangesMade = True
    End Sub

    Private Sub chk4AM8Am_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk4AM8Am.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chk4AM8Am = chk4AM8Am.Checked
        gfChangesMade = True
    End Sub

    Private Sub chk8AMNoon_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk8AMNoon.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chk8AMNoon = chk8AMNoon.Checked
        gfChangesMade = True
    End Sub

    Private Sub chkNoon4PM_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chkNoon4PM.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chkNoon4PM = chkNoon4PM.Checked
        gfChangesMade = True
    End Sub

    Private Sub chk4PM8PM_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk4PM8PM.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chk4PM8PM = chk4PM8PM.Checked
        gfChangesMade = True
    End Sub

    Private Sub chk8PMMid_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles chk8PMMid.CheckStateChanged
        gProjectData.TELBENEXDesignConditions.chk8PMMid = chk8PMMid.Checked
        gfChangesMade = True
    End Sub

    ''' <summary>
    ''' Stores SelectedIndex directly with no range check. Whatever index the group reports,
    ''' including any value it uses for no selection, reaches DaysIndex unchanged and marks the
    ''' project as changed.
    ''' </summary>
    Private Sub grpDays_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpDays.SelectedIndexChanged
        gProjectData.TELBENEXDesignConditions.DaysIndex = grpDays.SelectedIndex
        gfChangesMade = True
    End Sub

End Class
