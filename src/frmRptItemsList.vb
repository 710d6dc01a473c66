''' <summary>
''' The items list report, opened by frmMain's items list handlers, which nothing wires.
''' </summary>
Public Class frmRptItemsList
    Inherits System.Windows.Forms.Form

End Class
