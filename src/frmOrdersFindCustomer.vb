''' <summary>
''' TODO
''' </summary>
Public Class frmOrdersFindCustomer
    Inherits System.Windows.Forms.Form

End Class
