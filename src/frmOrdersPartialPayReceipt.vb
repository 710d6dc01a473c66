''' <summary>
''' The partial payment receipt, shown by frmOrdersPayInvoice only when booAllowPartialPayment is True, which nothing sets.
''' </summary>
Public Class frmOrdersPartialPayReceipt
    Inherits System.Windows.Forms.Form

End Class
