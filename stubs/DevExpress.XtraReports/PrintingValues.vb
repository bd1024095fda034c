' Stand-in for the value types of the DevExpress report engine (DevExpress.Utils.PointFloat and the
' DevExpress.XtraPrinting padding and enums), which can't be had here. Written from how the report
' designers use them. Report units are hundredths of an inch.

Namespace DevExpress.Utils

    ''' <summary>
    ''' A control's top-left corner in report units, relative to its band.
    ''' </summary>
    Public Structure PointFloat
        Public X As Single
        Public Y As Single

        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

End Namespace

Namespace DevExpress.XtraPrinting

    ''' <summary>
    ''' Inner spacing of a control. The values are in 1/dpi inch; the designers pass dpi 100, report units.
    ''' </summary>
    Public Structure PaddingInfo
        Public Left As Integer
        Public Right As Integer
        Public Top As Integer
        Public Bottom As Integer
        Public Dpi As Single

        Public Sub New(ByVal left As Integer, ByVal right As Integer, ByVal top As Integer, ByVal bottom As Integer, ByVal dpi As Single)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
            Me.Dpi = dpi
        End Sub

        ''' <summary>
        ''' Shrinks a rectangle (report units) by this padding.
        ''' </summary>
        Friend Function Deflate(ByVal r As RectangleF) As RectangleF
            Dim f As Single = If(Dpi > 0, 100.0F / Dpi, 1.0F)
            Return New RectangleF(r.X + Left * f, r.Y + Top * f, r.Width - (Left + Right) * f, r.Height - (Top + Bottom) * f)
        End Function
    End Structure

    ''' <summary>
    ''' Vertical part (Top, Middle) and horizontal part (Left, Center, Right, Justify) of a text's place in its control.
    ''' Justify is drawn as Left.
    ''' </summary>
    Public Enum TextAlignment
        TopLeft
        TopCenter
        TopRight
        TopJustify
        MiddleLeft
        MiddleCenter
        MiddleRight
    End Enum

    ''' <summary>
    ''' How a picture fills its box: Normal at natural size from the top-left corner; Squeeze at natural size,
    ''' centred, shrunk proportionally when larger than the box; ZoomImage scaled proportionally to fit, centred.
    ''' </summary>
    Public Enum ImageSizeMode
        Normal
        Squeeze
        ZoomImage
    End Enum

    ''' <summary>
    ''' What an XRPageInfo shows: nothing but its own text, or the date and time the document is made.
    ''' </summary>
    Public Enum PageInfo
        None
        DateTime
    End Enum

End Namespace
