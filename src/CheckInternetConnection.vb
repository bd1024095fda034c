''' <summary>
''' Asks the Windows wininet InternetGetConnectedState call whether the machine reports a connection
''' and returns that result, discarding the connection-description flags it fills in.
''' </summary>
Public Class CheckInternetConnection
    Private Declare Function InternetGetConnectedState Lib "wininet.dll" _
        (ByRef Description As Integer, ByVal ReservedValue As Integer) As Boolean

    Public Shared Function IsConnectedToInternet() As Boolean
        Dim desc As Integer
        Return InternetGetConnectedState(desc, 0)
    End Function
End Class
