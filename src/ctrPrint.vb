''' <summary>
''' The content of the report window (frmReport): the page preview ctrPrintArea, bound by the caller to a
''' report's PrintingSystem, with Print and Close. Close is one of the CloseButtons frmReport wires.
''' </summary>
Public Class ctrPrint

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Title = "Report"
        CloseButtons.Add(btnClose)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The print dialog lists the installed printers; with none, printing fails with a message.
        Try
            ctrPrintArea.PrintingSystem.PrintDlg()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Print")
        End Try
    End Sub
End Class
