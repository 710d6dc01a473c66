Imports System.Data.OleDb

''' <summary>
''' The printed invoice of frmMain.intOrderID. CreateTables copies what frmOrdersPayInvoice wrote
''' (EstimatesInvoicesMain and EstimatesInvoicesItems) into the report tables of the typed dataset
''' ReportViewer; the report shows the invoice with its labor, parts and other lines as subreports
''' 0, 1 and 2.
''' </summary>
Public Class frmRptInvoice

    ''' <summary>
    ''' Holds the text of the statement CreateTables is running; each of its inserts replaces it
    ''' before building its command.
    ''' </summary>
    Dim strSQL As String

    ''' <summary>
    ''' CreateTables runs before any data source is read, so the four report tables already hold
    ''' this order's rows when ReadReportTable copies them; if CreateTables fails it only logs, and
    ''' the report shows whatever the tables hold at that moment.
    ''' </summary>
    Private Sub CrystalReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrystalReportViewer1.Load
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name()
        ' Esc closes the viewer through btnClose.
        Me.CancelButton = btnClose
        CreateTables()
        Try
            Dim rptReport As New rptEstimatesInvoices
            ' The main report gets the header and totals row from rptInvoiceAllMainAi; each report
            ' and subreport gets a DataSet of its own holding one table.
            rptReport.SetDataSource(ReadReportTable(New ReportViewer.rptInvoiceAllMainAiDataTable))
            ' Subreports are picked by position.
            rptReport.Subreports(0).SetDataSource(ReadReportTable(New ReportViewer.rptInvoiceAllLaborAiDataTable))
            rptReport.Subreports(1).SetDataSource(ReadReportTable(New ReportViewer.rptInvoiceAllPartsAiDataTable))
            rptReport.Subreports(2).SetDataSource(ReadReportTable(New ReportViewer.rptInvoiceAllOtherAiDataTable))
            CrystalReportViewer1.ReportSource = rptReport
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' A DataSet of its own for one (sub)report, holding the given ReportViewer table filled from
    ''' the report table of the same name.
    ''' </summary>
    Private Function ReadReportTable(ByVal Table As DataTable) As DataSet
        ReadReportTable = New DataSet()
        ReadReportTable.Tables.Add(Table)
        ' The typed table's own name is both the SQL source and the Fill target, so Fill loads the
        ' rows into the typed table already in the set instead of adding a new one; Fill opens and
        ' closes the connection itself.
        Dim da As New OleDbDataAdapter("select * from " & Table.TableName, New OleDbConnection(strPublicConnectionString))
        da.Fill(ReadReportTable, Table.TableName)
    End Function

    ''' <summary>
    ''' Empties the four report tables and fills them from the EstimatesInvoicesMain row and the
    ''' EstimatesInvoicesItems lines of frmMain.intOrderID: Labor lines, Parts lines, and all other
    ''' lines, whose prices make the misc items total.
    ''' </summary>
    Public Sub CreateTables()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            Dim cmd As OleDbCommand
            cn.Open()
            ' Each table is emptied whatever order it held, so the report tables only ever carry
            ' the invoice built last.
            For Each strTable As String In New String() {"rptInvoiceAllMainAi", "rptInvoiceAllLaborAi", "rptInvoiceAllPartsAi", "rptInvoiceAllOtherAi"}
                cmd = New OleDbCommand("DELETE FROM " & strTable, cn)
                cmd.ExecuteNonQuery()
            Next

            ' One Insert…Select copies the header row; TTLMiscItems is not read from
            ' EstimatesInvoicesMain but summed from the items, and TTLTotal lands in the TTLTTL
            ' column.
            strSQL = "Insert into rptInvoiceAllMainAi (BusinessName, BusinessStreet, BusinessCityStatePostalCode, BusinessPhoneFax, BusinessEmailAddress, BusinessWebsite, CustomerName, CustomerStreet, CustomerCityStatePostalCode, CustomerEmail, YearMakeModel, VIN, License, Mileage, TTLLabor, TTLParts, TTLSublets, TTLFuelOil, TTLMiscItems, TTLTax1, TTLTax2, TTLTTL, PaidText, Tax1Name, Tax2Name, Footer, OrderNumber, OrderType) "
            strSQL += "select BusinessName, BusinessStreet, BusinessCityStatePostalCode, BusinessPhoneFax, BusinessEmailAddress, BusinessWebsite, CustomerName, CustomerStreet, CustomerCityStatePostalCode, CustomerEmail, YearMakeModel, VIN, License, Mileage, TTLLabor, TTLParts, TTLSublets, TTLFuelOil, "
            ' The subquery uses the same filter as rptInvoiceAllOtherAi, so the misc total matches
            ' that subreport: with lines Labor 50, Parts 30, Sublet 20 and Fuel 5, TTLMiscItems is
            ' 25. With no other lines the sum is Null, and a line whose ItemType is Null falls in
            ' no table and no total.
            strSQL += "(select sum(TotalPrice) from EstimatesInvoicesItems where OrderID=? and ItemType<>? and ItemType<>?), TTLTax1, TTLTax2, TTLTotal, PaidText, Tax1Name, Tax2Name, Footer, OrderNumber, OrderType "
            ' AppID LIKE with % on both sides accepts any AppID containing strPublicAppID; with no
            ' matching main row nothing is inserted and the main report is empty.
            strSQL += "from EstimatesInvoicesMain where OrderID=? and AppID LIKE ?"
            cmd = New OleDbCommand(strSQL, cn)
            ' OleDb binds each ? by position, so these five must follow the SQL text: the
            ' subquery's three before the outer OrderID and AppID.
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", "Labor")
            cmd.Parameters.AddWithValue("?", "Parts")
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            cmd.ExecuteNonQuery()

            ' Labor lines carry LaborHours where the other tables carry Qty; order by ID lists
            ' lines by their IDs, and the item inserts filter by OrderID alone.
            strSQL = "Insert into rptInvoiceAllLaborAi (LaborHours, ItemCode, ItemName, SinglePrice, ExtendedPrice) select LaborHours, ItemCode, ItemName, SinglePrice, TotalPrice from EstimatesInvoicesItems where OrderID=? and ItemType=? order by ID"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", "Labor")
            cmd.ExecuteNonQuery()

            strSQL = "Insert into rptInvoiceAllPartsAi (Qty, ItemCode, ItemName, SinglePrice, ExtendedPrice) select Qty, ItemCode, ItemName, SinglePrice, TotalPrice from EstimatesInvoicesItems where OrderID=? and ItemType=? order by ID"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", "Parts")
            cmd.ExecuteNonQuery()

            ' Everything that is neither Labor nor Parts, with its ItemType kept so the subreport
            ' can tell the kinds apart.
            strSQL = "Insert into rptInvoiceAllOtherAi (Qty, ItemCode, ItemName, ItemType, SinglePrice, ExtendedPrice) select Qty, ItemCode, ItemName, ItemType, SinglePrice, TotalPrice from EstimatesInvoicesItems where OrderID=? and ItemType<>? and ItemType<>? order by ID"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", "Labor")
            cmd.Parameters.AddWithValue("?", "Parts")
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
