Imports System.Xml
Imports System.Xml.Serialization

Namespace Global.AIRXXML

    ''' <summary>
    ''' Reads and writes the program's data as XML with the XmlSerializer of the given type. With
    ''' inDataFolder True, a file name is taken inside the data folder, Documents\MeldaLor ERC 5.0;
    ''' with False it is used as it is (a project file's full path, for example).
    ''' </summary>
    Public NotInheritable Class IO

        Private Shared Function FullName(ByVal fileName As String, ByVal inDataFolder As Boolean) As String
            If Not inDataFolder Then Return fileName
            Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\MeldaLor ERC 5.0\" & fileName
        End Function

        ''' <summary>
        ''' Returns the object read from the file, or Nothing when the file is missing, unreadable
        ''' or does not hold that type; callers test the result with TypeOf or Is Nothing.
        ''' </summary>
        Public Shared Function GetConfigData(ByVal fileName As String, ByVal t As Type, ByVal inDataFolder As Boolean) As Object
            Try
                Using reader As New System.IO.StreamReader(FullName(fileName, inDataFolder))
                    Return New XmlSerializer(t).Deserialize(reader)
                End Using
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        ''' <summary>
        ''' Writes obj over any existing file. Errors (a missing folder, a locked file) reach the
        ''' caller.
        ''' </summary>
        Public Shared Sub SaveConfigData(ByVal fileName As String, ByVal obj As Object, ByVal t As Type, ByVal inDataFolder As Boolean)
            Using writer As New System.IO.StreamWriter(FullName(fileName, inDataFolder), False, System.Text.Encoding.UTF8)
                Dim xs As New XmlSerializer(t)
                xs.Serialize(writer, obj)
            End Using
        End Sub

        ''' <summary>
        ''' Reads a data service answer. target is replaced only when the document holds type t,
        ''' so callers can test it with TypeOf afterwards.
        ''' </summary>
        Public Shared Sub GetConfigDataFromDocument(ByRef target As Object, ByVal doc As XmlDocument, ByVal t As Type)
            Try
                target = New XmlSerializer(t).Deserialize(New XmlNodeReader(doc))
            Catch ex As InvalidOperationException
            End Try
        End Sub

    End Class

End Namespace
