' Settles an open order at the counter. Load copies the order total and deposit from frmOrdersMod.
' The cashier enters an amount tendered and picks a payment radio button. The pay button then
' copies the order into receivable, sale and invoice tables and closes it. The steps share state
' through class fields: GetPaymentType sets the payment type and per-method amounts, and
' WriteSalesAndInvoiceData picks the SalesMain and EstimatesInvoicesMain row IDs that the item
' writers read. The three Get…Info readers fill the business, customer and vehicle text that
' WriteInvoiceMain stores. Each of the form's own database methods opens a fresh OleDb connection
' from strPublicConnectionString and logs its errors through modUtils.LogError.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Auto_Shop_Invoicer.modUtils
Imports Auto_Shop_Invoicer.modPublicVars

Public Class frmOrdersPayInvoice
    'Sales declarations
    Dim dblAmountTendered As Double
    Dim booPassValidations As Boolean
    ''' <summary>
    ''' Set by ValidateAmountTendered. The pay button returns before any write while it is False.
    ''' </summary>
    Dim booPassAmtTenderedValidation As Boolean
    Dim booAllowPartialPayment As Boolean
    Dim dblSalesTotalSalesPrice, dblSalesTotalTaxCharged, dblSalesGrossProfit, dblSalesNetProfit, dblSalesTotalPrice As Double
    'Sales Items
    Dim dblLaborHours, dblSalesCostPerItem, dblSalesPricePerItem, dblSalesTotalCost, dblSalesTotalTax1Charged, dblSalesTotalTax2Charged As Double
    Dim intSalesQtySold, intEmployeeID, intQty As Integer
    ''' <summary>
    ''' Row IDs of the SalesMain and EstimatesInvoicesMain rows that this payment updates.
    ''' WriteSalesAndInvoiceData sets both before it calls the methods that bind them in their WHERE
    ''' clauses and item inserts.
    ''' </summary>
    Dim intEstimatesInvoicesID, intSalesID As Integer
    ''' <summary>
    ''' strPaymentType and strCreditCardType start as "Cash" and "" in Load, and GetPaymentType
    ''' overwrites them when a radio button is checked. They are passed to WriteSalesMain as
    ''' PaymentType and CreditCardType.
    ''' </summary>
    Dim strItemType, strSalesProductName, strItemCode, strPaymentType, strTax1Name, strTax2Name As String
    ''' <summary>
    ''' Filled from the first SettingsMain row by GetCompanyInfo and copied into the invoice header
    ''' by WriteInvoiceMain.
    ''' </summary>
    Dim strBusinessName, strBusinessStreet, strBusinessCityStatePostalCode, strBusinessPhoneFax As String
    Dim strBusinessEmailAddress, strBusinessWebsite As String
    Dim strDocumentPrintType, strSQL As String
    ''' <summary>
    ''' Filled by GetCustomerInfo for frmOrdersMod.intCustomerID. Null columns become empty strings.
    ''' </summary>
    Dim strCustomerStreet, strCustomerCityStatePostalCode, strCustomerEmail As String
    ''' <summary>
    ''' strVIN, strYearMakeModel and strLicense come from GetVehicleInfo for
    ''' frmOrdersMod.intVehicleID.
    ''' </summary>
    Dim strVIN, strYearMakeModel, strLicense, strPaymentMethod As String
    Dim strCreditCardType, strOrderType As String
    ''' <summary>
    ''' Read once in Load from the ProcessCreditCards setting. The card radio handlers need it True
    ''' before they enable btnProcessCreditCard.
    ''' </summary>
    Dim booProcessCreditCards As Boolean
    'Receivables
    Dim dblCostPerItem, dblTotalCost, dblTotalSalesPrice As Double
    Dim dblTotalTax1Charged, dblTotalTax2Charged As Double
    ''' <summary>
    ''' Only the column matching the chosen payment type holds the amount due; the other two are 0.
    ''' GetPaymentType sets them, and WriteSalesAndInvoiceData passes them to WriteSalesMain.
    ''' </summary>
    Dim dblCreditCardAmount, dblCashAmount, dblCheckAmount As Double

    ''' <summary>
    ''' Shared connection and command reassigned by each write method. Methods that keep a reader
    ''' open declare local cn, cmd and dr instead, so the nested writes do not replace the
    ''' connection under that reader.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd As OleDbCommand
    Dim dr As OleDbDataReader
    Dim cb As OleDbCommandBuilder

    ''' <summary>
    ''' Nothing is written unless the tendered amount covers the amount due. After that the
    ''' receivable, the sale with its items and the invoice with its items are written, and then the
    ''' order's deposits are applied and the order is closed. Each step logs its own exceptions
    ''' instead of rethrowing them, so a failed step does not stop the steps after it.
    ''' </summary>
    Private Sub btnProcessPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcessPayment.Click
        ' ValidateAmountTendered has no Try, so text that CDbl cannot read would throw out of this
        ' handler. Clicking the button moves focus off the textbox, and its LostFocus handler
        ' normally rewrites the text as a number first.
        ValidateAmountTendered()
        If booPassAmtTenderedValidation = False Then Exit Sub
        ' Must run before WriteSalesAndInvoiceData, because WriteSalesMain receives
        ' strPaymentType, strCreditCardType and the three per-method amounts that this call sets.
        GetPaymentType()

        ' WriteReceivables subtracts txtChangeDue. CalculateChangeDue filled that box during
        ' validation, so validation has to come first.
        WriteReceivables()
        WriteSalesAndInvoiceData()
        PauseTime(1)
        UpdateDeposits()
        CloseOrder()

        ' Both values are set before ShowDialog. ShowDialog blocks until the report form closes,
        ' so the partial-payment step runs only after that.
        strDocumentPrintType = "invoice"
        strPublicRptInvoiceCalledFrom = "frmOrdersPayInvoice"
        frmRptInvoice.ShowDialog()
        If booAllowPartialPayment = True Then
            WritePartialPaymentInfo()
            strPublicFrmRptPartialPayReceiptCalledFrom = "frmOrdersMain"
            frmOrdersPartialPayReceipt.Show()
            strPublicFrmRptPartialPayReceiptCalledFrom = ""
        End If
        ' ClearFields zeroes the five amount boxes after the form closes. Load also clears them
        ' and then reloads them from the order.
        Me.Close()
        MsgBox("Order Completed")
        ClearFields()
    End Sub

    ''' <summary>
    ''' Compares the tendered amount with the amount due. Example: due 52.37, tendered 50 fails,
    ''' shows the message and resets the box to 0.00. Tendered 60 passes, and CalculateChangeDue
    ''' shows 7.63.
    ''' </summary>
    Private Sub ValidateAmountTendered()
        ' The local variable shadows the class field of the same name, so the field is left
        ' unchanged here.
        Dim dblAmountTendered As Double
        booPassAmtTenderedValidation = True
        dblAmountTendered = CDbl(txtAmountTendered.Text)
        ' The value is written back with two decimals. The comparison below then uses the same
        ' text that the later CDbl and Val reads see.
        txtAmountTendered.Text = FormatNumber(dblAmountTendered, 2)
        'Validates that amount tendered >= Amt due

        If dblAmountTendered < CDbl(txtAmountDue.Text) Then
            booPassAmtTenderedValidation = False
            booAllowPartialPayment = False
            MsgBox("Amount tendered must be greater than or equal to Amt Due.", MsgBoxStyle.Information, "")
            txtAmountTendered.Text = 0
            txtAmountTendered.Text = FormatNumber(0, 2)
        Else
            ' Change is computed only on success. On failure, txtChangeDue keeps whatever it held
            ' before.
            CalculateChangeDue()
        End If
    End Sub

    ''' <summary>
    ''' Computes tendered minus due and formats it to intPublicRoundingDecimalPlaces. A short
    ''' payment would show a negative change, so it is clamped. Example: tendered 50.00 against due
    ''' 52.37 gives -2.37, which becomes 0.00.
    ''' </summary>
    Private Sub CalculateChangeDue()
        txtChangeDue.Text = CDbl(txtAmountTendered.Text) - CDbl(txtAmountDue.Text)
        txtChangeDue.Text = CDbl(txtChangeDue.Text)
        txtChangeDue.Text = FormatNumber(txtChangeDue.Text, intPublicRoundingDecimalPlaces)
        ' Val reads the minus sign at the front of "-2.37". Only the sign matters here, so Val
        ' stopping at a thousands separator does not change the outcome.
        If Val(txtChangeDue.Text) < 0 Then
            txtChangeDue.Text = FormatNumber(0, 2)
        End If
    End Sub

    Private Sub frmOrdersPayInvoice_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' Resets payment defaults, reads settings and then loads the order amounts. ReadData must
    ''' follow ClearFields, since ClearFields zeroes the same deposit and amount-due boxes that
    ''' ReadData fills.
    ''' </summary>
    Private Sub frmOrdersPayInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Pay Invoice"
        strCreditCardType = ""
        strPaymentType = "Cash"
        DeleteBlankRecords("EstimatesInvoicesMain", "OrderType")
        ClearFields()
        booAllowPartialPayment = False
        ' The checkbox caption becomes "Print" only when invoice printing is off and receipt
        ' printing is on. Any other combination leaves the caption from the designer.
        If GetBooleanSetting("SettingsAi", "PrintInvoices") = False Then
            If GetBooleanSetting("SettingsAi", "PrintReceipts") = True Then
                chkPrintInvoice.Text = "Print"
            End If
        End If
        If GetBooleanSetting("SettingsAi", "ProcessCreditCards") = True Then
            booProcessCreditCards = True
        Else
            booProcessCreditCards = False
        End If
        ReadData()
        ' Leaves the cursor in the tendered box, so the cashier can type the amount straight away.
        txtAmountTendered.Select()
    End Sub

    ''' <summary>
    ''' The amount due is the order total text from frmOrdersMod. The deposit is shown beside it but
    ''' not subtracted here.
    ''' </summary>
    Private Sub ReadData()
        txtDeposit.Text = FormatNumber(frmOrdersMod.dblDepositAmount, 2)
        txtAmountDue.Text = FormatNumber(frmOrdersMod.txtTotal.Text, 2)
    End Sub

    ''' <summary>
    ''' Inserts one ReceivablesMain row. AmountOwed is the order total and AmountPaid is tendered
    ''' minus change, with the time of the call as DateTimeEntered.
    ''' </summary>
    Private Sub WriteReceivables()
        Dim dblAmountPaid, dblPaymentAmount As Double

        ' AmountPaid is tendered minus change. Example: 60.00 - 7.63 = 52.37, which equals the
        ' amount due whenever the tendered amount covers it. CDbl reads the thousands separator
        ' that FormatNumber writes ("1,200.00"), where Val stops at it.
        dblPaymentAmount = Math.Round(Val(txtAmountDue.Text), 2) - Math.Round(Val(txtAmountTendered.Text), intPublicRoundingDecimalPlaces)
        dblAmountPaid = CDbl(txtAmountTendered.Text) - CDbl(txtChangeDue.Text)
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()

            Dim strInsertData As String = "Insert into ReceivablesMain ("
            strInsertData = strInsertData & "DateTimeEntered, "
            strInsertData = strInsertData & "CustomerID, "
            strInsertData = strInsertData & "OrderID, "
            strInsertData = strInsertData & "AmountOwed, "
            strInsertData = strInsertData & "AmountPaid "
            strInsertData = strInsertData & ") Values ( "
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?)"
            ' OleDb binds ? markers by position, not by name. The five Add calls must stay in the
            ' same order as the five columns listed above.
            cmd = New OleDbCommand(strInsertData, cn)
            cmd.Parameters.Add("?", OleDbType.Date).Value = Date.Now
            cmd.Parameters.AddWithValue("?", frmOrdersMod.intCustomerID)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", Val(frmOrdersMod.txtTotal.Text))
            cmd.Parameters.AddWithValue("?", dblAmountPaid)
            cmd.ExecuteNonQuery()
            cn.Close()

        Catch exError As Exception
            ' GetCurrentMethod.Name yields the enclosing method's name, so the logged line reads
            ' "form: method: message". The same pattern closes every Try in this form.
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the order header once and writes the SalesMain row and its SalesItems. It then writes
    ''' the EstimatesInvoicesMain row and its EstimatesInvoicesItems, all while the order reader
    ''' stays open. If the order ID has no OrdersMain row, nothing is written and no error is
    ''' logged.
    ''' </summary>
    Private Sub WriteSalesAndInvoiceData()
        Dim dblTotalSalesPrice, dblTotalTaxCharged As Double
        ' These readers fill the business, customer and vehicle fields that WriteInvoiceMain
        ' passes on. A reader that fails only logs, so its fields keep their earlier values.
        GetCompanyInfo()
        GetCustomerInfo()
        GetVehicleInfo()

        Try
            Dim dblLabor, dblMiscItems, dblTax1, dblTax2, dblParts, dblTotal, dblCost, dblTotalSalesPriceWOTax As Double
            Dim dblSalesPrice As Double
            Dim dblGrossProfit, dblNetProfit As Double
            Dim intOrderID As Integer
            ' These locals shadow the class fields. WriteSalesMain and the other writers reassign
            ' the field cn, not this connection, so this reader survives the nested calls.
            Dim cn As New OleDbConnection
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            strSQL = "select * from OrdersMain where ID=?"
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            dr = cmd.ExecuteReader
            If dr.Read Then
                Dim dblTax1And2, dblSubTotal As Double
                Dim intEmployeeID1 As Integer = 0
                ' Null totals read as 0 through Val("" & …). Example: labor 100, parts 50, misc 10
                ' gives a subtotal of 160. With taxes of 8 and 4, the total is 172.
                dblSubTotal = Val("" & dr("TotalLabor")) + Val("" & dr("TotalParts")) + Val("" & dr("TotalMiscItems"))
                dblTotal = dblSubTotal + Val("" & dr("TotalTax1")) + Val("" & dr("TotalTax2"))
                ' Removing both taxes from the total gives back the subtotal. In the example that
                ' is 172 - 12 = 160.
                dblSalesPrice = dblTotal - (Val("" & dr("TotalTax1")) + Val("" & dr("TotalTax2")))
                ' intSalesID must be set here, before WriteSalesMain uses it in its WHERE clause
                ' and WriteSalesItems2 stores it as each item's SalesID.
                intSalesID = GetMainID("SalesMain", "OrderType")
                strOrderType = "" & dr("OrderType")
                ' Set before WriteInvoiceMain, which updates the row with this ID, and before
                ' WriteInvoiceItems, which passes it to each item.
                intEstimatesInvoicesID = modUtils.GetMainID("EstimatesInvoicesMain", "OrderType")

                ' The order's CustomerID, ID and VehicleID go through CInt, which throws on a
                ' null; the Catch then logs it and skips every later write in this block. Labor
                ' hours come from a separate SUM query over OrdersItems. The subtotal and total
                ' become TotalAmount and TotalAmountWithTax.
                WriteSalesMain(CInt(dr("CustomerID")), CInt(dr("ID")), intEmployeeID1, 0, CInt(dr("VehicleID")), CDbl(GetTotalLaborHours(frmMain.intOrderID)), 0, strPaymentType, Val("" & dr("TotalTax1")), Val("" & dr("TotalTax2")), dblSubTotal, dblTotal, strCreditCardType, dblCreditCardAmount, dblCashAmount, dblCheckAmount, dblSalesPrice, dblNetProfit, strOrderType, modPublicVars.strPublicAppID, txtComments.Text)
                WriteSalesItems()

                modUtils.GetMainID("EstimatesInvoicesMain", "BusinessName")
                ' TotalLabor, TotalParts and TotalTax1 are read with CDbl, so a null in any of
                ' them throws and skips the invoice writes. TotalTax2, TotalTotal and mileage go
                ' through Val and read nulls as 0. The misc total is passed as 0.
                WriteInvoiceMain(CInt(dr("ID")), CStr(dr("OrderNumber")), "Invoice", CInt(dr("CustomerID")), CInt(dr("VehicleID")), "" & dr("CustomerName"), strCustomerStreet, strCustomerCityStatePostalCode, strCustomerEmail, strYearMakeModel, strVIN, strLicense, strTax1Name, strTax2Name, strBusinessName, strBusinessStreet, strBusinessCityStatePostalCode, strBusinessPhoneFax, strBusinessEmailAddress, strBusinessWebsite, Val("" & dr("VehicleMileageCurrent")), CDbl(dr("TotalLabor")), CDbl(dr("TotalParts")), 0, CDbl(dr("TotalTax1")), Val("" & dr("TotalTax2")), Val("" & dr("TotalTotal")))
                WriteInvoiceItems()
            End If
            ' The reader and its connection close only after all nested writes have finished.
            dr.Close()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Reads business name, address, contact details and tax names from the first SettingsMain row
    ''' only.
    ''' </summary>
    Private Sub GetCompanyInfo()
        Try
            Dim dblCost As Double
            Dim cn As New OleDbConnection
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            Dim strSQL As String = "select Tax1Name, Tax2Name, BusinessName, Street, City, Phone, Fax, State, PostalCode, EmailAddress, Website from SettingsMain"
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' These assignments have no "" & prefix. A null column throws on conversion to
                ' String, and the Catch leaves every later field unchanged.
                strTax1Name = dr("Tax1Name")
                strTax2Name = dr("Tax2Name")
                strBusinessName = dr("BusinessName")
                strBusinessStreet = dr("Street")
                ' Phone and fax are joined by one space, for example "555-0100 555-0101".
                strBusinessPhoneFax = dr("Phone") & " " & dr("Fax")
                ' Example: City "Springfield", State "IL", PostalCode "62701" gives "Springfield,
                ' IL 62701".
                strBusinessCityStatePostalCode = dr("City") & ", " & dr("State") & " " & dr("PostalCode")
                strBusinessEmailAddress = dr("EmailAddress")
                strBusinessWebsite = dr("Website")
            End If
            dr.Close()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the customer's street, city line and email for frmOrdersMod.intCustomerID.
    ''' </summary>
    Private Sub GetCustomerInfo()
        Try
            Dim dblCost As Double
            Dim cn As New OleDbConnection
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            Dim strSQL As String = "select Street, City, State, PostalCode, Email from CustomersMain where ID=?"
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmOrdersMod.intCustomerID)
            dr = cmd.ExecuteReader
            If dr.Read Then
                strCustomerEmail = "" & dr("Email")
                strCustomerStreet = "" & dr("Street")
                ' With all three columns null, the line becomes ", " followed by a space, because
                ' the separators are literal.
                strCustomerCityStatePostalCode = "" & dr("City") & ", " & dr("State") & " " & dr("PostalCode")
            End If
            dr.Close()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Reads year/make/model, VIN and plate for frmOrdersMod.intVehicleID. A missing row leaves the
    ''' three fields as they were.
    ''' </summary>
    Private Sub GetVehicleInfo()
        Try
            Dim dblCost As Double
            Dim cn As New OleDbConnection
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            Dim strSQL As String = "select YearMakeModel, VIN, LicensePlate from CustomersVehicles where ID=?"
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmOrdersMod.intVehicleID)
            dr = cmd.ExecuteReader
            If dr.Read Then
                strYearMakeModel = "" & dr("YearMakeModel")
                strVIN = "" & dr("VIN")
                strLicense = "" & dr("LicensePlate")
            End If
            dr.Close()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Fills an existing SalesMain row through an UPDATE keyed on the intSalesID field, so that row
    ''' must already exist. An UPDATE that matches no row changes nothing and raises no error.
    ''' </summary>
    Private Sub WriteSalesMain(ByVal CustomerID As Integer, ByVal OrderID As Integer, ByVal EmployeeID1 As Integer, ByVal EmployeeID2 As Integer, ByVal VehicleID As Integer, ByVal TotalLaborHours As Double, ByVal TotalCost As Double, ByVal PaymentType As String, ByVal TotalTax1 As Double, ByVal TotalTax2 As Double, ByVal TotalAmount As Double, ByVal TotalAmountWithTax As Double, ByVal CreditCardType As String, ByVal CreditCardAmount As Double, ByVal CashAmount As Double, ByVal CheckAmount As Double, ByVal GrossProfit As Double, ByVal NetProfit As Double, ByVal OrderType As String, ByVal AppID As String, ByVal Comments As String)
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()

            Dim strUpdateData As String = "Update SalesMain SET "
            strUpdateData = strUpdateData & "DateOfSale=?, "
            strUpdateData = strUpdateData & "CustomerID=?, "
            strUpdateData = strUpdateData & "OrderID=?, "
            strUpdateData = strUpdateData & "EmployeeID1=?, "
            strUpdateData = strUpdateData & "EmployeeID2=?, "
            strUpdateData = strUpdateData & "VehicleID=?, "
            strUpdateData = strUpdateData & "TotalLaborHours=?, "
            strUpdateData = strUpdateData & "TotalCost=?, "
            strUpdateData = strUpdateData & "PaymentType=?, "
            strUpdateData = strUpdateData & "TotalTax1=?, "
            strUpdateData = strUpdateData & "TotalTax2=?, "
            strUpdateData = strUpdateData & "TotalAmount=?, "
            strUpdateData = strUpdateData & "TotalAmountWithTax=?, "
            strUpdateData = strUpdateData & "CreditCardType=?, "
            strUpdateData = strUpdateData & "CreditCardAmount=?, "
            strUpdateData = strUpdateData & "CashAmount=?, "
            strUpdateData = strUpdateData & "CheckAmount=?, "
            strUpdateData = strUpdateData & "GrossProfit=?, "
            strUpdateData = strUpdateData & "NetProfit=?, "
            strUpdateData = strUpdateData & "OrderType=?, "
            strUpdateData = strUpdateData & "Comments=? "
            strUpdateData = strUpdateData & "where ID=?"
            cmd = New OleDbCommand(strUpdateData, cn)
            ' 21 SET markers plus the WHERE marker make 22, matching the 22 Add calls in this
            ' order. DateOfSale is the time of this call.
            cmd.Parameters.Add("?", OleDbType.Date).Value = Date.Now
            cmd.Parameters.AddWithValue("?", CustomerID)
            cmd.Parameters.AddWithValue("?", OrderID)
            cmd.Parameters.AddWithValue("?", EmployeeID1)
            cmd.Parameters.AddWithValue("?", EmployeeID2)
            cmd.Parameters.AddWithValue("?", VehicleID)
            cmd.Parameters.AddWithValue("?", TotalLaborHours)
            cmd.Parameters.AddWithValue("?", TotalCost)
            cmd.Parameters.AddWithValue("?", "" & PaymentType)
            cmd.Parameters.AddWithValue("?", TotalTax1)
            cmd.Parameters.AddWithValue("?", TotalTax2)
            cmd.Parameters.AddWithValue("?", TotalAmount)
            cmd.Parameters.AddWithValue("?", TotalAmountWithTax)
            cmd.Parameters.AddWithValue("?", "" & CreditCardType)
            cmd.Parameters.AddWithValue("?", CreditCardAmount)
            cmd.Parameters.AddWithValue("?", CashAmount)
            cmd.Parameters.AddWithValue("?", CheckAmount)
            cmd.Parameters.AddWithValue("?", GrossProfit)
            cmd.Parameters.AddWithValue("?", NetProfit)
            cmd.Parameters.AddWithValue("?", "" & OrderType)
            cmd.Parameters.AddWithValue("?", "" & txtComments.Text)
            ' The WHERE marker is bound last, matching its place at the end of the statement.
            cmd.Parameters.AddWithValue("?", intSalesID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Copies each OrdersItems row of the order into SalesItems, one insert per row through
    ''' WriteSalesItems2, while this local reader stays open.
    ''' </summary>
    Private Sub WriteSalesItems()
        Try
            Dim cn As New OleDbConnection
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            Dim dblCost As Double
            Dim strSQL As String = "select * from OrdersItems where OrderID=?"
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            dr = cmd.ExecuteReader
            While dr.Read
                ' Example: Qty 3 and Cost 12.50 give a line cost of 37.50. Null columns read as 0.
                dblCost = Val("" & dr("Qty")) * Val("" & dr("Cost"))
                ' ItemType, ItemCode and ItemName go through CStr, which throws on a null. The
                ' Catch then ends the loop, and later items are not copied.
                WriteSalesItems2(CStr(dr("ItemType")), CStr(dr("ItemCode")), CStr(dr("ItemName")), Val("" & dr("Qty")), Val("" & dr("Cost")), Val("" & dr("SinglePrice")), dblCost, Val("" & dr("TotalPrice")), Val("" & dr("Tax1")), Val("" & dr("Tax2")), Val("" & dr("LaborHours")))
            End While
            dr.Close()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one SalesItems row. Qty is declared Integer, so the Double from Val is rounded on
    ''' the way in, with halves going to the even number (2.5 becomes 2).
    ''' </summary>
    Private Sub WriteSalesItems2(ByVal ItemType As String, ByVal ItemCode As String, ByVal ItemName As String, ByVal Qty As Integer, ByVal SingleCost As Double, ByVal SinglePrice As Double, ByVal TotalCost As Double, ByVal TotalPrice As Double, ByVal Tax1 As Double, ByVal Tax2 As Double, ByVal LaborHours As Double)
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()

            Dim strInsertData As String = "Insert into SalesItems ("
            strInsertData = strInsertData & "SalesID, "
            strInsertData = strInsertData & "ItemType, "
            strInsertData = strInsertData & "ItemCode, "
            strInsertData = strInsertData & "ItemName, "
            strInsertData = strInsertData & "Qty, "
            strInsertData = strInsertData & "SingleCost, "
            strInsertData = strInsertData & "SinglePrice, "
            strInsertData = strInsertData & "TotalCost, "
            strInsertData = strInsertData & "TotalPrice, "
            strInsertData = strInsertData & "Tax1, "
            strInsertData = strInsertData & "Tax2, "
            strInsertData = strInsertData & "LaborHours "
            strInsertData = strInsertData & ") Values ( "
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?)"
            cmd = New OleDbCommand(strInsertData, cn)
            ' SalesID comes from the class field, so this is only valid after
            ' WriteSalesAndInvoiceData has set intSalesID.
            cmd.Parameters.AddWithValue("?", intSalesID)
            cmd.Parameters.AddWithValue("?", "" & ItemType)
            cmd.Parameters.AddWithValue("?", "" & ItemCode)
            cmd.Parameters.AddWithValue("?", "" & ItemName)
            cmd.Parameters.AddWithValue("?", Qty)
            cmd.Parameters.AddWithValue("?", SingleCost)
            cmd.Parameters.AddWithValue("?", SinglePrice)
            cmd.Parameters.AddWithValue("?", TotalCost)
            cmd.Parameters.AddWithValue("?", TotalPrice)
            cmd.Parameters.AddWithValue("?", Tax1)
            cmd.Parameters.AddWithValue("?", Tax2)
            cmd.Parameters.AddWithValue("?", LaborHours)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the EstimatesInvoicesMain row chosen in WriteSalesAndInvoiceData with the order,
    ''' business, customer and vehicle snapshot. It marks the row Paid and adds the invoice footer
    ''' setting.
    ''' </summary>
    Private Sub WriteInvoiceMain(ByVal OrderID As Integer, ByVal OrderNumber As String, ByVal OrderType As String, ByVal CustomerID As Integer, ByVal VehicleID As Integer, ByVal CustomerName As String, ByVal CustomerStreet As String, ByVal CustomerCityStatePostalCode As String, ByVal CustomerEmail As String, ByVal YearMakeModel As String, ByVal VIN As String, ByVal License As String, ByVal Tax1Name As String, ByVal Tax2Name As String, ByVal BusinessName As String, ByVal BusinessStreet As String, ByVal BusinessCityStatePostalCode As String, ByVal BusinessPhoneFax As String, ByVal BusinessEmailAddress As String, ByVal BusinessWebsite As String, ByVal Mileage As Double, ByVal TTLLabor As Double, ByVal TTLParts As Double, ByVal TTLMisc As Double, ByVal TTLTax1 As Double, ByVal TTLTax2 As Double, ByVal TTLTotal As Double)
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()

            Dim strUpdateData As String = "Update EstimatesInvoicesMain SET "
            strUpdateData = strUpdateData & "PrintDate=?, "
            strUpdateData = strUpdateData & "OrderID=?, "
            strUpdateData = strUpdateData & "OrderNumber=?, "
            strUpdateData = strUpdateData & "OrderType=?, "
            strUpdateData = strUpdateData & "Tax1Name=?, "
            strUpdateData = strUpdateData & "Tax2Name=?, "
            strUpdateData = strUpdateData & "BusinessName=?, "
            strUpdateData = strUpdateData & "BusinessStreet=?, "
            strUpdateData = strUpdateData & "BusinessCityStatePostalCode=?, "
            strUpdateData = strUpdateData & "BusinessEmailAddress=?, "
            strUpdateData = strUpdateData & "BusinessWebsite=?, "
            strUpdateData = strUpdateData & "BusinessPhoneFax=?, "
            strUpdateData = strUpdateData & "CustomerID=?, "
            strUpdateData = strUpdateData & "CustomerName=?, "
            strUpdateData = strUpdateData & "CustomerStreet=?, "
            strUpdateData = strUpdateData & "CustomerCityStatePostalCode=?, "
            strUpdateData = strUpdateData & "CustomerEmail=?, "
            strUpdateData = strUpdateData & "VehicleID=?, "
            strUpdateData = strUpdateData & "YearMakeModel=?, "
            strUpdateData = strUpdateData & "VIN=?, "
            strUpdateData = strUpdateData & "License=?, "
            strUpdateData = strUpdateData & "Mileage=?, "
            strUpdateData = strUpdateData & "TTLLabor=?, "
            strUpdateData = strUpdateData & "TTLParts=?, "
            ' TTLMisc, TTLFuelOil and TTLSublets are literals with no marker, so the TTLMisc
            ' argument is never bound. The remaining 29 markers match the 29 Add calls below.
            strUpdateData = strUpdateData & "TTLMisc=" & "0" & ", "
            strUpdateData = strUpdateData & "TTLFuelOil=" & "0" & ", "
            strUpdateData = strUpdateData & "TTLSublets=" & "0" & ", "
            strUpdateData = strUpdateData & "TTLTax1=?, "
            strUpdateData = strUpdateData & "TTLTax2=?, "
            strUpdateData = strUpdateData & "TTLTotal=?, "
            ' PaidText and AppID are fixed literals and also take no parameter.
            strUpdateData = strUpdateData & "PaidText='Paid', "
            strUpdateData = strUpdateData & "Footer=?, "
            strUpdateData = strUpdateData & "AppID='" & "1" & "' "
            strUpdateData = strUpdateData & "where ID=?"
            cmd = New OleDbCommand(strUpdateData, cn)
            cmd.Parameters.Add("?", OleDbType.Date).Value = Date.Now
            cmd.Parameters.AddWithValue("?", OrderID)
            cmd.Parameters.AddWithValue("?", "" & OrderNumber)
            cmd.Parameters.AddWithValue("?", "" & OrderType)
            ' Both tax names are stored with a leading space, for example " GST".
            cmd.Parameters.AddWithValue("?", " " & Tax1Name)
            cmd.Parameters.AddWithValue("?", " " & Tax2Name)
            cmd.Parameters.AddWithValue("?", "" & BusinessName)
            cmd.Parameters.AddWithValue("?", "" & BusinessStreet)
            cmd.Parameters.AddWithValue("?", "" & BusinessCityStatePostalCode)
            cmd.Parameters.AddWithValue("?", "" & BusinessEmailAddress)
            cmd.Parameters.AddWithValue("?", "" & BusinessWebsite)
            cmd.Parameters.AddWithValue("?", "" & BusinessPhoneFax)
            cmd.Parameters.AddWithValue("?", CustomerID)
            cmd.Parameters.AddWithValue("?", "" & CustomerName)
            cmd.Parameters.AddWithValue("?", "" & CustomerStreet)
            cmd.Parameters.AddWithValue("?", "" & CustomerCityStatePostalCode)
            cmd.Parameters.AddWithValue("?", "" & CustomerEmail)
            cmd.Parameters.AddWithValue("?", VehicleID)
            cmd.Parameters.AddWithValue("?", "" & YearMakeModel)
            cmd.Parameters.AddWithValue("?", "" & VIN)
            cmd.Parameters.AddWithValue("?", "" & License)
            cmd.Parameters.AddWithValue("?", Mileage)
            cmd.Parameters.AddWithValue("?", TTLLabor)
            cmd.Parameters.AddWithValue("?", TTLParts)
            cmd.Parameters.AddWithValue("?", TTLTax1)
            cmd.Parameters.AddWithValue("?", TTLTax2)
            cmd.Parameters.AddWithValue("?", TTLTotal)
            ' The footer is read from the SettingsAi InvoiceFooter setting at write time, not
            ' passed in.
            cmd.Parameters.AddWithValue("?", "" & modUtils.GetStringSetting("SettingsAi", "InvoiceFooter"))
            ' Bound last, for the WHERE marker, to the EstimatesInvoicesMain ID chosen earlier.
            cmd.Parameters.AddWithValue("?", intEstimatesInvoicesID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Copies each OrdersItems row of the order into EstimatesInvoicesItems, one insert per row
    ''' through WriteInvoiceItems2.
    ''' </summary>
    Private Sub WriteInvoiceItems()
        Try
            Dim cn As New OleDbConnection
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            Dim strSQL As String = "select * from OrdersItems where OrderID=?"
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            dr = cmd.ExecuteReader
            While dr.Read
                ' Every text column uses "" &, so nulls become empty strings here rather than
                ' throwing as they do in WriteSalesItems.
                WriteInvoiceItems2("" & dr("ItemType"), "" & dr("ItemCode"), "" & dr("ItemName"), "" & dr("Comments"), "" & dr("PartCondition"), intEstimatesInvoicesID, Val("" & dr("Qty")), Val("" & dr("LaborHours")), Val("" & dr("SinglePrice")), Val("" & dr("TotalPrice")), Val("" & dr("Tax1")), Val("" & dr("Tax2")))
            End While
            dr.Close()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Inserts one invoice item row. Qty is Integer, so a fractional quantity is rounded as in
    ''' WriteSalesItems2.
    ''' </summary>
    Private Sub WriteInvoiceItems2(ByVal ItemType As String, ByVal ItemCode As String, ByVal ItemName As String, ByVal Comments As String, ByVal PartCondition As String, ByVal EstimatesInvoicesID As Integer, ByVal Qty As Integer, ByVal LaborHours As Double, ByVal SinglePrice As Double, ByVal TotalPrice As Double, ByVal Tax1 As Double, ByVal Tax2 As Double)
        Dim dblAmountPaid As Double

        dblAmountPaid = Math.Round(Val(txtAmountDue.Text), 2) - Math.Round(Val(txtAmountTendered.Text), intPublicRoundingDecimalPlaces)

        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            Dim strInsertData As String = "Insert into EstimatesInvoicesItems ("
            strInsertData = strInsertData & "OrderID, "
            strInsertData = strInsertData & "ItemType, "
            strInsertData = strInsertData & "ItemCode, "
            strInsertData = strInsertData & "ItemName, "
            strInsertData = strInsertData & "Qty, "
            strInsertData = strInsertData & "LaborHours, "
            strInsertData = strInsertData & "SinglePrice, "
            strInsertData = strInsertData & "TotalPrice, "
            strInsertData = strInsertData & "Tax1, "
            strInsertData = strInsertData & "Tax2, "
            strInsertData = strInsertData & "Comments, "
            strInsertData = strInsertData & "PartCondition "
            strInsertData = strInsertData & ") Values ( "
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?,"
            strInsertData = strInsertData & "?)"
            cmd = New OleDbCommand(strInsertData, cn)
            ' The item is keyed to the order through frmMain.intOrderID in the OrderID column.
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", "" & ItemType)
            cmd.Parameters.AddWithValue("?", "" & ItemCode)
            cmd.Parameters.AddWithValue("?", "" & ItemName)
            cmd.Parameters.AddWithValue("?", Qty)
            cmd.Parameters.AddWithValue("?", LaborHours)
            cmd.Parameters.AddWithValue("?", SinglePrice)
            cmd.Parameters.AddWithValue("?", TotalPrice)
            cmd.Parameters.AddWithValue("?", Tax1)
            cmd.Parameters.AddWithValue("?", Tax2)
            cmd.Parameters.AddWithValue("?", "" & Comments)
            cmd.Parameters.AddWithValue("?", "" & PartCondition)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Flags every OrdersDeposits row of the order as applied. An order with no deposits changes
    ''' nothing.
    ''' </summary>
    Private Sub UpdateDeposits()
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            Dim strUpdateData As String = "Update OrdersDeposits SET AppliedToBill = 1 where OrderID=?"
            cmd = New OleDbCommand(strUpdateData, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Marks the order Closed and updates the status label on frmOrdersMod.
    ''' </summary>
    Private Sub CloseOrder()
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            Dim strUpdateData As String = "Update OrdersMain SET Closed=true where ID=?"
            cmd = New OleDbCommand(strUpdateData, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.ExecuteNonQuery()
            cn.Close()
            ' The label changes only after the UPDATE returns, because a throw jumps straight to
            ' the Catch.
            frmOrdersMod.lblOrderStatus.Text = "Closed Order"
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Three independent Try blocks: empty the temporary partial-payment table, insert this payment
    ''' into it, then add a ReceivablesPayments row. A failure in one block is logged and the next
    ''' block still runs.
    ''' </summary>
    Private Sub WritePartialPaymentInfo()
        Dim strSQL, strPartialPaymentNumber As String

        Try
            ' Removes every row in the table. If the delete succeeds, the insert below is the only
            ' row left.
            strSQL = "DELETE FROM ReceivablesTmpPartialPaymenting"
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            cmd.ExecuteNonQuery()
            PauseTime(0)
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
        ' Defaults to "0", so if reading the setting throws, both inserts that reach their Add
        ' calls bind 0 as the payment number.
        strPartialPaymentNumber = 0
        Try
            strPartialPaymentNumber = GetNumberSetting("SettingsAi", "PartialPaymentNumber")
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "Insert into ReceivablesTmpPartialPaymenting ("
            strSQL = strSQL & "CustomerID, "
            strSQL = strSQL & "PayAmt, "
            strSQL = strSQL & "PartialPaymentNumber, "
            strSQL = strSQL & "OrderID "
            strSQL = strSQL & ") Values ( "
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?)"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmOrdersMod.intCustomerID)
            ' PayAmt is the full tendered amount, read with Val.
            cmd.Parameters.AddWithValue("?", Val(txtAmountTendered.Text))
            cmd.Parameters.AddWithValue("?", Val(strPartialPaymentNumber))
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.ExecuteNonQuery()
            ' Runs only when the insert above succeeded, since a throw skips to the Catch.
            IncrementOrderNumber("CurrentPartialPaymentNumber", strPartialPaymentNumber)
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
        Try
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            strSQL = "Insert into ReceivablesPayments ("
            strSQL = strSQL & "OrderID, "
            strSQL = strSQL & "CustomerID, "
            strSQL = strSQL & "PaymentAmt, "
            strSQL = strSQL & "AmtRemaining, "
            strSQL = strSQL & "PartialPaymentNumber, "
            strSQL = strSQL & "QuickBooksSynchronized, "
            strSQL = strSQL & "PaymentMethod, "
            strSQL = strSQL & "RefNumber, "
            strSQL = strSQL & "Memo "
            strSQL = strSQL & ") Values ( "
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?,"
            ' The literal 0 takes no parameter, so the eight ? marks line up with the eight Add
            ' calls below.
            strSQL = strSQL & "0" & ","
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?)"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", frmMain.intOrderID)
            cmd.Parameters.AddWithValue("?", frmOrdersMod.intCustomerID)
            cmd.Parameters.AddWithValue("?", Val(txtAmountTendered.Text))
            ' AmtRemaining is due minus tendered. Example: due 200.00, tendered 150.00 gives
            ' 50.00.
            cmd.Parameters.AddWithValue("?", Val(txtAmountDue.Text) - Val(txtAmountTendered.Text))
            cmd.Parameters.AddWithValue("?", Val(strPartialPaymentNumber))
            cmd.Parameters.AddWithValue("?", "" & strPaymentMethod)
            cmd.Parameters.AddWithValue("?", "" & txtRefNumber.Text)
            cmd.Parameters.AddWithValue("?", "" & txtMemo.Text)
            cmd.ExecuteNonQuery()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the five amount boxes to zero, formatted to intPublicRoundingDecimalPlaces decimals.
    ''' </summary>
    Private Sub ClearFields()
        txtCoreCharge.Text = FormatNumber(0, intPublicRoundingDecimalPlaces)
        txtDeposit.Text = FormatNumber(0, intPublicRoundingDecimalPlaces)
        txtAmountDue.Text = FormatNumber(0, intPublicRoundingDecimalPlaces)
        txtAmountTendered.Text = FormatNumber(0, intPublicRoundingDecimalPlaces)
        txtChangeDue.Text = FormatNumber(0, intPublicRoundingDecimalPlaces)
    End Sub

    ''' <summary>
    ''' CDbl reads the thousands separator that FormatNumber writes ("1,214.60"), where Val stops at
    ''' it; other text goes through Val, which reads only the leading numeric part, so "12abc"
    ''' becomes 12 and "abc" becomes 0. The change is recomputed after every edit.
    ''' </summary>
    Private Sub txtAmountTendered_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountTendered.LostFocus
        txtAmountTendered.Text = FormatNumber(If(IsNumeric(txtAmountTendered.Text), CDbl(txtAmountTendered.Text), Val(txtAmountTendered.Text)), intPublicRoundingDecimalPlaces)
        CalculateChangeDue()
    End Sub

    ''' <summary>
    ''' Maps the checked radio button to a display name. "Cash" is the starting value, so radOther
    ''' or no checked button also returns "Cash".
    ''' </summary>
    Private Function GetPaymentMethod()
        GetPaymentMethod = "Cash"
        If radCash.Checked = True Then
            GetPaymentMethod = "Cash"
        ElseIf radAmex.Checked = True Then
            GetPaymentMethod = "American Express"
        ElseIf radCheck.Checked = True Then
            GetPaymentMethod = "Check"
        ElseIf radDiscover.Checked = True Then
            GetPaymentMethod = "Discover"
        ElseIf radMasterCard.Checked = True Then
            GetPaymentMethod = "Master Card"
        ElseIf radVisa.Checked = True Then
            GetPaymentMethod = "VISA"
        End If
    End Function

    ''' <summary>
    ''' Sums LaborHours over the order's items. Example: items with 1.5 and 2 hours return 3.5.
    ''' </summary>
    Private Function GetTotalLaborHours(ByVal OrderID As Integer)
        GetTotalLaborHours = 0
        Try
            Dim cn As New OleDbConnection
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            strSQL = "select sum(LaborHours) as TotalLaborHours from OrdersItems where OrderID=?"
            cn = New OleDbConnection(strPublicConnectionString)
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", OrderID)
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' SUM over no rows gives a null, so an order without items returns the initial 0.
                If IsDBNull(dr("TotalLaborHours")) = False Then
                    GetTotalLaborHours = dr("TotalLaborHours")
                End If
            End If
            dr.Close()
            cn.Close()
        Catch exError As Exception
            strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
            Call modUtils.LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & exError.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Sets strPaymentType and strCreditCardType from the checked radio button. If none is checked,
    ''' both keep their earlier values, which Load sets to "Cash" and "".
    ''' </summary>
    Private Sub GetPaymentType()
        If radCash.Checked = True Then
            strPaymentType = "Cash"
            strCreditCardType = "None"
        ElseIf radAmex.Checked = True Then
            strPaymentType = "Credit"
            strCreditCardType = "Amex"
        ElseIf radMasterCard.Checked = True Then
            strPaymentType = "Credit"
            strCreditCardType = "MasterCard"
        ElseIf radCheck.Checked = True Then
            strPaymentType = "Check"
            strCreditCardType = "None"
        ElseIf radDiscover.Checked = True Then
            strPaymentType = "Credit"
            strCreditCardType = "Discover"
        ElseIf radVisa.Checked = True Then
            strPaymentType = "Credit"
            strCreditCardType = "Visa"
        ElseIf radOther.Checked = True Then
            strPaymentType = "Other"
            strCreditCardType = "None"
        End If
        ' The amount due is paid in full one way, so it goes to that way's column of SalesMain.
        dblCashAmount = IIf(strPaymentType = "Cash", CDbl(txtAmountDue.Text), 0)
        ' An "Other" payment matches none of the three tests, so all three amounts are 0. Example:
        ' Visa with 52.37 due gives credit 52.37, cash 0 and check 0.
        dblCheckAmount = IIf(strPaymentType = "Check", CDbl(txtAmountDue.Text), 0)
        dblCreditCardAmount = IIf(strPaymentType = "Credit", CDbl(txtAmountDue.Text), 0)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the button being cleared as well as the one being checked. Moving
    ''' from a card to Cash or Check therefore disables the card button through the card's own
    ''' handler, even though those two buttons have no handler.
    ''' </summary>
    Private Sub radAmex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radAmex.CheckedChanged
        If radAmex.Checked = True And booProcessCreditCards = True Then
            btnProcessCreditCard.Enabled = True
        Else
            btnProcessCreditCard.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the Amex handler: the button is enabled only while this card is checked and
    ''' card processing is on.
    ''' </summary>
    Private Sub radDiscover_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDiscover.CheckedChanged
        If radDiscover.Checked = True And booProcessCreditCards = True Then
            btnProcessCreditCard.Enabled = True
        Else
            btnProcessCreditCard.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for MasterCard.
    ''' </summary>
    Private Sub radMasterCard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radMasterCard.CheckedChanged
        If radMasterCard.Checked = True And booProcessCreditCards = True Then
            btnProcessCreditCard.Enabled = True
        Else
            btnProcessCreditCard.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for Visa.
    ''' </summary>
    Private Sub radVisa_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radVisa.CheckedChanged
        If radVisa.Checked = True And booProcessCreditCards = True Then
            btnProcessCreditCard.Enabled = True
        Else
            btnProcessCreditCard.Enabled = False
        End If
    End Sub

    Private Sub btnProcessCreditCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcessCreditCard.Click

        Dim strCreditCardNumber As String = ""
        Dim strCreditCardExpirationDate, strCreditCardCustomerName, strCreditCardFirstLastName, strCreditCardYearMake As String

        strCreditCardExpirationDate = ""
        strCreditCardCustomerName = ""
        strCreditCardFirstLastName = ""
        strCreditCardYearMake = ""

    End Sub

    Private Sub txtAmountTendered_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountTendered.TextChanged

    End Sub
End Class
