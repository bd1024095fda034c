' Replacement for the DevExpress WinForms suite (DevExpress.XtraEditors.Repository), which can't be had here.
' These are the Properties objects of the editors: each is tied to its editor's WinForms control and sets on it
' the values that change what the control does (read-only, border, caption, items, limits).

Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    Public Class RepositoryItem
        Implements ISupportInitialize

        Protected ReadOnly Owner As Control
        Private mReadOnly As Boolean

        Public Sub New(ByVal owner As Control)
            Me.Owner = owner
            Appearance = New AppearanceObject(owner)
        End Sub

        Public ReadOnly Property Appearance As AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel
        ''' <summary>
        ''' AutoHeight is only stored here, so the control keeps the height it is given; in
        ''' DevExpress it makes the editor fit its height to its content.
        ''' </summary>
        Public Property AutoHeight As Boolean = True

        Public Property [ReadOnly] As Boolean
            Get
                Return mReadOnly
            End Get
            Set(ByVal value As Boolean)
                mReadOnly = value
                ' ReadOnly reaches only TextBoxBase owners in this stub, so on combo, check, date
                ' and other editors the flag is just stored; DevExpress editors of every kind
                ' refuse edits when ReadOnly is set.
                If TypeOf Owner Is TextBoxBase Then DirectCast(Owner, TextBoxBase).ReadOnly = value
            End Set
        End Property

        ''' <summary>The designers bracket their settings with these; every setting here takes effect at once.</summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private mBorderStyle As BorderStyles

        Public Sub New(ByVal owner As TextBox)
            MyBase.New(owner)
        End Sub

        Public Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(ByVal value As BorderStyles)
                mBorderStyle = value
                ' Every style other than NoBorder, Default included, gives the same Fixed3D border
                ' here, while DevExpress draws its Simple, Flat, HotFlat, UltraFlat and Style3D
                ' borders differently.
                DirectCast(Owner, TextBox).BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.Fixed3D)
            End Set
        End Property
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit

        Public Sub New(ByVal owner As TextBox)
            MyBase.New(owner)
        End Sub

        Public Property ScrollBars As ScrollBars
            Get
                Return DirectCast(Owner, TextBox).ScrollBars
            End Get
            Set(ByVal value As ScrollBars)
                DirectCast(Owner, TextBox).ScrollBars = value
            End Set
        End Property
    End Class

    ''' <summary>Editors with buttons beside the text; here the WinForms control draws its own button.</summary>
    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItem

        Public Sub New(ByVal owner As Control)
            MyBase.New(owner)
        End Sub

        ''' <summary>
        ''' Buttons put in this list are kept but never shown, unlike DevExpress, where each
        ''' EditorButton in Buttons appears in the editor.
        ''' </summary>
        Public ReadOnly Property Buttons As New List(Of EditorButton)
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit

        Private mTextEditStyle As TextEditStyles

        Public Sub New(ByVal owner As ComboBox)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Items As ComboBox.ObjectCollection
            Get
                Return DirectCast(Owner, ComboBox).Items
            End Get
        End Property

        Public Property TextEditStyle As TextEditStyles
            Get
                Return mTextEditStyle
            End Get
            Set(ByVal value As TextEditStyles)
                mTextEditStyle = value
                DirectCast(Owner, ComboBox).DropDownStyle = If(value = TextEditStyles.DisableTextEditor, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        Public Sub New(ByVal owner As DateTimePicker)
            MyBase.New(owner)
            VistaTimeProperties = New RepositoryItemButtonEdit(owner)
        End Sub

        Public ReadOnly Property VistaTimeProperties As RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private mGlyphAlignment As HorzAlignment

        Public Sub New(ByVal owner As CheckBox)
            MyBase.New(owner)
        End Sub

        Public Property NullStyle As StyleIndeterminate

        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(ByVal value As String)
                Owner.Text = value
            End Set
        End Property

        ''' <summary>Far puts the box to the right of the caption.</summary>
        Public Property GlyphAlignment As HorzAlignment
            Get
                Return mGlyphAlignment
            End Get
            Set(ByVal value As HorzAlignment)
                mGlyphAlignment = value
                DirectCast(Owner, CheckBox).CheckAlign = If(value = HorzAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public Sub New(ByVal owner As RadioGroup)
            MyBase.New(owner)
            Items = New RadioGroupItemCollection(owner)
        End Sub

        Public ReadOnly Property Items As RadioGroupItemCollection
        Public Property BorderStyle As BorderStyles
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem

        Public Sub New(ByVal owner As ProgressBar)
            MyBase.New(owner)
        End Sub

        Private ReadOnly Property Bar As ProgressBar
            Get
                Return DirectCast(Owner, ProgressBar)
            End Get
        End Property

        Public Property Minimum As Integer
            Get
                Return Bar.Minimum
            End Get
            Set(ByVal value As Integer)
                Bar.Minimum = value
            End Set
        End Property

        Public Property Maximum As Integer
            Get
                Return Bar.Maximum
            End Get
            Set(ByVal value As Integer)
                Bar.Maximum = value
            End Set
        End Property

        Public Property [Step] As Integer
            Get
                Return Bar.Step
            End Get
            Set(ByVal value As Integer)
                Bar.Step = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem

        Public Sub New(ByVal owner As ProgressBar)
            MyBase.New(owner)
        End Sub

        Public Property AllowFocused As Boolean = True
    End Class

End Namespace
