' Fills a report's header with a title, the project name and an optional location from global
' project data, and shows summer and winter bitmaps passed to the constructor. The constructor
' stores the images, and they are only assigned to the picture boxes when printing starts.
#Region "Imports"
Imports TELBENEXData.TELBENEXProjects
Imports TELBENEXData

#End Region

#Region "rptTest"

Public Class rptTest

#Region "Global Variables"
    Dim glP As TELBENEXProject = TelbeNexGlobals.gProjectData

    Dim imageWinter As Drawing.Bitmap
    Dim imageSummer As Drawing.Bitmap

    Dim u As TELBENEXData.clsUnit
    Dim pIndex As Integer

#End Region

#Region "PageHeader Variables"

    Private Sub rptTest_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint

        txtTitle.Text = GlobalConstants.gloAName & " TELBENEX ERC DESIGN POINT ANALYSIS"

        txtProjectName.Text = String.Format("Project Name: {0}", TelbeNexGlobals.gProjectData.TELBENEXProjectInfo.Name)
        ' An empty location leaves the line blank instead of printing the label alone.
        txtProjectLocation.Text = IIf(TelbeNexGlobals.gloProjectLocation.ToString = "", "", "Project Location: " & TelbeNexGlobals.gloProjectLocation.ToString)

        XrPictureBoxSummer.Image = imageSummer
        XrPictureBoxWinter.Image = imageWinter

    End Sub

#End Region

#Region "Procedures"

    Public Sub New(ByVal iu As clsUnit, ByVal iIndex As Integer, ByVal iImageWinter As System.Drawing.Bitmap, ByVal iImageSummer As System.Drawing.Bitmap)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        u = iu
        ' Stored one-based: an index of 0 is kept as 1.
        pIndex = iIndex + 1

        imageSummer = iImageSummer
        imageWinter = iImageWinter

    End Sub

#End Region

End Class
#End Region
