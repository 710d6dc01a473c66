Imports System.Data.OleDb

''' <summary>
''' Finds the customer and the vehicle of a new order. Select hands them to frmMain
''' (booFoundCustomer, intCustomerID, intVehicleID); Close leaves booFoundCustomer False, so
''' frmMain opens no order.
''' </summary>
Public Class frmOrdersFindCustomer

    Dim strSQL As String
    Dim ds As DataSet

    Private Sub frmOrdersFindCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        Me.AcceptButton = btnFind
        ' The dialog is shown again for each order, so a customer found for the last order must
        ' not open the next one.
        frmMain.booFoundCustomer = False
        frmMain.intCustomerID = 0
        frmMain.intVehicleID = 0
        txtSearch.Text = ""
        ReadCustomers()
        txtSearch.Select()
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ReadCustomers()
    End Sub

    ''' <summary>
    ''' Lists this shop's customers whose last, first or company name contains the search text;
    ''' blank text lists them all.
    ''' </summary>
    Private Sub ReadCustomers()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            strSQL = "select ID, LastName, FirstName, CompanyName, HomePhone, CellPhone, City from CustomersMain where AppID LIKE ? and (LastName LIKE ? or FirstName LIKE ? or CompanyName LIKE ?) order by LastName, FirstName"
            Dim da As New OleDbDataAdapter(strSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            da.SelectCommand.Parameters.AddWithValue("?", "%" & Trim(txtSearch.Text) & "%")
            da.SelectCommand.Parameters.AddWithValue("?", "%" & Trim(txtSearch.Text) & "%")
            da.SelectCommand.Parameters.AddWithValue("?", "%" & Trim(txtSearch.Text) & "%")
            ds = New DataSet()
            da.Fill(ds, "CustomersMain")
            dgvCustomers.DataSource = ds.Tables("CustomersMain")
            dgvCustomers.Columns("ID").Visible = False
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ReadVehicles()
    End Sub

    Private Sub dgvCustomers_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgvCustomers.SelectionChanged
        ReadVehicles()
    End Sub

    ''' <summary>
    ''' Lists the vehicles of the customer in the current row; with no row the list is empty.
    ''' </summary>
    Private Sub ReadVehicles()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim intCustomerID As Integer = 0
        If dgvCustomers.CurrentRow IsNot Nothing Then intCustomerID = dgvCustomers.CurrentRow.Cells("ID").Value
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            strSQL = "select ID, YearMakeModel, VIN, LicensePlate, Mileage from CustomersVehicles where AppID LIKE ? and CustomerID=?"
            Dim da As New OleDbDataAdapter(strSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            da.SelectCommand.Parameters.AddWithValue("?", intCustomerID)
            Dim dsVehicles As New DataSet()
            da.Fill(dsVehicles, "CustomersVehicles")
            dgvVehicles.DataSource = dsVehicles.Tables("CustomersVehicles")
            dgvVehicles.Columns("ID").Visible = False
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' An order needs both a customer and one of that customer's vehicles.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If dgvCustomers.CurrentRow Is Nothing Then
            MsgBox("Please select a customer.", MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If
        If dgvVehicles.CurrentRow Is Nothing Then
            MsgBox("Please select a vehicle of the customer.", MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If
        frmMain.intCustomerID = dgvCustomers.CurrentRow.Cells("ID").Value
        frmMain.intVehicleID = dgvVehicles.CurrentRow.Cells("ID").Value
        frmMain.booFoundCustomer = True
        Me.Close()
    End Sub

    Private Sub dgvVehicles_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvVehicles.CellDoubleClick
        btnSelect.PerformClick()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
