''' <summary>
''' The error report dialog, opened only by modUtils.CustomizedErrorHandling, which nothing calls.
''' </summary>
Public Class frmToolsErrorSendEmailMain
    Inherits System.Windows.Forms.Form

End Class
