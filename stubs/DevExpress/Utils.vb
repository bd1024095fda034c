' Replacement for the DevExpress WinForms suite (DevExpress.Utils, LookAndFeel, Skins, UserSkins), which can't
' be had here. Skins do not exist in this replacement: look-and-feel and appearance objects hold the values the
' designers set, and an appearance tied to a control passes its font and colours on to that control.

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
    End Class

    ''' <summary>
    ''' Font, colours and text options of a control or a part of it. With an owner, Font, ForeColor and
    ''' BackColor (other than Transparent) are set on the owner as well.
    ''' </summary>
    Public Class AppearanceObject
        Private ReadOnly mOwner As Control
        Private mFont As Font
        Private mForeColor As Color
        Private mBackColor As Color

        Public Sub New()
        End Sub

        Public Sub New(ByVal owner As Control)
            mOwner = owner
        End Sub

        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
        Public Property BackColor2 As Color

        Public Property Font As Font
            Get
                Return mFont
            End Get
            Set(ByVal value As Font)
                mFont = value
                If mOwner IsNot Nothing Then mOwner.Font = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return mForeColor
            End Get
            Set(ByVal value As Color)
                mForeColor = value
                If mOwner IsNot Nothing Then mOwner.ForeColor = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                mBackColor = value
                If mOwner IsNot Nothing AndAlso value <> Color.Transparent Then mOwner.BackColor = value
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class UserLookAndFeel
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel

        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True

        Public Sub SetSkinStyle(ByVal skinName As String)
            Me.SkinName = skinName
        End Sub
    End Class

End Namespace

Namespace DevExpress.Skins

    Public NotInheritable Class SkinManager
        ''' <summary>Forms are drawn by WinForms here, so there are no form skins to switch on.</summary>
        Public Shared Sub EnableFormSkins()
        End Sub
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public NotInheritable Class BonusSkins
        ''' <summary>There are no skin assemblies here, so there is nothing to register.</summary>
        Public Shared Sub Register()
        End Sub
    End Class

End Namespace
