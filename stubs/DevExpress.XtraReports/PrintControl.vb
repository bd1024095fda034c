' Stand-in for DevExpress.XtraPrinting.Control.PrintControl, the report preview of the DevExpress report engine,
' which can't be had here. It shows the pages of the PrintingSystem bound to it, one under the other at their
' real size, as white sheets with a shadow on a grey ground, and scrolls.

Namespace DevExpress.XtraPrinting.Control

    Public Class PrintControl
        Inherits System.Windows.Forms.ScrollableControl

        ' Space around the sheets, in pixels.
        Private Const Gap As Integer = 12

        Private pSystem As PrintingSystem

        Public Sub New()
            SetStyle(System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer Or System.Windows.Forms.ControlStyles.AllPaintingInWmPaint Or
                     System.Windows.Forms.ControlStyles.UserPaint Or System.Windows.Forms.ControlStyles.ResizeRedraw, True)
            AutoScroll = True
            BackColor = Color.DarkGray
        End Sub

        ''' <summary>
        ''' The document shown. It may be bound before its pages are made; the view follows its changes.
        ''' </summary>
        Public Property PrintingSystem As PrintingSystem
            Get
                Return pSystem
            End Get
            Set(ByVal value As PrintingSystem)
                If pSystem IsNot Nothing Then RemoveHandler pSystem.DocumentChanged, AddressOf DocumentChanged
                pSystem = value
                If pSystem IsNot Nothing Then AddHandler pSystem.DocumentChanged, AddressOf DocumentChanged
                DocumentChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Private Function SheetSize(ByVal p As Page) As Size
            Using g As Graphics = CreateGraphics()
                Return New Size(CInt(p.Width * g.DpiX / 100), CInt(p.Height * g.DpiY / 100))
            End Using
        End Function

        Private Sub DocumentChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim w As Integer = 0
            Dim h As Integer = Gap
            If pSystem IsNot Nothing Then
                For Each p As Page In pSystem.Pages
                    Dim s As Size = SheetSize(p)
                    w = Math.Max(w, s.Width + 2 * Gap)
                    h += s.Height + Gap
                Next
            End If
            AutoScrollMinSize = New Size(w, h)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            If pSystem Is Nothing Then Return
            Dim g As Graphics = e.Graphics
            Dim y As Integer = Gap + AutoScrollPosition.Y
            For Each p As Page In pSystem.Pages
                Dim s As Size = SheetSize(p)
                Dim sheet As New Rectangle(Math.Max(Gap, (ClientSize.Width - s.Width) \ 2) + AutoScrollPosition.X, y, s.Width, s.Height)
                If sheet.IntersectsWith(e.ClipRectangle) Then
                    g.FillRectangle(Brushes.DimGray, New Rectangle(sheet.X + 4, sheet.Y + 4, sheet.Width, sheet.Height))
                    g.FillRectangle(Brushes.White, sheet)
                    Dim state As Drawing2D.GraphicsState = g.Save()
                    g.SetClip(sheet)
                    g.TranslateTransform(sheet.X, sheet.Y)
                    g.ScaleTransform(g.DpiX / 100.0F, g.DpiY / 100.0F)
                    p.Draw(g)
                    g.Restore(state)
                End If
                y += s.Height + Gap
            Next
        End Sub

    End Class

End Namespace
