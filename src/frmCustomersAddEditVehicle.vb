Imports System.Data.OleDb

''' <summary>
''' Adds or edits one vehicle of a customer in CustomersVehicles, its make and model chosen from
''' VehiclesMakesModels. Picture opens frmToolsPictureAddEdit, which copies the photo into the
''' picture folder and hands its file name back through strImageName and PictureBox1.
''' </summary>
Public Class frmCustomersAddEditVehicle

    ''' <summary>
    ''' The picture's file name inside My.Settings.PictureFolder, or "" for none.
    ''' </summary>
    Public strImageName As String
    ''' <summary>
    ''' Set by the caller before ShowDialog: the owner, and the vehicle to edit or 0 for a new one.
    ''' </summary>
    Public intCustomerID, intVehicleID As Integer
    ''' <summary>
    ''' Set by Validations and read by btnSaveAndClose_Click right after it. Its value only means
    ''' something straight after a Validations call.
    ''' </summary>
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' Shared by every query method here. Each one assigns it before use, so none relies on text
    ''' another method left in it.
    ''' </summary>
    Dim strSQL As String

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub frmCustomersAddEditVehicle_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Esc then works like btnClose: the form closes and nothing is written.
        Me.CancelButton = Me.btnClose
        ' Must run before ReadMakes, because it empties cmbMake.Items, which ReadMakes then fills.
        ' It also resets strImageName and the picture before ReadData may set them.
        ClearFields()
        ReadMakes()
        ' A vehicle ID of 0 decides the title, whether the row is read, and, in WriteData, insert
        ' versus update.
        If intVehicleID = 0 Then
            Me.Text = "Add Vehicle"
        Else
            Me.Text = "Edit Vehicle"
            ' Runs after ReadMakes because ReadData selects the stored make by SelectedItem, which
            ' only picks a make already among cmbMake's items.
            ReadData()
        End If
    End Sub

    Private Sub ClearFields()
        txtYear.Text = ""
        cmbMake.Items.Clear()
        cmbModel.Items.Clear()
        txtVIN.Text = ""
        txtLicensePlate.Text = ""
        txtColor.Text = ""
        txtMileage.Text = ""
        strImageName = ""
        PictureBox1.Image = Nothing
    End Sub

    Private Sub ReadMakes()
        ' The shared procedure name is set first so that the Catch below logs this method's name.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            ' LIKE with % on both sides matches every row whose AppID contains strPublicAppID
            ' anywhere. DISTINCT lists a make once, however many models it has.
            strSQL = "select distinct Make from VehiclesMakesModels where AppID LIKE ? order by Make"
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            ' OleDb parameters are positional and the "?" names are ignored, so AddWithValue calls
            ' must follow the order of the placeholders.
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader
            While dr.Read
                ' Prefixing "" turns a DBNull column into an empty string instead of failing the
                ' conversion.
                cmbMake.Items.Add("" & dr("Make"))
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub cmbMake_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMake.SelectedIndexChanged
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        ' The list is cleared before the query, so a make with no models, or a failed query,
        ' leaves the model list empty rather than showing the previous make's models.
        cmbModel.Items.Clear()
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            ' This handler also fires when ReadData sets cmbMake.SelectedItem, so it is the step
            ' that fills the models for a vehicle being edited.
            strSQL = "select distinct Model from VehiclesMakesModels where AppID LIKE ? and Make=? order by Model"
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            ' The second placeholder takes the make exactly as shown in cmbMake.Text.
            cmd.Parameters.AddWithValue("?", cmbMake.Text)
            dr = cmd.ExecuteReader
            While dr.Read
                cmbModel.Items.Add("" & dr("Model"))
            End While
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            ' Reads by vehicle ID alone; neither CustomerID nor AppID limits it.
            strSQL = "select VehicleYear, Make, Model, VIN, LicensePlate, Color, Mileage, ImageName from CustomersVehicles where ID=?"
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", intVehicleID)
            dr = cmd.ExecuteReader
            ' If no row has this ID, every field stays as ClearFields left it.
            If dr.Read Then
                txtYear.Text = "" & dr("VehicleYear")
                ' Selecting the make fills the models.
                cmbMake.SelectedItem = "" & dr("Make")
                ' This works only because setting the make on the line above already ran
                ' cmbMake_SelectedIndexChanged, which loaded that make's models.
                cmbModel.SelectedItem = "" & dr("Model")
                txtVIN.Text = "" & dr("VIN")
                txtLicensePlate.Text = "" & dr("LicensePlate")
                txtColor.Text = "" & dr("Color")
                txtMileage.Text = "" & dr("Mileage")
                strImageName = "" & dr("ImageName")
            End If
            dr.Close()
            cn.Close()
            ' The picture is loaded only after the reader and connection are closed. An empty name
            ' leaves PictureBox1 empty.
            If strImageName <> "" Then
                ' A missing or unreadable file throws into the Catch. The text fields filled above
                ' keep their values and only the picture stays empty.
                PictureBox1.Image = System.Drawing.Bitmap.FromFile(IO.Path.Combine(My.Settings.PictureFolder, strImageName))
            End If
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPicture.Click
        ' Nothing opens unless PicturesFolderExists returns True.
        If PicturesFolderExists() = False Then Exit Sub
        ' The global is set before ShowDialog so frmToolsPictureAddEdit knows which form to hand
        ' its result to.
        strPublicPictureAddEditCalledFrom = "frmCustomersAddEditVehicle"
        frmToolsPictureAddEdit.ShowDialog()
    End Sub

    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        Validations()
        ' A failed check keeps the form open with everything typed still in place.
        If booPassValidations = False Then Exit Sub
        WriteData()
        Me.Close()
    End Sub

    Private Sub Validations()
        booPassValidations = True
        ' Year, make and model are only checked for being non-blank. Year is not checked for being
        ' a number, and VIN, plate, color and mileage are not checked at all.
        If Trim(txtYear.Text) = "" Or cmbMake.Text = "" Or cmbModel.Text = "" Then
            booPassValidations = False
            MsgBox("Invalid Year, Make or Model.", MsgBoxStyle.Exclamation, "")
        End If
    End Sub

    ''' <summary>
    ''' Inserts a new vehicle or updates the open one. YearMakeModel is kept as year, make and model
    ''' for the invoices, which read it instead of the three columns.
    ''' </summary>
    Private Sub WriteData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            Dim cmd As OleDbCommand
            cn.Open()
            ' This is the same zero test as in Load. The first ten parameters below are shared by
            ' both statements; only the eleventh differs.
            If intVehicleID = 0 Then
                strSQL = "Insert into CustomersVehicles (VehicleYear, Make, Model, YearMakeModel, VIN, LicensePlate, Color, Mileage, ImageName, CustomerID, AppID) "
                strSQL += "Values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Else
                strSQL = "Update CustomersVehicles SET VehicleYear=?, Make=?, Model=?, YearMakeModel=?, VIN=?, LicensePlate=?, Color=?, Mileage=?, ImageName=? "
                strSQL += "where CustomerID=? and ID=?"
            End If
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", Trim(txtYear.Text))
            cmd.Parameters.AddWithValue("?", cmbMake.Text)
            cmd.Parameters.AddWithValue("?", cmbModel.Text)
            ' For example, year " 2004 ", make "Ford" and model "Focus" give "2004 Ford Focus".
            cmd.Parameters.AddWithValue("?", Trim(txtYear.Text) & " " & cmbMake.Text & " " & cmbModel.Text)
            cmd.Parameters.AddWithValue("?", Trim(txtVIN.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtLicensePlate.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtColor.Text))
            ' Mileage is stored as the trimmed text, exactly as typed.
            cmd.Parameters.AddWithValue("?", Trim(txtMileage.Text))
            cmd.Parameters.AddWithValue("?", "" & strImageName)
            ' In the insert this sets the owner. In the update it is part of the WHERE clause, so
            ' only a vehicle of intCustomerID is changed.
            cmd.Parameters.AddWithValue("?", intCustomerID)
            If intVehicleID = 0 Then
                ' Only the insert writes AppID. The update takes the vehicle ID for "ID=?" and
                ' leaves the row's AppID as it was.
                cmd.Parameters.AddWithValue("?", strPublicAppID)
            Else
                cmd.Parameters.AddWithValue("?", intVehicleID)
            End If
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            ' Errors are only logged, and btnSaveAndClose_Click closes the form after WriteData
            ' regardless.
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
End Class
