Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' An estimate or invoice: the document's own row, with its labor, parts and other lines as the
''' subreports 0, 1 and 2.
''' </summary>
Public Class rptEstimatesInvoices
    Inherits ReportClass

    Public Sub New()
        For i = 0 To 2
            Subreports.Add(New ReportDocument)
        Next
    End Sub
End Class
