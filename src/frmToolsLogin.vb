Imports System.Data.OleDb

''' <summary>
''' Login form that accepts either the built-in "admin" account, checked against a decrypted stored
''' setting, or a technician row from the Access database. It closes itself on success and leaves
''' the chosen login ID in strPublicLoginID.
''' </summary>
Public Class frmToolsLogin

    ''' <summary>
    ''' Validate sets this flag and btnLogin_Click reads it. It is reset to False at the start of
    ''' each Validate call, so any path that exits early or throws counts as a failed login.
    ''' </summary>
    Private booPassValidation As Boolean
    Private strComputerType, strTimeMessage, strFirstName, strSQL As String
    Private cn As New OleDbConnection
    Private cmd As OleDbCommand
    Private dr As OleDbDataReader
    Private cb As OleDbCommandBuilder

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is built once at load, from the application path rather than
        ' strServerPath. Both Validate paths that open the database use it.
        strServerPath = frmToolsSplash.strServerPath
        strPublicConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strPublicPathToApp & "Ai.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD;Persist Security Info=True"

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click

        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        Try
            ' Validate shows its own messages for bad input. On False the fields are cleared and
            ' focus returns to the ID box. This also happens after a logged exception, with no
            ' message shown.
            Validate()
            If Not booPassValidation Then
                txtLoginID.Text = ""
                txtPassword.Text = ""
                txtLoginID.Select()
            Else
                Call GetTimeOfDay()
                MsgBox(strTimeMessage & strFirstName, MsgBoxStyle.OkOnly, "Ai")
                ' The login ID is stored trimmed and lower-cased, the same form Validate uses to
                ' compare against "admin".
                strPublicLoginID = Trim(LCase(txtLoginID.Text))
                If Trim(LCase(txtLoginID.Text)) <> "admin" Then
                    Try
                    Catch ex As Exception
                        LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                    End Try
                End If
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox("There was an error processing your login." _
            & vbNewLine & "Please try again.", MsgBoxStyle.Exclamation, "Ai")
        End Try
    End Sub

    Private Sub Validate()
        strPublicProcedureName = System.Reflection.MethodInfo.GetCurrentMethod.Name
        booPassValidation = False

        ' Both the typed password and the decrypted stored password are compared in lower case.
        ' txtPassword is also lower-cased when it loses focus.
        If Trim(LCase(txtLoginID.Text)) = "admin" Then
            Dim strEncryptedAdminPassword As String = GetStringSetting("SettingsMain", "AdminPassword")
            If Dcrypt(strEncryptedAdminPassword) = Trim(LCase(txtPassword.Text)) Then
                booPassValidation = True
                strFirstName = "Admin"
            Else
                MsgBox("Invalid Login ID or Password, please re-enter.", MsgBoxStyle.Exclamation, "Ai")
                booPassValidation = False
                Exit Sub
            End If
            ' If the flag is already set, validation passes at once without touching the database.
            ' Otherwise the table is updated first.
            If GetBooleanSetting("SettingsMain", "AdminLoggedIn") = True Then
                Exit Sub
            Else
                Try
                    cn = New OleDbConnection(strPublicConnectionString)
                    cn.Open()
                    ' The UPDATE has no WHERE clause, so every SettingsMain row gets AdminLoggedIn
                    ' set. A failure here is only logged, and the admin login still passes below.
                    strSQL = "Update SettingsMain SET "
                    strSQL += "AdminLoggedIn=" & True
                    cmd = New OleDbCommand(strSQL, cn)
                    cmd.ExecuteNonQuery()
                    cn.Close()
                    MsgBox("Item Updated.", MsgBoxStyle.Information, Nothing)
                Catch ex As Exception
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
                booPassValidation = True
                strFirstName = "Admin"
            End If
        Else
            If Trim(txtLoginID.Text) = "" Or Trim(txtPassword.Text) = "" Then
                booPassValidation = False
                MsgBox("Invalid Login ID or Password, please re-enter.", MsgBoxStyle.Exclamation, "Ai")
            Else
                Dim objCN As OleDbConnection
                Dim objDR As OleDbDataReader
                Dim objCMD As OleDbCommand
                Try
                    objCN = New OleDbConnection
                    ' OleDb binds "?" placeholders by position, not name. The AppID parameter must
                    ' therefore be added before the LoginID parameter. With strPublicAppID "7" the
                    ' LIKE pattern becomes "%7%", matching any AppID containing 7.
                    strSQL = "select ID, FirstName, LastName, LoginID, Password from TechniciansMain where AppID LIKE ? and LoginID=?"
                    objCN = New OleDbConnection(strPublicConnectionString)
                    objCN.Open()
                    objCMD = New OleDbCommand(strSQL, objCN)
                    objCMD.Parameters.AddWithValue("@AppID", "%" & strPublicAppID & "%")
                    objCMD.Parameters.AddWithValue("@LoginID", Trim(txtLoginID.Text))
                    objDR = objCMD.ExecuteReader()
                    If objDR.Read Then
                        ' The stored password is compared exactly with the box text, which is
                        ' lower-cased on LostFocus but not trimmed.
                        If objDR("Password") <> txtPassword.Text Then
                            MsgBox("Invalid Password.", MsgBoxStyle.Exclamation, "Ai")
                            booPassValidation = False
                            objCN.Close()
                            Exit Sub
                        End If
                    Else
                        MsgBox("Invalid LoginID.", MsgBoxStyle.Exclamation, "Ai")
                        booPassValidation = False
                        objCN.Close()
                        Exit Sub
                    End If

                    ' This is reached only when a row was read and its password matched. The
                    ' reader is still on that row, so FirstName comes from the matched technician.
                    strFirstName = objDR("FirstName")
                    booPassValidation = True
                    objDR.Close()
                    objCN.Close()

                Catch ex As Exception
                    LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
                End Try
            End If
        End If

    End Sub

    Private Sub GetTimeOfDay()
        Dim dteGivenTime As Date
        ' Only the time-of-day ticks are kept, so the date part is 1/1/0001. The string literals
        ' below convert to times on that same date, which makes the comparisons purely
        ' clock-based.
        dteGivenTime = New Date(DateTime.Now.TimeOfDay.Ticks)
        'Good Morning
        If dteGivenTime > "5:00 AM" And dteGivenTime < "11:59:59 AM" Then
            strTimeMessage = "Good Morning, "
            Exit Sub
        End If
        'Good Afternoon
        If dteGivenTime > "12:00 PM" And dteGivenTime < "5:59:59 PM" Then
            strTimeMessage = "Good Afternoon, "
            Exit Sub
        End If
        'Good Evening
        If dteGivenTime > "6:00 PM" And dteGivenTime < "11:59:59 PM" Then
            strTimeMessage = "Good Evening, "
            Exit Sub
        End If
        'Hello
        If dteGivenTime > "12:00 AM" And dteGivenTime < "4:59:59 AM" Then
            strTimeMessage = "Hello, "
            Exit Sub
        End If
    End Sub

    Private Sub txtPassword_LostFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.LostFocus
        txtPassword.Text = LCase(txtPassword.Text)
    End Sub

    Private Sub txtLoginID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLoginID.TextChanged
        ' Assigning Text moves the caret, so the saved position is restored to let typing continue
        ' in place while the ID is forced to lower case.
        Dim intCaret As Integer = txtLoginID.SelectionStart
        txtLoginID.Text = LCase(txtLoginID.Text)
        txtLoginID.SelectionStart = intCaret
    End Sub
End Class
