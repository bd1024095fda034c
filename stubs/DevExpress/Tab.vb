' Replacement for the DevExpress WinForms suite (DevExpress.XtraTab), which can't be had here.
' XtraTabControl and XtraTabPage are the WinForms TabControl and TabPage with the members the designers set.

Imports System.ComponentModel
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private mShowTabHeader As DefaultBoolean = DefaultBoolean.Default
        Private mPadding As Padding

        ''' <summary>
        ''' This Appearance has no owner, so its font and colours reach no control, unlike
        ''' DevExpress.
        ''' </summary>
        Public Shadows ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Shadows Property Padding As Padding
            Get
                Return mPadding
            End Get
            Set(ByVal value As Padding)
                mPadding = value
                MyBase.Padding = New Point(value.Left, value.Top)
            End Set
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        ''' <summary>False hides the tab headers: the pages are then switched only through SelectedTabPage.</summary>
        Public Property ShowTabHeader As DefaultBoolean
            Get
                Return mShowTabHeader
            End Get
            Set(ByVal value As DefaultBoolean)
                ' Only False acts; setting True or Default afterwards leaves the headers hidden,
                ' whereas DevExpress shows them again.
                mShowTabHeader = value
                If value = DefaultBoolean.False Then
                    MyBase.Appearance = TabAppearance.FlatButtons
                    ItemSize = New Size(0, 1)
                    SizeMode = TabSizeMode.Fixed
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Public ReadOnly Property Appearance As New PageAppearance
    End Class

    Public Class PageAppearance
        Public ReadOnly Property PageClient As New AppearanceObject
    End Class

End Namespace
