' Form for repair status options; its load handler only makes Esc trigger the close button.
Imports System.Data.OleDb

Public Class frmToolsRepairStatusOptions
    Private cn As New OleDbConnection
    Private cmd As OleDbCommand
    Private dr As OleDbDataReader
    Private cb As OleDbCommandBuilder

    Private Sub frmToolsRepairStatusOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = Me.btnClose
    End Sub
End Class
