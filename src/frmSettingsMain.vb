Imports System.Data.OleDb

''' <summary>
''' The shop's settings: business, e-mail, taxes and login in SettingsMain, invoice printing and
''' card processing in SettingsAi, and the pictures folder in My.Settings. It also opens the footer
''' of each document type, the data location forms and the repair status options.
''' </summary>
Public Class frmSettingsMain

    ''' <summary>
    ''' The document type whose footer frmSettingsFooters reads and writes, spelled as its WriteData
    ''' tests it.
    ''' </summary>
    Public strFooterType As String
    ''' <summary>
    ''' Holds the text of the statement being run in ReadData or WriteData.
    ''' </summary>
    Dim strSQL As String
    ''' <summary>
    ''' Set by Validations and checked by btnSaveAndClose_Click.
    ''' </summary>
    Dim booPassValidations As Boolean

    ''' <summary>
    ''' The controls are filled from the stored settings each time the form loads.
    ''' </summary>
    Private Sub frmSettingsMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadData()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' frmMain reads the tax settings into the public variables once at start, so they are read
    ''' again after the save for the next invoice of this session.
    ''' </summary>
    Private Sub btnSaveAndClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAndClose.Click
        ' On any failed check the form stays open with the typed values, and nothing is written.
        Validations()
        If booPassValidations = True Then
            WriteData()
            frmMain.LoadPublicVars()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Rates are fractions (0.07 is 7%) and the rounding places a whole number from 0 to 15, as
    ''' GetTax1 and GetTax2 use them. The admin password may not be blank.
    ''' </summary>
    Private Sub Validations()
        ' The checks form one ElseIf chain, so only the first failing field is reported: with Tax
        ' 1 Rate "abc" and a blank password, only "Invalid Tax 1 Rate." appears.
        booPassValidations = True
        ' IsNumeric checks the form of the text, not its range, so any numeric rate, negative
        ' included, passes.
        If Not IsNumeric(txtTax1Rate.Text) Then
            booPassValidations = False
            MsgBox("Invalid Tax 1 Rate.")
        ElseIf Not IsNumeric(txtTax2Rate.Text) Then
            booPassValidations = False
            MsgBox("Invalid Tax 2 Rate.")
        ElseIf Not IsNumeric(txtRoundingDecimalPlaces.Text) OrElse Val(txtRoundingDecimalPlaces.Text) < 0 OrElse Val(txtRoundingDecimalPlaces.Text) > 15 Then
            booPassValidations = False
            MsgBox("Invalid Rounding Decimal Places.")
        ElseIf Trim(txtAdminPassword.Text) = "" Then
            booPassValidations = False
            MsgBox("Invalid Admin Password.")
        End If
    End Sub

    Private Sub ReadData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            Dim cmd As OleDbCommand
            Dim dr As OleDbDataReader
            ' SettingsMain is read as one row: only the first row the reader returns fills the
            ' form.
            strSQL = "select BusinessName, Street, City, State, PostalCode, Phone, Fax, Website, EmailAddress, EmailPassword, SMTPHost, Tax1Name, Tax1Rate, Tax2Name, Tax2Rate, RoundingDecimalPlaces, TwoLevelsTaxation, SecondTaxApplyOnFirstTax, ValidateLogin, AdminPassword from SettingsMain"
            cn.Open()
            cmd = New OleDbCommand(strSQL, cn)
            dr = cmd.ExecuteReader
            ' With no row the controls keep their designer values, and a later save updates no
            ' row.
            If dr.Read Then
                ' Concatenating with "" turns a Null column into an empty string instead of
                ' raising.
                txtBusinessName.Text = "" & dr("BusinessName")
                txtStreet.Text = "" & dr("Street")
                txtCity.Text = "" & dr("City")
                txtState.Text = "" & dr("State")
                txtPostalCode.Text = "" & dr("PostalCode")
                txtPhone.Text = "" & dr("Phone")
                txtFax.Text = "" & dr("Fax")
                txtWebsite.Text = "" & dr("Website")
                txtEmailAddress.Text = "" & dr("EmailAddress")
                txtEmailPassword.Text = "" & dr("EmailPassword")
                txtSMTPHost.Text = "" & dr("SMTPHost")
                txtTax1Name.Text = "" & dr("Tax1Name")
                txtTax1Rate.Text = "" & dr("Tax1Rate")
                txtTax2Name.Text = "" & dr("Tax2Name")
                txtTax2Rate.Text = "" & dr("Tax2Rate")
                txtRoundingDecimalPlaces.Text = "" & dr("RoundingDecimalPlaces")
                ' The check boxes take the column value without that guard, so these columns must
                ' hold Booleans, not Null.
                chkTwoLevelsTaxation.Checked = dr("TwoLevelsTaxation")
                chkSecondTaxApplyOnFirstTax.Checked = dr("SecondTaxApplyOnFirstTax")
                ' Both login values are kept in the program's own encoding (modNcryptDcrypt).
                chkValidateLogin.Checked = Dcrypt("" & dr("ValidateLogin")) = "validateloginyes"
                txtAdminPassword.Text = Dcrypt("" & dr("AdminPassword"))
            End If
            dr.Close()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' These reads sit outside the Try, so they still run when SettingsMain could not be read.
        chkPrintInvoices.Checked = GetBooleanSetting("SettingsAi", "PrintInvoices")
        chkPrintReceipts.Checked = GetBooleanSetting("SettingsAi", "PrintReceipts")
        chkProcessCreditCards.Checked = GetBooleanSetting("SettingsAi", "ProcessCreditCards")
        txtPictureFolder.Text = My.Settings.PictureFolder
    End Sub

    Private Sub WriteData()
        strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name
        Try
            Dim cn As New OleDbConnection(strPublicConnectionString)
            Dim cmd As OleDbCommand
            cn.Open()
            ' There is no WHERE, so every SettingsMain row is updated; the ? marks are bound by
            ' position, so the twenty AddWithValue calls below must keep this column order.
            strSQL = "Update SettingsMain SET BusinessName=?, Street=?, City=?, State=?, PostalCode=?, Phone=?, Fax=?, Website=?, EmailAddress=?, EmailPassword=?, SMTPHost=?, Tax1Name=?, Tax1Rate=?, Tax2Name=?, Tax2Rate=?, RoundingDecimalPlaces=?, TwoLevelsTaxation=?, SecondTaxApplyOnFirstTax=?, ValidateLogin=?, AdminPassword=?"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", txtBusinessName.Text)
            cmd.Parameters.AddWithValue("?", txtStreet.Text)
            cmd.Parameters.AddWithValue("?", txtCity.Text)
            cmd.Parameters.AddWithValue("?", txtState.Text)
            cmd.Parameters.AddWithValue("?", txtPostalCode.Text)
            cmd.Parameters.AddWithValue("?", txtPhone.Text)
            cmd.Parameters.AddWithValue("?", txtFax.Text)
            cmd.Parameters.AddWithValue("?", txtWebsite.Text)
            cmd.Parameters.AddWithValue("?", txtEmailAddress.Text)
            cmd.Parameters.AddWithValue("?", txtEmailPassword.Text)
            cmd.Parameters.AddWithValue("?", txtSMTPHost.Text)
            cmd.Parameters.AddWithValue("?", txtTax1Name.Text)
            ' CDbl and CInt rely on Validations having passed, which btnSaveAndClose_Click checks
            ' before calling WriteData.
            cmd.Parameters.AddWithValue("?", CDbl(txtTax1Rate.Text))
            cmd.Parameters.AddWithValue("?", txtTax2Name.Text)
            cmd.Parameters.AddWithValue("?", CDbl(txtTax2Rate.Text))
            cmd.Parameters.AddWithValue("?", CInt(txtRoundingDecimalPlaces.Text))
            cmd.Parameters.AddWithValue("?", chkTwoLevelsTaxation.Checked)
            cmd.Parameters.AddWithValue("?", chkSecondTaxApplyOnFirstTax.Checked)
            ' The login switch is stored as encoded text, which ReadData decodes and compares with
            ' the same yes string.
            cmd.Parameters.AddWithValue("?", Ncrypt(If(chkValidateLogin.Checked, "validateloginyes", "validateloginno")))
            ' frmToolsLogin compares the trimmed lower case of what is typed.
            cmd.Parameters.AddWithValue("?", Ncrypt(Trim(LCase(txtAdminPassword.Text))))
            cmd.ExecuteNonQuery()

            ' SettingsAi is likewise updated without WHERE, all rows at once.
            strSQL = "Update SettingsAi SET PrintInvoices=?, PrintReceipts=?, ProcessCreditCards=?"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.Parameters.AddWithValue("?", chkPrintInvoices.Checked)
            cmd.Parameters.AddWithValue("?", chkPrintReceipts.Checked)
            cmd.Parameters.AddWithValue("?", chkProcessCreditCards.Checked)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            LogError(Me.Name.ToString & ": " & strPublicProcedureName & ": " & ex.Message & " ")
        End Try
        ' Written outside the Try, so the picture folder is saved even when the database update
        ' failed.
        My.Settings.PictureFolder = txtPictureFolder.Text
        My.Settings.Save()
    End Sub

    Private Sub btnPictureFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPictureFolder.Click
        Me.FolderBrowserDialog1.Description = "Please select the folder for your pictures."
        ' The dialog opens on the current folder; Cancel leaves the text as it was, and the choice
        ' is only kept by Save and Close.
        Me.FolderBrowserDialog1.SelectedPath = txtPictureFolder.Text
        If Me.FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtPictureFolder.Text = Me.FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub btnPathToData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPathToData.Click
        ' Data location settings are read by frmToolsSplash.FindDatabase at startup, which builds
        ' the connection string every form here uses.
        frmToolsGetPathToData.ShowDialog()
    End Sub

    Private Sub btnSelectDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectDatabase.Click
        frmToolsSelectAccessDatabase.ShowDialog()
    End Sub

    Private Sub btnRepairStatusOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepairStatusOptions.Click
        frmToolsRepairStatusOptions.ShowDialog()
    End Sub

    Private Sub btnEstimateFooter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstimateFooter.Click
        ' Each footer button passes its own key; "repair order" and "repair order 2" are distinct
        ' keys, not one footer.
        ShowFooter("estimate")
    End Sub

    Private Sub btnRepairOrderFooter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepairOrderFooter.Click
        ShowFooter("repair order")
    End Sub

    Private Sub btnRepairOrder2Footer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRepairOrder2Footer.Click
        ShowFooter("repair order 2")
    End Sub

    Private Sub btnInvoiceFooter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoiceFooter.Click
        ShowFooter("invoice")
    End Sub

    Private Sub btnPayReceiptFooter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayReceiptFooter.Click
        ShowFooter("pay receipt")
    End Sub

    Private Sub ShowFooter(ByVal FooterType As String)
        ' The field is set before the modal dialog opens, so frmSettingsFooters finds the key
        ' already in place while it is shown.
        strFooterType = FooterType
        frmSettingsFooters.ShowDialog()
    End Sub
End Class
