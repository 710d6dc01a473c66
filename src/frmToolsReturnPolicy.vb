' Form whose close button shuts the window; its load handler is empty and does nothing.
Imports System.Data.OleDb

Public Class frmToolsReturnPolicy

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmToolsReturnPolicy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
