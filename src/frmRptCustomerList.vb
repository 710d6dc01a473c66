' Builds a Crystal Reports customer list when the viewer loads. Customer rows whose AppID contains
' the current application ID are read through OleDb into a DataSet, which is bound to a new
' rptCustomerList and handed to the viewer. Any error is only logged, and the viewer is left
' without a report.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports System.Data
Imports System.Data.OleDb


Public Class frmRptCustomerList

	Dim Report As New rptCustomerList
	Dim crReportDocument As rptCustomerList
	Dim ds As DataSet
	Dim cn As New OleDbConnection
	Dim cmd As OleDbCommand
	Dim dr As OleDbDataReader
	Dim cb As OleDbCommandBuilder

	Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

		' Stored before the Try so that the Catch can name this handler in the log entry.
		strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()

		' Pressing Esc now clicks btnClose, which closes the form.
		Me.CancelButton = btnClose

		Try

			Dim cn As New OleDb.OleDbConnection(strPublicConnectionString)
			Dim da As New OleDb.OleDbDataAdapter("select * from CustomersMain where AppID LIKE ?", cn)
			' OleDb binds the ? by position, so the parameter name is ignored. The % wrapping
			' makes this a substring match, so ID 12 also matches 112 and 1203.
			da.SelectCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")

			ds = New DataSet()
			' Fill opens the closed connection itself and closes it again afterwards.
			da.Fill(ds, "CustomersMain")

			Dim Report As New rptCustomerList
			Report.SetDataSource(ds)
			CrystalReportViewer1.ReportSource = Report

		Catch ex As Exception

			LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

		End Try

	End Sub

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
	End Sub

	Private Sub frmRptCustomerList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

	End Sub


End Class
