''' <summary>
''' Moist-air relations in inch-pound units, after the ASHRAE Handbook of Fundamentals (chapter 1):
''' temperatures in F, humidity ratios in grains of water per lb of dry air, enthalpy in Btu/lb of dry
''' air from 0 F, pressure in psia. A function given no pressure (P = 0) works at the barometric
''' pressure of gloElevation.
''' </summary>
Public Module Psychrometrics
    Private Const Grains As Double = 7000.0
    ' Ratio of the molecular weights of water vapour and dry air.
    Private Const Mw As Double = 0.621945
    Private Const SeaLevel As Double = 14.696

    ''' <summary>
    ''' Standard-atmosphere pressure at an elevation in feet. 5000 ft gives 12.23 psia.
    ''' </summary>
    Public Function BarometricPressure(ByVal Elevation As Double) As Double
        Return SeaLevel * (1 - 0.0000068754 * Elevation) ^ 5.2559
    End Function

    ''' <summary>
    ''' Sets the air pressure at gloElevation and the air density, 0.075 lb/cu.ft at sea level scaled
    ''' by pressure. Flows divided by 0.075 / gloAirDensity become standard (SCFM) flows.
    ''' </summary>
    Public Sub SetAirProperties()
        gloSeaLevelBarPress = SeaLevel
        gloAirPressure = BarometricPressure(gloElevation)
        gloAirDensity = 0.075 * gloAirPressure / gloSeaLevelBarPress
    End Sub

    Private Function Pressure(ByVal P As Double) As Double
        Return If(P > 0, P, BarometricPressure(gloElevation))
    End Function

    ''' <summary>
    ''' Saturation pressure of water vapour (Hyland-Wexler): over ice below 32 F, over water above.
    ''' </summary>
    Private Function SaturationPressure(ByVal T As Double) As Double
        Dim R As Double = T + 459.67
        If T < 32 Then
            Return Math.Exp(-10214.165 / R - 4.8932428 - 0.0053765794 * R + 0.00000019202377 * R ^ 2 _
                + 0.00000000035575832 * R ^ 3 - 9.0344688E-14 * R ^ 4 + 4.1635019 * Math.Log(R))
        End If
        Return Math.Exp(-10440.397 / R - 11.29465 - 0.027022355 * R + 0.00001289036 * R ^ 2 _
            - 0.0000000024780681 * R ^ 3 + 6.5459673 * Math.Log(R))
    End Function

    ''' <summary>
    ''' Humidity ratio at relative humidity RH (a fraction, 0.8 for 80 %) and dry bulb T.
    ''' </summary>
    Public Function HumidityRatio(ByVal RH As Double, ByVal T As Double, Optional ByVal P As Double = 0) As Double
        Dim Pw As Double = RH * SaturationPressure(T)
        Return Grains * Mw * Pw / (Pressure(P) - Pw)
    End Function

    ''' <summary>
    ''' Saturation humidity ratio at T and an elevation in feet.
    ''' </summary>
    Public Function SaturationHR(ByVal T As Double, ByVal Elevation As Double) As Double
        Return HumidityRatio(1, T, BarometricPressure(Elevation))
    End Function

    ''' <summary>
    ''' Humidity ratio from dry bulb and thermodynamic wet bulb; the ice form applies below 32 F. 95 F
    ''' dry bulb and 75 F wet bulb at sea level give 98.5 grains/lb. A wet bulb too low for the dry
    ''' bulb gives a negative value.
    ''' </summary>
    Public Function WetBulbHR(ByVal Tdb As Double, ByVal Twb As Double, Optional ByVal P As Double = 0) As Double
        Dim Ws As Double = HumidityRatio(1, Twb, P) / Grains
        If Twb >= 32 Then
            Return Grains * ((1093 - 0.556 * Twb) * Ws - 0.24 * (Tdb - Twb)) / (1093 + 0.444 * Tdb - Twb)
        End If
        Return Grains * ((1220 - 0.04 * Twb) * Ws - 0.24 * (Tdb - Twb)) / (1220 + 0.444 * Tdb - 0.48 * Twb)
    End Function

    ''' <summary>
    ''' Relative humidity as a fraction; above 1 the air is supersaturated.
    ''' </summary>
    Public Function RelativeHumidity(ByVal Tdb As Double, ByVal HR As Double, Optional ByVal P As Double = 0) As Double
        Dim W As Double = HR / Grains
        Return Pressure(P) * W / (Mw + W) / SaturationPressure(Tdb)
    End Function

    ''' <summary>
    ''' Enthalpy of moist air. 95 F with 98.5 grains/lb gives 38.3 Btu/lb.
    ''' </summary>
    Public Function Enthalpy(ByVal Tdb As Double, ByVal HR As Double) As Double
        Return 0.24 * Tdb + HR / Grains * (1061 + 0.444 * Tdb)
    End Function

    ''' <summary>
    ''' Wet bulb of air at dry bulb Tdb and enthalpy H, solved by the secant method from Guess. For
    ''' supersaturated air the result lies above Tdb.
    ''' </summary>
    Public Function WetBulbTemp(ByVal Tdb As Double, ByVal H As Double, ByVal Guess As Double, Optional ByVal P As Double = 0) As Double
        Dim W As Double = Grains * (H - 0.24 * Tdb) / (1061 + 0.444 * Tdb)
        Dim T0 As Double = Guess - 1, T1 As Double = Guess
        Dim F0 As Double = WetBulbHR(Tdb, T0, P) - W, F1 As Double
        For I As Integer = 1 To 50
            F1 = WetBulbHR(Tdb, T1, P) - W
            If F1 = F0 OrElse Math.Abs(F1) < 0.000001 Then Exit For
            Dim T2 As Double = T1 - F1 * (T1 - T0) / (F1 - F0)
            T0 = T1 : F0 = F1 : T1 = T2
        Next
        Return T1
    End Function
End Module
