' Shows an estimates and invoices report in the Crystal viewer. When the viewer loads, all
' EstimatesInvoicesMain rows feed the main report. The parts items of the order selected in
' frmMain feed one subreport, and a further DataSet is passed to another subreport. Errors are
' logged, and the viewer then has no source.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Drawing.Image
Imports System.Drawing.Imaging
Imports System.Data
Imports System.Data.OleDb

Public Class frmRptEstimatesInvoicesold

	Dim Report As New rptEstimatesInvoices
	Dim crReportDocument As rptEstimatesInvoices
	Dim ds As DataSet
	Dim ds2 As DataSet
	Dim ds3 As DataSet
	Dim ds4 As DataSet
	Dim ds5 As DataSet
	Dim cn As New OleDbConnection
	Dim cmd As OleDbCommand
	Dim dr As OleDbDataReader
	Dim cb As OleDbCommandBuilder

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

		Me.Close()

	End Sub

	Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load

		' Set first so the Catch can include this handler's name in the log.
		strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()

		Me.CancelButton = btnClose

		Try

			Dim cn As New OleDb.OleDbConnection(strPublicConnectionString)
			' No filter is applied, so every row of EstimatesInvoicesMain reaches the main report.
			Dim da As New OleDb.OleDbDataAdapter("select * from EstimatesInvoicesMain", cn)
			Dim da2 As New OleDb.OleDbDataAdapter("select * from EstimatesInvoicesItems where OrderID=? and ItemType='Parts'", cn)
			' frmMain.intOrderID is read at load time. If it is 42, only rows with OrderID 42 and
			' ItemType 'Parts' are fetched.
			da2.SelectCommand.Parameters.AddWithValue("?", frmMain.intOrderID)

			ds = New DataSet()
			ds2 = New DataSet()
			ds3 = New DataSet()
			da.Fill(ds, "EstimatesInvoicesMain")
			' Each Fill opens and closes the shared connection on its own.
			da2.Fill(ds2, "EstimatesInvoicesItems")

			Dim rptReport As New rptEstimatesInvoices
			rptReport.SetDataSource(ds)
			' Subreports are picked by their position in the report's collection, so reordering
			' subreports in the report design changes which subreport gets which data.
			rptReport.Subreports(1).SetDataSource(ds2)
			rptReport.Subreports(2).SetDataSource(ds3)
			CrystalReportViewer1.ReportSource = rptReport

		Catch ex As Exception

			' Logs the form name, the handler name and the exception message.
			LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")

		End Try


	End Sub

End Class
