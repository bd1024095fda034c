' Stand-in for the report controls and bands of the DevExpress report engine (DevExpress.XtraReports.UI), which
' can't be had here. Written from how the program's report designers use them. Positions and sizes are in
' hundredths of an inch; a control turns itself into finished page items when the report lays out its band.
Imports System.Data
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    ''' <summary>
    ''' Flags telling whether a control's own style values win over a style sheet. No style sheets exist here,
    ''' so they change nothing.
    ''' </summary>
    Public Class XRControlStylePriority
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UseBackColor As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>
    ''' Binds a control property (only "Text") to a column of the report's current data row. DataMember is
    ''' "Table.Column" or "Column".
    ''' </summary>
    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)
    End Class

    ''' <summary>
    ''' Base of everything placed in a band.
    ''' </summary>
    Public MustInherit Class XRControl
        Public Property Name As String = ""
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF = New SizeF(100, 23)
        Public Property Visible As Boolean = True
        Public Overridable Property Text As String = ""
        Public Property Font As Font = DefaultReportFont
        Public Property ForeColor As Color = Color.Black
        Public Property BackColor As Color = Color.Transparent
        Public Property BorderColor As Color = Color.Black
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public Property CanGrow As Boolean = True
        Public ReadOnly Property StylePriority As New XRControlStylePriority
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Friend Shared ReadOnly DefaultReportFont As New Font("Times New Roman", 9.75F)

        Friend ReadOnly Property Bounds As RectangleF
            Get
                Return New RectangleF(LocationFloat.X, LocationFloat.Y, SizeF.Width, SizeF.Height)
            End Get
        End Property

        ''' <summary>
        ''' The page item for this control with the band's current data row (Nothing when the report has no
        ''' data), or Nothing when there is nothing to draw. measure is a Graphics whose world unit is the report unit.
        ''' </summary>
        Friend MustOverride Function MakeItem(ByVal row As DataRow, ByVal measure As Graphics) As PageItem
    End Class

    ''' <summary>
    ''' A text box. Word wrap is on by default; line breaks in Text count only when Multiline; with CanGrow it
    ''' grows downwards to fit its text, otherwise the text is clipped.
    ''' </summary>
    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean = True

        Protected Overridable Function DisplayText(ByVal row As DataRow) As String
            Dim s As String = Text
            For Each b As XRBinding In DataBindings
                If row IsNot Nothing AndAlso b.PropertyName = "Text" Then
                    Dim column As String = b.DataMember.Substring(b.DataMember.LastIndexOf("."c) + 1)
                    s = If(row.Table.Columns.Contains(column), Convert.ToString(row(column)), "")
                End If
            Next
            Return s
        End Function

        Friend Overrides Function MakeItem(ByVal row As DataRow, ByVal measure As Graphics) As PageItem
            Dim item As New TextItem With {.Bounds = Bounds, .Font = TextItem.WorldFont(Font), .ForeColor = ForeColor, .BackColor = BackColor,
                .Padding = Padding, .Alignment = TextAlignment, .WordWrap = WordWrap, .Text = If(DisplayText(row), "")}
            If Not Multiline Then item.Text = item.Text.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ")
            If CanGrow AndAlso item.Text <> "" Then
                Dim inner As RectangleF = Padding.Deflate(item.Bounds)
                Using sf As StringFormat = TextItem.MakeFormat(TextAlignment, WordWrap)
                    Dim needed As Single = measure.MeasureString(item.Text, item.Font, New SizeF(inner.Width, 100000), sf).Height
                    item.Bounds.Height = Math.Max(item.Bounds.Height, needed + item.Bounds.Height - inner.Height)
                End Using
            End If
            Return item
        End Function
    End Class

    ''' <summary>
    ''' A label showing the date and time the document is made, through Format (e.g. "{0:MM/dd/yyyy}").
    ''' </summary>
    Public Class XRPageInfo
        Inherits XRLabel

        Public Property PageInfo As PageInfo = PageInfo.None
        Public Property Format As String = "{0}"

        Protected Overrides Function DisplayText(ByVal row As DataRow) As String
            If PageInfo = PageInfo.DateTime Then Return String.Format(Format, DateTime.Now)
            Return MyBase.DisplayText(row)
        End Function
    End Class

    ''' <summary>
    ''' A picture in a box; Sizing says how it fills the box. No image draws nothing.
    ''' </summary>
    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property Sizing As ImageSizeMode = ImageSizeMode.Normal

        Friend Overrides Function MakeItem(ByVal row As DataRow, ByVal measure As Graphics) As PageItem
            If Image Is Nothing Then Return Nothing
            Return New ImageItem With {.Bounds = Bounds, .Image = Image, .Sizing = Sizing}
        End Function
    End Class

    ''' <summary>
    ''' A horizontal strip of a report. Without HeightF a margin band takes the report margin and any other
    ''' band the bottom of its lowest control.
    ''' </summary>
    Public MustInherit Class Band
        Private pHeight As Single?

        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment = TextAlignment.TopLeft
        Public ReadOnly Property Controls As New List(Of XRControl)

        Public Property HeightF As Single
            Get
                Return pHeight.GetValueOrDefault()
            End Get
            Set(ByVal value As Single)
                pHeight = value
            End Set
        End Property

        Friend ReadOnly Property HasHeight As Boolean
            Get
                Return pHeight.HasValue
            End Get
        End Property

        ''' <summary>
        ''' Lays the visible controls out for one data row. A control that grows pushes down the controls that
        ''' start below its bottom, and the band grows by as much as its controls moved down. Returns the items
        ''' (relative to the band's top), the band's height and the bottom of its lowest item.
        ''' </summary>
        Friend Function Layout(ByVal row As DataRow, ByVal measure As Graphics, ByRef height As Single, ByRef contentBottom As Single) As List(Of PageItem)
            Dim items As New List(Of PageItem)
            Dim origins As New List(Of RectangleF)
            For Each c As XRControl In Controls
                Dim item As PageItem = If(c.Visible, c.MakeItem(row, measure), Nothing)
                If item IsNot Nothing Then
                    items.Add(item)
                    origins.Add(c.Bounds)
                End If
            Next
            Dim shifts(items.Count - 1) As Single
            For i As Integer = 0 To items.Count - 1
                For j As Integer = 0 To items.Count - 1
                    Dim growth As Single = items(j).Bounds.Height - origins(j).Height
                    If growth > 0 AndAlso origins(j).Bottom <= origins(i).Top + 0.01F Then shifts(i) = Math.Max(shifts(i), growth)
                Next
            Next
            Dim grow As Single = 0
            contentBottom = 0
            For i As Integer = 0 To items.Count - 1
                items(i).Bounds.Y += shifts(i)
                grow = Math.Max(grow, items(i).Bounds.Bottom - origins(i).Bottom)
                contentBottom = Math.Max(contentBottom, items(i).Bounds.Bottom)
            Next
            height = If(HasHeight, HeightF + grow, contentBottom)
            Return items
        End Function
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    ''' <summary>
    ''' Printed once before the detail rows; Level orders nested groups, and there is only one group here.
    ''' </summary>
    Public Class GroupHeaderBand
        Inherits Band

        Public Property Level As Integer
    End Class

    ''' <summary>
    ''' Printed once per row of the report's data, or once when the report has no data source.
    ''' </summary>
    Public Class DetailBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

End Namespace
