Imports System.Data.OleDb

''' <summary>
''' Tools/Vehicle Makes and Models: the VehiclesMakesModels rows of this AppID, the list that the
''' customers' vehicle form offers. Picking a make lists its models; the make and model typed below
''' are added, and the picked model is removed.
''' </summary>
Public Class frmToolsVehicleMakesAndModels

    Private strSQL As String
    ''' <summary>
    ''' Set by Validations and checked by btnAdd_Click.
    ''' </summary>
    Private booPassValidations As Boolean
    ''' <summary>
    ''' cn, cmd and dr are shared by every handler; each handler assigns a new connection to cn
    ''' before using it.
    ''' </summary>
    Private cn As New OleDbConnection
    Private cmd As OleDbCommand
    Private dr As OleDbDataReader

    Private Sub frmToolsVehicleMakesAndModels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        ' An empty name matches no make, so the form opens with nothing picked and no models
        ' listed.
        LoadMakes("")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists each make of this AppID once and picks strMake again when it is still there, which
    ''' lists its models.
    ''' </summary>
    Private Sub LoadMakes(ByVal strMake As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        ' Clearing the makes list also clears its selection; the models binding is dropped so the
        ' previous make's models do not linger.
        lstMakes.Items.Clear()
        lstModels.DataSource = Nothing
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            ' DISTINCT lists a make once however many models it has; AppID LIKE with % on both
            ' sides matches any AppID containing strPublicAppID.
            strSQL = "select DISTINCT Make from VehiclesMakesModels where AppID LIKE ? order by Make"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            dr = cmd.ExecuteReader
            Do While dr.Read
                lstMakes.Items.Add("" & dr("Make"))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' After Clear the index is -1, so picking strMake changes it and fires
        ' lstMakes_SelectedIndexChanged, which reloads the models; a make no longer present gives
        ' -1, leaving both lists unpicked.
        lstMakes.SelectedIndex = lstMakes.Items.IndexOf(strMake)
    End Sub

    ''' <summary>
    ''' Lists the picked make's models, each with its row ID as the value, and copies the make into
    ''' txtMake so that a model typed next is added to it.
    ''' </summary>
    Private Sub lstMakes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMakes.SelectedIndexChanged
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        ' -1 comes when LoadMakes clears the list or finds no make, and there is then no make to
        ' list models for.
        If lstMakes.SelectedIndex = -1 Then
            Exit Sub
        End If
        txtMake.Text = lstMakes.SelectedItem
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            ' Fill opens and closes the connection itself; its two ? are bound in order, AppID
            ' then Make.
            Dim da As New OleDbDataAdapter("select ID, Model from VehiclesMakesModels where AppID LIKE ? and Make=? order by Model", cn)
            da.SelectCommand.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            da.SelectCommand.Parameters.AddWithValue("?", lstMakes.SelectedItem)
            Dim ds As New DataSet
            da.Fill(ds, "VehiclesMakesModels")
            lstModels.DisplayMember = "Model"
            ' ID as the value makes lstModels.SelectedValue the row that btnRemove_Click deletes.
            lstModels.ValueMember = "ID"
            lstModels.DataSource = ds.Tables("VehiclesMakesModels")
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Validations()
        If booPassValidations = False Then
            Exit Sub
        End If
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "Insert into VehiclesMakesModels (Make, Model, AppID) Values (?,?,?)"
            cmd = New OleDbCommand(strSQL, cn)
            ' Make and model are stored trimmed, the same text Validations compared, so "Ford "
            ' and "Ford" are one make.
            cmd.Parameters.AddWithValue("?", Trim(txtMake.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtModel.Text))
            ' The exact AppID is stored, while the queries here match it by containment.
            cmd.Parameters.AddWithValue("?", strPublicAppID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Picking the make again lists its models with the new one, and txtMake keeps the make so
        ' the next model typed joins it.
        LoadMakes(Trim(txtMake.Text))
        txtModel.Text = ""
    End Sub

    ''' <summary>
    ''' A blank make or model, or a make and model this AppID already has, is refused.
    ''' </summary>
    Private Sub Validations()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        booPassValidations = True
        ' Each check exits on failure, so one message is shown per click.
        If Trim(txtMake.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Make.")
            Exit Sub
        End If
        If Trim(txtModel.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Model.")
            Exit Sub
        End If
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "select ID from VehiclesMakesModels where AppID LIKE ? and Make=? and Model=?"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("?", Trim(txtMake.Text))
            cmd.Parameters.AddWithValue("?", Trim(txtModel.Text))
            dr = cmd.ExecuteReader
            ' Any row found means that make and model already exist for this AppID.
            If dr.Read Then
                booPassValidations = False
                MsgBox(Trim(txtMake.Text) & " " & Trim(txtModel.Text) & " is already in the list.")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        ' SelectedIndex is also -1 when no make is picked, since the models list is then unbound.
        If lstModels.SelectedIndex = -1 Then
            MsgBox("Select the model to remove.")
            Exit Sub
        End If
        ' The make is saved before the delete because LoadMakes clears lstMakes and with it the
        ' selection.
        Dim strMake As String = lstMakes.SelectedItem
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "DELETE from VehiclesMakesModels where ID=?"
            cmd = New OleDbCommand(strSQL, cn)
            ' Only the row with that ID goes; other models of the make stay. Removing a make's
            ' last model drops the make from the list, and LoadMakes then picks nothing.
            cmd.Parameters.AddWithValue("?", lstModels.SelectedValue)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        LoadMakes(strMake)
    End Sub
End Class
