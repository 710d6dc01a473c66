''' <summary>
''' The sales report options, opened by frmMain's sales report handlers, which nothing wires.
''' </summary>
Public Class frmRptReportOptions
    Inherits System.Windows.Forms.Form

End Class
