''' <summary>
''' Just before printing, builds the report title from the gloAName value followed by a fixed
''' caption.
''' </summary>
Public Class rptProdSpec

    Private Sub rptProdSpec_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
        lblTitle.Text = String.Format("{0}{1}", gloAName, " Energy Recovery Cassette Technical Specifications")
    End Sub
End Class
