''' <summary>
''' Converts values between the imperial units the program works in and the metric values it shows
''' when gloMetric is set; with the flag clear, every function returns its input unchanged. The
''' DisplayTo functions read user text through Val and scale it into working units, and the
''' ToDisplay functions scale working values back out for showing. Most form inverse pairs whose
''' factors cancel, so a value sent through both returns unchanged. Each call reads gloMetric when
''' it runs, so switching the flag changes later results but not values already converted.
''' </summary>
Public Class AXConversions
  Public Shared Function DisplayToArea(ByVal A As String) As Double
    'Conversion to coil dimension in ft^2
    If gloMetric Then
      ' The divisor is 0.3048 squared, matching AreaToDisplay, so 9.290304 in gives 100.
      DisplayToArea = Val(A) / 0.09290304
    Else
      DisplayToArea = Val(A)
    End If
  End Function

  Public Shared Function DisplayToVolumeFlow(ByVal F As String) As Double
    'Conversion to flow in cfm
    If gloMetric Then
      ' Multiplies by 35.31 and divides by 60, so 60 in gives 35.31; VolumeFlowToDisplay reverses
      ' both steps.
      DisplayToVolumeFlow = Val(F) * 35.31 / 60
    Else
      DisplayToVolumeFlow = Val(F)
    End If
  End Function

  Public Shared Function DisplayToHeating(ByVal P As String) As Double
    If gloMetric Then
      DisplayToHeating = Val(P) * 3413
    Else
      DisplayToHeating = Val(P)
    End If
  End Function

  Public Shared Function DisplayToLength(ByVal L As String) As Double
    If gloMetric Then
      DisplayToLength = Val(L) / 0.3048
    Else
      DisplayToLength = Val(L)
    End If
  End Function

  Public Shared Function DisplayToPower(ByVal P As String) As Double
    If gloMetric Then
      DisplayToPower = Val(P) / 0.746
    Else
      DisplayToPower = Val(P)
    End If
  End Function

  Public Shared Function DisplayToPressure(ByVal P As String) As Double
    If gloMetric Then
      DisplayToPressure = Val(P) / 249
    Else
      DisplayToPressure = Val(P)
    End If
  End Function

  Public Shared Function DisplayToVelocity(ByVal V As String) As Double
    If gloMetric Then
      ' Scales by 60 and divides by 0.3048, the reverse of VelocityToDisplay, so 0.3048 in gives
      ' 60.
      DisplayToVelocity = Val(V) * 60 / 0.3048
    Else
      DisplayToVelocity = Val(V)
    End If
  End Function

  Public Shared Function DisplayToVolume(ByVal V As String) As Double
    If gloMetric Then
      DisplayToVolume = Val(V) / 0.028316846592000004
    Else
      DisplayToVolume = Val(V)
    End If
  End Function

  Public Shared Function DisplayToWeight(ByVal W As String) As Double
    If gloMetric Then
      DisplayToWeight = Val(W) / 0.45359
    Else
      DisplayToWeight = Val(W)
    End If
  End Function

  Public Shared Function TemperatureToDisplay(ByVal T As Double) As Double
    If gloMetric Then
      ' Example: 68 gives (68 - 32) * 5 / 9 = 20, and DisplayToTemperature("20") gives 20 * 1.8 +
      ' 32 = 68 back.
      TemperatureToDisplay = (T - 32) * 5 / 9
    Else
      TemperatureToDisplay = T
    End If
  End Function

  Public Shared Function AreaToDisplay(ByVal A As Double) As Double
    'Conversion to display dimension (default English) that measured as area.
    If gloMetric Then
      AreaToDisplay = A * 0.3048 * 0.3048
    Else
      AreaToDisplay = A
    End If
  End Function

  Public Shared Function LengthToDisplay(ByVal L As Double) As Double
    If gloMetric Then
      LengthToDisplay = L * 0.3048
    Else
      LengthToDisplay = L
    End If
  End Function

  Public Shared Function VolumeFlowToDisplay(ByVal F As Double) As Double
    If gloMetric Then
      VolumeFlowToDisplay = F * 60 / 35.31
    Else
      VolumeFlowToDisplay = F
    End If

  End Function

  Public Shared Function VolumeToDisplay(ByVal V As Double) As Double
    If gloMetric Then
      VolumeToDisplay = V * 0.028316846592000004
    Else
      VolumeToDisplay = V
    End If
  End Function

  Public Shared Function PowerToDisplay(ByVal P As Double) As Double
    If gloMetric Then
      PowerToDisplay = P * 0.746
    Else
      PowerToDisplay = P
    End If
  End Function

  Public Shared Function HeatingToDisplay(ByVal P As Double) As Double
    If gloMetric Then
      HeatingToDisplay = P / 3413
    Else
      HeatingToDisplay = P
    End If
  End Function

  Public Shared Function PressureToDisplay(ByVal P As Double) As Double
    If gloMetric Then
      PressureToDisplay = P * 249
    Else
      PressureToDisplay = P
    End If
  End Function

  Public Shared Function VelocityToDisplay(ByVal V As Double) As Double
    If gloMetric Then
      VelocityToDisplay = V * 0.3048 / 60
    Else
      VelocityToDisplay = V
    End If
  End Function

  Public Shared Function WeightToDisplay(ByVal W As Double) As Double
    If gloMetric Then
      WeightToDisplay = W * 0.45359
    Else
      WeightToDisplay = W
    End If
  End Function

  ''' <summary>
  ''' Unlike the other DisplayTo functions, this one also adds an offset, so 0 in gives 32 rather
  ''' than 0.
  ''' </summary>
  Public Shared Function DisplayToTemperature(ByVal T As String) As Double
    If gloMetric Then
      DisplayToTemperature = Val(T) * 1.8 + 32
    Else
      DisplayToTemperature = Val(T)
    End If
  End Function

  Public Shared Function DisplayToLoad(ByVal Load As String) As Double
    If gloMetric Then
      ' Here the shown value is multiplied on the way in, while most DisplayTo functions divide,
      ' and LoadToDisplay divides by the same 2.205.
      DisplayToLoad = Val(Load) * 2.205
    Else
      DisplayToLoad = Val(Load)
    End If
  End Function

  Public Shared Function LoadToDisplay(ByVal Load As Double) As Double
    If gloMetric Then
      LoadToDisplay = Load / 2.205
    Else
      LoadToDisplay = Load
    End If
  End Function

  Public Shared Function EnthalpyToDisplay(ByVal H As Double) As Double
    If gloMetric Then
      EnthalpyToDisplay = H * 1.055 * 2.205
    Else
      EnthalpyToDisplay = H
    End If
  End Function

  Public Shared Function EnthalpyToDisplayMetricOffset(ByVal H As Double, ByVal W As Double) As Double
    If gloMetric Then
      ' Subtracts 7.68 plus 14.208 for every 7000 units of W before scaling; W = 70 gives 7.82208,
      ' so H = 30 becomes 22.17792 and then about 51.59 after multiplying by 2.326275.
      H -= (7.68 + W / 7000 * 14.208)
      EnthalpyToDisplayMetricOffset = H * 1.055 * 2.205
    Else
      EnthalpyToDisplayMetricOffset = H
    End If
  End Function
  ''' <summary>
  ''' Applies the same subtraction as EnthalpyToDisplayMetricOffset but skips the 1.055 * 2.205
  ''' factor, leaving the result in the input units.
  ''' </summary>
  Public Shared Function EnthalpyToEnthalpyMetricOffset(ByVal H As Double, ByVal W As Double) As Double
    If gloMetric Then
      H -= (7.68 + W / 7000 * 14.208)
      EnthalpyToEnthalpyMetricOffset = H
    Else
      EnthalpyToEnthalpyMetricOffset = H
    End If
  End Function

  ''' <summary>
  ''' Takes a Double rather than text, so callers must parse it themselves; it reverses
  ''' EnthalpyToDisplay but does not add back the offset subtracted by the metric offset functions.
  ''' </summary>
  Public Shared Function DisplayToEnthalpy(ByVal H As Double) As Double
    If gloMetric Then
      DisplayToEnthalpy = H / 1.055 / 2.205
    Else
      DisplayToEnthalpy = H
    End If
  End Function

  ''' <summary>
  ''' Also takes a Double, and uses 3.413 rather than the 3413 used by the heating pair.
  ''' </summary>
  Public Shared Function DisplayToEnergy(ByVal E As Double) As Double
    If gloMetric Then
      DisplayToEnergy = 3.413 * E
    Else
      DisplayToEnergy = E
    End If
  End Function

  Public Shared Function EnergyToDisplay(ByVal E As Double) As Double
    If gloMetric Then
      EnergyToDisplay = E / 3.413
    Else
      EnergyToDisplay = E
    End If
  End Function

End Class
