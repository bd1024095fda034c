' Stand-in for DevExpress.XtraReports.UI.XtraReport (the DevExpress report engine can't be had here). Written
' from how the program's reports use it: designers add bands, the program fills the controls in BeforePrint,
' and CreateDocument lays the bands out on Letter pages (hundredths of an inch) in its PrintingSystem.
Imports System.Data
Imports System.Drawing.Printing
Imports System.Linq
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        ' Letter. PaperKind Custom without a size, as the designers set it, is Letter too.
        Private Const PageWidth As Single = 850
        Private Const PageHeight As Single = 1100

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Margins As New Margins(100, 100, 100, 100)
        Public Property PaperKind As PaperKind = PaperKind.Letter
        Public Property Version As String = ""
        Public Property Bookmark As String = ""
        Public Property ShowPrintMarginsWarning As Boolean = True
        ''' <summary>
        ''' A DataTable, or a DataSet whose table DataMember names. With data, the detail band prints once per row.
        ''' </summary>
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public ReadOnly Property PrintingSystem As New PrintingSystem

        Public ReadOnly Property Pages As PageList
            Get
                Return PrintingSystem.Pages
            End Get
        End Property

        ''' <summary>
        ''' Raised by CreateDocument before anything is laid out; Cancel leaves the document empty.
        ''' </summary>
        Public Event BeforePrint As PrintEventHandler

        Private pPage As Page
        Private pY As Single
        Private pBodyTop As Single
        Private pFooterHeight As Single
        Private pHeaderDue As Boolean
        Private pMeasure As Graphics

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Makes the pages: report header, group headers, the detail band (per data row), group footers; page
        ''' header, page footer and margin bands on every page. A report without bands has no pages.
        ''' </summary>
        Public Sub CreateDocument()
            Pages.Clear()
            Dim e As New PrintEventArgs()
            RaiseEvent BeforePrint(Me, e)
            If e.Cancel Then Return
            Using bmp As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(bmp)
                pMeasure = g
                pPage = Nothing
                pFooterHeight = 0
                Dim footer As PageFooterBand = FindBand(Of PageFooterBand)()
                If footer IsNot Nothing Then footer.Layout(Nothing, g, pFooterHeight, 0)
                For Each b As Band In Bands.OfType(Of ReportHeaderBand)()
                    Place(b, Nothing)
                Next
                For Each b As GroupHeaderBand In Bands.OfType(Of GroupHeaderBand)().OrderByDescending(Function(x) x.Level)
                    Place(b, Nothing)
                Next
                For Each b As Band In Bands.OfType(Of DetailBand)()
                    For Each row As DataRow In DataRows()
                        Place(b, row)
                    Next
                Next
                For Each b As Band In Bands.OfType(Of GroupFooterBand)()
                    Place(b, Nothing)
                Next
                pMeasure = Nothing
            End Using
        End Sub

        Private Function FindBand(Of T As Band)() As T
            Return Bands.OfType(Of T)().FirstOrDefault(Function(b) b.Visible)
        End Function

        ''' <summary>
        ''' The rows the detail band prints: one pass with no row when there is no data source.
        ''' </summary>
        Private Function DataRows() As List(Of DataRow)
            Dim rows As New List(Of DataRow)
            Dim table As DataTable = TryCast(DataSource, DataTable)
            Dim data As DataSet = TryCast(DataSource, DataSet)
            If data IsNot Nothing AndAlso data.Tables.Contains(DataMember) Then table = data.Tables(DataMember)
            If DataSource Is Nothing Then
                rows.Add(Nothing)
            ElseIf table IsNot Nothing Then
                rows.AddRange(table.Rows.Cast(Of DataRow)())
            End If
            Return rows
        End Function

        Private Sub Put(ByVal items As List(Of PageItem), ByVal y As Single)
            For Each item As PageItem In items
                item.Bounds.Offset(Margins.Left, y)
                pPage.Items.Add(item)
            Next
        End Sub

        Private Sub NewPage()
            Dim h, bottom As Single
            pPage = New Page(PageWidth, PageHeight)
            Pages.Add(pPage)
            Dim band As Band = FindBand(Of TopMarginBand)()
            If band IsNot Nothing Then Put(band.Layout(Nothing, pMeasure, h, bottom), 0)
            band = FindBand(Of BottomMarginBand)()
            If band IsNot Nothing Then Put(band.Layout(Nothing, pMeasure, h, bottom), PageHeight - Margins.Bottom)
            band = FindBand(Of PageFooterBand)()
            If band IsNot Nothing Then Put(band.Layout(Nothing, pMeasure, h, bottom), PageHeight - Margins.Bottom - pFooterHeight)
            pY = Margins.Top
            pBodyTop = pY
            pHeaderDue = True
        End Sub

        ''' <summary>
        ''' The page header goes below the report header on the first page, at the top of the others.
        ''' </summary>
        Private Sub PutPageHeader()
            Dim h, bottom As Single
            Dim band As Band = FindBand(Of PageHeaderBand)()
            pHeaderDue = False
            If band Is Nothing Then Return
            Dim atTop As Boolean = (pY = pBodyTop)
            Put(band.Layout(Nothing, pMeasure, h, bottom), pY)
            pY += h
            If atTop Then pBodyTop = pY
        End Sub

        ''' <summary>
        ''' Places a band below the previous one. It goes to a new page only when its controls do not fit;
        ''' an empty tail that does not fit just ends the page.
        ''' </summary>
        Private Sub Place(ByVal band As Band, ByVal row As DataRow)
            If Not band.Visible Then Return
            Dim h, bottom As Single
            If pPage Is Nothing Then NewPage()
            If pHeaderDue AndAlso TypeOf band IsNot ReportHeaderBand Then PutPageHeader()
            Dim items As List(Of PageItem) = band.Layout(row, pMeasure, h, bottom)
            Dim limit As Single = PageHeight - Margins.Bottom - pFooterHeight
            If pY + bottom > limit AndAlso pY > pBodyTop Then
                NewPage()
                PutPageHeader()
            End If
            Put(items, pY)
            pY += h
        End Sub

    End Class

End Namespace
