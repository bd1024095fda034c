Namespace TELBENEXProjects

    ''' <summary>
    ''' One project, the content of an .axp file. AIRXXML.IO saves and loads it whole with the
    ''' XmlSerializer, so every member is a public read/write property. The panels bind to the
    ''' objects held here at bind time, so replacing one of them needs a new RefreshBinding.
    ''' </summary>
    Public Class TELBENEXProject
        Public Property TELBENEXProjectInfo As New ProjectInfo
        Public Property TELBENEXSubmitterInfo As New SubmitterInfo
        Public Property TELBENEXDesignConditions As New DesignConditions
        Public Property TELBENEXGlobalPD As New GlobalPD
        Public Property ProjectChanged As Boolean
    End Class

    Public Class ProjectInfo
        Public Property Name As String = ""
        Public Property ID As String = ""
        Public Property Location As String = ""
        Public Property Engineer As String = ""
        Public Property Contractor As String = ""
        ''' <summary>
        ''' Bound to a date editor, so a new project starts on today's date rather than 1/1/0001.
        ''' </summary>
        Public Property ProjectDate As Date = Date.Today
    End Class

    Public Class SubmitterInfo
        Public Property CompanyName As String = ""
        Public Property CompanyAddress As String = ""
        Public Property CompanyCity As String = ""
        Public Property CompanyState As String = ""
        Public Property CompanyZip As String = ""
        Public Property CompanyContact As String = ""
        Public Property CompanyPhone As String = ""
        Public Property CompanyPhoneExt As String = ""
        Public Property CompanyFax As String = ""
        Public Property CompanyFaxExt As String = ""
        Public Property CompanyEmail As String = ""
        Public Property CompanyWebsite As String = ""
    End Class

    ''' <summary>
    ''' The units of the project. ModelArrayList is a List(Of clsUnit) because the output code
    ''' casts it to that type.
    ''' </summary>
    Public Class GlobalPD
        Public Property ModelArrayList As New List(Of clsUnit)
        Public Property Metric As Boolean
    End Class

    ''' <summary>
    ''' Stored in imperial units: temperatures in F, humidity ratios as WetBulbHR returns them,
    ''' elevation in ft, EERs in Btu/Wh, fuel in $/MMBtu, electricity in $/kWh and demand in $/kW.
    ''' A new project operates every month and every 4-hour period of a five-day week, heats with
    ''' fossil fuel and has typical prices, so the energy and economic panels have figures to work
    ''' with before the user edits them. WeatherCity and WeatherState stay Nothing until a city is
    ''' picked, which the design conditions panel tests for.
    ''' </summary>
    Public Class DesignConditions
        Public Property SummerDBOutdoor As Double
        Public Property SummerWBOutdoor As Double
        Public Property SummerDBIndoor As Double
        Public Property SummerWBIndoor As Double
        Public Property WinterDBOutdoor As Double
        Public Property WinterWBOutdoor As Double
        Public Property WinterDBIndoor As Double
        Public Property WinterWBIndoor As Double
        Public Property SummerHROutdoor As Double
        Public Property SummerHRIndoor As Double
        Public Property WinterHROutdoor As Double
        Public Property WinterHRIndoor As Double
        Public Property Elevation As Double
        Public Property WeatherCity As String
        Public Property WeatherState As String

        ''' <summary>0 none, 1 preheat.</summary>
        Public Property optFrost As Integer
        Public Property ControlTemperature As Double
        Public Property ControlCapacity As Double

        ''' <summary>0 fossil fuel, 1 electric heat pump, 2 electric resistance.</summary>
        Public Property FuelIndex As Integer
        Public Property HeatingEfficiency As Double = 80
        Public Property HeatingEER As Double = 10.24
        Public Property CoolingEER As Double = 10
        Public Property FuelCost As Double = 10
        Public Property SummerElecCost As Double = 0.1
        Public Property WinterElecCost As Double = 0.1
        Public Property SummerDemandCost As Double = 10
        Public Property chkTOD As Boolean
        Public Property TOD0 As Double = 0.1
        Public Property TOD1 As Double = 0.1
        Public Property TOD2 As Double = 0.1
        Public Property TOD3 As Double = 0.1
        Public Property TOD4 As Double = 0.1
        Public Property TOD5 As Double = 0.1

        Public Property chkJanuary As Boolean = True
        Public Property chkFebruary As Boolean = True
        Public Property chkMarch As Boolean = True
        Public Property chkApril As Boolean = True
        Public Property chkMay As Boolean = True
        Public Property chkJune As Boolean = True
        Public Property chkJuly As Boolean = True
        Public Property chkAugust As Boolean = True
        Public Property chkSeptember As Boolean = True
        Public Property chkOctober As Boolean = True
        Public Property chkNovember As Boolean = True
        Public Property chkDecember As Boolean = True
        Public Property chkMid4AM As Boolean = True
        Public Property chk4AM8Am As Boolean = True
        Public Property chk8AMNoon As Boolean = True
        Public Property chkNoon4PM As Boolean = True
        Public Property chk4PM8PM As Boolean = True
        Public Property chk8PMMid As Boolean = True
        ''' <summary>0 five days a week, 1 six, 2 seven.</summary>
        Public Property DaysIndex As Integer
    End Class

End Namespace
