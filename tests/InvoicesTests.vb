Imports Auto_Shop_Invoicer

''' <summary>
''' Invoices, from the main window's button: finding the customer, the order form, paying the
''' invoice and the printed invoice.
''' </summary>
Public Class InvoicesTests

    ''' <summary>
    ''' Taxes of 7 % and 5 %, a customer with a vehicle, one with none, a labor name and a part.
    ''' </summary>
    Private Sub StartShop()
        ' The business email and website set here are read back from EstimatesInvoicesMain by the
        ' cash test, and both tax rates feed every total the invoice tests expect, so changing a
        ' value here changes those expected rows.
        Start("UPDATE SettingsMain SET Tax1Rate=0.07, Tax2Rate=0.05, Tax1Name='State Tax', Tax2Name='City Tax', BusinessName='Main Street Garage', EmailAddress='shop@example.com', Website='www.example.com'")
        Sql("INSERT INTO CustomersMain (FirstName, LastName, Street, City, State, PostalCode, Email, AppID) VALUES ('Ann', 'Lee', '1 Elm St', 'Springfield', 'IL', '62701', 'ann@example.com', '1'), ('Bob', 'Roe', '', '', '', '', '', '1')")
        ' The vehicle row uses CustomerID 1, which is Ann only while CustomersMain starts empty
        ' and numbers from 1. Bob gets no vehicle, so the find form refuses him.
        Sql("INSERT INTO CustomersVehicles (CustomerID, YearMakeModel, VIN, LicensePlate, Mileage, AppID) VALUES (1, '2015 Honda Civic', '2HGFB2F5XFH000001', 'ABC123', '85000', '1')")
        ' These seed the name lists. The second-order test expects 'Oil change' as the only labor
        ' name, and 'Air filter' ahead of the part typed on the first order.
        Sql("INSERT INTO LaborMain (LaborName, AppID) VALUES ('Oil change', '1')")
        Sql("INSERT INTO PartsMain (PartName, Category, SubCategory, AppID) VALUES ('Air filter', 'Engine', 'Filters', '1')")
    End Sub

    ''' <summary>
    ''' The search text is lower case while the stored name is 'Lee', so finding Ann relies on a
    ''' case-insensitive match. Select opens the order form only because Ann has a vehicle.
    ''' </summary>
    Private Sub FindAnn(ByVal f As Form)
        Dim find = CType(f, frmOrdersFindCustomer)
        find.txtSearch.Text = "lee"
        find.btnFind.PerformClick()
        find.btnSelect.PerformClick()
    End Sub

    ''' <summary>
    ''' The order form is reached through the radio button rather than passed in. Quantity and price
    ''' stay strings so that a test can feed 'none' or 'ten' and reach the form's own checks.
    ''' </summary>
    Private Sub AddLine(ByVal type As RadioButton, ByVal name As String, ByVal qty As String, ByVal price As String)
        Dim order = CType(type.FindForm(), frmOrdersMod)
        ' The type is checked before the name is typed, because the type decides which list
        ' cboItemName holds.
        type.Checked = True
        order.cboItemName.Text = name
        order.txtQty.Text = qty
        order.txtPrice.Text = price
        order.btnAddItem.PerformClick()
    End Sub

    ''' <summary>
    ''' The pay form's step: tenders the amount, picks the way to pay and processes the payment.
    ''' </summary>
    Private Function Pay(ByVal tendered As String, Optional ByVal way As String = "radCash") As Action(Of Form)
        ' The step is returned as a closure so that it can sit in an OnNext list with its amount
        ' and payment way already bound. A test can also call it directly, as the deposit test
        ' does.
        Return Sub(f)
                   Dim form = CType(f, frmOrdersPayInvoice)
                   ' The payment way is looked up by control name inside GroupBox1, for example
                   ' radCash or radVisa. A name that matches no control gives Nothing, and setting
                   ' Checked on it then throws.
                   CType(form.GroupBox1.Controls(way), RadioButton).Checked = True
                   form.txtAmountTendered.Text = tendered
                   ' Leaving the box twice keeps what it shows, 1,120.00 too.
                   For Each leave In {1, 2}
                       form.txtAmountTendered.Focus()
                       form.btnProcessPayment.Focus()
                   Next
                   form.btnProcessPayment.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' The printed invoice's step: notes the rows of the report and of its subreports, then closes.
    ''' </summary>
    Private Function Print(ByVal shown As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   ' The rows are read from the report object the viewer holds, not from the
                   ' rendered page.
                   Dim report = CType(CType(f, frmRptInvoice).CrystalReportViewer1.ReportSource, rptEstimatesInvoices)
                   ' Row 0 of the first table is the invoice header, which carries the customer,
                   ' the order number and the grand total.
                   Dim main = report.Tables(0).Rows(0)
                   ' This gives, for example, 'Ann Lee #1 190.38'. The values go through plain
                   ' string conversion, so trailing zeros of decimals do not appear.
                   shown.Add(main("CustomerName") & " #" & main("OrderNumber") & " " & main("TTLTTL"))
                   For Each subreport In report.Subreports
                       ' Each subreport adds one entry per item row, so 1.5 hours at 80 shows as
                       ' 'Brake job 120' and not 120.00.
                       shown.AddRange(subreport.Tables(0).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("ItemName") & " " & r("ExtendedPrice"))))
                   Next
                   ' Closing the report ends the chain of forms that the button click started,
                   ' which lets the assertions after it run.
                   CType(f, frmRptInvoice).btnClose.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub InvoicePaidByCashIsClosedPrintedAndRecorded()
        Dim seen As New List(Of String)
        Dim shown As New List(Of String)
        Run(Sub()
                StartShop()
                ' The steps are listed in the order the forms open: find customer, order form, pay
                ' form, printed invoice.
                OnNext(AddressOf FindAnn,
                       Sub(f)
                           Dim order = CType(f, frmOrdersMod)
                           ' 1.5 hours at 80 is 120.00, and 2 parts at 24.99 are 49.98, which are
                           ' the labor and parts boxes checked below.
                           AddLine(order.radLabor, "Brake job", "1.5", "80")
                           AddLine(order.radPart, "Brake pads", "2", "24.99")
                           ' The totals are taken before paying, while the order is still open.
                           seen.AddRange({order.lblCustomer.Text, order.txtLabor.Text, order.txtParts.Text, order.txtTax1.Text, order.txtTax2.Text, order.txtTotal.Text})
                           ' The pay form opens here and runs the Pay step, so by the next line
                           ' the order has been paid.
                           order.btnPayInvoice.PerformClick()
                           seen.AddRange({order.lblOrderStatus.Text, CStr(order.btnPayInvoice.Enabled)})
                           order.btnClose.PerformClick()
                       End Sub,
                       Pay("200"),
                       Print(shown))
                ' One click drives every step queued above. The assertions only see the state
                ' after the whole chain has closed.
                Forms.frmMain.btnInvoices.PerformClick()
                ' 120.00 + 49.98 = 169.98; 7 % of it is 11.8986 and 5 % is 8.499: 190.38 in all.
                Assert.Equal({"Ann Lee", "120.00", "49.98", "11.90", "8.50", "190.38", "Closed Order", "False"}, seen)
                Assert.Equal({"Ann Lee #1 190.38", "Brake job 120", "Brake pads 49.98"}, shown)
                Assert.Equal({"Order Completed"}, Messages)
                ' Closed is 1, and the total stored on the order matches the printed total.
                Assert.Equal({"1|1|190.38"}, Sql("select OrderNumber || '|' || Closed || '|' || TotalTotal from OrdersMain"))
                Assert.Equal({"190.38|190.38"}, Sql("select AmountOwed || '|' || AmountPaid from ReceivablesMain where OrderID=1"))
                ' 200 was tendered, yet CashAmount is 190.38, the amount due. TotalAmount holds
                ' the 169.98 before tax, and TotalAmountWithTax holds 190.38.
                Assert.Equal({"Cash|190.38|169.98|190.38"}, Sql("select PaymentType || '|' || CashAmount || '|' || TotalAmount || '|' || TotalAmountWithTax from SalesMain where OrderID=1"))
                Assert.Equal({"Brake job|120", "Brake pads|49.98"}, Sql("select ItemName || '|' || TotalPrice from SalesItems order by ID"))
                ' The invoice row joins the customer, Ann's vehicle and the business fields set in
                ' StartShop, and is marked Paid.
                Assert.Equal({"Ann Lee|2015 Honda Civic|shop@example.com|www.example.com|Paid|190.38"}, Sql("select CustomerName || '|' || YearMakeModel || '|' || BusinessEmailAddress || '|' || BusinessWebsite || '|' || PaidText || '|' || TTLTotal from EstimatesInvoicesMain where OrderID=1"))
                ' Two item rows are written, one per order line.
                Assert.Equal(2L, Sql("select count(*) from EstimatesInvoicesItems where OrderID=1")(0))
            End Sub)
    End Sub

    ''' <summary>
    ''' The second order of a session: the form starts anew with the next number, its name lists
    ''' hold the labor names, the parts and the part typed on the first order, and it is paid by card.
    ''' </summary>
    <Fact>
    Public Sub SecondInvoiceIsPaidByCard()
        Dim seen As New List(Of String)
        Dim shown As New List(Of String)
        Run(Sub()
                StartShop()
                OnNext(AddressOf FindAnn,
                       Sub(f)
                           ' The first order is 20.00 plus 1.40 and 1.00 in tax, which is 22.40
                           ' due against 30 tendered.
                           AddLine(CType(f, frmOrdersMod).radPart, "Wiper blades", "1", "20")
                           CType(f, frmOrdersMod).btnPayInvoice.PerformClick()
                           CType(f, frmOrdersMod).btnClose.PerformClick()
                       End Sub,
                       Pay("30"),
                       Print(New List(Of String)))
                Forms.frmMain.btnInvoices.PerformClick()
                OnNext(AddressOf FindAnn,
                       Sub(f)
                           Dim order = CType(f, frmOrdersMod)
                           ' The reopened form must not carry over the first order: status open,
                           ' no grid rows and a 0.00 total.
                           seen.AddRange({order.lblOrderStatus.Text, CStr(order.dgvItems.Rows.Count), order.txtTotal.Text})
                           order.radLabor.Checked = True
                           ' With labor checked, only the seeded 'Oil change' is listed.
                           seen.AddRange(order.cboItemName.Items.Cast(Of String))
                           order.radPart.Checked = True
                           ' With parts checked, the seeded part comes first, followed by the part
                           ' typed on the first order.
                           seen.AddRange(order.cboItemName.Items.Cast(Of String))
                           ' 10 hours at 100 is 1000.00; taxes of 70.00 and 50.00 bring it to
                           ' 1120.00, the amount tendered by card.
                           AddLine(order.radLabor, "Oil change", "10", "100")
                           order.btnPayInvoice.PerformClick()
                           seen.Add(order.lblOrderStatus.Text)
                           order.btnClose.PerformClick()
                       End Sub,
                       Pay("1120", "radVisa"),
                       Print(shown))
                Forms.frmMain.btnInvoices.PerformClick()
                Assert.Equal({"Open Order", "0", "0.00", "Oil change", "Air filter", "Wiper blades", "Closed Order"}, seen)
                Assert.Equal({"Ann Lee #2 1120", "Oil change 1000"}, shown)
                ' The first sale is cash, with card type None and card amount 0. The second is
                ' Visa for the full 1120, with 0 cash.
                Assert.Equal({"Cash|None|0|22.4", "Credit|Visa|1120|0"}, Sql("select PaymentType || '|' || CreditCardType || '|' || CreditCardAmount || '|' || CashAmount from SalesMain order by ID"))
                ' The pay form shows amounts of 1000 and more with a thousands separator.
                Assert.Equal({"22.4|22.4", "1120|1120"}, Sql("select AmountOwed || '|' || AmountPaid from ReceivablesMain order by ID"))
                ' The second order gets the next number, 2, and both orders end closed.
                Assert.Equal({"1|1", "2|1"}, Sql("select OrderNumber || '|' || Closed from OrdersMain order by ID"))
            End Sub)
    End Sub

    <Fact>
    Public Sub TenderedAmountBelowTheAmountDueIsRefused()
        Dim seen As New List(Of String)
        Run(Sub()
                StartShop()
                OnNext(AddressOf FindAnn,
                       Sub(f)
                           Dim order = CType(f, frmOrdersMod)
                           ' 1 hour at 100 plus 7.00 and 5.00 in tax makes the 112.00 due.
                           AddLine(order.radLabor, "Brake job", "1", "100")
                           order.btnPayInvoice.PerformClick()
                           seen.Add(order.lblOrderStatus.Text)
                           order.btnClose.PerformClick()
                       End Sub,
                       Sub(f)
                           Dim pay = CType(f, frmOrdersPayInvoice)
                           ' This is one cent short of the amount due.
                           pay.txtAmountTendered.Text = "111.99"
                           pay.btnProcessPayment.PerformClick()
                           ' After the refusal the due amount stays, the tendered box is reset to
                           ' 0.00, and the pay form stays open.
                           seen.AddRange({pay.txtAmountDue.Text, pay.txtAmountTendered.Text, CStr(pay.Visible)})
                           ' Closing the pay form without paying leaves the order open, as the
                           ' status read back on the order form shows.
                           pay.btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnInvoices.PerformClick()
                Assert.Equal({"112.00", "0.00", "True", "Open Order"}, seen)
                Assert.Equal({"Amount tendered must be greater than or equal to Amt Due."}, Messages)
                ' The four counts come back as one row each. Zeros across all four show that the
                ' refused payment wrote no sale, receivable or invoice item and closed no order.
                Assert.Equal(New Object() {0L, 0L, 0L, 0L}, Sql("select count(*) from SalesMain union all select count(*) from ReceivablesMain union all select count(*) from EstimatesInvoicesItems union all select count(*) from OrdersMain where Closed=1"))
            End Sub)
    End Sub

    ''' <summary>
    ''' Select needs a customer and one of the customer's vehicles; Close opens no order.
    ''' </summary>
    <Fact>
    Public Sub FindCustomerNeedsACustomerAndVehicleAndCloseOpensNoOrder()
        Run(Sub()
                StartShop()
                OnNext(Sub(f)
                           Dim find = CType(f, frmOrdersFindCustomer)
                           ' A search that matches nobody leaves nothing to select, which brings
                           ' the first message.
                           find.txtSearch.Text = "nobody"
                           find.btnFind.PerformClick()
                           find.btnSelect.PerformClick()
                           ' Roe is found but has no vehicle, which brings the second message.
                           find.txtSearch.Text = "Roe"
                           find.btnFind.PerformClick()
                           find.btnSelect.PerformClick()
                           ' Closing here instead of selecting must open no order form, so no
                           ' order step is queued.
                           find.btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnInvoices.PerformClick()
                Assert.Equal({"Please select a customer.", "Please select a vehicle of the customer."}, Messages)
                ' The main window's flag stays False, and no OrdersMain row is created.
                Assert.False(Forms.frmMain.booFoundCustomer)
                Assert.Equal(0L, Sql("select count(*) from OrdersMain")(0))
            End Sub)
    End Sub

    ''' <summary>
    ''' Lines and deposits are checked before they are written, an order with no line cannot be
    ''' paid, and a deposit lowers the amount due and is applied when the invoice is paid.
    ''' </summary>
    <Fact>
    Public Sub LinesAndDepositsAreCheckedAndTheDepositIsAppliedWhenPaid()
        Dim seen As New List(Of String)
        Dim shown As New List(Of String)
        Run(Sub()
                StartShop()
                OnNext(AddressOf FindAnn,
                       Sub(f)
                           Dim order = CType(f, frmOrdersMod)
                           ' Paying before any line is added is refused first.
                           order.btnPayInvoice.PerformClick()
                           ' A name of only a space counts as no name.
                           AddLine(order.radOther, " ", "1", "10")
                           ' Each of these is refused for one field, in the order of the messages
                           ' asserted below.
                           AddLine(order.radOther, "Shop supplies", "none", "10")
                           AddLine(order.radOther, "Shop supplies", "1", "ten")
                           ' A negative deposit is refused, so only the deposit of 5 below is
                           ' recorded.
                           order.txtDeposit.Text = "-5"
                           order.btnAddDeposit.PerformClick()
                           AddLine(order.radOther, "Shop supplies", "1", "10")
                           order.txtDeposit.Text = "5"
                           order.btnAddDeposit.PerformClick()
                           ' 10.00 + 0.70 + 0.50 = 11.20, less the deposit of 5.00.
                           seen.AddRange({order.txtOther.Text, order.txtDepositTotal.Text, order.txtTotal.Text})
                           order.btnPayInvoice.PerformClick()
                           order.btnClose.PerformClick()
                       End Sub,
                       Sub(f)
                           ' The pay form's amount due already has the deposit taken off.
                           seen.Add(CType(f, frmOrdersPayInvoice).txtAmountDue.Text)
                           ' The returned step is called directly, so it runs inside this step on
                           ' the same form.
                           Pay("6.20")(f)
                       End Sub,
                       Print(shown))
                Forms.frmMain.btnInvoices.PerformClick()
                ' There is one message per refused action, in the order they were tried, and the
                ' paid order ends the list.
                Assert.Equal({"Please add a line to the order before paying it.", "Please enter the name of the line.", "Please enter a quantity (hours for labor) greater than 0.", "Please enter a price.", "Please enter a deposit amount greater than 0.", "Order Completed"}, Messages)
                Assert.Equal({"10.00", "5.00", "6.20", "6.20"}, seen)
                ' The printed total is the full 11.20 before the deposit.
                Assert.Equal({"Ann Lee #1 11.2", "Shop supplies 10"}, shown)
                ' The single deposit row is marked as applied to the bill once the invoice is
                ' paid.
                Assert.Equal({"1|1"}, Sql("select count(*) || '|' || sum(AppliedToBill) from OrdersDeposits"))
                ' Only the valid line was written; the refused lines left no row.
                Assert.Equal(1L, Sql("select count(*) from OrdersItems")(0))
                ' The receivable is the 6.20 left after the deposit, and it is fully paid.
                Assert.Equal({"6.2|6.2"}, Sql("select AmountOwed || '|' || AmountPaid from ReceivablesMain"))
                ' A line added with radOther reaches the report tables as a Misc item, and its 10
                ' is counted in TTLMiscItems.
                Assert.Equal({"10|Misc"}, Sql("select TTLMiscItems || '|' || (select ItemType from rptInvoiceAllOtherAi) from rptInvoiceAllMainAi"))
            End Sub)
    End Sub
End Class
