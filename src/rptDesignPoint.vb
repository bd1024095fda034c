' Declares the designer half of a report class: its label controls, a few private fields, and a
' Dispose override that releases the designer's component container before the base report cleans
' itself up.
Imports DevExpress.XtraReports.UI
Imports TELBENEXData.General
Imports TELBENEXData
Imports System.Math


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class rptDesignPoint
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets code in the same assembly reach these labels and handle their events
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents txtSummerWBOutdoor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSummerWBIndoor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtWinterDBOutdoor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtWinterDBIndoor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSummerDBOutdoor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents txtSummerDBIndoor As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel

#Region " Member variables "

    Private imageWinter As System.Drawing.Bitmap
    Private imageSummer As System.Drawing.Bitmap
    Private u As TELBENEXData.clsUnit
    Private pIndex As Integer

#End Region

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call (disposing True) and only if
        ' the designer created it, so a finalizer pass leaves managed objects alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case, after the container.
        MyBase.Dispose(disposing)
    End Sub

End Class
