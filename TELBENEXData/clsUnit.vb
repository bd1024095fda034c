''' <summary>
''' One selected unit of the project. The unit grid binds to these members by name and the project
''' file stores them, so each is a public read/write property. Flows are in cfm, pressures in
''' in. w.c., effectivenesses are fractions and FanEfficiency is a percent.
''' </summary>
Public Class clsUnit
    ''' <summary>The model id (Model.ID, OEMModel.TelbeNexModelID).</summary>
    Public Property Cassette As Integer
    ''' <summary>The OEM model id (OEMModel.ID).</summary>
    Public Property OEMmodel As Integer
    Public Property OEMmodelName As String = ""
    Public Property UnitTag As String = ""
    Public Property Sensible As Boolean
    Public Property Purge As Boolean
    Public Property Wheels As Integer = 1
    ''' <summary>1 pull-pull, 2 push-push, 3 pushs-pulle.</summary>
    Public Property FanSetup As Integer
    Public Property FanEfficiency As Double
    Public Property FanPower As Double
    Public Property OAPlenumS As Boolean
    Public Property RAPlenumS As Boolean
    Public Property NewVersion As Boolean

    Public Property TotalSupplyFlow As Double
    Public Property FreshSupplyFlow As Double
    Public Property TotalReturnFlow As Double
    Public Property ExhaustReturnFlow As Double
    Public Property ExhaustFlow As Double
    Public Property OutdoorFlow As Double
    Public Property FreshSCFM As Double
    Public Property ExhaustSCFM As Double
    Public Property WinterFreshSCFM As Double
    Public Property WinterExhaustSCFM As Double

    Public Property SupplyPressure As Double
    Public Property ReturnPressure As Double
    Public Property ExhaustPressure As Double
    Public Property OutdoorPressure As Double
    Public Property SupplyPressureDrop As Double
    Public Property ExhaustPressureDrop As Double
    Public Property PurgeAngle As Double
    Public Property EATR As Double
    Public Property OACF As Double
    Public Property Depth As Double
    Public Property Diameter As Double
    Public Property SealWidth As Double
    Public Property MinEnthalpyEffectiveness As Double
    Public Property MaxPressureDrop As Double

    Public Property LatentEffectiveness As Double
    Public Property SensibleEffectiveness As Double
    Public Property SupLatentEffectiveness As Double
    Public Property SupSensibleEffectiveness As Double
    Public Property WinterLatentEffectiveness As Double
    Public Property WinterSensibleEffectiveness As Double
    Public Property WinterSupLatentEffectiveness As Double
    Public Property WinterSupSensibleEffectiveness As Double
    Public Property Preheater As Double
    Public Property DesignPreheat As Double

    ' Design-point effectivenesses as fractions: ES sensible, EL latent, ET total; then S summer or
    ' W winter; then M measured or N net.
    Public Property ESSM As Double
    Public Property ELSM As Double
    Public Property ETSM As Double
    Public Property ESSN As Double
    Public Property ELSN As Double
    Public Property ETSN As Double
    Public Property ESWM As Double
    Public Property ELWM As Double
    Public Property ETWM As Double
    Public Property ESWN As Double
    Public Property ELWN As Double
    Public Property ETWN As Double

    Public Property EERDone As Boolean
    Public Property RTUName As String = ""
    Public Property RTUCapacity As Double
    Public Property RTUEER As Double
    Public Property EER As Double
    Public Property PercentOALoad As Double
    Public Property CombinedEER As Double
    Public Property RECSum As Double
End Class
