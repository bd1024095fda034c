''' <summary>
''' Holds two shared, publicly writable string values with preset values.
''' </summary>
Public Class GlobalConstants
    Public Shared gloAName As String = "Meldalor"
    Public Shared gloAFileName As String = ""
End Class
