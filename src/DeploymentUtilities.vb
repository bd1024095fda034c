Imports System.Runtime.InteropServices
Imports System.Text

Namespace DeploymentUtilities

    ''' <summary>
    ''' Finds windows and buttons by their text through user32, and clicks a button, so that
    ''' another program's dialog (the ClickOnce uninstaller) can be answered.
    ''' </summary>
    Public Class DeploymentUtilsWin32

        Private Delegate Function EnumWindowsProc(ByVal hWnd As IntPtr, ByVal lParam As IntPtr) As Boolean

        <DllImport("user32.dll", CharSet:=CharSet.Auto)>
        Private Shared Function FindWindow(ByVal lpClassName As String, ByVal lpWindowName As String) As IntPtr
        End Function

        <DllImport("user32.dll")>
        Private Shared Function EnumChildWindows(ByVal hWndParent As IntPtr, ByVal lpEnumFunc As EnumWindowsProc, ByVal lParam As IntPtr) As Boolean
        End Function

        <DllImport("user32.dll", CharSet:=CharSet.Auto)>
        Private Shared Function GetWindowText(ByVal hWnd As IntPtr, ByVal lpString As StringBuilder, ByVal nMaxCount As Integer) As Integer
        End Function

        <DllImport("user32.dll", CharSet:=CharSet.Auto)>
        Private Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
        End Function

        Private Const BM_CLICK As Integer = &HF5

        ' The caption searched for and the window found by the running child enumeration.
        Private mCaption As String
        Private mFound As IntPtr

        Public Sub New()
        End Sub

        ''' <summary>
        ''' IntPtr.Zero when no top-level window has exactly this title.
        ''' </summary>
        Public Function SearchForTopLevelWindow(ByVal title As String) As IntPtr
            Return FindWindow(Nothing, title)
        End Function

        ''' <summary>
        ''' Searches every descendant of parent, not only its direct children, for a window whose
        ''' text equals caption (with any "&amp;" mnemonic). IntPtr.Zero when none matches.
        ''' </summary>
        Public Function SearchForChildWindow(ByVal parent As IntPtr, ByVal caption As String) As IntPtr
            mCaption = caption
            mFound = IntPtr.Zero
            EnumChildWindows(parent, AddressOf MatchCaption, IntPtr.Zero)
            Return mFound
        End Function

        Private Function MatchCaption(ByVal hWnd As IntPtr, ByVal lParam As IntPtr) As Boolean
            Dim text As New StringBuilder(256)
            GetWindowText(hWnd, text, text.Capacity)
            If text.ToString = mCaption Then
                mFound = hWnd
                Return False
            End If
            Return True
        End Function

        Public Shared Sub DoButtonClick(ByVal button As IntPtr)
            SendMessage(button, BM_CLICK, IntPtr.Zero, IntPtr.Zero)
        End Sub

    End Class

End Namespace
