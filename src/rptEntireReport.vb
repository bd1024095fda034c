''' <summary>
''' The container of the Entire Report. It has no bands of its own, so CreateDocument gives no pages, and
''' GlobalFunctions.GenerateEntireReport appends the pages of the other reports to it.
''' </summary>
Public Class rptEntireReport

End Class
