<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptCover
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.lblEmail = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFax = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTelephone = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCompany = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSubmittedBy = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel
        Me.lblContractor = New DevExpress.XtraReports.UI.XRLabel
        Me.lblEngineer = New DevExpress.XtraReports.UI.XRLabel
        Me.lblLocation = New DevExpress.XtraReports.UI.XRLabel
        Me.lblID = New DevExpress.XtraReports.UI.XRLabel
        Me.lblName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.Submittal = New DevExpress.XtraReports.UI.XRLabel
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.lblFtrTagLine = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFtrTel = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFtrCityState = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFtrFax = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFtrEmail = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFtrAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblEmail, Me.lblFax, Me.lblTelephone, Me.lblAddress, Me.lblCompany, Me.lblSubmittedBy, Me.lblDate, Me.lblContractor, Me.lblEngineer, Me.lblLocation, Me.lblID, Me.lblName, Me.XrLabel12, Me.XrLabel11, Me.XrLabel10, Me.XrLabel9, Me.XrLabel8, Me.XrLabel7, Me.XrLabel6, Me.XrLabel5, Me.XrLabel4, Me.XrLabel3, Me.XrLabel2, Me.XrLabel1, Me.Submittal})
        Me.Detail.HeightF = 817.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblEmail
        '
        Me.lblEmail.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblEmail.ForeColor = System.Drawing.Color.Black
        Me.lblEmail.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 474.3333!)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEmail.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblEmail.StylePriority.UseFont = False
        Me.lblEmail.StylePriority.UseForeColor = False
        '
        'lblFax
        '
        Me.lblFax.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblFax.ForeColor = System.Drawing.Color.Black
        Me.lblFax.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 441.8334!)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFax.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblFax.StylePriority.UseFont = False
        Me.lblFax.StylePriority.UseForeColor = False
        '
        'lblTelephone
        '
        Me.lblTelephone.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblTelephone.ForeColor = System.Drawing.Color.Black
        Me.lblTelephone.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 409.3333!)
        Me.lblTelephone.Name = "lblTelephone"
        Me.lblTelephone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTelephone.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblTelephone.StylePriority.UseFont = False
        Me.lblTelephone.StylePriority.UseForeColor = False
        '
        'lblAddress
        '
        Me.lblAddress.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblAddress.ForeColor = System.Drawing.Color.Black
        Me.lblAddress.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 343.0!)
        Me.lblAddress.Multiline = True
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAddress.SizeF = New System.Drawing.SizeF(308.0!, 58.0!)
        Me.lblAddress.StylePriority.UseFont = False
        Me.lblAddress.StylePriority.UseForeColor = False
        '
        'lblCompany
        '
        Me.lblCompany.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblCompany.ForeColor = System.Drawing.Color.Black
        Me.lblCompany.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 310.5!)
        Me.lblCompany.Name = "lblCompany"
        Me.lblCompany.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCompany.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblCompany.StylePriority.UseFont = False
        Me.lblCompany.StylePriority.UseForeColor = False
        '
        'lblSubmittedBy
        '
        Me.lblSubmittedBy.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblSubmittedBy.ForeColor = System.Drawing.Color.Black
        Me.lblSubmittedBy.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 278.0!)
        Me.lblSubmittedBy.Name = "lblSubmittedBy"
        Me.lblSubmittedBy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubmittedBy.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblSubmittedBy.StylePriority.UseFont = False
        Me.lblSubmittedBy.StylePriority.UseForeColor = False
        '
        'lblDate
        '
        Me.lblDate.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblDate.ForeColor = System.Drawing.Color.Black
        Me.lblDate.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 245.5!)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseForeColor = False
        '
        'lblContractor
        '
        Me.lblContractor.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblContractor.ForeColor = System.Drawing.Color.Black
        Me.lblContractor.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 213.0!)
        Me.lblContractor.Name = "lblContractor"
        Me.lblContractor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblContractor.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblContractor.StylePriority.UseFont = False
        Me.lblContractor.StylePriority.UseForeColor = False
        '
        'lblEngineer
        '
        Me.lblEngineer.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblEngineer.ForeColor = System.Drawing.Color.Black
        Me.lblEngineer.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 180.5!)
        Me.lblEngineer.Name = "lblEngineer"
        Me.lblEngineer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEngineer.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblEngineer.StylePriority.UseFont = False
        Me.lblEngineer.StylePriority.UseForeColor = False
        '
        'lblLocation
        '
        Me.lblLocation.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblLocation.ForeColor = System.Drawing.Color.Black
        Me.lblLocation.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 148.0!)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblLocation.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblLocation.StylePriority.UseFont = False
        Me.lblLocation.StylePriority.UseForeColor = False
        '
        'lblID
        '
        Me.lblID.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblID.ForeColor = System.Drawing.Color.Black
        Me.lblID.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 115.5!)
        Me.lblID.Name = "lblID"
        Me.lblID.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblID.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblID.StylePriority.UseFont = False
        Me.lblID.StylePriority.UseForeColor = False
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Cambria", 12.0!)
        Me.lblName.ForeColor = System.Drawing.Color.Black
        Me.lblName.LocationFloat = New DevExpress.Utils.PointFloat(200.0!, 83.0!)
        Me.lblName.Name = "lblName"
        Me.lblName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblName.SizeF = New System.Drawing.SizeF(308.0!, 25.0!)
        Me.lblName.StylePriority.UseFont = False
        Me.lblName.StylePriority.UseForeColor = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel12.ForeColor = System.Drawing.Color.Black
        Me.XrLabel12.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 471.3333!)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.StylePriority.UseForeColor = False
        Me.XrLabel12.Text = "E-mail:"
        '
        'XrLabel11
        '
        Me.XrLabel11.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel11.ForeColor = System.Drawing.Color.Black
        Me.XrLabel11.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 441.8334!)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel11.StylePriority.UseFont = False
        Me.XrLabel11.StylePriority.UseForeColor = False
        Me.XrLabel11.Text = "Fax:"
        '
        'XrLabel10
        '
        Me.XrLabel10.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel10.ForeColor = System.Drawing.Color.Black
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 409.3333!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.StylePriority.UseForeColor = False
        Me.XrLabel10.Text = "Telephone:"
        '
        'XrLabel9
        '
        Me.XrLabel9.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel9.ForeColor = System.Drawing.Color.Black
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 343.0!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseForeColor = False
        Me.XrLabel9.Text = "Address:"
        '
        'XrLabel8
        '
        Me.XrLabel8.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel8.ForeColor = System.Drawing.Color.Black
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 310.5!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.StylePriority.UseForeColor = False
        Me.XrLabel8.Text = "Company:"
        '
        'XrLabel7
        '
        Me.XrLabel7.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel7.ForeColor = System.Drawing.Color.Black
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 278.0!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseForeColor = False
        Me.XrLabel7.Text = "Submitted By:"
        '
        'XrLabel6
        '
        Me.XrLabel6.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel6.ForeColor = System.Drawing.Color.Black
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 245.5!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseForeColor = False
        Me.XrLabel6.Text = "Project Date:"
        '
        'XrLabel5
        '
        Me.XrLabel5.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel5.ForeColor = System.Drawing.Color.Black
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 213.0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseForeColor = False
        Me.XrLabel5.Text = "Contractor:"
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel4.ForeColor = System.Drawing.Color.Black
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 180.5!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseForeColor = False
        Me.XrLabel4.Text = "Engineer:"
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel3.ForeColor = System.Drawing.Color.Black
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 148.0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseForeColor = False
        Me.XrLabel3.Text = "Project Location:"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel2.ForeColor = System.Drawing.Color.Black
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 115.5!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseForeColor = False
        Me.XrLabel2.Text = "Project ID:"
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.XrLabel1.ForeColor = System.Drawing.Color.Black
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 83.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(142.0!, 25.0!)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseForeColor = False
        Me.XrLabel1.Text = "Project Name:"
        '
        'Submittal
        '
        Me.Submittal.Font = New System.Drawing.Font("Cambria", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Submittal.ForeColor = System.Drawing.Color.Navy
        Me.Submittal.LocationFloat = New DevExpress.Utils.PointFloat(217.0!, 0.0!)
        Me.Submittal.Name = "Submittal"
        Me.Submittal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Submittal.SizeF = New System.Drawing.SizeF(217.0!, 58.0!)
        Me.Submittal.StylePriority.UseFont = False
        Me.Submittal.StylePriority.UseForeColor = False
        Me.Submittal.StylePriority.UseTextAlignment = False
        Me.Submittal.Text = "Submittal"
        Me.Submittal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblFtrTagLine, Me.lblFtrTel, Me.lblFtrCityState, Me.lblFtrFax, Me.lblFtrEmail, Me.lblFtrAddress})
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblFtrTagLine
        '
        Me.lblFtrTagLine.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblFtrTagLine.ForeColor = System.Drawing.Color.Black
        Me.lblFtrTagLine.LocationFloat = New DevExpress.Utils.PointFloat(183.3333!, 0.0!)
        Me.lblFtrTagLine.Name = "lblFtrTagLine"
        Me.lblFtrTagLine.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrTagLine.SizeF = New System.Drawing.SizeF(278.4583!, 25.0!)
        Me.lblFtrTagLine.StylePriority.UseFont = False
        Me.lblFtrTagLine.StylePriority.UseForeColor = False
        Me.lblFtrTagLine.StylePriority.UseTextAlignment = False
        Me.lblFtrTagLine.Text = "Meldalor"
        Me.lblFtrTagLine.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFtrTel
        '
        Me.lblFtrTel.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblFtrTel.ForeColor = System.Drawing.Color.Black
        Me.lblFtrTel.LocationFloat = New DevExpress.Utils.PointFloat(345.8333!, 25.0!)
        Me.lblFtrTel.Name = "lblFtrTel"
        Me.lblFtrTel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrTel.SizeF = New System.Drawing.SizeF(176.375!, 25.0!)
        Me.lblFtrTel.StylePriority.UseFont = False
        Me.lblFtrTel.StylePriority.UseForeColor = False
        Me.lblFtrTel.Text = "Tel:  555-010-0100"
        '
        'lblFtrCityState
        '
        Me.lblFtrCityState.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblFtrCityState.ForeColor = System.Drawing.Color.Black
        Me.lblFtrCityState.LocationFloat = New DevExpress.Utils.PointFloat(158.3333!, 50.0!)
        Me.lblFtrCityState.Name = "lblFtrCityState"
        Me.lblFtrCityState.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrCityState.SizeF = New System.Drawing.SizeF(171.1667!, 25.0!)
        Me.lblFtrCityState.StylePriority.UseFont = False
        Me.lblFtrCityState.StylePriority.UseForeColor = False
        Me.lblFtrCityState.Text = "Sampletown, ST  00000"
        '
        'lblFtrFax
        '
        Me.lblFtrFax.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblFtrFax.ForeColor = System.Drawing.Color.Black
        Me.lblFtrFax.LocationFloat = New DevExpress.Utils.PointFloat(345.8333!, 50.0!)
        Me.lblFtrFax.Name = "lblFtrFax"
        Me.lblFtrFax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrFax.SizeF = New System.Drawing.SizeF(176.375!, 25.0!)
        Me.lblFtrFax.StylePriority.UseFont = False
        Me.lblFtrFax.StylePriority.UseForeColor = False
        Me.lblFtrFax.Text = "Fax:  555-010-0101"
        '
        'lblFtrEmail
        '
        Me.lblFtrEmail.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblFtrEmail.ForeColor = System.Drawing.Color.Black
        Me.lblFtrEmail.LocationFloat = New DevExpress.Utils.PointFloat(170.8333!, 75.0!)
        Me.lblFtrEmail.Name = "lblFtrEmail"
        Me.lblFtrEmail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrEmail.SizeF = New System.Drawing.SizeF(296.1666!, 25.0!)
        Me.lblFtrEmail.StylePriority.UseFont = False
        Me.lblFtrEmail.StylePriority.UseForeColor = False
        Me.lblFtrEmail.StylePriority.UseTextAlignment = False
        Me.lblFtrEmail.Text = "http://www.meldalor.example"
        Me.lblFtrEmail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblFtrAddress
        '
        Me.lblFtrAddress.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblFtrAddress.ForeColor = System.Drawing.Color.Black
        Me.lblFtrAddress.LocationFloat = New DevExpress.Utils.PointFloat(158.3333!, 25.0!)
        Me.lblFtrAddress.Name = "lblFtrAddress"
        Me.lblFtrAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFtrAddress.SizeF = New System.Drawing.SizeF(171.1667!, 25.0!)
        Me.lblFtrAddress.StylePriority.UseFont = False
        Me.lblFtrAddress.StylePriority.UseForeColor = False
        Me.lblFtrAddress.Text = "100 Sample Road"
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'rptCover
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.Version = "10.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Submittal As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFax As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTelephone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCompany As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSubmittedBy As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblContractor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblEngineer As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblLocation As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblID As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents lblFtrAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFtrTagLine As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFtrEmail As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFtrFax As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFtrCityState As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFtrTel As DevExpress.XtraReports.UI.XRLabel
End Class
