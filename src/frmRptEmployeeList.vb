' Builds a Crystal Reports employee list in the same way as the customer list. When the viewer
' loads, EmployeesMain rows whose AppID contains the current application ID fill a DataSet, and
' that DataSet is bound to a new rptEmployeeList shown in the viewer. Here the Esc binding is set
' in the form's Load handler rather than the viewer's.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports System.Data
Imports System.Data.OleDb


Public Class frmRptEmployeeList

	Dim Report As New rptEmployeeList
	Dim crReportDocument As rptEmployeeList
	Dim ds As DataSet
	Dim cn As New OleDbConnection
	Dim cmd As OleDbCommand
	Dim dr As OleDbDataReader
	Dim cb As OleDbCommandBuilder

	Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

		' Recorded first so that the log line in the Catch can name this handler.
		strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()

		Try

			Dim cn As New OleDb.OleDbConnection(strPublicConnectionString)
			Dim da As New OleDb.OleDbDataAdapter("select * from EmployeesMain where AppID LIKE ?", cn)
			' OleDb fills the ? by position, so the name @AppID does not matter. The % on both
			' sides finds the ID anywhere in AppID, so 7 matches 17 and 70.
			da.SelectCommand.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")

			ds = New DataSet()
			' The adapter opens and closes the connection itself while filling.
			da.Fill(ds, "EmployeesMain")

			Dim Report As New rptEmployeeList
			Report.SetDataSource(ds)
			' The locally built report, not the Report field, is the one shown.
			CrystalReportViewer1.ReportSource = Report

		Catch ex As Exception

			' Failures are logged under the form and procedure name, and no report source is
			' assigned.
			LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

		End Try

	End Sub

	Private Sub btnClose_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
	End Sub

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

	End Sub

	Private Sub frmRptEmployeeList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

		' Lets the Esc key fire btnClose, which closes the form.
		Me.CancelButton = btnClose
	End Sub


End Class
