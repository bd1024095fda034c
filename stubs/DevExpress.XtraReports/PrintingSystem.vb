' Stand-in for the document side of the DevExpress report engine (DevExpress.XtraPrinting.PrintingSystem and its
' pages), which can't be had here. A page is a finished drawing: text, fills and pictures at fixed places, in
' hundredths of an inch on a Letter sheet, so pages can move from one report's document to another's.
Imports System.Drawing.Printing

Namespace DevExpress.XtraPrinting

    ''' <summary>
    ''' The document a report makes: its pages. A preview bound to it repaints when DocumentChanged is raised.
    ''' </summary>
    Public Class PrintingSystem
        Public ReadOnly Property Pages As New PageList

        Public Event DocumentChanged As EventHandler

        Public Sub New()
            AddHandler Pages.Changed, Sub(s, e) RaiseEvent DocumentChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Asks for a printer and prints every page at its size, through System.Drawing.Printing.
        ''' </summary>
        Public Sub PrintDlg()
            Using doc As New PrintDocument(), dlg As New System.Windows.Forms.PrintDialog()
                Dim index As Integer = 0
                doc.DefaultPageSettings.Margins = New Margins(0, 0, 0, 0)
                dlg.Document = doc
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        ' Page items are placed on the whole sheet; the printer's origin is its printable area.
                        e.Graphics.TranslateTransform(-e.PageSettings.HardMarginX, -e.PageSettings.HardMarginY)
                        Pages(index).Draw(e.Graphics)
                        index += 1
                        e.HasMorePages = index < Pages.Count
                    End Sub
                If Pages.Count > 0 AndAlso dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then doc.Print()
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' The page list of a document; AddRange appends the pages of another document.
    ''' </summary>
    Public Class PageList
        Inherits System.Collections.ObjectModel.Collection(Of Page)

        Friend Event Changed As EventHandler

        Public Sub AddRange(ByVal pages As IEnumerable(Of Page))
            For Each p As Page In New List(Of Page)(pages)
                Add(p)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Page)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' One sheet: its size and what is drawn on it, in hundredths of an inch.
    ''' </summary>
    Public Class Page
        Public ReadOnly Property Width As Single
        Public ReadOnly Property Height As Single
        Friend ReadOnly Items As New List(Of PageItem)

        Friend Sub New(ByVal width As Single, ByVal height As Single)
            Me.Width = width
            Me.Height = height
        End Sub

        ''' <summary>
        ''' Draws the page with its top-left corner at the Graphics' origin. The caller makes a world unit
        ''' 1/100 inch (a printer's Display unit already is; a screen needs a scale of dpi / 100).
        ''' </summary>
        Friend Sub Draw(ByVal g As Graphics)
            For Each item As PageItem In Items
                item.Draw(g)
            Next
        End Sub
    End Class

    Friend MustInherit Class PageItem
        Public Bounds As RectangleF

        Public MustOverride Sub Draw(ByVal g As Graphics)
    End Class

    Friend Class TextItem
        Inherits PageItem

        Private Shared ReadOnly WorldFonts As New Dictionary(Of Font, Font)

        Public Text As String
        ''' <summary>
        ''' Sized in world units, see WorldFont.
        ''' </summary>
        Public Font As Font
        Public ForeColor As Color
        Public BackColor As Color
        Public Padding As PaddingInfo
        Public Alignment As TextAlignment
        Public WordWrap As Boolean

        ''' <summary>
        ''' The same font sized in world units (1/100 inch). Pages are drawn through the world transform, which
        ''' scales only such fonts exactly (libgdiplus draws nothing with a page unit of Inch on a bitmap).
        ''' </summary>
        Public Shared Function WorldFont(ByVal f As Font) As Font
            Dim w As Font = Nothing
            If Not WorldFonts.TryGetValue(f, w) Then
                w = New Font(f.FontFamily, f.SizeInPoints * 100.0F / 72.0F, f.Style, GraphicsUnit.World)
                WorldFonts(f) = w
            End If
            Return w
        End Function

        ''' <summary>
        ''' The layout of the text inside the padded rectangle; tabs stop every half inch.
        ''' </summary>
        Public Shared Function MakeFormat(ByVal alignment As TextAlignment, ByVal wordWrap As Boolean) As StringFormat
            Dim sf As New StringFormat()
            Dim name As String = alignment.ToString()
            sf.LineAlignment = If(name.StartsWith("Middle"), StringAlignment.Center, StringAlignment.Near)
            sf.Alignment = If(name.EndsWith("Center"), StringAlignment.Center, If(name.EndsWith("Right"), StringAlignment.Far, StringAlignment.Near))
            If Not wordWrap Then sf.FormatFlags = StringFormatFlags.NoWrap
            sf.SetTabStops(0, New Single() {50})
            Return sf
        End Function

        Public Overrides Sub Draw(ByVal g As Graphics)
            If BackColor.A > 0 Then
                Using b As New SolidBrush(BackColor)
                    g.FillRectangle(b, Bounds)
                End Using
            End If
            Using b As New SolidBrush(ForeColor), sf As StringFormat = MakeFormat(Alignment, WordWrap)
                g.DrawString(Text, Font, b, Padding.Deflate(Bounds), sf)
            End Using
        End Sub
    End Class

    Friend Class ImageItem
        Inherits PageItem

        Public Image As Image
        Public Sizing As ImageSizeMode

        Public Overrides Sub Draw(ByVal g As Graphics)
            ' The picture's natural size in report units follows its resolution (96 dpi when it has none, as
            ' new bitmaps under Mono).
            Dim w As Single = Image.Width * 100.0F / If(Image.HorizontalResolution > 0, Image.HorizontalResolution, 96)
            Dim h As Single = Image.Height * 100.0F / If(Image.VerticalResolution > 0, Image.VerticalResolution, 96)
            Dim scale As Single = Math.Min(Bounds.Width / w, Bounds.Height / h)
            If Sizing = ImageSizeMode.Normal OrElse (Sizing = ImageSizeMode.Squeeze AndAlso scale >= 1) Then scale = 1
            Dim dest As New RectangleF(Bounds.X, Bounds.Y, w * scale, h * scale)
            If Sizing <> ImageSizeMode.Normal Then
                dest.Offset((Bounds.Width - dest.Width) / 2, (Bounds.Height - dest.Height) / 2)
            End If
            Dim state As Drawing2D.GraphicsState = g.Save()
            g.IntersectClip(Bounds)
            g.DrawImage(Image, dest)
            g.Restore(state)
        End Sub
    End Class

End Namespace
