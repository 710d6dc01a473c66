''' <summary>
''' A form whose only code is an empty Load handler.
''' </summary>
Public Class frmToolsActivationManual

    Private Sub frmToolsActivationManual_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
