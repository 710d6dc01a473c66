''' <summary>
''' The sales report, whose CreateTables only frmMain's Button1_Click_5 names, which nothing wires.
''' </summary>
Public Class frmRptSales
    Inherits System.Windows.Forms.Form

    Public Sub CreateTables()
    End Sub
End Class
