<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptTest
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required method for Designer support - do not modify
    'the following method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DetailTest = New DevExpress.XtraReports.UI.DetailBand
        Me.XrPictureBoxWinter = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrPictureBoxSummer = New DevExpress.XtraReports.UI.XRPictureBox
        Me.Text26 = New DevExpress.XtraReports.UI.XRLabel
        Me.Text25 = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportHeaderTest = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.txtProjectName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.txtProjectLocation = New DevExpress.XtraReports.UI.XRLabel
        Me.txtTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.PageHeaderTest = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.Text28 = New DevExpress.XtraReports.UI.XRLabel
        Me.Text27 = New DevExpress.XtraReports.UI.XRLabel
        Me.Text22 = New DevExpress.XtraReports.UI.XRLabel
        Me.Text19 = New DevExpress.XtraReports.UI.XRLabel
        Me.Text8 = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'DetailTest
        '
        Me.DetailTest.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPictureBoxWinter, Me.XrPictureBoxSummer, Me.Text26, Me.Text25})
        Me.DetailTest.HeightF = 915.0!
        Me.DetailTest.Name = "DetailTest"
        '
        'XrPictureBoxWinter
        '
        Me.XrPictureBoxWinter.LocationFloat = New DevExpress.Utils.PointFloat(10.00001!, 484.0!)
        Me.XrPictureBoxWinter.Name = "XrPictureBoxWinter"
        Me.XrPictureBoxWinter.SizeF = New System.Drawing.SizeF(840.0!, 431.0!)
        Me.XrPictureBoxWinter.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'XrPictureBoxSummer
        '
        Me.XrPictureBoxSummer.LocationFloat = New DevExpress.Utils.PointFloat(9.999998!, 16.0!)
        Me.XrPictureBoxSummer.Name = "XrPictureBoxSummer"
        Me.XrPictureBoxSummer.SizeF = New System.Drawing.SizeF(830.0!, 431.0!)
        Me.XrPictureBoxSummer.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        '
        'Text26
        '
        Me.Text26.BackColor = System.Drawing.Color.White
        Me.Text26.BorderColor = System.Drawing.Color.Black
        Me.Text26.CanGrow = False
        Me.Text26.Font = New System.Drawing.Font("Times New Roman", 9.45!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Text26.ForeColor = System.Drawing.Color.Blue
        Me.Text26.LocationFloat = New DevExpress.Utils.PointFloat(295.9167!, 468.0!)
        Me.Text26.Name = "Text26"
        Me.Text26.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.Text26.Text = "Winter Process Diagram"
        Me.Text26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'Text25
        '
        Me.Text25.BackColor = System.Drawing.Color.White
        Me.Text25.BorderColor = System.Drawing.Color.Black
        Me.Text25.CanGrow = False
        Me.Text25.Font = New System.Drawing.Font("Times New Roman", 9.45!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Text25.ForeColor = System.Drawing.Color.Blue
        Me.Text25.LocationFloat = New DevExpress.Utils.PointFloat(83.00001!, 0.0!)
        Me.Text25.Name = "Text25"
        Me.Text25.SizeF = New System.Drawing.SizeF(200.0!, 16.0!)
        Me.Text25.Text = "Summer Process Diagram"
        Me.Text25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'ReportHeaderTest
        '
        Me.ReportHeaderTest.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtProjectName, Me.XrPageInfo1, Me.txtProjectLocation, Me.txtTitle})
        Me.ReportHeaderTest.HeightF = 94.37504!
        Me.ReportHeaderTest.Name = "ReportHeaderTest"
        '
        'txtProjectName
        '
        Me.txtProjectName.BackColor = System.Drawing.Color.White
        Me.txtProjectName.BorderColor = System.Drawing.Color.Black
        Me.txtProjectName.CanGrow = False
        Me.txtProjectName.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtProjectName.ForeColor = System.Drawing.Color.Black
        Me.txtProjectName.LocationFloat = New DevExpress.Utils.PointFloat(82.99993!, 28.00001!)
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.SizeF = New System.Drawing.SizeF(578.5417!, 15.0!)
        Me.txtProjectName.Text = "Project Name"
        Me.txtProjectName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Format = "{0:MM/dd/yyyy}"
        Me.XrPageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(690.9999!, 28.00001!)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfo1.SizeF = New System.Drawing.SizeF(100.0!, 17.00001!)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'txtProjectLocation
        '
        Me.txtProjectLocation.BackColor = System.Drawing.Color.White
        Me.txtProjectLocation.BorderColor = System.Drawing.Color.Black
        Me.txtProjectLocation.CanGrow = False
        Me.txtProjectLocation.Font = New System.Drawing.Font("Times New Roman", 11.0!)
        Me.txtProjectLocation.ForeColor = System.Drawing.Color.Black
        Me.txtProjectLocation.LocationFloat = New DevExpress.Utils.PointFloat(82.99993!, 43.0!)
        Me.txtProjectLocation.Name = "txtProjectLocation"
        Me.txtProjectLocation.SizeF = New System.Drawing.SizeF(578.5417!, 15.0!)
        Me.txtProjectLocation.Text = "Project Location"
        Me.txtProjectLocation.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.Color.White
        Me.txtTitle.BorderColor = System.Drawing.Color.Black
        Me.txtTitle.CanGrow = False
        Me.txtTitle.Font = New System.Drawing.Font("Times New Roman", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.txtTitle.ForeColor = System.Drawing.Color.Navy
        Me.txtTitle.LocationFloat = New DevExpress.Utils.PointFloat(82.99999!, 69.79166!)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.SizeF = New System.Drawing.SizeF(666.0!, 15.0!)
        Me.txtTitle.Text = "Title"
        Me.txtTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'PageHeaderTest
        '
        Me.PageHeaderTest.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.Text28, Me.Text27, Me.Text22, Me.Text19, Me.Text8})
        Me.PageHeaderTest.HeightF = 15.0!
        Me.PageHeaderTest.Name = "PageHeaderTest"
        Me.PageHeaderTest.Visible = False
        '
        'Text28
        '
        Me.Text28.BackColor = System.Drawing.Color.White
        Me.Text28.BorderColor = System.Drawing.Color.Black
        Me.Text28.CanGrow = False
        Me.Text28.Font = New System.Drawing.Font("Times New Roman", 9.9!, System.Drawing.FontStyle.Underline)
        Me.Text28.ForeColor = System.Drawing.Color.Black
        Me.Text28.LocationFloat = New DevExpress.Utils.PointFloat(391.0!, 0.0!)
        Me.Text28.Name = "Text28"
        Me.Text28.SizeF = New System.Drawing.SizeF(390.0!, 15.0!)
        Me.Text28.Text = "WinterNetEff"
        Me.Text28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text27
        '
        Me.Text27.BackColor = System.Drawing.Color.White
        Me.Text27.BorderColor = System.Drawing.Color.Black
        Me.Text27.CanGrow = False
        Me.Text27.Font = New System.Drawing.Font("Times New Roman", 9.9!, System.Drawing.FontStyle.Underline)
        Me.Text27.ForeColor = System.Drawing.Color.Black
        Me.Text27.LocationFloat = New DevExpress.Utils.PointFloat(391.0!, 0.0!)
        Me.Text27.Name = "Text27"
        Me.Text27.SizeF = New System.Drawing.SizeF(390.0!, 15.0!)
        Me.Text27.Text = "SummerNetEff"
        Me.Text27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text22
        '
        Me.Text22.BackColor = System.Drawing.Color.White
        Me.Text22.BorderColor = System.Drawing.Color.Black
        Me.Text22.CanGrow = False
        Me.Text22.Font = New System.Drawing.Font("Times New Roman", 9.9!, System.Drawing.FontStyle.Underline)
        Me.Text22.ForeColor = System.Drawing.Color.Black
        Me.Text22.LocationFloat = New DevExpress.Utils.PointFloat(83.0!, 0.0!)
        Me.Text22.Name = "Text22"
        Me.Text22.SizeF = New System.Drawing.SizeF(390.0!, 15.0!)
        Me.Text22.Text = "RecoveredLoadsLabel"
        Me.Text22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text19
        '
        Me.Text19.BackColor = System.Drawing.Color.White
        Me.Text19.BorderColor = System.Drawing.Color.Black
        Me.Text19.CanGrow = False
        Me.Text19.Font = New System.Drawing.Font("Times New Roman", 9.9!, System.Drawing.FontStyle.Underline)
        Me.Text19.ForeColor = System.Drawing.Color.Black
        Me.Text19.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 0.0!)
        Me.Text19.Name = "Text19"
        Me.Text19.SizeF = New System.Drawing.SizeF(159.0!, 15.0!)
        Me.Text19.Text = "WinterSensibleEffectiveness"
        Me.Text19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Text8
        '
        Me.Text8.BackColor = System.Drawing.Color.White
        Me.Text8.BorderColor = System.Drawing.Color.Black
        Me.Text8.CanGrow = False
        Me.Text8.Font = New System.Drawing.Font("Times New Roman", 9.9!, System.Drawing.FontStyle.Underline)
        Me.Text8.ForeColor = System.Drawing.Color.Black
        Me.Text8.LocationFloat = New DevExpress.Utils.PointFloat(608.0!, 0.0!)
        Me.Text8.Name = "Text8"
        Me.Text8.SizeF = New System.Drawing.SizeF(147.0!, 15.0!)
        Me.Text8.Text = "WinterLatentEffectiveness"
        Me.Text8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.HeightF = 0.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.HeightF = 0.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'rptTest
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.DetailTest, Me.ReportHeaderTest, Me.PageHeaderTest, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.Bookmark = "rptTest"
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.Version = "10.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents DetailTest As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents Text26 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text25 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeaderTest As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents txtProjectLocation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeaderTest As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents Text28 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text27 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Text8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents txtProjectName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPictureBoxSummer As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPictureBoxWinter As DevExpress.XtraReports.UI.XRPictureBox
End Class
