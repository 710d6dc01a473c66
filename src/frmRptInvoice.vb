''' <summary>
''' TODO
''' </summary>
Public Class frmRptInvoice
    Inherits System.Windows.Forms.Form

    Public Sub CreateTables()
    End Sub
End Class
