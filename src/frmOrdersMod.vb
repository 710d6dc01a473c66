Imports System.Data.OleDb

''' <summary>
''' The order of the customer and vehicle that frmOrdersFindCustomer found: its labor, parts and
''' other lines, the taxes, deposits and total. Each line and deposit is written at once and the
''' order's OrdersMain row with it; Pay Invoice opens frmOrdersPayInvoice, which reads the order's
''' rows and, from this form, the customer, vehicle, deposit and total.
''' </summary>
Public Class frmOrdersMod

    Public dblDepositAmount As Double
    Public intCustomerID, intVehicleID As Integer
    Dim intOrderNumber As Integer
    Dim dteOrderDate As Date
    Dim dblLabor, dblParts, dblOther, dblTax1, dblTax2, dblTotal As Double
    Dim strCustomerName, strSQL As String
    Dim lstLaborNames, lstPartNames As New List(Of String)
    Dim ds As DataSet
    Dim cn As New OleDbConnection
    Dim cmd As OleDbCommand
    Dim dr As OleDbDataReader

    ''' <summary>
    ''' The form is shown again for each order, so everything is set up anew. The order's row is
    ''' made first by GetMainID, so that its lines and deposits have an OrderID; a row that was never
    ''' saved (an order closed with no line or deposit) is removed before.
    ''' </summary>
    Private Sub frmOrdersMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CancelButton = btnClose
        intCustomerID = frmMain.intCustomerID
        intVehicleID = frmMain.intVehicleID
        intOrderNumber = 0
        dblDepositAmount = 0
        dteOrderDate = Date.Now
        DeleteBlankRecords("OrdersMain", "OrderType")
        frmMain.intOrderID = GetMainID("OrdersMain", "OrderType")
        frmMain.OrderTempTableRoutines()
        lstLaborNames = ReadNames("select DISTINCT LaborName from tmpOrderLaborNames where LaborName <> '' order by LaborName")
        lstPartNames = ReadNames("select DISTINCT PartName from tmpOrderPartNames where PartName <> '' order by PartName")
        ReadCustomerAndVehicle()
        lblTax1Name.Text = GetStringSetting("SettingsMain", "Tax1Name")
        lblTax2Name.Text = GetStringSetting("SettingsMain", "Tax2Name")
        lblOrderNumber.Text = "New Order"
        lblOrderStatus.Text = "Open Order"
        SetOrderOpen(True)
        radLabor.Checked = True
        ShowNameList()
        ClearLineFields()
        txtDeposit.Text = ""
        ReadItems()
    End Sub

    Private Function ReadNames(ByVal SQL As String) As List(Of String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        ReadNames = New List(Of String)
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            cmd = New OleDbCommand(SQL, cn)
            dr = cmd.ExecuteReader
            Do While dr.Read
                ReadNames.Add(dr(0))
            Loop
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    Private Sub ReadCustomerAndVehicle()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        strCustomerName = GetCustomerName(intCustomerID)
        If Trim(strCustomerName) = "" Then strCustomerName = "" & GetCompanyName(intCustomerID)
        lblCustomer.Text = strCustomerName
        lblVehicle.Text = ""
        txtMileage.Text = ""
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "select YearMakeModel, VIN, LicensePlate, Mileage from CustomersVehicles where ID=?"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", intVehicleID)
            dr = cmd.ExecuteReader
            If dr.Read Then
                lblVehicle.Text = "" & dr("YearMakeModel") & "   VIN " & dr("VIN") & "   Plate " & dr("LicensePlate")
                txtMileage.Text = "" & dr("Mileage")
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub radLabor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radLabor.CheckedChanged, radPart.CheckedChanged, radOther.CheckedChanged
        ShowNameList()
    End Sub

    ''' <summary>
    ''' Labor offers the labor names and parts the part names that frmMain.OrderTempTableRoutines
    ''' gathered; other lines are typed in. A labor line's quantity is its hours.
    ''' </summary>
    Private Sub ShowNameList()
        cboItemName.Items.Clear()
        If radLabor.Checked Then
            cboItemName.Items.AddRange(lstLaborNames.ToArray)
            lblQty.Text = "Hours"
            lblPrice.Text = "Rate"
        Else
            If radPart.Checked Then cboItemName.Items.AddRange(lstPartNames.ToArray)
            lblQty.Text = "Qty"
            lblPrice.Text = "Price"
        End If
    End Sub

    Private Sub btnAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem.Click
        If Trim(cboItemName.Text) = "" Then
            MsgBox("Please enter the name of the line.", MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If
        If Not IsNumeric(txtQty.Text) OrElse CDbl(txtQty.Text) <= 0 Then
            MsgBox("Please enter a quantity (hours for labor) greater than 0.", MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If
        If Not IsNumeric(txtPrice.Text) Then
            MsgBox("Please enter a price.", MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If
        WriteItem()
        ClearLineFields()
        ReadItems()
        WriteData()
    End Sub

    ''' <summary>
    ''' Writes one OrdersItems line, ItemType "Labor" (Qty 1, LaborHours the hours), "Parts" or
    ''' "Misc". A part also gets an OrdersParts row, which the part name list of later orders reads.
    ''' </summary>
    Private Sub WriteItem()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim strItemType As String = "Misc"
        Dim dblQty As Double = CDbl(txtQty.Text)
        Dim dblLaborHours As Double = 0
        Dim dblTotalPrice As Double = Math.Round(CDbl(txtQty.Text) * CDbl(txtPrice.Text), intPublicRoundingDecimalPlaces)
        If radLabor.Checked Then
            strItemType = "Labor"
            dblLaborHours = dblQty
            dblQty = 1
        ElseIf radPart.Checked Then
            strItemType = "Parts"
        End If
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "Insert into OrdersItems (OrderID, ItemType, ItemCode, ItemName, Qty, LaborHours, SinglePrice, TotalPrice, Tax1, Tax2, Comments, PartCondition, AppID) Values (?,?,?,?,?,?,?,?,?,?,?,?,?)"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", strItemType)
            cmd.Parameters.AddWithValue("?", Trim(txtItemCode.Text))
            cmd.Parameters.AddWithValue("?", Trim(cboItemName.Text))
            cmd.Parameters.AddWithValue("?", dblQty)
            cmd.Parameters.AddWithValue("?", dblLaborHours)
            cmd.Parameters.AddWithValue("?", CDbl(txtPrice.Text))
            cmd.Parameters.AddWithValue("?", dblTotalPrice)
            cmd.Parameters.AddWithValue("?", GetTax1(dblTotalPrice))
            cmd.Parameters.AddWithValue("?", GetTax2(dblTotalPrice))
            cmd.Parameters.AddWithValue("?", "")
            cmd.Parameters.AddWithValue("?", "")
            cmd.Parameters.AddWithValue("?", strPublicAppID)
            cmd.ExecuteNonQuery()
            If strItemType = "Parts" Then
                ' Nothing in the program keeps a parts stock (PartsMain), so a part typed on an
                ' order is a non-inventoried one.
                strSQL = "Insert into OrdersParts (OrderID, PartName, Category, SubCategory, NonInventoriedPart, AppID) Values (?,?,?,?,?,?)"
                cmd = New OleDbCommand(strSQL, cn)
                cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
                cmd.Parameters.AddWithValue("?", Trim(cboItemName.Text))
                cmd.Parameters.AddWithValue("?", "")
                cmd.Parameters.AddWithValue("?", "")
                cmd.Parameters.AddWithValue("?", True)
                cmd.Parameters.AddWithValue("?", strPublicAppID)
                cmd.ExecuteNonQuery()
            End If
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnRemoveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveItem.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        If dgvItems.CurrentRow Is Nothing Then
            MsgBox("Please select a line.", MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            cmd = New OleDbCommand("DELETE FROM OrdersItems where ID=?", cn)
            cmd.Parameters.AddWithValue("?", dgvItems.CurrentRow.Cells("ID").Value)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ReadItems()
        WriteData()
    End Sub

    ''' <summary>
    ''' Shows the order's lines and adds their prices up by type; anything but Labor and Parts counts
    ''' as other.
    ''' </summary>
    Private Sub ReadItems()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        dblLabor = 0
        dblParts = 0
        dblOther = 0
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            strSQL = "select ID, ItemType, ItemCode, ItemName, Qty, LaborHours, SinglePrice, TotalPrice from OrdersItems where OrderID=? order by ID"
            Dim da As New OleDbDataAdapter(strSQL, cn)
            da.SelectCommand.Parameters.AddWithValue("?", frmMain.intOrderID)
            ds = New DataSet()
            da.Fill(ds, "OrdersItems")
            dgvItems.DataSource = ds.Tables("OrdersItems")
            dgvItems.Columns("ID").Visible = False
            For Each row As DataRow In ds.Tables("OrdersItems").Rows
                If row("ItemType") = "Labor" Then
                    dblLabor += row("TotalPrice")
                ElseIf row("ItemType") = "Parts" Then
                    dblParts += row("TotalPrice")
                Else
                    dblOther += row("TotalPrice")
                End If
            Next
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        CalculateTotals()
    End Sub

    ''' <summary>
    ''' Taxes are worked out on the subtotal of all lines with the settings' rates (GetTax1, GetTax2).
    ''' txtTotal is what is still to pay, the total less the deposits not yet applied:
    ''' frmOrdersPayInvoice takes it as the amount due and applies the deposits when it is paid.
    ''' </summary>
    Private Sub CalculateTotals()
        Dim dblSubTotal As Double = dblLabor + dblParts + dblOther
        dblTax1 = GetTax1(dblSubTotal)
        dblTax2 = GetTax2(dblSubTotal)
        dblTotal = dblSubTotal + dblTax1 + dblTax2
        txtLabor.Text = FormatAmount(dblLabor)
        txtParts.Text = FormatAmount(dblParts)
        txtOther.Text = FormatAmount(dblOther)
        txtTax1.Text = FormatAmount(dblTax1)
        txtTax2.Text = FormatAmount(dblTax2)
        txtDepositTotal.Text = FormatAmount(dblDepositAmount)
        txtTotal.Text = FormatAmount(dblTotal - dblDepositAmount)
    End Sub

    ''' <summary>
    ''' Without thousands separators, since frmOrdersPayInvoice reads txtTotal through Val.
    ''' </summary>
    Private Function FormatAmount(ByVal Amount As Double) As String
        FormatAmount = FormatNumber(Amount, intPublicRoundingDecimalPlaces, TriState.UseDefault, TriState.UseDefault, TriState.False)
    End Function

    Private Sub btnAddDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddDeposit.Click
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        If Not IsNumeric(txtDeposit.Text) OrElse CDbl(txtDeposit.Text) <= 0 Then
            MsgBox("Please enter a deposit amount greater than 0.", MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "Insert into OrdersDeposits (OrderID, CustomerID, DepositDate, DepositAmount, AppliedToBill, AppID) Values (?,?,?,?,?,?)"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", intCustomerID)
            cmd.Parameters.Add("?", OleDbType.Date).Value = Date.Now
            cmd.Parameters.AddWithValue("?", CDbl(txtDeposit.Text))
            cmd.Parameters.AddWithValue("?", False)
            cmd.Parameters.AddWithValue("?", strPublicAppID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        txtDeposit.Text = ""
        ReadDeposits()
        CalculateTotals()
        WriteData()
    End Sub

    ''' <summary>
    ''' dblDepositAmount is the sum of the order's deposits not yet applied to a bill.
    ''' </summary>
    Private Sub ReadDeposits()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        dblDepositAmount = 0
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "select sum(DepositAmount) as Deposits from OrdersDeposits where OrderID=? and AppliedToBill=?"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", False)
            dr = cmd.ExecuteReader
            If dr.Read Then dblDepositAmount = Val("" & dr("Deposits"))
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the order's OrdersMain row. Its first save gives it the next order number
    ''' (SettingsAi.CurrentOrderNumber) and the order type that frmMain set.
    ''' </summary>
    Private Sub WriteData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        If intOrderNumber = 0 Then
            ' IncrementOrderNumber sets the number it is given, so the next one is worked out here.
            intOrderNumber = GetNumberSetting("SettingsAi", "CurrentOrderNumber") + 1
            IncrementOrderNumber("CurrentOrderNumber", intOrderNumber)
            lblOrderNumber.Text = "Order # " & intOrderNumber
        End If
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "Update OrdersMain SET OrderNumber=?, OrderType=?, OrderDate=?, CustomerID=?, CustomerName=?, VehicleID=?, VehicleMileageCurrent=?, TotalLabor=?, TotalParts=?, TotalMiscItems=?, TotalTax1=?, TotalTax2=?, TotalTotal=? where ID=?"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", intOrderNumber)
            cmd.Parameters.AddWithValue("?", "" & frmMain.strOrderType)
            cmd.Parameters.Add("?", OleDbType.Date).Value = dteOrderDate
            cmd.Parameters.AddWithValue("?", intCustomerID)
            cmd.Parameters.AddWithValue("?", strCustomerName)
            cmd.Parameters.AddWithValue("?", intVehicleID)
            cmd.Parameters.AddWithValue("?", Trim(txtMileage.Text))
            cmd.Parameters.AddWithValue("?", dblLabor)
            cmd.Parameters.AddWithValue("?", dblParts)
            cmd.Parameters.AddWithValue("?", dblOther)
            cmd.Parameters.AddWithValue("?", dblTax1)
            cmd.Parameters.AddWithValue("?", dblTax2)
            cmd.Parameters.AddWithValue("?", dblTotal)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        WriteData()
    End Sub

    ''' <summary>
    ''' frmOrdersPayInvoice closes the order (lblOrderStatus "Closed Order") once it is paid; a paid
    ''' order takes no more lines, deposits or payments.
    ''' </summary>
    Private Sub btnPayInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayInvoice.Click
        If dgvItems.Rows.Count = 0 Then
            MsgBox("Please add a line to the order before paying it.", MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If
        WriteData()
        frmOrdersPayInvoice.ShowDialog()
        If lblOrderStatus.Text = "Closed Order" Then SetOrderOpen(False)
    End Sub

    Private Sub SetOrderOpen(ByVal booOpen As Boolean)
        GroupBox2.Enabled = booOpen
        txtMileage.ReadOnly = Not booOpen
        txtDeposit.Enabled = booOpen
        btnAddDeposit.Enabled = booOpen
        btnPayInvoice.Enabled = booOpen
        btnSave.Enabled = booOpen
    End Sub

    Private Sub ClearLineFields()
        cboItemName.Text = ""
        txtItemCode.Text = ""
        txtQty.Text = ""
        txtPrice.Text = ""
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
