' Holds the process-wide state and a few small helper types for the rest of the program.
' TelbeNexGlobals is a bag of Shared fields that any code may read or overwrite at any time, with
' no enforced order. Logger appends timestamped lines to a log file, and HighlightRender draws a
' highlight over one named ToolStrip drop-down button. ListItem and StringListItem pair a key with
' display text for list controls. OutputVariables carries calculation results per instance rather
' than globally.
Option Explicit On

Imports TELBENEXData
Imports TELBENEXData.TELBENEXProjects
Imports Microsoft.Win32


''' <summary>
''' Every member is Shared, so the whole process sees one copy of each value and no instance is ever
''' needed. Nothing here resets the fields, so a value written by one form stays until some other
''' code overwrites it.
''' </summary>
Public Class TelbeNexGlobals
    ''' <summary>
    ''' The explicit values 0 to 4 let the choice be stored or compared as an integer, and gloMethod
    ''' holds the current one.
    ''' </summary>
    Public Enum SelectionMethod
        FromListOfAvailable = 0
        BasedOnAirflow = 1
        BasedOnEffectiveness = 2
        BasedOnPressureDrop = 3
        BasedOnPressureDropAndEffectiveness = 4
    End Enum
    ''' <summary>
    ''' Because this is a Structure, assigning it copies all four Doubles, so changing a copy leaves
    ''' the original unchanged.
    ''' </summary>
    Public Structure TempVals
        Dim MinSuggestedFlow As Double
        Dim MaxSuggestedFlow As Double
        Dim MinFlow As Double
        Dim MaxFlow As Double
    End Structure
    Public Shared gloWbwini As Double
    Public Shared gloWbwino As Double
    Public Shared gloWbsumi As Double
    Public Shared gloWbsumo As Double

    ''' <summary>
    ''' This single clsUnit instance is created when the class is first touched and is then shared
    ''' by all callers.
    ''' </summary>
    Public Shared gTempUnit As clsUnit = New clsUnit

    ''' <summary>
    ''' Fields without an initializer start at their type defaults: False for Boolean, 0 for numbers
    ''' and Nothing for String.
    ''' </summary>
    Public Shared InputActivated As Boolean = False
    Public Shared gloFrost As Boolean
    Public Shared gloTotalHeater As Double
    Public Shared MainWidth As Integer = 0
    Public Shared MainHeight As Integer = 0
    Public Shared gloEvent As Integer


    Public Shared gloExit As Integer


    Public Shared gloPr As Integer

    Public Shared gloSource As String


    Public Shared gloRows As Integer


    Public Shared gloSupFlow As Double

    Public Shared gloExhFlow As Double


    Public Shared gloWinDir As String
    Public Shared Version As String
    Public Shared gsOEMVersion As String
    Public Shared Copyright As String
    Public Shared gloMethod As SelectionMethod
    ''' <summary>
    ''' The project object is built once on first access to the class, and every form that reads
    ''' gProjectData works on this same instance.
    ''' </summary>
    Public Shared gProjectData As New TELBENEXProjects.TELBENEXProject
    Public Shared gfChangesMade As Boolean
    Public Shared gfLoading As Boolean
    Public Shared gfNextPrev As Boolean
#Region "Pressure"
    Public Shared gloSeaLevelBarPress As Double
    Public Shared gloAirPressure As Double
    Public Shared gloAirDensity As Double
    Public Shared gfFans As Boolean
    Public Shared gfARI As Boolean
    Public Shared gsARIModel As String
    Public Shared gsLeakageModel As Integer
    Public Shared gsLeakageModelName As String
#End Region

#Region "Element Properties"
    Public Shared gloMetric As Boolean
    Public Shared gloElevation As Double
    Public Shared gloThruMatrixFactor As Double
    Public Shared gloSealFactor As Double
    Public Shared gloGap As Double
    Public Shared gloAverageSupplyFlow As Double
    Public Shared gloAverageExhaustFlow As Double
    Public Shared gdInnerMatrixFactor As Double
    Public Shared gdOuterMatrixFactor As Double

    ''' <summary>
    ''' Each of these lines declares two fields of the same type, one per name.
    ''' </summary>
    Public Shared gbOAPlenumS, gbRAPlenumS As Boolean
    Public Shared gdOAPressureS, gdRAPressureS As Double
    Public Shared gbOAPlenumC, gbRAPlenumC As Boolean
    Public Shared gdOAPressureC, gdRAPressureC As Double
    Public Shared gdPAOffset As Double
    Public Shared giModeC, giModeS As Integer
#End Region
#Region "Output Variables"
    ' From Form1 vb6
    Public Shared gDbsupsNet As Double
    Public Shared gEnthsupsNet As Double
    Public Shared gWbsupsNet As Double
    Public Shared gRhsupsNet As Double
    Public Shared gHrsupsNet As Double
    Public Shared gDbsupwNet As Double
    Public Shared gEnthsupwNet As Double
    Public Shared gWbsupwNet As Double
    Public Shared gRhsupwNet As Double
    Public Shared gHrsupwNet As Double
    Public Shared gDbexhsNet As Double
    Public Shared gEnthexhsNet As Double
    Public Shared gWbexhsNet As Double
    Public Shared gRhexhsNet As Double
    Public Shared gHrexhsNet As Double
    Public Shared gDbexhwNet As Double
    Public Shared gEnthexhwNet As Double
    Public Shared gWbexhwNet As Double
    Public Shared gRhexhwNet As Double
    Public Shared gHrexhwNet As Double

    ' From Form5 vb6

    Public Shared gOASsum As Double
    Public Shared gOALsum As Double
    Public Shared gOASwin As Double
    Public Shared gOALwin As Double
    Public Shared gOATsum As Double
    Public Shared gRECsum As Double
    Public Shared gNETsum As Double
    Public Shared gCLGSav As Double
    Public Shared gOATwin As Double
    Public Shared gRECwin As Double
    Public Shared gNETwin As Double
    Public Shared gHTGSav As Double
    Public Shared gRSsum As Double
    Public Shared gRLsum As Double
    Public Shared gRSwin As Double
    Public Shared gRLwin As Double
    Public Shared gdEnthsumo As Double
    Public Shared gdEnthsumi As Double
    Public Shared gdEnthwino As Double
    Public Shared gdEnthwini As Double
#End Region

    Public Shared gfLoadingSavedData As Boolean

    Public Shared gloAllowedDP As Double

    Public Shared gloCrystalMessage As Boolean
    Public Shared gloCustomModels As Boolean
    Public Shared gloPressuresInput As Boolean
    Public Shared gloPressureDrop As Boolean
    Public Shared gloMatrixSelection As Boolean
    Public Shared gloJimSpecial As Boolean
    Public Shared gloSyvolioSpecial As Boolean
    Public Shared gloBedeSpecial As Boolean
    Public Shared gloCarrierSpecial As Boolean
    Public Shared gloWinterDiagram As Boolean
    Public Shared gloProjectLocation As String
    Public Shared gloReturning As Boolean
    Public Shared gloExpandedVersion As Boolean
    Public Shared gloChkSensible As Boolean
    Public Shared gloReturnFrom4 As Boolean
    Public Shared gloSwitchOEM As String
End Class

Public Class Logger

    ''' <summary>
    ''' Builds a fixed path under the user's Documents folder, opens it in append mode, writes one
    ''' line and closes it, so every call costs a file open. AppendText creates the file if it is
    ''' missing but not its folder, so a missing subfolder throws an IO exception to the caller.
    ''' </summary>
    Public Shared Sub WriteToLog(ByVal logMessage As String)
        Dim logLocation As String
        ' SpecialFolder.Personal resolves to the current user's Documents folder, so each Windows
        ' user gets a separate log.
        logLocation = System.Environment.GetFolderPath(System.Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0\logMessage.log"
        ' Changed to append to overcome permission issues
        Dim writer As IO.TextWriter = IO.File.AppendText(logLocation)
        ' Each call writes one line of the form "<current time> : <message>". The time uses the
        ' current culture's DateTime format, so a message "Saved" yields the clock time, a colon
        ' and then "Saved".
        writer.WriteLine(String.Format("{0} : {1}", DateTime.Now, logMessage))
        ' Closing flushes the text and releases the file handle, so the next call can reopen the
        ' file for appending.
        writer.Close()
    End Sub
End Class

''' <summary>
''' To use it, assign an instance to a ToolStrip's Renderer and set ControlToHighlight to the Name
''' of the drop-down item to mark. Every other item renders exactly as the professional renderer
''' would draw it.
''' </summary>
Public Class HighlightRender
    Inherits ToolStripProfessionalRenderer
    Public ControlToHighlight As String = ""
    Protected Overrides Sub OnRenderDropDownButtonBackground(ByVal e _
    As System.Windows.Forms.ToolStripItemRenderEventArgs)
        ' The base background is drawn first so that the highlight is painted on top of it; in the
        ' reverse order the base drawing would cover the highlight.
        MyBase.OnRenderDropDownButtonBackground(e)
        If e.Item.Name = ControlToHighlight Then
            ' Coordinates are relative to the item, so the origin is 0,0. One is subtracted
            ' because DrawRectangle includes the right and bottom edge pixels; for a 60 by 22 item
            ' the outline covers pixels 0 to 59 and 0 to 21, staying inside the item.
            Dim r As New Rectangle(0, 0, e.Item.Bounds.Width - 1, _
    e.Item.Bounds.Height - 1)
            ' Using disposes the brush and pen once the fill and outline are drawn, releasing
            ' their GDI handles on every repaint.
            Using b As Brush = New SolidBrush( _
    ProfessionalColors.ButtonCheckedHighlight), _
    pn As New Pen(ProfessionalColors.ButtonCheckedHighlightBorder)
                e.Graphics.FillRectangle(b, r)
                e.Graphics.DrawRectangle(pn, r)
            End Using
        End If
    End Sub

End Class

''' <summary>
''' ToString returns the name, so a ComboBox or ListBox shows the text while the integer key can be
''' read back from the selected item. Text and name share one field, so setting either one changes
''' both.
''' </summary>
Public Class ListItem
    Private lkey As Integer
    Private lname As String

    Public Sub New(ByVal ikey As Integer, ByVal iname As String)
        lkey = ikey
        lname = iname
    End Sub

    ''' <summary>
    ''' With no access modifier, this property is Public by default.
    ''' </summary>
    Property key() As Integer
        Set(ByVal value As Integer)
            lkey = value
        End Set
        Get
            Return lkey
        End Get
    End Property

    Property name() As String
        Set(ByVal value As String)
            lname = value
        End Set
        Get
            Return lname
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return lname
    End Function

    ''' <summary>
    ''' Text is a second accessor over the same lname field as name.
    ''' </summary>
    Public Property Text() As String
        Set(ByVal value As String)
            lname = value
        End Set
        Get
            Return lname
        End Get
    End Property
End Class

''' <summary>
''' Works the same way as ListItem, but with a String key for lists keyed by codes rather than
''' numbers.
''' </summary>
Public Class StringListItem
    Private lkey As String
    Private lname As String

    Public Sub New(ByVal ikey As String, ByVal iname As String)
        lkey = ikey
        lname = iname
    End Sub

    Property key() As String
        Set(ByVal value As String)
            lkey = value
        End Set
        Get
            Return lkey
        End Get
    End Property

    Property name() As String
        Set(ByVal value As String)
            lname = value
        End Set
        Get
            Return lname
        End Get
    End Property

    Public Overrides Function ToString() As String
        Return lname
    End Function

    Public Property Text() As String
        Set(ByVal value As String)
            lname = value
        End Set
        Get
            Return lname
        End Get
    End Property
End Class

''' <summary>
''' Unlike the globals, these fields belong to one instance, so separate result sets can exist side
''' by side. Arrays declared without a size stay Nothing until the caller ReDims them, and indexing
''' one before that throws.
''' </summary>
Public Class OutputVariables
    Public TLmax As Integer
    Public TLmin As Integer
    Public TLmaxL As Integer
    Public TL As String
    Public Tbin As Object
    Public Rhsups As Double
    Public TwbEsts As Double
    Public Dbsups As Double
    Public Enthsups As Double
    Public Wbsups As Double
    Public Hrsups As Double
    Public Rhsupw As Double
    Public TwbEstw As Double
    Public Dbsupw As Double
    Public Enthsupw As Double
    Public Wbsupw As Double
    Public Hrsupw As Double
    Public Enthsumo As Double
    Public Enthsumi As Double
    Public Enthwino As Double
    Public Enthwini As Double
    Public EnthWIn As Double
    Public mNumRows As Integer 'Number of rows of values.
    ''' <summary>
    ''' Temp is Nothing until a list is assigned to it, since no New appears here.
    ''' </summary>
    Public Temp As List(Of Double)
    Public TempWIn As Double
    Public TWBWIn As Double
    Public EnDone As Short
    Public RecLdC() As Double
    Public FanLd() As Double
    Public RecCostC() As Double
    Public FanCost() As Double
    Public RecLdH() As Double
    Public RecCostH() As Double
    Public Page As Short
    Public Limit As Short
    Public DPCheck As Short
    Public DPChkAll As Short

    Public Dbss() As Double
    Public Dbsw() As Double
    Public Hrss() As Double
    Public Hrsw() As Double
    Public Enthss() As Double
    Public Enthsw() As Double
    Public Wbss() As Double
    Public Wbsw() As Double
    Public Rhss() As Double
    Public Rhsw() As Double

    Public Dbssm() As Double
    Public Dbswm() As Double
    Public Hrssm() As Double
    Public Hrswm() As Double
    Public Enthssm() As Double
    Public Enthswm() As Double
    Public Wbssm() As Double
    Public Wbswm() As Double
    Public Rhssm() As Double
    Public Rhswm() As Double


    Public OASs() As Double
    Public OATs() As Double
    Public OALs() As Double
    Public RECs() As Double
    Public NETs() As Double
    Public OASw() As Double
    Public OATw() As Double
    Public OALw() As Double
    Public RECw() As Double
    Public NETw() As Double
    Public PreUnitDes() As Double
    Public RECSensS() As Double
    Public RECLatS() As Double
    Public RECSensW() As Double
    Public RECLat() As Double
    Public HeatTot As Double
    Public CoolTot As Double
    Public CoolCost As Double
    Public FansCost As Double
    Public HeatCost As Double
    Public FansTot As Double
    Public SaveTot As Double
    Public Cost As Double
    Public Total As Double
    Public TOTAIR As Double
    Public TOTEXH As Double
    Public SupFlow As Double
    Public ExhFlow As Double


    ''' <summary>
    ''' A VB bound is the upper index, so HR(6) has seven elements, indexed 0 through 6.
    ''' </summary>
    Public HR(6) As Double
    Public WB(6) As Double
    Public HumRatio(6) As Double
    Public Enth(7) As Double
    ''' <summary>
    ''' Each of these arrays declared with (30) holds 31 elements, indexed 0 to 30.
    ''' </summary>
    Public TotEnthO(30) As Double
    Public TotEnthS(30) As Double
    Public TotEnthB(30) As Double
    Public TotEnthBMetricOffset(30) As Double
    Public Hours(30) As Double
    Public HoursOp(30) As Double
    Public VentLoad(30) As Double
    Public RecLoad(30) As Double
    Public NetLoad(30) As Double
    Public PreheatLoad(30) As Double
    Public MCWB(30) As Double
    Public WetBulb(30) As Double
    Public EnthS(30) As Double
    Public EnthO(30) As Double
    Public EnthB(30) As Double
    Public SAF() As Double
    Public EAF() As Double
    Public PAF() As Double
    Public EffS() As Double
    Public EffL() As Double
    ''' <summary>
    ''' Bounds of (1, 1) give a 2 by 2 array with four cells, indexed 0 and 1 in each dimension.
    ''' </summary>
    Public TotES(1, 1) As Double
    Public VLoad(1, 1) As Double
    Public RLoad(1, 1) As Double
    Public NLoad(1, 1) As Double
    Public PreLoad(1, 1) As Double
    Public TotPreUnit(1, 1) As Double
    Public ES(1, 1) As Double
    ''' <summary>
    ''' Each of these has two elements, at index 0 and index 1.
    ''' </summary>
    Public FanFactor(1) As Double
    Public RecFactorH(1) As Double
    Public RecFactorC(1) As Double
    Public MaxDemFac(1, 1) As Double
    ''' <summary>
    ''' Unlike the Double arrays around it, this one stores Short values, so any fractional part is
    ''' lost when assigning into it.
    ''' </summary>
    Public FanDemFac(1, 1) As Short
    Public EnthPre As Double
    Public EnergyPre As Double
    Public TotPreheat(30) As Double
    Public TotPreEnergy(30) As Double
    Public SeasonalPreheat As Double
    Public PreTempRise As Double
    Public Factor As Double
    Public HRSTotC As Double
    Public VENTTotC As Double
    Public RECTotC As Double
    Public NETTotC As Double
    Public HRSTotH As Double
    Public VENTTotH As Double
    Public RECTotH As Double
    Public NETTotH As Double
    Public Preheat As Double


    Public mfRHError As Boolean   'Flag set when RH error is encountered.
    Public RTUCapacity As Double  ' Value of the capacity rating for the selected unit.  This is used for the RCLG() function call.
    Public RTUEER As Double       ' EER used for the reciprocating compressor calculations. {ASHRAE 1448-RP Project}.
    Public RTUPower As Double     ' Power in Kw to operate the compressor alone.
    Public RTUFlow As Double      ' Airflow in CFM or L/s that the unit moves.

End Class
