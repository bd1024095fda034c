''' <summary>
''' Base user control that keeps plain state for hosted panels: title, close permission, binding
''' flag, input/output role and a close button list. It has empty overridable hooks for refreshing
''' bindings, closing and reacting to changes, which derived controls override. All state sits in
''' private fields behind properties, apart from the public pcloseFrm.
''' </summary>
Public Class TelbeNexBaseForm
  Inherits DevExpress.XtraEditors.XtraUserControl

  Private pHasBinding As Boolean = False
  Private pCanClose As Boolean = True

  ''' <summary>
  ''' This is public and is also the backing field of closeFrm, so writes through either are seen by
  ''' both.
  ''' </summary>
  Public pcloseFrm As Boolean

  Private pTitle As String = ""
  Private pCloseButtons As ArrayList
  Private pIsInput As Boolean = False
  Private pIsOutput As Boolean = False

  Public Property HasProjectBindings() As Boolean
    Get
      Return pHasBinding
    End Get
    Set(ByVal Value As Boolean)
      pHasBinding = Value
    End Set
  End Property

  Public Property CanClose() As Boolean
    Get
      Return pCanClose
    End Get
    Set(ByVal Value As Boolean)
      pCanClose = Value
    End Set
  End Property

  Public Property closeFrm() As Boolean
    Get
      Return pcloseFrm
    End Get
    Set(ByVal Value As Boolean)
      pcloseFrm = Value
    End Set
  End Property

  ''' <summary>
  ''' These hooks do nothing here, so calling them on a control that does not override them has no
  ''' effect.
  ''' </summary>
  Public Overridable Sub RefreshBinding()

  End Sub

  Public Overridable Sub CloseMethod()

  End Sub

  Public Overridable Sub ChangedSIIP()

  End Sub

  Public Property Title() As String
    Get
      Return pTitle
    End Get
    Set(ByVal Value As String)
      pTitle = Value
    End Set
  End Property

  Public Property CloseButtons() As ArrayList
    Get
      ' Created on first read, so the getter never returns Nothing unless the setter has stored
      ' Nothing, which is then replaced on the next read; 3 is only the starting capacity.
      If pCloseButtons Is Nothing Then
        pCloseButtons = New ArrayList(3)
      End If
      Return pCloseButtons
    End Get
    Set(ByVal Value As ArrayList)
      pCloseButtons = Value
    End Set
  End Property

  Public Property IsInput() As Boolean
    Get
      Return pIsInput
    End Get
    Set(ByVal Value As Boolean)
      pIsInput = Value
    End Set
  End Property

  Public Property IsOutput() As Boolean
    Get
      Return pIsOutput
    End Get
    Set(ByVal Value As Boolean)
      pIsOutput = Value
    End Set
  End Property

End Class
