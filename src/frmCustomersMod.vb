Imports System.Data.OleDb

''' <summary>
''' Adds or edits one customer (names, address, phones, email, comments) and lists the customer's
''' vehicles, which open in frmCustomersAddEditVehicle. Email opens frmToolsSendSingleEmail, which
''' reads txtEmail.
''' </summary>
Public Class frmCustomersMod

    ''' <summary>
    ''' Set by the caller before ShowDialog: the customer to edit, or 0 for a new customer. For a new
    ''' customer Load replaces it with the ID of the placeholder row.
    ''' </summary>
    Public intCustomerID As Integer
    ''' <summary>
    ''' True while the open customer is a GetMainID placeholder that has not been saved yet; closing
    ''' without saving deletes it again.
    ''' </summary>
    Dim booNewCustomer As Boolean
    ''' <summary>
    ''' Set by Validations and read by btnSaveAndClose_Click straight after it.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' Every query method assigns it before use.
    ''' </summary>
    Dim strSQL As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing goes through frmCustomersMod_FormClosing, which removes a placeholder that was
        ' never saved.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every way out: btnClose, Esc, the title bar and btnSaveAndClose. The last clears
    ''' booNewCustomer first, so the saved row survives.
    ''' </summary>
    Private Sub frmCustomersMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If booNewCustomer = True Then
            ' Uses the same table and column that Load passed to GetMainID, pairing the cleanup
            ' with the placeholder row created there.
            DeleteBlankRecords("CustomersMain", "FullName")
            ' Reset here so a later close does not run the cleanup again.
            booNewCustomer = False
        End If
    End Sub

    Private Sub frmCustomersMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = Me.btnClose
        ' Clears the fields before either branch, so a new customer starts blank and an edited one
        ' shows only its own row.
        ClearFields()
        If intCustomerID = 0 Then
            ' The row is written now, so that vehicles added before the first save have a
            ' CustomerID. Its FullName holds GetMainID's marker until it is saved.
            booNewCustomer = True
            ' From here on intCustomerID holds the placeholder's ID. ReadVehicles, WriteData and
            ' the vehicle buttons then treat the new customer like an existing one.
            intCustomerID = GetMainID("CustomersMain", "FullName")
            Me.Text = "Add Customer"
        Else
            booNewCustomer = False
            Me.Text = "Edit Customer"
            ' Fills the text boxes from the stored row; a missing row leaves them blank.
            ReadData()
        End If
        ' Runs in both cases. For a new customer the grid starts empty but still gets its columns.
        ReadVehicles()
        txtFirstName.Select()
    End Sub

    Private Sub ClearFields()
        txtFirstName.Text = ""
        txtLastName.Text = ""
        txtCompanyName.Text = ""
        txtStreet.Text = ""
        txtCity.Text = ""
        txtState.Text = ""
        txtPostalCode.Text = ""
        txtHomePhone.Text = ""
        txtWorkPhone.Text = ""
        txtCellPhone.Text = ""
        txtEmail.Text = ""
        txtComments.Text = ""
    End Sub

    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            ' Reads by ID alone, without an AppID condition.
            strSQL = "select FirstName, LastName, CompanyName, Street, City, State, PostalCode, HomePhone, WorkPhone, CellPhone, Email, Comments from CustomersMain where ID=?"
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", intCustomerID)
            dr = cmd.ExecuteReader
            ' If no row has this ID, the fields stay as ClearFields left them.
            If dr.Read Then
                txtFirstName.Text = "" & dr("FirstName")
                txtLastName.Text = "" & dr("LastName")
                txtCompanyName.Text = "" & dr("CompanyName")
                txtStreet.Text = "" & dr("Street")
                txtCity.Text = "" & dr("City")
                txtState.Text = "" & dr("State")
                txtPostalCode.Text = "" & dr("PostalCode")
                txtHomePhone.Text = "" & dr("HomePhone")
                txtWorkPhone.Text = "" & dr("WorkPhone")
                txtCellPhone.Text = "" & dr("CellPhone")
                txtEmail.Text = "" & dr("Email")
                txtComments.Text = "" & dr("Comments")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ReadVehicles()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            ' CustomerID must match exactly, while AppID only has to contain strPublicAppID.
            strSQL = "select ID, YearMakeModel as [Vehicle], VIN, LicensePlate as [License Plate] from CustomersVehicles where CustomerID=? and AppID LIKE ? order by YearMakeModel"
            Dim da As New OleDbDataAdapter(strSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("?", intCustomerID)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            Dim ds As New DataSet
            da.Fill(ds, "CustomersVehicles")
            dgvVehicles.DataSource = ds.Tables("CustomersVehicles")
            ' The ID column stays in the table, only hidden, because btnEditVehicle_Click reads it
            ' from the current row.
            dgvVehicles.Columns("ID").Visible = False
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        ' A failed check keeps the form open and the placeholder row still pending.
        If booPassValidations = False Then Exit Sub
        WriteData()
        ' Cleared after WriteData so FormClosing keeps the row. WriteData reports no failure back,
        ' so this happens even when the update was only logged.
        booNewCustomer = False
        Me.Close()
    End Sub

    Private Sub Validations()
        booPassValidations = True
        ' At least one of first, last or company name must hold text. For example, a company name
        ' alone passes, while only spaces in all three trims to "" and fails.
        If Trim(txtFirstName.Text & txtLastName.Text & txtCompanyName.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Customer Name.", MsgBoxStyle.Exclamation, "")
            txtFirstName.Select()
        End If
    End Sub

    ''' <summary>
    ''' New and edited customers alike update their row, since a new one already has its
    ''' placeholder row; FullName replaces the placeholder's marker.
    ''' </summary>
    Private Sub WriteData()
        ' Called before the Try. Its return value is written to the row's AppID by the update
        ' below.
        Dim strAppID As String = WriteAppID("CustomersMain", intCustomerID)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            Dim cmd As OleDbCommand
            cn.Open()
            ' Every column is rewritten on each save, FullName included, so it always follows the
            ' current first and last names.
            strSQL = "Update CustomersMain SET FirstName=?, LastName=?, FullName=?, CompanyName=?, Street=?, City=?, State=?, PostalCode=?, "
            strSQL += "HomePhone=?, WorkPhone=?, CellPhone=?, Email=?, Comments=?, AppID=? where ID=?"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", Trim(txtFirstName.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtLastName.Text))
            ' Blank parts drop out of the result. For example, first "Ann" with an empty last name
            ' gives "Ann ", which is trimmed to "Ann".
            cmd.Parameters.AddWithValue("?", Trim(Trim(txtFirstName.Text) & " " & Trim(txtLastName.Text)))
            cmd.Parameters.AddWithValue("?", Trim(txtCompanyName.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtStreet.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtCity.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtState.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtPostalCode.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtHomePhone.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtWorkPhone.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtCellPhone.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtEmail.Text))
            ' Comments is the only field stored untrimmed, keeping its spacing and line breaks as
            ' typed.
            cmd.Parameters.AddWithValue("?", txtComments.Text)
            cmd.Parameters.AddWithValue("?", strAppID)
            ' The last parameter fills "ID=?"; the order of the values must match the
            ' placeholders.
            cmd.Parameters.AddWithValue("?", intCustomerID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnAddVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddVehicle.Click
        ' For a new customer this is the placeholder ID, so vehicles added before the first save
        ' already point at the customer's row.
        frmCustomersAddEditVehicle.intCustomerID = intCustomerID
        frmCustomersAddEditVehicle.intVehicleID = 0
        frmCustomersAddEditVehicle.ShowDialog()
        ' Reloads the grid after the dialog returns, to show the inserted or changed vehicle.
        ReadVehicles()
    End Sub

    Private Sub btnEditVehicle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditVehicle.Click, dgvVehicles.CellDoubleClick
        If dgvVehicles.CurrentRow Is Nothing Then Exit Sub
        frmCustomersAddEditVehicle.intCustomerID = intCustomerID
        ' Taken from the hidden ID column of the selected vehicle row.
        frmCustomersAddEditVehicle.intVehicleID = dgvVehicles.CurrentRow.Cells("ID").Value
        frmCustomersAddEditVehicle.ShowDialog()
        ReadVehicles()
    End Sub

    Private Sub btnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        ' Opens with no check, so it also opens when txtEmail is empty.
        frmToolsSendSingleEmail.ShowDialog()
    End Sub
End Class
