''' <summary>
''' Shared helpers for the rest of the program, most of which open a new OLE DB connection from
''' strPublicConnectionString, run one query or update, close it, and return a preset default
''' ("Unknown", "", 0 or False) when no row matches. In most of the database methods a failure goes
''' to LogError, which shows a message box and appends a line to the log file, so a failed lookup
''' hands back its default instead of throwing. Many methods read or set program-wide state such as
''' strPublicProcedureName, the two security flags, the trial flag, strPublicLoginID and
''' strPublicAppID. The AppID helpers treat a record's AppID column as a run of app IDs joined end
''' to end, and add or remove the current one. GetMainID and DeleteBlankRecords work as a pair
''' around placeholder rows marked with an asterisk and the login ID, while the rest covers tax
''' arithmetic, text files, logging and passing addresses or files to the desktop opener.
''' </summary>
Module modUtils


    ''' <summary>
    ''' Holds the last non-empty AppID text that AppIDAlreadyExists found. WriteAppID reads it only
    ''' after that call has returned True, so the two must run in that order. Nothing clears it when
    ''' a record has no AppID, so it can still hold an earlier record's value.
    ''' </summary>
    Dim strExistingAppID As String

    ''' <summary>
    ''' Returns "Unknown" when no customer has the ID or the query fails. Otherwise it returns the
    ''' first and last name joined by one space.
    ''' </summary>
    Public Function GetCustomerName(ByVal CustomerID) 'One of the Text menus calls this when Indirect is set to Yes. It gets the Customer's First and Last Name.
        ' Stores the running method's name in the shared strPublicProcedureName so the catch
        ' block's LogError line names this method. Any later call that sets it again changes what
        ' the next log line shows.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ' The default is set before the Try, so every path that finds no row, or that throws,
        ' still returns "Unknown".
        GetCustomerName = "Unknown"
        Try
            Dim cmdreader As OleDb.OleDbDataReader
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strReadCustomersTable1 As String = "Select ID, FirstName, LastName from CustomersMain where ID=?"
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim getcust As New OleDb.OleDbCommand(strReadCustomersTable1, ThisConnection)
            ' OLE DB binds ? placeholders by position, not by the @ID name, so the order of
            ' AddWithValue calls must match the order of the placeholders.
            getcust.Parameters.AddWithValue("@ID", CustomerID)
            cmdreader = getcust.ExecuteReader()
            ' Only the first row the reader returns is used.
            If cmdreader.Read Then
                GetCustomerName = cmdreader("FirstName") & " " & cmdreader("LastName")
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Works like GetCustomerName but returns only CompanyName, with "Unknown" as the default when
    ''' no row matches or the query fails.
    ''' </summary>
    Public Function GetCompanyName(ByVal CustomerID) 'One of the Text menus calls this when Indirect is set to Yes. It gets the Customer's Company Name.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        GetCompanyName = "Unknown"
        Try
            Dim cmdreader As OleDb.OleDbDataReader
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strReadCustomersTable1 As String = "Select ID, CompanyName from CustomersMain where ID=?"
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim getcust As New OleDb.OleDbCommand(strReadCustomersTable1, ThisConnection)
            ' Prefixing "" turns the ID, or Nothing, into text before it is bound, so the
            ' parameter is never a null reference.
            getcust.Parameters.AddWithValue("@ID", "" & CustomerID)
            cmdreader = getcust.ExecuteReader()
            If cmdreader.Read Then
                GetCompanyName = cmdreader("CompanyName")
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Returns 0 when no supplier's CompanyName equals the given text or the query fails. When
    ''' several suppliers share the name, the first row read wins.
    ''' </summary>
    Public Function GetSupplierID(ByVal SupplierName) 'Itemsmain needs this.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        GetSupplierID = 0
        Try
            Dim cmdreader As OleDb.OleDbDataReader
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strReadSupplierTable1 As String = "Select ID from SuppliersMain where CompanyName=?"
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim getsupp1 As New OleDb.OleDbCommand(strReadSupplierTable1, ThisConnection)
            ' The "" prefix maps a Nothing name to empty text, which then simply matches no
            ' supplier.
            getsupp1.Parameters.AddWithValue("@CompanyName", "" & SupplierName)
            cmdreader = getsupp1.ExecuteReader()
            If cmdreader.Read Then
                GetSupplierID = cmdreader("ID")
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    ''' <summary>
    ''' An ID of 0 means "no supplier" and returns "" without opening a connection.
    ''' </summary>
    Public Function GetSupplierName(ByVal SupplierID As Integer) 'Used on ItemsMain.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        GetSupplierName = ""
        If SupplierID <> 0 Then
            Try
                Dim ThisConnection As New OleDb.OleDbConnection
                ' SupplierID is an Integer, so it is written into the SQL text as plain digits;
                ' for example, 42 gives "...where ID=42".
                Dim strReadSupplierTable1 As String = "Select CompanyName from SuppliersMain where ID=" & SupplierID
                ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
                ThisConnection.Open()
                Dim cmdreader As OleDb.OleDbDataReader
                Dim getsupp1 As New OleDb.OleDbCommand(strReadSupplierTable1, ThisConnection)
                cmdreader = getsupp1.ExecuteReader()
                If cmdreader.Read Then
                    GetSupplierName = cmdreader("CompanyName")
                End If
                cmdreader.Close()
                ThisConnection.Close()
            Catch ex As Exception
                LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Function


    ''' <summary>
    ''' Copies only when NewCopy does not exist yet, so an existing file is never overwritten.
    ''' Nothing is caught here, so a missing source or a bad path throws to the caller. The return
    ''' value is always "".
    ''' </summary>
    Public Function CopyFile(ByVal FileToCopy As String, ByVal NewCopy As String)
        CopyFile = ""
        If System.IO.File.Exists(NewCopy) = False Then
            System.IO.File.Copy(FileToCopy, NewCopy)
        End If

    End Function

    ''' <summary>
    ''' Blocks the calling thread for Seconds × 1000 milliseconds; for example, 2 sleeps 2000 ms and
    ''' 0 returns almost at once. It always returns 0.
    ''' </summary>
    Public Function PauseTime(ByVal Seconds As Long) 'Used to surpress code until a record can be read by an OleDBreader.
        PauseTime = 0
        System.Threading.Thread.Sleep(Seconds * 1000)
    End Function

    Public Sub CreateServiceNameTempTable()

    End Sub

    Public Sub CreatePartNameTempTable()

    End Sub

    Public Sub PopulateServiceNameTempTable()

    End Sub

    Public Sub PopulatePartNameTempTable()

    End Sub

    Public Sub RemoveBlankOrders()
    End Sub

    ''' <summary>
    ''' Rounds Price × dblPublicTax1Rate to intPublicRoundingDecimalPlaces using Math.Round's
    ''' default round-half-to-even rule. A price of 100 at rate 0.05 with 2 places gives 5, while an
    ''' exact midpoint such as 0.125 at 2 places becomes 0.12.
    ''' </summary>
    Public Function GetTax1(ByVal Price As Double)
        GetTax1 = Math.Round((Price * dblPublicTax1Rate), intPublicRoundingDecimalPlaces)
    End Function

    ''' <summary>
    ''' booPublicSecondTaxApplyOnFirst chooses whether the second rate applies to the bare price or
    ''' to the price plus the first tax.
    ''' </summary>
    Public Function GetTax2(ByVal Price As Double)
        If booPublicSecondTaxApplyOnFirst = True Then
            Dim temptax As Double
            ' Example with price 100, rates 0.05 and 0.07, and 2 places: the subtotal is 105, and
            ' the second tax is 105 × 0.07 = 7.35.
            temptax = Price + (Price * dblPublicTax1Rate)
            ' The subtotal is rounded before the second rate is applied, so both roundings affect
            ' the result.
            temptax = Math.Round(temptax, intPublicRoundingDecimalPlaces)
            GetTax2 = Math.Round((temptax * dblPublicTax2Rate), intPublicRoundingDecimalPlaces)
        Else
            ' With the same example numbers, this branch gives 100 × 0.07 = 7.00.
            GetTax2 = Math.Round((Price * dblPublicTax2Rate), intPublicRoundingDecimalPlaces)
        End If
    End Function


    ''' <summary>
    ''' The table name is joined into the statement text because SQL parameters cannot stand for
    ''' table names. Every exception, including a table that does not exist, is swallowed, so the
    ''' caller gets no signal either way.
    ''' </summary>
    Public Sub PublicDropTable(ByVal TableName As String)
        Try
            Dim ThisCommand As New OleDb.OleDbCommand
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strDropTable As String = "DROP TABLE " & TableName
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            ThisCommand = New OleDb.OleDbCommand(strDropTable, ThisConnection)
            ThisCommand.ExecuteNonQuery()
            ThisConnection.Close()
        Catch ex As Exception
        End Try
    End Sub

    Sub ExpressVersion()
        ' Shows an information box saying the feature needs an upgraded edition; nothing else
        ' changes.
        MsgBox("This feature is not included in Smart Auto Shop Express." & vbCrLf & vbCrLf & "Please go to www.ralratec.com to obtain an upgrade.", vbInformation)
    End Sub

    ''' <summary>
    ''' An ID of 0 returns "" without a query. A missing row or a failure also returns "", and
    ''' otherwise the result is FullName.
    ''' </summary>
    Public Function GetEmployeeName(ByVal EmployeeID)
    'Used to get employee name from ID and id from name.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        GetEmployeeName = ""
        If EmployeeID <> 0 Then
            Try
                Dim ThisConnection As New OleDb.OleDbConnection
                Dim strReadEmployeeTable As String = "Select FullName from EmployeesMain where ID=?"
                ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
                ThisConnection.Open()
                Dim cmdreader As OleDb.OleDbDataReader
                Dim getempname1 As New OleDb.OleDbCommand(strReadEmployeeTable, ThisConnection)
                getempname1.Parameters.AddWithValue("@ID", EmployeeID)
                cmdreader = getempname1.ExecuteReader()
                If cmdreader.Read Then
                    GetEmployeeName = cmdreader("FullName")
                End If
                cmdreader.Close()
                ThisConnection.Close()
            Catch ex As Exception
                LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Function
    ''' <summary>
    ''' The reverse lookup: an exact FullName match gives its ID. No match or a failure gives 0, and
    ''' when names are duplicated the first row read wins.
    ''' </summary>
    Public Function GetEmployeeID(ByVal EmployeeName)
    'Used to get employee name from ID and id from name.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        GetEmployeeID = 0
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strReadEmployeeTable As String = "Select ID from EmployeesMain where FullName=?"
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim cmdreader As OleDb.OleDbDataReader
            Dim getempID As New OleDb.OleDbCommand(strReadEmployeeTable, ThisConnection)
            getempID.Parameters.AddWithValue("@FullName", "" & EmployeeName)
            cmdreader = getempID.ExecuteReader()
            If cmdreader.Read Then
                GetEmployeeID = cmdreader("ID")
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Reads the field from the first row of the whole table (there is no WHERE clause), so it
    ''' relies on the settings table having one row. It returns False when the table is empty or the
    ''' query fails.
    ''' </summary>
    Public Function GetBooleanSetting(ByVal Table As String, ByVal FieldName As String)
    'Used for a boolean field.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        GetBooleanSetting = False
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            ' Table and field names are joined into the text because parameters cannot stand for
            ' identifiers.
            Dim strReadSettingsTable As String = "Select " & FieldName & " from " & Table
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim cmdreader As OleDb.OleDbDataReader
            Dim cmdsettings1 As New OleDb.OleDbCommand(strReadSettingsTable, ThisConnection)
            cmdreader = cmdsettings1.ExecuteReader()
            If cmdreader.Read Then
                GetBooleanSetting = cmdreader(FieldName)
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Same approach as GetBooleanSetting, but the default is 0 and the stored value is returned as
    ''' read.
    ''' </summary>
    Public Function GetNumberSetting(ByVal Table As String, ByVal FieldName As String)
    'Used for a long number field.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        GetNumberSetting = 0
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strReadSettingsTable As String = "Select " & FieldName & " from " & Table
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim cmdreader As OleDb.OleDbDataReader
            Dim cmdsettings1 As New OleDb.OleDbCommand(strReadSettingsTable, ThisConnection)
            cmdreader = cmdsettings1.ExecuteReader()
            If cmdreader.Read Then
                GetNumberSetting = cmdreader(FieldName)
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Same approach again, with "" as the default for an empty table or a failed query.
    ''' </summary>
    Public Function GetStringSetting(ByVal Table As String, ByVal FieldName As String)
    'Used for a text field.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        GetStringSetting = ""
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim cmdreader As OleDb.OleDbDataReader
            Dim strReadSettingsTable As String = "Select " & FieldName & " from " & Table & ""
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim cmdsettings1 As New OleDb.OleDbCommand(strReadSettingsTable, ThisConnection)
            cmdreader = cmdsettings1.ExecuteReader()
            If cmdreader.Read Then
                GetStringSetting = cmdreader(FieldName)
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Writes NewOrderNumber into FieldName on every row of SettingsAi. The caller must pass the
    ''' next number already worked out, since nothing here adds 1; passing 1051 stores 1051.
    ''' </summary>
    Public Sub IncrementOrderNumber(ByVal FieldName As String, ByVal NewOrderNumber As Integer)
    'Used to increment the Order Number.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim strIncrementOrderNumber As String = "Update SettingsAi SET " & FieldName & " = " & NewOrderNumber
            Dim getincrementordernumber1 As New OleDb.OleDbCommand(strIncrementOrderNumber, ThisConnection)
            getincrementordernumber1.ExecuteNonQuery()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' An ID of 0 returns "" before any query. The initials are the first character of FirstName
    ''' followed by that of LastName; for example, names starting with R and T give "RT".
    ''' </summary>
    Public Function GetEmployeeInitials(ByVal EmployeeID As Integer)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        GetEmployeeInitials = ""
        If EmployeeID = 0 Then
            Exit Function
        End If
        Try
            Dim cmdreader As OleDb.OleDbDataReader
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strReadInvoiceCreator As String = "Select FirstName, LastName from EmployeesMain where ID=" & EmployeeID
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim getinitials As New OleDb.OleDbCommand(strReadInvoiceCreator, ThisConnection)
            cmdreader = getinitials.ExecuteReader()
            If cmdreader.Read Then
                ' Left with length 1 on an empty name gives "", so a blank part adds nothing to
                ' the initials.
                GetEmployeeInitials = Left(cmdreader("FirstName"), 1)
                GetEmployeeInitials += Left(cmdreader("LastName"), 1)
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function
    ''' <summary>
    ''' Updates FieldName on every row of the table (there is no WHERE clause), binding the value as
    ''' a text parameter. The "" prefix maps Nothing to empty text.
    ''' </summary>
    Public Sub WriteTextSetting(ByVal Tablename As String, ByVal Fieldname As String, ByVal Value As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim ThisCommand As New OleDb.OleDbCommand
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim strWriteSettingsTable As String = "Update " & Tablename & " SET " & Fieldname & " = ?"
            ThisCommand = New OleDb.OleDbCommand(strWriteSettingsTable, ThisConnection)
            ThisCommand.Parameters.AddWithValue("@Value", "" & Value)
            ThisCommand.ExecuteNonQuery()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Unlike WriteTextSetting, the value goes into the SQL text itself: True becomes 'True' and
    ''' False becomes 'False', inside quotes.
    ''' </summary>
    Public Sub WriteBooleanSetting(ByVal Tablename As String, ByVal Fieldname As String, ByVal Value As Boolean)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim ThisCommand As New OleDb.OleDbCommand
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim strWriteSettingsTable As String = "Update " & Tablename & " SET " & Fieldname & " = '" & Value & "'"
            ThisCommand = New OleDb.OleDbCommand(strWriteSettingsTable, ThisConnection)
            ThisCommand.ExecuteNonQuery()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the whole file as one string. On any failure it returns "" and puts the exception
    ''' message into ErrInfo, which is ByRef so the caller sees it. An empty file also returns "",
    ''' so callers can tell the two cases apart only by checking ErrInfo.
    ''' </summary>
    Public Function GetFileContents(ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As String
        GetFileContents = ""
        Dim strContents As String
        Dim objReader As IO.StreamReader
        Try
            objReader = New IO.StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
            Return strContents
        Catch Ex As Exception
            ErrInfo = Ex.Message
        End Try
    End Function

    ''' <summary>
    ''' A StreamWriter opened on a path replaces any existing file rather than appending. The method
    ''' returns True only when the open, the write and the close all succeed.
    ''' </summary>
    Public Function SaveTextToFile(ByVal strData As String, ByVal FullPath As String, Optional ByVal ErrInfo As String = "") As Boolean
        Dim bAns As Boolean = False
        Dim objWriter As IO.StreamWriter
        Try
            objWriter = New IO.StreamWriter(FullPath)
            objWriter.Write(strData)
            objWriter.Close()
            bAns = True
        Catch Ex As Exception
            ErrInfo = Ex.Message
        End Try
        Return bAns
    End Function

    ''' <summary>
    ''' Only rows whose ItemType is 'Parts' match. Locations 1 to 5 select Loc1QtyOnHand to
    ''' Loc5QtyOnHand, and any other location value leaves the result at 0.
    ''' </summary>
    Public Function GetLocationPartQty(ByVal ItemCode, ByVal PartLocation) 'Used in sales tickets and orders.
    'Returns the "Location" quantity on hand of a part number. 
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        GetLocationPartQty = 0
        Try
            Dim cmdreader As OleDb.OleDbDataReader
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strReadItemsTable1 As String = "Select ID, Loc1QtyOnHand, Loc2QtyOnHand, Loc3QtyOnHand, Loc4QtyOnHand, Loc5QtyOnHand from ItemsMain where ItemCode=? and ItemType='Parts' "
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim getitem1 As New OleDb.OleDbCommand(strReadItemsTable1, ThisConnection)
            ' The item code is bound as text and matched exactly; when several part rows share the
            ' code, the first one read is used.
            getitem1.Parameters.AddWithValue("@ItemCode", "" & ItemCode)
            cmdreader = getitem1.ExecuteReader()
            If cmdreader.Read Then
                If PartLocation = 1 Then
                    ' The "" prefix makes a null field read as empty text, which Val turns into 0.
                    ' Val keeps only the leading number, so "12.5" gives 12.5 and "7 units" gives
                    ' 7.
                    GetLocationPartQty = Val("" & cmdreader("Loc1QtyOnHand"))
                ElseIf PartLocation = 2 Then
                    GetLocationPartQty = Val("" & cmdreader("Loc2QtyOnHand"))
                ElseIf PartLocation = 3 Then
                    GetLocationPartQty = Val("" & cmdreader("Loc3QtyOnHand"))
                ElseIf PartLocation = 4 Then
                    GetLocationPartQty = Val("" & cmdreader("Loc4QtyOnHand"))
                ElseIf PartLocation = 5 Then
                    GetLocationPartQty = Val("" & cmdreader("Loc5QtyOnHand"))
                End If
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Sets the shared view flag to 0 before the Try, so a missing row, an unlisted module name, a
    ''' False column or an exception all leave viewing denied. Only a listed name whose mapped
    ''' column is True sets it to 1.
    ''' </summary>
    Public Sub SecurityViewCheck(ByVal strSecurityViewCheckModuleName)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        booPublicSecurityAllowView = 0
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            ' All columns are selected because each module name maps to a different column. The
            ' row is looked up by the current strPublicLoginID, and only the first row read is
            ' checked.
            Dim strSelectSecurityTableCheck As String = "Select * from SecuritySettings where LoginID=?"
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim SecurityViewCheckTableCheckCommand As New OleDb.OleDbCommand(strSelectSecurityTableCheck, ThisConnection)
            SecurityViewCheckTableCheckCommand.Parameters.AddWithValue("@LoginID", "" & strPublicLoginID)
            Dim SecurityViewCheckTableCheckReader As OleDb.OleDbDataReader = SecurityViewCheckTableCheckCommand.ExecuteReader
            If SecurityViewCheckTableCheckReader.Read() Then
                ' Names are compared exactly as passed in. The customers entry here is
                ' "Customers", while SecurityModifyCheck expects "frmCustomersMain" for the same
                ' CustomersModify column.
                If strSecurityViewCheckModuleName = "Customers" Then
                    If SecurityViewCheckTableCheckReader("CustomersModify") = True Then
                        booPublicSecurityAllowView = 1
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmOrdersMod" Then
                    If SecurityViewCheckTableCheckReader("OrdersModify") = True Then
                        booPublicSecurityAllowView = 1
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmSalesTicketsMod" Then
                    If SecurityViewCheckTableCheckReader("SalesTicketsModify") = True Then
                        booPublicSecurityAllowView = 1
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmEmployeesMod" Then
                    ' The employees entry reads a column named just "Employees", not a …Modify
                    ' column like the others.
                    If SecurityViewCheckTableCheckReader("Employees") = True Then
                        booPublicSecurityAllowView = 1
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmInventoryMod" Then
                    If SecurityViewCheckTableCheckReader("InventoryModify") = True Then
                        booPublicSecurityAllowView = 1
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmSuppliersMod" Then
                    If SecurityViewCheckTableCheckReader("SuppliersModify") = True Then
                        booPublicSecurityAllowView = 1
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmServicesMod" Then
                    If SecurityViewCheckTableCheckReader("ServicesModify") = True Then
                        booPublicSecurityAllowView = 1
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmJobPacksMod" Then
                    If SecurityViewCheckTableCheckReader("JobPacksModify") = True Then
                        booPublicSecurityAllowView = 1
                    End If
                ElseIf strSecurityViewCheckModuleName = "frmMarketingMod" Then
                    If SecurityViewCheckTableCheckReader("MarketingModify") = True Then
                        booPublicSecurityAllowView = 1
                    End If
                ElseIf strSecurityViewCheckModuleName = "RunReports" Then
                    If SecurityViewCheckTableCheckReader("ReportsRun") = True Then
                        booPublicSecurityAllowView = 1
                    End If
                End If
            End If
            SecurityViewCheckTableCheckReader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors SecurityViewCheck but sets booPublicSecurityAllowModify. It is reset to 0 first and
    ''' raised to 1 only when a listed module name's column is True for the current login's row.
    ''' </summary>
    Public Sub SecurityModifyCheck(ByVal strSecurityModifyCheckModuleName)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        booPublicSecurityAllowModify = 0
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strSelectSecurityTableCheck As String = "Select * from SecuritySettings where LoginID=?"
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim SecurityModifyCheckTableCheckCommand As New OleDb.OleDbCommand(strSelectSecurityTableCheck, ThisConnection)
            SecurityModifyCheckTableCheckCommand.Parameters.AddWithValue("@LoginID", "" & strPublicLoginID)
            Dim SecurityModifyCheckTableCheckReader As OleDb.OleDbDataReader = SecurityModifyCheckTableCheckCommand.ExecuteReader
            If SecurityModifyCheckTableCheckReader.Read() Then
                ' Here the customers entry must be passed as "frmCustomersMain"; any name not in
                ' this list leaves modifying denied.
                If strSecurityModifyCheckModuleName = "frmCustomersMain" Then
                    If SecurityModifyCheckTableCheckReader("CustomersModify") = True Then
                        booPublicSecurityAllowModify = 1
                    End If
                ElseIf strSecurityModifyCheckModuleName = "frmOrdersMod" Then
                    If SecurityModifyCheckTableCheckReader("OrdersModify") = True Then
                        booPublicSecurityAllowModify = 1
                    End If
                ElseIf strSecurityModifyCheckModuleName = "frmSalesTicketsMod" Then
                    If SecurityModifyCheckTableCheckReader("SalesTicketsModify") = True Then
                        booPublicSecurityAllowModify = 1
                    End If
                ElseIf strSecurityModifyCheckModuleName = "frmEmployeesMod" Then
                    If SecurityModifyCheckTableCheckReader("Employees") = True Then
                        booPublicSecurityAllowModify = 1
                    End If
                ElseIf strSecurityModifyCheckModuleName = "frmInventoryMod" Then
                    If SecurityModifyCheckTableCheckReader("InventoryModify") = True Then
                        booPublicSecurityAllowModify = 1
                    End If
                ElseIf strSecurityModifyCheckModuleName = "frmSuppliersMod" Then
                    If SecurityModifyCheckTableCheckReader("SuppliersModify") = True Then
                        booPublicSecurityAllowModify = 1
                    End If
                ElseIf strSecurityModifyCheckModuleName = "frmServicesMod" Then
                    If SecurityModifyCheckTableCheckReader("ServicesModify") = True Then
                        booPublicSecurityAllowModify = 1
                    End If
                ElseIf strSecurityModifyCheckModuleName = "frmJobPacksMod" Then
                    If SecurityModifyCheckTableCheckReader("JobPacksModify") = True Then
                        booPublicSecurityAllowModify = 1
                    End If
                ElseIf strSecurityModifyCheckModuleName = "frmMarketingMod" Then
                    If SecurityModifyCheckTableCheckReader("MarketingModify") = True Then
                        booPublicSecurityAllowModify = 1
                    End If
                ElseIf strSecurityModifyCheckModuleName = "RunReports" Then
                    If SecurityModifyCheckTableCheckReader("ReportsRun") = True Then
                        booPublicSecurityAllowModify = 1
                    End If
                End If
            End If
            SecurityModifyCheckTableCheckReader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Sub LiteVersionPictureDisabled()
        ' Shows an information box saying picture saving is not available in this edition; nothing
        ' else changes.
        MsgBox("Picture saving is disabled in Smart Auto Shop Express." & vbCrLf & vbCrLf & "To upgrade to the Professional Version" & vbCrLf & "contact ZennoVo Technologies Customer Support.", vbInformation, "")
    End Sub


    Public Function CheckEmailSettings()
        'Check the EmailAddress and the Outgoing Server. Returns CheckEmailSettings = False if either variable is blank.

        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ' Starts as True, and only a blank address or server sets it to False. The address is
        ' checked first, so at most one message box appears even when both are blank.
        CheckEmailSettings = True
        Dim strEmailAddress As String, strOutgoingMailServer As String
        ' Both reads go through GetStringSetting. A database failure there shows its own error box
        ' and returns "", which then also triggers the matching "Invalid" message below.
        strEmailAddress = GetStringSetting("SettingsMain", "EmailAddress")
        strOutgoingMailServer = GetStringSetting("SettingsMain", "SMTPHOST")

        If strEmailAddress = "" Then
            CheckEmailSettings = False
            MsgBox("Invalid Company Email Address." & vbCrLf & "Click Tools/Settings to change.", vbInformation, "")
        ElseIf strOutgoingMailServer = "" Then
            CheckEmailSettings = False
            MsgBox("Invalid Outgoing Mail Server." & vbCrLf & "Click Tools/Settings to change.", vbInformation, "")
        Else
    'All settings seem correct. No changes necessary at this point.
        End If

    End Function


    Sub ContactTechSupport()
        ' Opens the support page through DisplayURL, so a missing opener shows that method's
        ' message.
        DisplayURL("http://support.ralratec.com")
    End Sub


    Public Sub CheckIfTrial()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ' Reads field LD2 through GetSettings2, passes the result through Dcrypt and stores it in
        ' strPublicAppType.
        strPublicAppType = Dcrypt(GetSettings2("LD2")) 'Trial or Full license.
        ' Only an exact "trial" sets the trial flag; any other text Dcrypt returns counts as a
        ' full licence.
        If strPublicAppType = "trial" Then
            booPublicTrial = True
        Else
            booPublicTrial = False
        End If
    End Sub


    Public Sub ShowManual()
        ' The manual is looked up beside the program by RunExternalProgram, which shows a message
        ' if the opener cannot be started.
        RunExternalProgram("SaManual.pdf")
    End Sub

    Public Sub SendFeedbackRoutine(ByVal Demo As Boolean)
        Dim Answer As String, FeedbackSubject As String
        ' Demo only chooses the caption of the question box.
        If Demo = True Then
            FeedbackSubject = "ZennoVo Tech Demonstration Software Feedback"
        Else
    'Demo=False
            FeedbackSubject = "ZennoVo Tech Software Feedback"
        End If
        Answer = MsgBox("Would you like to give Feedback on our Software?", vbYesNo, FeedbackSubject)
        If Answer = vbYes Then
            ' On Yes, the BusinessName setting is passed through Ncrypt and appended as the
            ' TransType value of the feedback page address.
            DisplayURL("http://www.ralratec.com/SoftwareFeedback.asp?TransType=" & Ncrypt(GetStringSetting("SettingsMain", "BusinessName")))
        End If
    End Sub


    ''' <summary>
    ''' Hands the address to the desktop's opener, xdg-open (Mono's own Process.Start(URL) finds it
    ''' but does not run it). A missing opener shows the same generic message.
    ''' </summary>
    Public Sub DisplayURL(ByVal URL As String)
        Try
            ' Wrapping the address in double quotes passes it to the opener as one argument even
            ' when it contains spaces or &. Process.Start returns without waiting, so the opener's
            ' own failures are not seen here.
            System.Diagnostics.Process.Start("xdg-open", """" & URL & """")
        Catch
            ' Any exception from starting the opener, such as a missing xdg-open, ends up here.
            MsgBox("Cannot find website requested.", vbInformation)
        End Try
    End Sub

    ''' <summary>
    ''' Hands the file that ships beside the program to the desktop's opener, xdg-open.
    ''' </summary>
    Public Sub RunExternalProgram(ByVal FileName As String)
        Try
            ' Application.StartupPath is the executable's folder, so the file is found whatever
            ' the current directory is, and the quotes keep a path with spaces as one argument.
            System.Diagnostics.Process.Start("xdg-open", """" & IO.Path.Combine(Application.StartupPath, FileName) & """")
        Catch
            MsgBox("Cannot find file requested.", vbInformation)
        End Try
    End Sub

    Sub ThisFeatureDisabledInExpressVersion()
        MsgBox("This feature is disabled in the Express version." & vbCrLf & "Please go to www.ralratec.com to obtain an upgrade.", vbInformation)
    End Sub

    Public Sub CustomizedErrorHandling(ByVal strErrorMessage As String)
        ' Shows the error-email form modally and returns only when it closes.
        frmToolsErrorSendEmailMain.ShowDialog()
    End Sub

    ''' <summary>
    ''' Makes a new data file by running the schema script Ai.sql, which ships beside the program.
    ''' Returns True when the script ran.
    ''' </summary>
    Public Function CreateAccessDatabase(ByVal DatabaseFullPath As String) As Boolean
        Try
            ' The Jet OLE DB connection string is built straight from the given path.
            Dim ThisConnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DatabaseFullPath & ";")
            ThisConnection.Open()
            ' The whole script file is sent as a single command text. If Ai.sql cannot be read,
            ' GetFileContents returns "", and running an empty command throws into the catch
            ' below.
            Dim ThisCommand As New OleDb.OleDbCommand(GetFileContents(IO.Path.Combine(Application.StartupPath, "Ai.sql")), ThisConnection)
            ThisCommand.ExecuteNonQuery()
            ThisConnection.Close()
            ' A Boolean function defaults to False, so any exception before this line makes it
            ' return False.
            CreateAccessDatabase = True
        Catch ex As Exception
            LogError("modUtils: CreateAccessDatabase: " & ex.Message & " ")
        End Try
    End Function

    Public Function CheckInternetConnection() As Boolean
    End Function

    ''' <summary>
    ''' Works out the AppID text to store on a record and writes nothing itself. With placeholder
    ''' values, if the record holds "X1" and the current ID is "Y2", it returns "X1Y2". If the
    ''' record already contains "Y2", it returns the record's text unchanged, and if the record has
    ''' no AppID, it returns "Y2" alone.
    ''' </summary>
    Public Function WriteAppID(ByVal TableName As String, ByVal RecordID As Integer)
    'Check for an existing AppID first.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        WriteAppID = strPublicAppID
        If AppIDAlreadyExists(TableName, RecordID) = True Then
            ' InStr is a plain substring test, so the current ID counts as present wherever it
            ' occurs inside the stored text.
            If InStr(strExistingAppID, strPublicAppID) = 0 Then
                WriteAppID = strExistingAppID & strPublicAppID
            Else
                'Skip it.
                WriteAppID = strExistingAppID
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns True only when the record's AppID is neither null nor empty, and then also stores
    ''' that text in strExistingAppID for WriteAppID. A missing record or a failed query returns
    ''' False and leaves strExistingAppID as it was.
    ''' </summary>
    Public Function AppIDAlreadyExists(ByVal TableName As String, ByVal RecordID As Integer)
        AppIDAlreadyExists = False
        Try
            Dim cmdreader As OleDb.OleDbDataReader
            Dim ThisConnection As New OleDb.OleDbConnection
            ' The table name is joined in as an identifier, and RecordID is an Integer, so it
            ' appears as digits.
            Dim strAppID As String = "Select AppID from " & TableName & " where ID=" & RecordID
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim getappid As New OleDb.OleDbCommand(strAppID, ThisConnection)
            cmdreader = getappid.ExecuteReader()
            If cmdreader.Read Then
                If Not IsDBNull(cmdreader("AppID")) Then
                    If Len(cmdreader("AppID")) > 0 Then
                        AppIDAlreadyExists = True
                        strExistingAppID = "" & cmdreader("AppID")
                    End If
                End If
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Returns the character length of the record's AppID text. The "" prefix makes null count as
    ''' 0, and a missing record also gives 0.
    ''' </summary>
    Public Function AppIDLength(ByVal TableName As String, ByVal RecordID As Integer)
        AppIDLength = 0
        Try
            Dim cmdreader As OleDb.OleDbDataReader
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strAppID As String = "Select AppID from " & TableName & " where ID=" & RecordID
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim getappid As New OleDb.OleDbCommand(strAppID, ThisConnection)
            cmdreader = getappid.ExecuteReader()
            If cmdreader.Read Then
                AppIDLength = Len("" & cmdreader("AppID"))
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function


    ''' <summary>
    ''' Reads the current AppID text through GetAppIDForRemove, which opens a second connection
    ''' while this one is open. Replace removes every occurrence of strPublicAppID and the remainder
    ''' is written back: "X1Y2" minus "Y2" leaves "X1", and an ID that is not present leaves the
    ''' text unchanged.
    ''' </summary>
    Public Sub RemoveAppID(ByVal TableName As String, ByVal RecordID As Integer)
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim cmdwrite As New OleDb.OleDbCommand
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim strRemoveAppID As String = "Update " & TableName & " SET AppID=? "
            ' Only one ? placeholder is bound; the record ID follows as literal digits.
            strRemoveAppID += "where ID=" & RecordID
            cmdwrite = New OleDb.OleDbCommand(strRemoveAppID, ThisConnection)
            cmdwrite.Parameters.AddWithValue("@AppID", "" & Replace(GetAppIDForRemove(TableName, RecordID), strPublicAppID, ""))
            cmdwrite.ExecuteNonQuery()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Returns the record's AppID value as read, or "" when there is no row with that ID.
    ''' </summary>
    Public Function GetAppIDForRemove(ByVal TableName As String, ByVal RecordID As Integer)
        GetAppIDForRemove = ""
        Try
            Dim cmdreader As OleDb.OleDbDataReader
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strAppID As String = "Select AppID from " & TableName & " where ID=" & RecordID
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim getappid As New OleDb.OleDbCommand(strAppID, ThisConnection)
            cmdreader = getappid.ExecuteReader()
            If cmdreader.Read Then
                GetAppIDForRemove = cmdreader("AppID")
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    Function GetMainID(ByVal TableName As String, ByVal FieldName As String) 'Used where record is required to commit to database prior to fully editing a record.
        'Put a dummy record in the table and read it back.
        GetMainID = 0
        Try
            Dim ThisCommand As OleDb.OleDbCommand
            Dim ThisConnection As New OleDb.OleDbConnection
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            Dim strWriteRecord As String = "Insert into " & TableName & " ("
            strWriteRecord += FieldName & ","
            strWriteRecord += "AppID"
            strWriteRecord += ") Values ( "
            strWriteRecord += "?,"
            strWriteRecord += "?)"
            ThisCommand = New OleDb.OleDbCommand(strWriteRecord, ThisConnection)
            ' Bound in placeholder order: the marker for FieldName first, then the AppID.
            ThisCommand.Parameters.AddWithValue("@FieldValue", "*" & strPublicLoginID)
            ThisCommand.Parameters.AddWithValue("@AppID", "" & strPublicAppID)
            ThisConnection.Open()
            ThisCommand.ExecuteNonQuery()
            ThisConnection.Close()
        Catch ex As Exception
            ' An insert failure only shows its message. The method still goes on to the lookup,
            ' which then finds an older marker row or none, and returns 0 in the latter case.
            MsgBox(ex.Message)
        End Try
        ' Seconds × 1000 is 0 here, so this sleeps for no measurable time before the lookup.
        PauseTime(0)
        'Read back the record ID.
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim cmdreader As OleDb.OleDbDataReader
            Dim getID As OleDb.OleDbCommand
            ' The lookup filters only on the marker, not on AppID, and has no ORDER BY. If a
            ' marker row for this login is left from before, its ID can come back instead;
            ' DeleteBlankRecords removes such rows.
            Dim strReadMainID As String = "select ID from " & TableName & " where " & FieldName & "=?"
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            getID = New OleDb.OleDbCommand(strReadMainID, ThisConnection)
            getID.Parameters.AddWithValue("@FieldValue", "*" & strPublicLoginID)
            cmdreader = getID.ExecuteReader
            If cmdreader.Read Then
                GetMainID = cmdreader("ID")
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Returns UsersLoggedIn + 1 for the LiveLogins row of the current app, so 3 gives 4. With
    ''' several matching rows the While loop keeps the last one read. No row or a failure gives 0,
    ''' and nothing is written back.
    ''' </summary>
    Public Function IncrementLogins()
    'Used to limit logins to app counts.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        IncrementLogins = 0
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim ThisCommand As New OleDb.OleDbCommand
            Dim cmdreader As OleDb.OleDbDataReader
            Dim strReadLiveLogins As String = "Select * from LiveLogins where AppID=?"
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            ThisCommand = New OleDb.OleDbCommand(strReadLiveLogins, ThisConnection)
            ThisCommand.Parameters.AddWithValue("@AppID", "" & strPublicAppID)
            cmdreader = ThisCommand.ExecuteReader
            While cmdreader.Read
                IncrementLogins = cmdreader("UsersLoggedIn") + 1
            End While
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' True means no duplicate was found. An exception leaves it True, so a failed check passes as
    ''' "no duplicate".
    ''' </summary>
    Public Function ValidateForDuplicates(ByVal ValidateItemTable As String, ByVal ValidateItemField As String, ByVal ValidateItemData As String)
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
        ValidateForDuplicates = True
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            ' The filter is always on the ItemCode column; ValidateItemField only appears in the
            ' select list.
            Dim strSelectItem As String = "SELECT ID, " & ValidateItemField & " FROM " & ValidateItemTable & " where AppID LIKE ? and ItemCode=? "
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim selectitem1 As New OleDb.OleDbCommand(strSelectItem, ThisConnection)
            ' With % on both sides, LIKE matches rows whose AppID text contains the current app ID
            ' anywhere, as in the joined AppID values built by WriteAppID.
            selectitem1.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            selectitem1.Parameters.AddWithValue("@ItemCode", "" & ValidateItemData)
            Dim cmdreader As OleDb.OleDbDataReader = selectitem1.ExecuteReader
            If cmdreader.Read Then 'Validation failed.
                ValidateForDuplicates = False
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Appends one line of the form "time:app name:login:text" to a log file named without a
    ''' folder, so it lands in the current working directory. File.AppendText creates the file when
    ''' it is missing.
    ''' </summary>
    Public Sub WriteLogFileEntry(ByVal DataToWrite As String)
        'This code is from an example for 2005 on microsoft.com.
        Dim strFileName As String = "CalvaTorLog.log"
        Dim objFilestream As IO.StreamWriter
        Try
            objFilestream = IO.File.AppendText(strFileName)
            With objFilestream
                ' DateTime.Now & text formats the time with the current culture's settings.
                .Write(DateTime.Now & ":" & strPublicAppName & ":" & strPublicLoginID & ":" & DataToWrite & vbCrLf)
            End With
            objFilestream.Close()
        Catch Ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            ' A failure here shows a message box rather than calling LogError.
            MsgBox(strPublicProcedureName & ": " & Ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Makes the log file that WriteLogFileEntry appends to, when it is not there yet.
    ''' </summary>
    Public Sub CreateLogFile()
        ' File.Create returns an open stream; closing it at once releases the file so later
        ' appends can open it.
        If Not IO.File.Exists("CalvaTorLog.log") Then IO.File.Create("CalvaTorLog.log").Close()
    End Sub

    Private Sub FileCopy(ByVal FromDirectoryPath As String, ByVal ToDirectoryPath As String)
        Try
            ' File.Copy without the overwrite flag throws when the target exists. That error is
            ' swallowed along with all others, so an existing target is left as it is.
            System.IO.File.Copy(FromDirectoryPath, ToDirectoryPath)
        Catch
        End Try
    End Sub

    Public Function PicturesFolderExists()
        PicturesFolderExists = True
        ' Only an empty setting counts as missing; the folder itself is not checked on disk.
        If My.Settings.PictureFolder = "" Then
            PicturesFolderExists = False
            MsgBox("Your pictures folder has not been set." & vbCrLf & "Set your pictures folder in Settings.")
        End If
    End Function

    ''' <summary>
    ''' Deletes the marker rows that GetMainID inserts for the current login, in records whose AppID
    ''' text contains the current app ID. Parameters are bound in placeholder order, marker first.
    ''' </summary>
    Public Sub DeleteBlankRecords(ByVal TableName As String, ByVal FieldName As String)
        'Deletes records in the table where "*ID" is your ID textfield.
        Try
            Dim cmdwrite As OleDb.OleDbCommand
            Dim ThisConnection As New OleDb.OleDbConnection
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            Dim strDeleteBlankRecords As String = "DELETE FROM " & TableName & " where " & FieldName & "=? and AppID LIKE ?"
            cmdwrite = New OleDb.OleDbCommand(strDeleteBlankRecords, ThisConnection)
            cmdwrite.Parameters.AddWithValue("@FieldValue", "*" & strPublicLoginID)
            cmdwrite.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
            ThisConnection.Open()
            cmdwrite.ExecuteNonQuery()
            ThisConnection.Close()
            ' Sleeps for zero seconds; the method ends once the delete has run.
            PauseTime(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns "." for text that is empty or only spaces, so "  " becomes "." (VB's Trim also turns
    ''' Nothing into ""). Any other text comes back unchanged, spaces included.
    ''' </summary>
    Public Function FormatForOrderReport(ByVal TextToFormat)
        FormatForOrderReport = TextToFormat
        If Trim(TextToFormat) = "" Then
            FormatForOrderReport = "."
        End If
    End Function


    ''' <summary>
    ''' Runs SQLStatement as given and counts rows by reading every one. An empty result or a
    ''' failure gives 0.
    ''' </summary>
    Public Function GetRecordCount(ByVal SQLStatement As String)

        GetRecordCount = 0
        Try
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim ThisCommand As OleDb.OleDbCommand
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            ThisCommand = New OleDb.OleDbCommand(SQLStatement, ThisConnection)
            Dim cmdreader As OleDb.OleDbDataReader = ThisCommand.ExecuteReader()
            While cmdreader.Read
                GetRecordCount = GetRecordCount + 1
            End While
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function

    ''' <summary>
    ''' Sets FieldName on every row of Settings2Ai, binding the value as text.
    ''' </summary>
    Public Sub WriteSettings2(ByVal FieldName As String, ByVal Value As String)
        'Used elsewhere: Maintenance Menu to set it back to 0.
        Try
            Dim cmdwrite As OleDb.OleDbCommand
            Dim ThisConnection As New OleDb.OleDbConnection
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            Dim strWriteSettings2 As String = "Update Settings2Ai SET " & FieldName & " = ?"
            cmdwrite = New OleDb.OleDbCommand(strWriteSettings2, ThisConnection)
            cmdwrite.Parameters.AddWithValue("@Value", "" & Value)
            ThisConnection.Open()
            cmdwrite.ExecuteNonQuery()
            ThisConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub
    ''' <summary>
    ''' Reads FieldName from the first row of a table whose name is "Settings2" followed by
    ''' strPublicAppInitials, so the table read depends on that global. It returns "" when there is
    ''' no row or the query fails.
    ''' </summary>
    Public Function GetSettings2(ByVal FieldName As String)
        GetSettings2 = ""
        Try
            Dim cmdreader As OleDb.OleDbDataReader
            Dim ThisConnection As New OleDb.OleDbConnection
            Dim strSelectSettings2 As String = "Select ID, " & FieldName & " from Settings2" & strPublicAppInitials
            ThisConnection = New OleDb.OleDbConnection(strPublicConnectionString)
            ThisConnection.Open()
            Dim cmdgetsettings2 As New OleDb.OleDbCommand(strSelectSettings2, ThisConnection)
            cmdreader = cmdgetsettings2.ExecuteReader()
            If cmdreader.Read Then
                GetSettings2 = cmdreader(FieldName)
            End If
            cmdreader.Close()
            ThisConnection.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod().Name
            LogError("modUtils: " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Function


    Public Sub LogError(ByVal ErrorMessage As String)
        'Replaces the MsgBox() calls for exception errors. Displays the message in MsgBox then writes the error to a log file.

        'Setup variables. 
        MsgBox(ErrorMessage)
        Dim strLogFileNameToWriteTo As String, strLogFilePath As String, strVersionNumber As String
        Dim oFileVersionInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        strVersionNumber = "ver. " & oFileVersionInfo.FileMajorPart & "." & oFileVersionInfo.FileBuildPart
        oFileVersionInfo = Nothing
        strLogFilePath = strPublicLogFileLocation & "\"
        ' For a log location L and app name N, the file is "L\N LogFile.log", built with a
        ' backslash separator.
        strLogFileNameToWriteTo = strPublicLogFileLocation & "\" & strPublicAppName & " LogFile.log"
        Dim dir As New System.IO.DirectoryInfo(strLogFilePath)

        'Check if the log file exists. If so, add the next entry.
        If System.IO.File.Exists(strLogFileNameToWriteTo) = True Then
            ' Every failure in the write is swallowed, so logging never throws back into the catch
            ' block that called it.
            Try
                'New code to write file.
                Dim stream As System.IO.FileStream = New System.IO.FileStream(strLogFileNameToWriteTo, System.IO.FileMode.Append, System.IO.FileAccess.Write)
                Dim str As System.IO.StreamWriter = New System.IO.StreamWriter(stream)
                With str
                    .WriteLine(Now & " - " & strVersionNumber & " - " & ErrorMessage)
                End With
                str.Close()
                stream.Close()
            Catch objException As System.IO.DirectoryNotFoundException
            Catch objException As System.IO.FileNotFoundException
            Catch Ex As Exception
            End Try
        Else 'Create it.
            Try
                ' CreateDirectory also makes missing parent folders and just returns the folder
                ' when it already exists.
                dir = System.IO.Directory.CreateDirectory(dir.FullName)
                ' Reached only when the file is absent, so File.Create starts it fresh with this
                ' first entry.
                Dim stream As System.IO.FileStream = System.IO.File.Create(strLogFileNameToWriteTo)
                Dim str As System.IO.StreamWriter = New System.IO.StreamWriter(stream)
                With str
                    .WriteLine(Now & " - " & strVersionNumber & " - " & ErrorMessage)
                End With
                str.Close()
                stream.Close()

            Catch objException As System.IO.FileNotFoundException
                'Another software added the folder: Allow it to create the file.
            Catch objException As System.IO.DirectoryNotFoundException
                'Some other software deleted the log directory( For some unknown reason): Allow it to create the file.
            Catch Ex As Exception
            End Try
        End If

    End Sub

    Public Sub LogInfo(ByVal message As String)
        Try
        Catch Ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The folder is made only when absent; CreateDirectory also makes any missing parent folders.
    ''' </summary>
    Public Sub CreateNewFolder(ByVal Path)
        If Not System.IO.Directory.Exists(Path) Then
            System.IO.Directory.CreateDirectory(Path)
        End If
    End Sub

End Module
