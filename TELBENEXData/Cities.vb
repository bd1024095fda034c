Imports System.Xml.Serialization

Namespace AIRXCities

    ''' <summary>
    ''' A weather city from Cities.xml. Elevation is in ft. IsCustom marks cities made locally,
    ''' which survive a data update.
    ''' </summary>
    Public Class City
        Public Property City As String = ""
        Public Property State As String = ""
        Public Property Elevation As Double
        Public Property IsCustom As Boolean
        Public Property DesignData As New DesignData
        Public Property MonthlyWeather As New MonthlyWeather
    End Class

    ''' <summary>
    ''' The eight design temperatures in F, and the whole year's temperature bins, whose range
    ''' sets the bins of the energy analysis.
    ''' </summary>
    Public Class DesignData
        Public Property SummerDBOutdoor As Double
        Public Property SummerWBOutdoor As Double
        Public Property SummerDBIndoor As Double
        Public Property SummerWBIndoor As Double
        Public Property WinterDBOutdoor As Double
        Public Property WinterWBOutdoor As Double
        Public Property WinterDBIndoor As Double
        Public Property WinterWBIndoor As Double
        Public Property Temps As New TemperatureData
    End Class

    ''' <summary>
    ''' Temperature bins, warmest first. The energy analysis reads at most 30 rows a month.
    ''' </summary>
    Public Class TemperatureData
        Public Property TemperatureData As New List(Of TemperatureBin)

        Public ReadOnly Property RowCount As Integer
            Get
                Return TemperatureData.Count
            End Get
        End Property
    End Class

    ''' <summary>
    ''' One 5 F bin of dry bulbs from TLS up to TU (the energy analysis works at its centre,
    ''' TLS + 2.5). HR1 to HR6 are the hours spent in the bin in each 4-hour period of the day
    ''' (midnight-4 AM first), and WB1 to WB6 the mean coincident wet bulb in F for those hours.
    ''' Stored as attributes, one short element per bin.
    ''' </summary>
    Public Class TemperatureBin
        <XmlAttribute> Public Property TLS As Double
        <XmlAttribute> Public Property TU As Double
        <XmlAttribute> Public Property HR1 As Double
        <XmlAttribute> Public Property HR2 As Double
        <XmlAttribute> Public Property HR3 As Double
        <XmlAttribute> Public Property HR4 As Double
        <XmlAttribute> Public Property HR5 As Double
        <XmlAttribute> Public Property HR6 As Double
        <XmlAttribute> Public Property WB1 As Double
        <XmlAttribute> Public Property WB2 As Double
        <XmlAttribute> Public Property WB3 As Double
        <XmlAttribute> Public Property WB4 As Double
        <XmlAttribute> Public Property WB5 As Double
        <XmlAttribute> Public Property WB6 As Double
    End Class

    ''' <summary>
    ''' The bins of each month, January first.
    ''' </summary>
    Public Class MonthlyWeather
        Public Property Months As New List(Of TemperatureData)

        Public Function MonthTemps(ByVal month As GlobalStatics.MonthNames) As TemperatureData
            Return Months(month - 1)
        End Function
    End Class

End Namespace

''' <summary>
''' The content of Cities.xml. City returns Nothing when no city has both names.
''' </summary>
Public Class CitiesCollection
    Public Property CityArrayList As New List(Of AIRXCities.City)

    Public Function City(ByVal cityName As String, ByVal stateName As String) As AIRXCities.City
        Return CityArrayList.Find(Function(c) c.City = cityName AndAlso c.State = stateName)
    End Function

    Public Sub AddCity(ByVal c As AIRXCities.City)
        CityArrayList.Add(c)
    End Sub

    Public Sub ClearCities()
        CityArrayList.Clear()
    End Sub
End Class
