' Main window of the shop application. On load it runs the trial and licence checks, optional
' login validation and menu security, then records this session as a LiveLogins row and starts
' timers. The timers keep pinging that row, clear rows left stale, and shut the program down when
' more sessions than intMultiUser share one login. Every database call builds its own
' OleDbConnection from strPublicConnectionString and passes AppID as a LIKE pattern, so
' LoadPublicVars must set strPublicAppID before anything else. Menu and button handlers set shared
' public variables before opening modal forms.
Imports System.Data.OleDb

Public Class frmMain

    ''' <summary>
    ''' booAllowAccess holds CheckLogin's answer and is read right after that call.
    ''' </summary>
    Private booExitFirstRun, booAllowAccess As Boolean
    Private strSQL, strAppType, strModuleToAccess, strSoftwareExpiredMessage As String
    Private strMultiUser As String
    ''' <summary>
    ''' Upper limit on concurrent LiveLogins rows for one login, compared against the row count in
    ''' CheckDuplicatedLogin.
    ''' </summary>
    Private intMultiUser As Int32
    Private int10MinuteCounter As Integer

    ''' <summary>
    ''' Public so that the order dialogs opened from btnInvoices_Click can read and set the order
    ''' type, the found-customer flag and the selected IDs.
    ''' </summary>
    Public strOrderType As String
    Public booFoundCustomer As Boolean
    Public intCustomerID, intVehicleID, intOrderID As Integer

    ''' <summary>
    ''' Once SetupSoftwareExpiredRoutine has enabled this timer, the expiry message reappears every
    ''' 30 seconds until the program exits.
    ''' </summary>
    Private Sub timSoftwareExpired_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timSoftwareExpired.Tick
        MsgBox(strSoftwareExpiredMessage, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
    End Sub

    ''' <summary>
    ''' Fixes the session limit at one. CheckDuplicatedLogin depends on this having run, because
    ''' before it intMultiUser is 0, and then a single login would already count as a duplicate.
    ''' </summary>
    Private Sub GetMultiUserAndSoftwareType()
        strMultiUser = "1 user"
        intMultiUser = 1
    End Sub

    ''' <summary>
    ''' SecurityModifyCheck is called with the "RunReports" key, and booPublicSecurityAllowModify is
    ''' read right after it to enable or disable the whole Reports menu.
    ''' </summary>
    Private Sub CheckMenuSecurity()
        SecurityModifyCheck("RunReports")
        If booPublicSecurityAllowModify Then
            ReportsToolStripMenuItem.Enabled = True
        Else
            ReportsToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Reads several stored licence values, each passed through Dcrypt, but only the application
    ''' type and, for trials, the stored expiry value decide what happens next.
    ''' </summary>
    Private Sub CheckLicenseCompliance()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        strAppType = GetSettings2("LD2")
        strAppType = Dcrypt(strAppType)
        Dim strExpDate, strInst, strNumbOfAllowedPCs, strCodeExpired As String
        strExpDate = Dcrypt(GetSettings2("LD1"))
        strExpDate = AlphaTranss3(DateAdd("d", 30, CDate(strExpDate)))
        strInst = Dcrypt(GetSettings2("UC"))
        strNumbOfAllowedPCs = Dcrypt(GetSettings2("XT3"))

        ' Only the exact lowercase text "trial" takes this branch, so any other decrypted value
        ' skips the expiry check entirely.
        If strAppType = "trial" Then
            strCodeExpired = Dcrypt(GetSettings2("GD1"))
            ' CDate parses the decrypted text with the current culture's date rules, and the
            ' comparison includes the time of day. If the text cannot be parsed, the exception
            ' leaves the method, since it has no handler.
            If CDate(strCodeExpired) < DateTime.Now Then
                LockItDown()
                strSoftwareExpiredMessage = "This 'Trialware' has expired." & vbNewLine & "Go to www.vendor.example to obtain Purchasing information."
                SetupSoftwareExpiredRoutine()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the stored XT3 setting with an encrypted marker. CheckLicenseCompliance also
    ''' reads XT3, as the allowed-PC count.
    ''' </summary>
    Private Sub LockItDown()
        WriteSettings2("XT3", Ncrypt("lockitdown"))
    End Sub

    ''' <summary>
    ''' Looks up the first SecuritySettings row for the current login and app and grants access only
    ''' when strModuleToAccess is "Customers" and that row's CustomersView flag is True. No other
    ''' module name can grant access here.
    ''' </summary>
    Private Sub CheckLogin()
        ' Cleared before the query, so a missing row, a failed connection or an exception all
        ' leave access denied.
        booAllowAccess = False
        Dim cmd As OleDbCommand
        Dim con As OleDbConnection
        Dim dtr As OleDbDataReader
        Dim strSQL As String
        Try
            con = New OleDbConnection
            strSQL = "select * from SecuritySettings where AppID LIKE ? and LoginID=?"
            con = New OleDbConnection(strPublicConnectionString)
            con.Open()
            cmd = New OleDbCommand(strSQL, con)
            ' OleDb binds "?" placeholders by position, not by name. The AddWithValue calls must
            ' stay in the same order as the placeholders in the SQL: AppID pattern first, then
            ' LoginID.
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("?", strPublicLoginID)
            dtr = cmd.ExecuteReader
            ' Only the first matching row is examined. With strPublicAppID "1" the pattern is
            ' "%1%", which matches any AppID text containing "1".
            If dtr.Read Then
                If strModuleToAccess = "Customers" Then
                    If dtr("CustomersView") = True Then
                        booAllowAccess = True
                    End If
                End If
            End If
            dtr.Close()
            con.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub SecurityAccessDenied()
        MsgBox("Access to " & strModuleToAccess & " is Denied." & vbNewLine & "Please contact your Administrator to obtain access permissions.", MsgBoxStyle.Exclamation, "")
    End Sub

    ''' <summary>
    ''' Runs modUtils.CheckIfTrial first, then reads the app type again and shows the freeware
    ''' dialog modally for trials. Load continues only after that dialog closes.
    ''' </summary>
    Private Sub CheckIfTrial()
        modUtils.CheckIfTrial()
        strAppType = GetSettings2("LD2")
        strAppType = Dcrypt(strAppType)
        If strAppType = "trial" Then
            frmToolsFreeware.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' When the stored setting decrypts to "validateloginyes", the login dialog is shown modally
    ''' after a fixed placeholder ID has been set. Otherwise the placeholder ID stays as the login.
    ''' </summary>
    Private Sub ValidateLogin()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim setting = Dcrypt(GetStringSetting("SettingsMain", "ValidateLogin"))
        If setting = "validateloginyes" Then
            strPublicLoginID = "qerFwoL"
            booPublicValidateLogin = True
            frmToolsLogin.ShowDialog()
        Else
            strPublicLoginID = "qerFwoL"
        End If
        ' Non-admin users in validated mode lose the Tools menu and get the report permission
        ' check. Admin, or a run without validation, keeps every menu enabled.
        If booPublicValidateLogin = True And strPublicLoginID <> "admin" Then
            ToolsToolStripMenuItem.Enabled = False
            CheckMenuSecurity()
        End If
    End Sub

    ''' <summary>
    ''' Admin sessions are tracked through the AdminLoggedIn setting. Every other login is removed
    ''' from LiveLogins instead.
    ''' </summary>
    Private Sub LogOut()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        If strPublicLoginID = "admin" Then
            WriteBooleanSetting("SettingsMain", "AdminLoggedIn", False)
        Else
            Dim con As OleDbConnection
            Dim cmd As OleDbCommand
            Try
                con = New OleDbConnection
                con = New OleDbConnection(strPublicConnectionString)
                con.Open()
                ' The delete filters only on login and app, not on machine name, so it removes
                ' this login's rows from every computer.
                strSQL = "DELETE from LiveLogins where LoginID=? and AppID LIKE ?"
                cmd = New OleDbCommand(strSQL, con)
                cmd.Parameters.AddWithValue("?", strPublicLoginID)
                cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Each report menu handler sets strPublicReportName before opening the one shared
    ''' frmRptReportOptions dialog, so the name must be assigned first.
    ''' </summary>
    Private Sub AllSalesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicReportName = "All Sales"
        frmRptReportOptions.ShowDialog()
    End Sub

    Private Sub PartsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicReportName = "Parts Sales"
        frmRptReportOptions.ShowDialog()
    End Sub

    Private Sub LaborToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicReportName = "Labor Sales"
        frmRptReportOptions.ShowDialog()
    End Sub

    Private Sub SalesByCustomerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicReportName = "Sales By Customer"
        frmRptReportOptions.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        frmToolsAbout.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SoftwareActivationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoftwareActivationToolStripMenuItem.Click
        frmToolsSoftwareActivation.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        EndProgram()
    End Sub

    ''' <summary>
    ''' Same pattern for the items list: the report type string is set, then frmRptItemsList is
    ''' shown modally.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicItemsListReportType = "MiscItems"
        frmRptItemsList.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmRptInvoice.CreateTables()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CreateLogFile()
        WriteLogFileEntry("test")
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmRptInvoice.CreateTables()
    End Sub

    Private Sub Button1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmRptInvoice.CreateTables()
    End Sub

    Private Sub PartsListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicItemsListReportType = "Parts"
        frmRptItemsList.ShowDialog()
    End Sub

    Private Sub CustomerListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomerListToolStripMenuItem.Click
        frmRptCustomerList.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicItemsListReportType = "Labor"
        frmRptItemsList.ShowDialog()
    End Sub

    Private Sub VehicleHistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strPublicReportName = "Vehicle History"
        frmRptReportOptions.ShowDialog()
    End Sub

    Private Sub TechnicianListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicianListToolStripMenuItem.Click
        frmRptEmployeeList.ShowDialog()
    End Sub

    Private Sub btnRalraTec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSmartAutoShop.Click
        DisplayURL("http://www.product.example")
    End Sub

    Private Sub VehicleMakesAndModelsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VehicleMakesAndModelsToolStripMenuItem.Click
        frmToolsVehicleMakesAndModels.ShowDialog()
    End Sub

    ''' <summary>
    ''' The order editor opens only if booFoundCustomer is True once the customer search dialog
    ''' returns. The wait cursor covers both dialogs because ShowDialog blocks.
    ''' </summary>
    Private Sub btnInvoices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoices.Click
        btnInvoices.Cursor = Cursors.WaitCursor
        strOrderType = "Invoice"
        frmOrdersFindCustomer.ShowDialog()
        If booFoundCustomer Then
            frmOrdersMod.ShowDialog()
        End If
        btnInvoices.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The permission check runs only when login validation is on and the user is not admin. A
    ''' denied user sees a message and no form opens.
    ''' </summary>
    Private Sub btnCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustomers.Click
        'CHECK LOGIN
        If booPublicValidateLogin = True Then
            If strPublicLoginID <> "admin" Then
                strModuleToAccess = "Customers"
                CheckLogin()
                If booAllowAccess = False Then
                    SecurityAccessDenied()
                    Exit Sub
                End If
            End If
        End If

        btnCustomers.Cursor = Cursors.WaitCursor
        frmCustomersMain.ShowDialog()
        btnCustomers.Cursor = Cursors.Default
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        EndProgram()
    End Sub

    ''' <summary>
    ''' LogOut runs first so the LiveLogins row or admin flag is cleared. The End statement then
    ''' stops the process at once, so nothing after this call runs.
    ''' </summary>
    Private Sub EndProgram()
        LogOut()
        End
    End Sub

    ''' <summary>
    ''' Trial copies send feedback before shutting down. EndProgram then ends the process, so the
    ''' form's normal closing sequence does not continue.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If booPublicTrial = True Then
            SendFeedbackRoutine(True)
        End If
        EndProgram()
    End Sub

    ''' <summary>
    ''' The order of these steps matters. Settings and app ID come first, the licence checks and
    ''' session limit come before login, and the LiveLogins row is inserted before the duplicate and
    ''' stale-row checks, so those checks count this session.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmToolsSplash.Visible = False
        strPublicLoginID = "qerFwoL"
        ' Pressing Esc triggers btnExit, which logs out and ends the program.
        Me.CancelButton = Me.btnExit
        ' Must run before any query, since it sets strPublicAppID, which every LiveLogins and
        ' SecuritySettings filter uses.
        LoadPublicVars()
        If booPublicFirstRun Then frmToolsVehiclesCreateVehicles.ShowDialog()
        CheckIfTrial()
        CheckLicenseCompliance()
        GetMultiUserAndSoftwareType()
        SetupCaption()
        ValidateLogin()
        booExitFirstRun = False
        ' The admin login is tracked by AdminLoggedIn, not by LiveLogins rows (see LogOut).
        If strPublicLoginID <> "admin" Then LogIn()
        ' The stale-row check runs before the duplicate check, so rows over 10 minutes old for
        ' this machine are removed first and are not counted against intMultiUser.
        CheckLoginPingTime()
        CheckDuplicatedLogin()
        PingLiveLogins()
        SetupTimers()

    End Sub

    ''' <summary>
    ''' The timer interval is 10000 ms, so this runs every 10 seconds. Duplicates are checked first,
    ''' and the ping then refreshes this machine's row before the staleness test, so the live
    ''' session is not deleted.
    ''' </summary>
    Private Sub tim5Minute_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tim5Minute.Tick
        CheckDuplicatedLogin()
        PingLiveLogins()
        CheckLoginPingTime()

    End Sub

    ''' <summary>
    ''' Counts every LiveLogins row for this login and app across all machines. When the count
    ''' exceeds intMultiUser, it removes the newest row and this machine's rows, then ends the
    ''' program.
    ''' </summary>
    Private Sub CheckDuplicatedLogin()
        Dim intCountLogins, intBadlogin As Integer
        Dim strMessage As String
        ' Captured up front because the cleanup delete below removes rows by machine name.
        Dim strMachine As String = Environment.MachineName.ToString
        intCountLogins = 0
        intBadlogin = 0

        Dim cmd As OleDbCommand
        Dim con As OleDbConnection
        Dim dtr As OleDbDataReader
        Dim strSQL As String

        'CHECK TO SEE HOW MANY TERMINALS ARE LOGGED IN FOR THIS APP
        Try
            con = New OleDbConnection
            strSQL = "select * from LiveLogins where AppID LIKE ? and LoginID=? order by ID"
            con = New OleDbConnection(strPublicConnectionString)
            con.Open()
            cmd = New OleDbCommand(strSQL, con)
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("?", strPublicLoginID)
            dtr = cmd.ExecuteReader
            Do While dtr.Read
                intCountLogins = intCountLogins + 1
                ' Rows come in ID order, so intBadlogin holds the newest row, the login that
                ' came last.
                intBadlogin = dtr("ID")
            Loop
            dtr.Close()
            con.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' If the read failed, the count stays 0 and nothing happens. Example: with intMultiUser 1
        ' and rows with IDs 7 and 12, the count is 2, so row 12 is removed.
        If intCountLogins > intMultiUser Then
            Dim cmd2 As OleDbCommand
            Dim con2 As OleDbConnection
            Dim strSQL2 As String
            Try
                con2 = New OleDbConnection
                con2 = New OleDbConnection(strPublicConnectionString)
                con2.Open()
                ' The ID is an Integer from the reader and is joined into the SQL text, because
                ' this delete uses no parameters.
                strSQL2 = "DELETE from LiveLogins where ID=" & intBadlogin
                cmd2 = New OleDbCommand(strSQL2, con2)
                cmd2.ExecuteNonQuery()
                strMessage = "More than 1 computer logged in with this id." & vbNewLine & "Logging out." & vbNewLine
                strMessage = strMessage & "If you stopped the application unexpectedly, you may need to wait several minutes before attempting login again."
                MsgBox(strMessage)
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
            ' Clears every row this computer holds for the app, then End stops the process. If the
            ' delete throws, End is skipped, the error is logged and the program keeps running.
            Try
                Dim con3 = New OleDbConnection
                con3 = New OleDbConnection(strPublicConnectionString)
                con3.Open()
                Dim strSQL3 As String
                strSQL3 = "DELETE from LiveLogins where MachineName=? and AppID LIKE ?"
                Dim cmd3 = New OleDbCommand(strSQL3, con3)
                cmd3.Parameters.AddWithValue("?", strMachine)
                cmd3.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
                cmd3.ExecuteNonQuery()
                End
            Catch ex As Exception
                strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
                LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Adds one LiveLogins row for this login, machine and exact app ID. Load skips it for admin.
    ''' Insert errors are only logged, so the session then runs without a row.
    ''' </summary>
    Private Sub LogIn()
        Try
            Dim cmd As New OleDbCommand
            Dim con As New OleDbConnection
            con = New OleDbConnection(strPublicConnectionString)
            con.Open()
            strSQL = "Insert into LiveLogins ("
            strSQL = strSQL & "LastPing, "
            strSQL = strSQL & "LoginID, "
            strSQL = strSQL & "MachineName, "
            strSQL = strSQL & "AppID "
            strSQL = strSQL & ") Values ("
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?,"
            strSQL = strSQL & "?)"
            cmd = New OleDbCommand(strSQL, con)
            ' LastPing is written as text from CStr(Now), in the current culture's date format.
            ' CheckLoginPingTime later converts it back through DateAdd.
            cmd.Parameters.AddWithValue("?", CStr(DateTime.Now))
            cmd.Parameters.AddWithValue("?", strPublicLoginID)
            cmd.Parameters.AddWithValue("?", Environment.MachineName.ToString)
            cmd.Parameters.AddWithValue("?", strPublicAppID)
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes LastPing on this machine's rows for the current login and app, so
    ''' CheckLoginPingTime on any machine treats them as alive. If no row matches, the update
    ''' changes nothing.
    ''' </summary>
    Private Sub PingLiveLogins()
        Dim cmd As OleDbCommand
        Dim con As OleDbConnection
        Try
            con = New OleDbConnection
            con = New OleDbConnection(strPublicConnectionString)
            con.Open()
            strSQL = "Update LiveLogins SET LastPing = ? where LoginID=? and AppID LIKE ? and MachineName=?"
            cmd = New OleDbCommand(strSQL, con)
            cmd.Parameters.AddWithValue("?", CStr(DateTime.Now))
            cmd.Parameters.AddWithValue("?", strPublicLoginID)
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("?", Environment.MachineName.ToString)
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Admin has no LiveLogins row, so the check is skipped. For others, only the first row
    ''' returned for this machine is tested and deleted when its last ping is over 10 minutes old.
    ''' </summary>
    Private Sub CheckLoginPingTime()
        If strPublicLoginID = "admin" Then
            Exit Sub
        End If
        Dim cmd, cmd2 As OleDbCommand
        Dim con, con2 As OleDbConnection
        Dim dtr As OleDbDataReader
        Dim strSQL, strSQL2 As String
        Try
            con = New OleDbConnection
            con2 = New OleDbConnection
            ' Sorting by LastPing puts the earliest ping first, and that is the only row read.
            strSQL = "select * from LiveLogins where AppID LIKE ? and LoginID=? and MachineName=? order by LastPing"
            con = New OleDbConnection(strPublicConnectionString)
            con.Open()
            cmd = New OleDbCommand(strSQL, con)
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            cmd.Parameters.AddWithValue("?", strPublicLoginID)
            cmd.Parameters.AddWithValue("?", Environment.MachineName.ToString)
            dtr = cmd.ExecuteReader
            If dtr.Read Then
                ' Example: LastPing 09:00 plus 10 minutes gives 09:10. At 09:11 that is earlier
                ' than Now, so the row is deleted. At 09:05 it is kept.
                If DateAdd("n", 10, dtr("LastPing")) < Now() Then
                    Try
                        con2 = New OleDbConnection(strPublicConnectionString)
                        con2.Open()
                        ' The delete runs on a second connection while the reader on the first is
                        ' still open. The ID is taken from that open reader.
                        strSQL2 = "DELETE from LiveLogins where ID=" & dtr("ID")
                        cmd2 = New OleDbCommand(strSQL2, con2)
                        cmd2.ExecuteNonQuery()
                        con2.Close()
                    Catch ex As Exception
                        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
                        LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                    End Try
                End If
                dtr.Close()
                con.Close()
            End If
            dtr.Close()
            con.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Enabled before the interval is set. It then fires every 30 seconds, repeating the expiry
    ''' message.
    ''' </summary>
    Private Sub SetupSoftwareExpiredRoutine()
        timSoftwareExpired.Enabled = True
        timSoftwareExpired.Interval = 30000
    End Sub

    Sub SetupCaption()
        Me.Text = "Auto Shop Invoicer   vendor.example - Smart Software for Smart Business"
    End Sub

    Private Sub SetupMenu()
    End Sub

    ''' <summary>
    ''' Rebuilds both name lookup tables. Each is dropped, created, then filled, so a rerun starts
    ''' from empty tables built from current data.
    ''' </summary>
    Sub OrderTempTableRoutines()
        PublicDropTable("tmpOrderLaborNames")
        CreateLaborNameTempTable()
        PopulateLaborNameTempTable()
        PublicDropTable("tmpOrderPartNames")
        CreatePartNameTempTable()
        PopulatePartNameTempTable()
    End Sub

    Private Sub CreateLaborNameTempTable()
        CreateNameTempTable("CREATE TABLE tmpOrderLaborNames (LaborName TEXT, Category TEXT, SubCategory TEXT)")
    End Sub

    Private Sub CreatePartNameTempTable()
        CreateNameTempTable("CREATE TABLE tmpOrderPartNames (PartName TEXT, Category TEXT, SubCategory TEXT)")
    End Sub

    ''' <summary>
    ''' Runs the given CREATE TABLE statement on its own connection. A failure, for example when the
    ''' table already exists, is logged and the populate step still runs.
    ''' </summary>
    Private Sub CreateNameTempTable(ByVal strCreateTable As String)
        Try
            Dim con As New OleDbConnection(strPublicConnectionString)
            con.Open()
            Dim cmd As New OleDbCommand(strCreateTable, con)
            cmd.ExecuteNonQuery()
            con.Close()
        Catch ex As Exception
            strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    Private Sub PopulateServiceNameTempTable()
    End Sub

    Sub RemoveBlankOrders()
    End Sub

    ''' <summary>
    ''' Intervals are in milliseconds: the business name timer fires every 10 s, tim10Minute every
    ''' 100 s and tim5Minute every 10 s.
    ''' </summary>
    Private Sub SetupTimers()
        timBusinessName.Enabled = True
        timBusinessName.Interval = 10000
        tim10Minute.Enabled = True
        tim10Minute.Interval = 100000

        tim5Minute.Enabled = True
        tim5Minute.Interval = 10000
    End Sub

    ''' <summary>
    ''' Copies name, category and subcategory of each LaborMain row for the app into
    ''' tmpOrderLaborNames. It has no de-duplication, so repeated rows are inserted again.
    ''' </summary>
    Private Sub PopulateLaborNameTempTable()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim cmd, cmd2 As OleDbCommand
        Dim con, con2 As OleDbConnection
        Dim dtr As OleDbDataReader
        Dim strSQL, strSQL2 As String
        Try
            con = New OleDbConnection
            con2 = New OleDbConnection
            strSQL = "select ID, LaborName, Category, SubCategory from LaborMain where AppID LIKE ?"
            con = New OleDbConnection(strPublicConnectionString)
            con.Open()
            cmd = New OleDbCommand(strSQL, con)
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            dtr = cmd.ExecuteReader
            ' Each insert opens a new second connection, because the first connection is still in
            ' use by the open reader.
            Do While dtr.Read
                Try
                    con2 = New OleDbConnection(strPublicConnectionString)
                    con2.Open()
                    strSQL2 = "Insert into tmpOrderLaborNames ("
                    strSQL2 = strSQL2 & "LaborName, "
                    strSQL2 = strSQL2 & "Category, "
                    strSQL2 = strSQL2 & "SubCategory "
                    strSQL2 = strSQL2 & ") Values ("
                    strSQL2 += "?,"
                    strSQL2 += "?,"
                    strSQL2 += "?)"
                    cmd2 = New OleDbCommand(strSQL2, con2)
                    ' ToString turns DBNull columns into empty text, so null values are stored as
                    ' empty strings rather than nulls.
                    cmd2.Parameters.AddWithValue("?", dtr("LaborName").ToString)
                    cmd2.Parameters.AddWithValue("?", dtr("Category").ToString)
                    cmd2.Parameters.AddWithValue("?", dtr("SubCategory").ToString)
                    cmd2.ExecuteNonQuery()
                    con2.Close()
                Catch ex As Exception
                    ' A failed insert is logged, and the loop moves on to the next source row.
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            Loop
            dtr.Close()
            con.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Two passes feed tmpOrderPartNames. The first adds each PartsMain row. The second adds each
    ''' distinct non-inventoried part found on orders.
    ''' </summary>
    Private Sub PopulatePartNameTempTable()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Dim cmd, cmd2 As OleDbCommand
        Dim con, con2 As OleDbConnection
        Dim dtr As OleDbDataReader
        Dim strSQL, strSQL2 As String
        Try
            con = New OleDbConnection
            con2 = New OleDbConnection
            strSQL = "select ID, PartName, Category, SubCategory from PartsMain where AppID LIKE ? "
            con = New OleDbConnection(strPublicConnectionString)
            con.Open()
            cmd = New OleDbCommand(strSQL, con)
            cmd.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            dtr = cmd.ExecuteReader
            Do While dtr.Read
                Try
                    con2 = New OleDbConnection(strPublicConnectionString)
                    con2.Open()
                    strSQL2 = "Insert into tmpOrderPartNames ("
                    strSQL2 = strSQL2 & "PartName, "
                    strSQL2 = strSQL2 & "Category, "
                    strSQL2 = strSQL2 & "SubCategory "
                    strSQL2 = strSQL2 & ") Values ("
                    strSQL2 += "?,"
                    strSQL2 += "?,"
                    strSQL2 += "?)"
                    cmd2 = New OleDbCommand(strSQL2, con2)
                    cmd2.Parameters.AddWithValue("?", dtr("PartName").ToString)
                    cmd2.Parameters.AddWithValue("?", dtr("Category").ToString)
                    cmd2.Parameters.AddWithValue("?", dtr("SubCategory").ToString)
                    cmd2.ExecuteNonQuery()
                    con2.Close()
                Catch ex As Exception
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            Loop
            dtr.Close()
            con.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' The second pass runs even if the first failed. A part that is in PartsMain and also
        ' appears on orders as non-inventoried is inserted twice.
        Try
            Dim cmd3, cmd4 As OleDbCommand
            Dim con3, con4 As OleDbConnection
            Dim dtr2 As OleDbDataReader
            Dim strSQL3, strSQL4 As String
            con3 = New OleDbConnection
            con4 = New OleDbConnection
            ' DISTINCT removes repeats only across the three selected columns of OrdersParts, not
            ' against rows already inserted from PartsMain.
            strSQL3 = "select DISTINCT PartName, Category, SubCategory from OrdersParts where AppID LIKE ? and NonInventoriedPart=true "
            con3 = New OleDbConnection(strPublicConnectionString)
            con3.Open()
            cmd3 = New OleDbCommand(strSQL3, con3)
            cmd3.Parameters.AddWithValue("?", "%" & strPublicAppID & "%")
            dtr2 = cmd3.ExecuteReader
            Do While dtr2.Read
                Try
                    con4 = New OleDbConnection(strPublicConnectionString)
                    con4.Open()
                    strSQL4 = "Insert into tmpOrderPartNames ("
                    strSQL4 = strSQL4 & "PartName, "
                    strSQL4 = strSQL4 & "Category, "
                    strSQL4 = strSQL4 & "SubCategory "
                    strSQL4 = strSQL4 & ") Values ("
                    strSQL4 += "?,"
                    strSQL4 += "?,"
                    strSQL4 += "?)"
                    cmd4 = New OleDbCommand(strSQL4, con4)
                    cmd4.Parameters.AddWithValue("?", dtr2("PartName").ToString)
                    cmd4.Parameters.AddWithValue("?", dtr2("Category").ToString)
                    cmd4.Parameters.AddWithValue("?", dtr2("SubCategory").ToString)
                    cmd4.ExecuteNonQuery()
                    con4.Close()
                Catch ex As Exception
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            Loop
            dtr2.Close()
            con3.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the fixed app ID, name, data source, credentials and log folder, then loads tax and
    ''' rounding settings into public globals used elsewhere.
    ''' </summary>
    Sub LoadPublicVars()
        'Sets global variables for the application.
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        strPublicAppID = "1"
        strPublicAppName = "Auto Shop Invoicer"
        strPublicDataSource = "localhost\VendorApps"
        strPublicDataUserID = "sa"
        strPublicDataPassword = "YOUR_DB_PASSWORD"
        strPublicLogFileLocation = "C:\VendorApps\logs"

        Try
            Dim cmd As OleDbCommand
            Dim con As OleDbConnection
            Dim strSQL As String
            Dim dtr As OleDbDataReader
            con = New OleDbConnection
            ' No WHERE clause, so only the first SettingsMain row returned supplies the values.
            strSQL = "select SecondTaxApplyOnFirstTax, TwoLevelsTaxation, Tax1Rate, Tax2Rate, Tax1Name, Tax2Name, RoundingDecimalPlaces from SettingsMain"
            con = New OleDbConnection(strPublicConnectionString)
            con.Open()
            cmd = New OleDbCommand(strSQL, con)
            dtr = cmd.ExecuteReader
            ' With no row, the tax globals keep their earlier values. A DBNull in any of these
            ' columns throws on assignment, is logged, and the assignments after it are skipped.
            If dtr.Read Then
                dblPublicTax1Rate = dtr("Tax1Rate")
                dblPublicTax2Rate = dtr("Tax2Rate")
                booPublicSecondTaxApplyOnFirst = dtr("SecondTaxApplyOnFirstTax")
                intPublicRoundingDecimalPlaces = dtr("RoundingDecimalPlaces")
            End If
            dtr.Close()
            con.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
    End Sub

    ''' <summary>
    ''' Any exception from closing the customers form is swallowed without logging.
    ''' </summary>
    Private Sub CloseForms()
        Try
            frmCustomersMain.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Every 10 seconds in non-trial mode, the E2 setting is passed through BusDcrypt and written
    ''' to SettingsMain as Businessname, overwriting whatever was stored there.
    ''' </summary>
    Private Sub timBusinessName_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timBusinessName.Tick
        If booPublicTrial = False Then
            Dim strBusinessName = BusDcrypt(GetSettings2("E2"))
            WriteTextSetting("SettingsMain", "Businessname", strBusinessName)
        End If
    End Sub

    ''' <summary>
    ''' Opens the PDF manual through RunExternalProgram by file name only.
    ''' </summary>
    Private Sub EULAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EULAToolStripMenuItem.Click
        RunExternalProgram("AiManual.pdf")
    End Sub

    Private Sub Button1_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmRptSales.CreateTables()
    End Sub

    Private Sub btnSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSettings.Click
        frmSettingsMain.ShowDialog()
    End Sub
End Class
