''' <summary>
''' Shows the license agreement dialog: loading sets its caption, and the close button only closes
''' this form.
''' </summary>
Public Class frmToolsEULA
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmToolsEULA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "End User License Agreement"
    End Sub

End Class
