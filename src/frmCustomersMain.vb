Imports System.Data.OleDb

''' <summary>
''' Lists this shop's customers, finds them by name or company, and opens frmCustomersMod to add or
''' edit one. Delete takes this shop's AppID off the customer's row (RemoveAppID), which drops the
''' customer from the list.
''' </summary>
Public Class frmCustomersMain

    Dim strSQL As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmCustomersMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = Me.btnClose
        txtFind.Text = ""
        ReadData()
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        ReadData()
    End Sub

    ''' <summary>
    ''' Fills the grid with this shop's customers whose first, last or company name contains the
    ''' find text; an empty find text lists them all. The placeholder row of a customer being added
    ''' has no names yet, so it is not listed.
    ''' </summary>
    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            strSQL = "select ID, LastName as [Last Name], FirstName as [First Name], CompanyName as [Company], HomePhone as [Home Phone], CellPhone as [Cell Phone], Email from CustomersMain "
            strSQL += "where AppID LIKE ? and (FirstName LIKE ? or LastName LIKE ? or CompanyName LIKE ?) order by LastName, FirstName, CompanyName"
            Dim da As New OleDbDataAdapter(strSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            da.SelectCommand.Parameters.AddWithValue("?", "%" & Trim(txtFind.Text) & "%")
            da.SelectCommand.Parameters.AddWithValue("?", "%" & Trim(txtFind.Text) & "%")
            da.SelectCommand.Parameters.AddWithValue("?", "%" & Trim(txtFind.Text) & "%")
            Dim ds As New DataSet
            da.Fill(ds, "CustomersMain")
            dgvCustomers.DataSource = ds.Tables("CustomersMain")
            dgvCustomers.Columns("ID").Visible = False
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' An ID of 0 tells frmCustomersMod to start a new customer.
        frmCustomersMod.intCustomerID = 0
        frmCustomersMod.ShowDialog()
        ReadData()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click, dgvCustomers.CellDoubleClick
        If dgvCustomers.CurrentRow Is Nothing Then Exit Sub
        frmCustomersMod.intCustomerID = dgvCustomers.CurrentRow.Cells("ID").Value
        frmCustomersMod.ShowDialog()
        ReadData()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If dgvCustomers.CurrentRow Is Nothing Then Exit Sub
        Dim intCustomerID As Integer = dgvCustomers.CurrentRow.Cells("ID").Value
        If MsgBox("Delete " & GetCustomerName(intCustomerID) & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "") = MsgBoxResult.Yes Then
            RemoveAppID("CustomersMain", intCustomerID)
            ReadData()
        End If
    End Sub
End Class
