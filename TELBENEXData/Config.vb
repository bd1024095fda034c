Namespace TELBENEXCustomers

    ''' <summary>
    ''' The registered customer (Customer.xml). A TELBENEXCustomerID of -1 means unregistered: the
    ''' program then keeps its own branding. TELBENEXCompanyRegCode names the customer's files
    ''' (Logo_&lt;code&gt;.bmp, OEMModels_&lt;code&gt;.xml); UseOEMModels says whether those OEM models
    ''' are used instead of entries built from the standard models. Logo holds image file bytes.
    ''' </summary>
    Public Class TELBENEXCustomer
        Public Property TELBENEXCustomerID As Integer = -1
        Public Property TELBENEXCustomerName As String = ""
        Public Property TELBENEXCompanyRegCode As Integer
        Public Property UseOEMModels As Boolean
        Public Property Tagline As String = ""
        Public Property Address As String = ""
        Public Property City As String = ""
        Public Property State As String = ""
        Public Property Zip As String = ""
        Public Property Phone As String = ""
        Public Property Fax As String = ""
        Public Property Email As String = ""
        Public Property Website As String = ""
        Public Property Logo As Byte()
    End Class

End Namespace

Namespace TELBENEXVersions

    ''' <summary>
    ''' The data service's version answer: its data version number, and which kinds of data
    ''' changed since the version the client sent.
    ''' </summary>
    Public Class Versions
        Public Property VersionNumber As Integer
        Public Property Model As Boolean
        Public Property ModelData As Boolean
        Public Property Cities As Boolean
        Public Property CityDesignData As Boolean
        Public Property MonthlyTemperatures As Boolean
        Public Property YearlyTemperatures As Boolean
    End Class

End Namespace

''' <summary>
''' The program's settings, TELBENEXAppConfig.xml. DefaultCity is stored whole, as a copy of the
''' city picked from the loaded cities.
''' </summary>
Public Class TELBENEXAppConfig
    Public Property DefaultCity As AIRXCities.City
    Public Property RegCode As String
    Public Property CurrentVersionNumber As Integer
    Public Property LastUpdate As Date
    Public Property LastUpdateCheck As Date
End Class

Public NotInheritable Class GlobalStatics
    Public Enum MonthNames
        January = 1
        February
        March
        April
        May
        June
        July
        August
        September
        October
        November
        December
    End Enum
End Class
