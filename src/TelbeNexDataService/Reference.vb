Namespace TelbeNexDataService

    ''' <summary>
    ''' Client proxy of the TELBENEX data service (SOAP 1.1, document/literal). Its address is the setting
    ''' DALVIVIO_TelbeNexDataService_TELBENEXDataService; Url changes it for one instance.
    ''' The data calls return the document the service sends (Models, Cities, OEM models, Versions, Customer).
    ''' </summary>
    <System.Web.Services.WebServiceBindingAttribute(Name:="TELBENEXDataServiceSoap", [Namespace]:="http://tempuri.org/")>
    Partial Public Class TELBENEXDataService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Each new proxy starts at the configured address; the setting is read only here, so
        ''' changing it later does not move an instance already built.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.Url = My.Settings.DALVIVIO_TelbeNexDataService_TELBENEXDataService
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>
        Public Function HelloWorld() As String
            ' Invoke sends the named operation with the argument array and returns the response
            ' values as an object array; element 0 holds the return value, cast here to String.
            Return CType(Me.Invoke("HelloWorld", New Object() {})(0), String)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>
        Public Function GetModels() As System.Xml.XmlNode
            ' A SOAP fault from the service surfaces as an exception thrown by Invoke, not as a
            ' returned node.
            Return CType(Me.Invoke("GetModels", New Object() {})(0), System.Xml.XmlNode)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>
        Public Function GetCities() As System.Xml.XmlNode
            Return CType(Me.Invoke("GetCities", New Object() {})(0), System.Xml.XmlNode)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>
        Public Function GetOEMModels(ByVal regCode As String) As System.Xml.XmlNode
            ' The argument array is matched to the operation's parameters by position, so regCode
            ' must stay its only element.
            Return CType(Me.Invoke("GetOEMModels", New Object() {regCode})(0), System.Xml.XmlNode)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>
        Public Function GetVersion(ByVal ClientVersion As Integer) As System.Xml.XmlNode
            ' ClientVersion is boxed into the argument array and sent as an integer.
            Return CType(Me.Invoke("GetVersion", New Object() {ClientVersion})(0), System.Xml.XmlNode)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>
        Public Function GetCustomer(ByVal regCode As String) As System.Xml.XmlNode
            ' Like GetOEMModels, the registration code is the single positional argument.
            Return CType(Me.Invoke("GetCustomer", New Object() {regCode})(0), System.Xml.XmlNode)
        End Function

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute()>
        Public Function GetProgramVersion() As String
            ' As in HelloWorld, no arguments are sent and the string result is element 0.
            Return CType(Me.Invoke("GetProgramVersion", New Object() {})(0), String)
        End Function
    End Class
End Namespace
