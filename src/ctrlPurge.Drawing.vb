Partial Public Class ctrlPurge

    ''' <summary>
    ''' Draws the purge sector on the wheel picture (PictureBox2): the centerline between the supply
    ''' and exhaust halves and the purge line from the centre, turned by angle (radians) clockwise
    ''' from the top. A radius of 0 clears the drawing. With g Nothing the lines are drawn into the
    ''' offscreen bitmap and the picture is asked to repaint; from the Paint handler g is the
    ''' picture's graphics and the bitmap is copied onto it.
    ''' </summary>
    Private Sub DrawAngleLine(ByVal radius As Integer, ByVal angle As Double, ByVal g As Graphics)
        If g IsNot Nothing Then
            If m_BufferBitmap IsNot Nothing Then g.DrawImage(m_BufferBitmap, 0, 0)
            Exit Sub
        End If

        lineRadius = radius
        lineAngle = angle
        AngleSetFlag = radius > 0
        If m_BufferGraphics Is Nothing Then Exit Sub

        m_BufferGraphics.Clear(Color.Transparent)
        If AngleSetFlag Then
            Dim center As New Point(AngleDrawingRect.Left + AngleDrawingRect.Width \ 2, AngleDrawingRect.Top + AngleDrawingRect.Height \ 2)
            centerlineTop = New Point(center.X, center.Y - radius)
            centerlineBottom = New Point(center.X, center.Y + radius)
            Dim tip As New Point(center.X + CInt(radius * Math.Sin(angle)), center.Y - CInt(radius * Math.Cos(angle)))
            m_BufferGraphics.DrawLine(Pens.Black, centerlineTop, centerlineBottom)
            Using p As New Pen(Color.Red, 2)
                m_BufferGraphics.DrawLine(p, center, tip)
            End Using
        End If
        PictureBox2.Invalidate()
    End Sub

    ''' <summary>
    ''' Attached in the constructor. Runs after the picture has drawn its wheel image, so the lines
    ''' are drawn over it.
    ''' </summary>
    Private Sub PictureBox2_Paint(ByVal sender As Object, ByVal e As PaintEventArgs)
        DrawAngleLine(lineRadius, lineAngle, e.Graphics)
    End Sub

    ''' <summary>
    ''' The designer sets the picture's size inside InitializeComponent, so AngleDrawingRect and the
    ''' offscreen bitmap exist before Load computes a radius from them. The drawing rectangle is
    ''' the centred square the zoomed wheel image fills.
    ''' </summary>
    Private Sub PictureBox2_SizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.SizeChanged
        Dim sz As Size = PictureBox2.ClientSize
        Dim side As Integer = Math.Min(sz.Width, sz.Height)
        AngleDrawingRect = New Rectangle((sz.Width - side) \ 2, (sz.Height - side) \ 2, side, side)
        DisposeBuffer()
        If side <= 0 Then Exit Sub
        m_BufferBitmap = New Bitmap(sz.Width, sz.Height)
        m_BufferGraphics = Graphics.FromImage(m_BufferBitmap)
        m_BufferGraphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        If AngleSetFlag Then DrawAngleLine(side \ 2, lineAngle, Nothing)
    End Sub

    Private Sub DisposeBuffer() Handles Me.Disposed
        If m_BufferGraphics IsNot Nothing Then m_BufferGraphics.Dispose()
        If m_BufferBitmap IsNot Nothing Then m_BufferBitmap.Dispose()
        m_BufferGraphics = Nothing
        m_BufferBitmap = Nothing
    End Sub

End Class
