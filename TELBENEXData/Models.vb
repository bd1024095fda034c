Namespace TELBENEXModels

    ''' <summary>
    ''' A wheel model from Models.xml. IsCustom marks entries made locally, which survive a data
    ''' update.
    ''' </summary>
    Public Class Model
        Public Property ID As Integer
        Public Property ModelName As String = ""
        Public Property IsCustom As Boolean
        Public Property ModelData As New ModelData
    End Class

    ''' <summary>
    ''' Rating data of one wheel. The A coefficients give latent and sensible effectiveness as
    ''' A1 + A2 r + A3 m + A4 (r m)^0.5 + A5 (r m)^0.25, r the flow ratio (at most 1) and m the
    ''' smaller flow in cfm; B1 is the core pressure drop in in. w.c. per cfm and MAXDELTA the
    ''' allowed drop. Flows are per wheel, in cfm; wheel dimensions in inches; VOIDFRACTION a
    ''' fraction. Purge marks a channel matrix with a purge sector.
    ''' </summary>
    Public Class ModelData
        Public Property A1LAT As Double
        Public Property A2LAT As Double
        Public Property A3LAT As Double
        Public Property A4LAT As Double
        Public Property A5LAT As Double
        Public Property A1SENS As Double
        Public Property A2SENS As Double
        Public Property A3SENS As Double
        Public Property A4SENS As Double
        Public Property A5SENS As Double
        Public Property B1 As Double
        Public Property MAXDELTA As Double
        Public Property MINFLOW As Double
        Public Property MAXFLOW As Double
        Public Property MINSUGGFLOW As Double
        Public Property MAXSUGGFLOW As Double
        Public Property SEALDIM As Double
        Public Property WHEELOD As Double
        Public Property WHEELID As Double
        Public Property WHEELDEPTH As Double
        Public Property SPACING As Double
        Public Property VOIDFRACTION As Double
        Public Property WHEELRPM As Double
        Public Property NUMSPOKES As Integer
        Public Property Purge As Boolean
    End Class

End Namespace

Namespace AIRXOEMModels

    ''' <summary>
    ''' A model as one OEM sells it: a wheel model (TelbeNexModelID) with its wheel count, flow
    ''' range and plenum set-up. SupplyPlenum is "oa" or "sa", ExhaustPlenum "ra" or "ea", and
    ''' FanSetup one of "pull-pull", "push-push" or "pushs-pulle"; the leakage calculations refuse
    ''' any other fan setup.
    ''' </summary>
    Public Class OEMModel
        Public Property ID As Integer
        Public Property OEMModelName As String = ""
        Public Property TelbeNexModelID As Integer
        Public Property Purge As Boolean
        Public Property IsCustom As Boolean
        Public Property Wheels As Integer = 1
        Public Property MinCFM As Double
        Public Property MaxCFM As Double
        Public Property SupplyPlenum As String = ""
        Public Property ExhaustPlenum As String = ""
        Public Property SupplyPressure As Double
        Public Property ExhaustPressure As Double
        Public Property PurgeAngle As Double
        Public Property FanSetup As String = ""
    End Class

End Namespace

''' <summary>
''' The content of Models.xml. The lookups return Nothing when no entry matches.
''' </summary>
Public Class ModelsCollection
    Public Property ModelArrayList As New List(Of TELBENEXModels.Model)

    ''' <summary>
    ''' By default id is the model's ID; with byID False it is the position in the list.
    ''' </summary>
    Public Function Model(ByVal id As Integer, Optional ByVal byID As Boolean = True) As TELBENEXModels.Model
        If Not byID Then Return ModelArrayList(id)
        Return ModelArrayList.Find(Function(m) m.ID = id)
    End Function

    Public Sub AddModel(ByVal m As TELBENEXModels.Model)
        ModelArrayList.Add(m)
    End Sub

    Public Sub ClearModels()
        ModelArrayList.Clear()
    End Sub
End Class

''' <summary>
''' The content of OEMModels_&lt;company reg code&gt;.xml, or the entries built from the models
''' when the customer has none. The lookups return Nothing when no entry matches.
''' </summary>
Public Class OEMModelsCollection
    Public Property OEMModelArrayList As New List(Of AIRXOEMModels.OEMModel)

    ''' <summary>
    ''' By default id is the entry's ID; with byID False it is the position in the list.
    ''' </summary>
    Public Function OEMModel(ByVal id As Integer, Optional ByVal byID As Boolean = True) As AIRXOEMModels.OEMModel
        If Not byID Then Return OEMModelArrayList(id)
        Return OEMModelArrayList.Find(Function(m) m.ID = id)
    End Function

    ''' <summary>The entry with this OEMModelName, as the unit grid shows it.</summary>
    Public Function OEMModel(ByVal name As String) As AIRXOEMModels.OEMModel
        Return OEMModelArrayList.Find(Function(m) m.OEMModelName = name)
    End Function

    Public Sub AddModel(ByVal m As AIRXOEMModels.OEMModel)
        OEMModelArrayList.Add(m)
    End Sub

    Public Sub ClearModels()
        OEMModelArrayList.Clear()
    End Sub
End Class
