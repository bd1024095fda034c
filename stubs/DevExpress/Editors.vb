' Replacement for the DevExpress WinForms suite (DevExpress.XtraEditors and .Controls), which can't be had here.
' Each editor is the matching System.Windows.Forms control with the members the program's designers and code use:
' EditValue kept in step with the control's own state, the DevExpress events raised on edits, and a Properties
' object (see Repository.vb) that passes its settings on to the control.

Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum LabelAutoSizeMode
        [Default]
        None
    End Enum

    Public Class XtraForm
        Inherits Form

        Public Sub New()
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Protected Overridable Function GetAllowSkin() As Boolean
            Return True
        End Function
    End Class

    Public Class XtraUserControl
        Inherits UserControl

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    ''' <summary>A label that sizes itself to its text unless AutoSizeMode is None.</summary>
    Public Class LabelControl
        Inherits Label

        Private mAutoSizeMode As LabelAutoSizeMode

        Public Sub New()
            AutoSize = True
            Appearance = New AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return mAutoSizeMode
            End Get
            Set(ByVal value As LabelAutoSizeMode)
                mAutoSizeMode = value
                AutoSize = (value <> LabelAutoSizeMode.None)
            End Set
        End Property
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
    End Class

    ''' <summary>A box with its Text as caption.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Private mCaption As String = ""
        Private mShowCaption As Boolean = True

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Overrides Property Text As String
            Get
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = value
                MyBase.Text = If(mShowCaption, value, "")
            End Set
        End Property

        Public Property ShowCaption As Boolean
            Get
                Return mShowCaption
            End Get
            Set(ByVal value As Boolean)
                mShowCaption = value
                MyBase.Text = If(value, mCaption, "")
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Private mBorderStyle As BorderStyles

        Public Sub New()
            Appearance = New AppearanceObject(Me)
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(ByVal value As BorderStyles)
                mBorderStyle = value
                Select Case value
                    Case BorderStyles.NoBorder
                        MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None
                    Case BorderStyles.Style3D
                        MyBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                    Case Else
                        MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
                End Select
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A text box whose EditValue follows its Text: typing sets EditValue to the text, and setting EditValue
    ''' shows the value's text. TextChanged is raised before EditValueChanged.
    ''' </summary>
    Public Class TextEdit
        Inherits TextBox

        Private mEditValue As Object
        Private ReadOnly mProperties As RepositoryItemTextEdit

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            mProperties = CreateProperties()
        End Sub

        Protected Overridable Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemTextEdit(Me)
        End Function

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return mProperties
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return mEditValue
            End Get
            Set(ByVal value As Object)
                If Object.Equals(value, mEditValue) Then Return
                mEditValue = value
                Text = If(value Is Nothing, "", value.ToString)
                OnEditValueChanged(EventArgs.Empty)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            Dim changed As Boolean = (Text <> If(mEditValue Is Nothing, "", mEditValue.ToString))
            If changed Then mEditValue = Text
            MyBase.OnTextChanged(e)
            If changed Then OnEditValueChanged(e)
        End Sub

        Protected Overridable Sub OnEditValueChanged(ByVal e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        End Sub

        Protected Overrides Function CreateProperties() As RepositoryItemTextEdit
            Return New RepositoryItemMemoEdit(Me)
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
    End Class

    ''' <summary>A date picker; DateTime (bindable, with DateTimeChanged) and EditValue are its Value.</summary>
    Public Class DateEdit
        Inherits DateTimePicker

        Public Event DateTimeChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemDateEdit(Me)
            Format = DateTimePickerFormat.Short
        End Sub

        Public ReadOnly Property Properties As RepositoryItemDateEdit

        Public Property DateTime As Date
            Get
                Return Value
            End Get
            Set(ByVal value As Date)
                Me.Value = value
            End Set
        End Property

        ''' <summary>Nothing leaves the shown date as it is, since the picker cannot be empty.</summary>
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(ByVal value As Object)
                ' A Nothing value leaves the picker as it is here; DevExpress's DateEdit accepts
                ' Nothing as its EditValue and shows an empty editor.
                If value IsNot Nothing Then Me.Value = CDate(value)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            MyBase.OnValueChanged(e)
            RaiseEvent DateTimeChanged(Me, e)
        End Sub
    End Class

    ''' <summary>
    ''' A combo box whose EditValue is the selected item, or the typed text when no item is selected. Setting
    ''' EditValue selects the equal item, or shows the value's text. EditValue is updated before
    ''' SelectedIndexChanged and TextChanged are raised.
    ''' </summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Private mEditValue As Object
        Private mSetting As Boolean

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemComboBox(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemComboBox

        Public Property EditValue As Object
            Get
                Return mEditValue
            End Get
            Set(ByVal value As Object)
                ChangeValue(value)
                mSetting = True
                Try
                    Dim index As Integer = If(value Is Nothing, -1, Items.IndexOf(value))
                    SelectedIndex = index
                    If index < 0 Then Text = If(value Is Nothing, "", value.ToString)
                Finally
                    mSetting = False
                End Try
            End Set
        End Property

        ''' <summary>The edit value, as in the editor: it stays when the items are cleared. Setting it selects that item.</summary>
        Public Shadows Property SelectedItem As Object
            Get
                Return mEditValue
            End Get
            Set(ByVal value As Object)
                If Items.Contains(value) Then EditValue = value
            End Set
        End Property

        ''' <summary>Setting -1 clears the value and the text as well as the selection.</summary>
        Public Overrides Property SelectedIndex As Integer
            Get
                Return MyBase.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                MyBase.SelectedIndex = value
                If value < 0 AndAlso Not mSetting Then EditValue = Nothing
            End Set
        End Property

        Private Sub ChangeValue(ByVal value As Object)
            If Object.Equals(value, mEditValue) Then Return
            mEditValue = value
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Not mSetting AndAlso SelectedIndex >= 0 Then ChangeValue(MyBase.SelectedItem)
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not mSetting AndAlso (SelectedIndex < 0 OrElse GetItemText(MyBase.SelectedItem) <> Text) Then ChangeValue(Text)
            MyBase.OnTextChanged(e)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties = New RepositoryItemCheckEdit(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit

        ''' <summary>Set through CheckState, so that CheckStateChanged is raised as well as CheckedChanged.</summary>
        Public Shadows Property Checked As Boolean
            Get
                Return MyBase.Checked
            End Get
            Set(ByVal value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' A column of radio buttons, one per item of Properties.Items. SelectedIndex and EditValue (the selected
    ''' item's value) are kept in step; setting EditValue selects the first item with an equal value (numbers
    ''' compare by value). SelectedIndexChanged is raised before EditValueChanged.
    ''' </summary>
    Public Class RadioGroup
        Inherits Panel

        Private mSelectedIndex As Integer = -1
        Private mEditValue As Object
        Private ReadOnly mButtons As New List(Of RadioButton)

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler

        Public Sub New()
            Properties = New RepositoryItemRadioGroup(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup

        Public Property SelectedIndex As Integer
            Get
                Return mSelectedIndex
            End Get
            Set(ByVal value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then value = -1
                SelectItem(value, If(value < 0, Nothing, Properties.Items(value).Value))
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return mEditValue
            End Get
            Set(ByVal value As Object)
                Dim index As Integer = -1
                For i As Integer = 0 To Properties.Items.Count - 1
                    If SameValue(Properties.Items(i).Value, value) Then index = i : Exit For
                Next
                SelectItem(index, value)
            End Set
        End Property

        Private Shared Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            If Object.Equals(a, b) Then Return True
            Return IsNumeric(a) AndAlso IsNumeric(b) AndAlso CDbl(a) = CDbl(b)
        End Function

        Private Sub SelectItem(ByVal index As Integer, ByVal value As Object)
            Dim indexChanged As Boolean = (index <> mSelectedIndex)
            Dim valueChanged As Boolean = Not Object.Equals(value, mEditValue)
            mSelectedIndex = index
            mEditValue = value
            For i As Integer = 0 To mButtons.Count - 1
                mButtons(i).Checked = (i = index)
            Next
            If indexChanged Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
            If valueChanged Then RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Rebuilds the buttons after the items change.</summary>
        Friend Sub ItemsChanged()
            For Each b As RadioButton In mButtons
                b.Dispose()
            Next
            mButtons.Clear()
            For i As Integer = 0 To Properties.Items.Count - 1
                Dim item As RadioGroupItem = Properties.Items(i)
                Dim b As New RadioButton With {.Text = item.Description, .Enabled = item.Enabled, .AutoCheck = False, .Checked = (i = mSelectedIndex), .Tag = i}
                AddHandler b.Click, Sub(sender, e) SelectedIndex = CInt(DirectCast(sender, RadioButton).Tag)
                mButtons.Add(b)
                Controls.Add(b)
            Next
            If mSelectedIndex >= mButtons.Count Then SelectedIndex = -1
            PerformLayout()
        End Sub

        Friend Sub ItemEnabledChanged(ByVal item As RadioGroupItem)
            Dim i As Integer = Properties.Items.IndexOf(item)
            If i >= 0 AndAlso i < mButtons.Count Then mButtons(i).Enabled = item.Enabled
        End Sub

        ''' <summary>Stacks the buttons in one column, each with an equal share of the height.</summary>
        Protected Overrides Sub OnLayout(ByVal e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If mButtons.Count = 0 Then Return
            Dim h As Integer = ClientSize.Height \ mButtons.Count
            For i As Integer = 0 To mButtons.Count - 1
                mButtons(i).SetBounds(4, i * h, Math.Max(ClientSize.Width - 4, 0), h)
            Next
        End Sub
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar

        Public Sub New()
            Properties = New RepositoryItemProgressBar(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemProgressBar

        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(ByVal value As Integer)
                ' A value outside Minimum to Maximum throws here, as ProgressBar.Value does;
                ' DevExpress's ProgressBarControl keeps its Position within that range instead.
                Me.Value = value
            End Set
        End Property
    End Class

    Public Class MarqueeProgressBarControl
        Inherits ProgressBar

        Public Sub New()
            Style = ProgressBarStyle.Marquee
            Properties = New RepositoryItemMarqueeProgressBar(Me)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemMarqueeProgressBar

        ''' <summary>The text the designer gives the bar; a marquee bar shows no value.</summary>
        Public Property EditValue As Object
    End Class

    ''' <summary>Message boxes; the look-and-feel argument is accepted and not needed.</summary>
    Public NotInheritable Class XtraMessageBox
        ''' <summary>
        ''' Setting this has no effect here. In DevExpress it makes XtraMessageBox draw its boxes
        ''' with the application's skin instead of the plain Windows look.
        ''' </summary>
        Public Shared Property AllowCustomLookAndFeel As Boolean

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

        ''' <summary>
        ''' DevExpress paints the box in the skin of the given look and feel; here every overload
        ''' shows the same plain Windows message box.
        ''' </summary>
        Public Shared Function Show(ByVal lookAndFeel As UserLookAndFeel, ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Style3D
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum StyleIndeterminate
        Grayed
        Unchecked
    End Enum

    Public Class EditorButton
        Public Sub New()
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Property Kind As ButtonPredefines
    End Class

    Public Class RadioGroupItem
        Private mEnabled As Boolean = True
        Friend Owner As RadioGroup

        Public Sub New()
        End Sub

        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public Property Value As Object
        Public Property Description As String

        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(ByVal value As Boolean)
                mEnabled = value
                If Owner IsNot Nothing Then Owner.ItemEnabledChanged(Me)
            End Set
        End Property
    End Class

    ''' <summary>The items of a RadioGroup; every change rebuilds the group's buttons.</summary>
    Public Class RadioGroupItemCollection
        Inherits Collection(Of RadioGroupItem)

        Private ReadOnly mOwner As RadioGroup

        Public Sub New(ByVal owner As RadioGroup)
            mOwner = owner
        End Sub

        Public Sub AddRange(ByVal items As RadioGroupItem())
            For Each item As RadioGroupItem In items
                MyBase.InsertItem(Count, item)
                item.Owner = mOwner
            Next
            mOwner.ItemsChanged()
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As RadioGroupItem)
            MyBase.InsertItem(index, item)
            item.Owner = mOwner
            mOwner.ItemsChanged()
        End Sub

        ''' <summary>
        ''' Only inserts and removals rebuild the buttons. Clear and replacing an item by index
        ''' leave the old buttons and their Owner links in place here. DevExpress's RadioGroup
        ''' always shows its items as they currently are.
        ''' </summary>
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            mOwner.ItemsChanged()
        End Sub
    End Class

End Namespace
