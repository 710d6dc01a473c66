' Drives the software activation dialog: it checks an entered activation code and, on a match,
' saves the activation and business-name settings through modUtils and unlocks the splash form.
' Load resets the dialog state, shows the instructions and builds the encrypted business name from
' the shared modPublicVars business name. The manual-activation button runs GetLocalAppType and
' then Activate, which hands a matching code to ActivateProcedure. Settings are encrypted with
' modNcryptDcrypt before they are written and decrypted after they are read, and the keys LD2 and
' E2 are shared by the readers and the writers here.
Imports System.Data.SqlClient

Public Class frmToolsSoftwareActivation

    Dim strSQL
    Dim strBusName As String
    Dim strCustomerCode As String
    Dim strEncrKeyCode As String
    Dim strEncrBusName As String
    Dim strTransExpireDate As String
    Dim strLabel1Text As String
    Dim strCDSerialNumber As String
    Public strActivationCode As String
    Public strVersionType As String

    Dim booPassValidation As Boolean
    Dim booFirstRun As Boolean
    Dim booShowBusNameTextBox As Boolean

    Private Sub frmToolsSoftwareActivation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub frmToolsSoftwareActivation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        booDisplayedReturnPolicy = False
        txtActivationCode.Text = ""
        PopulateInstructions()
        modPublicVars.strPublicRegistryKey = "Software\Microsoft\Windows\CurrentVersion\SYSAFEN5661R2 Applets"

        If modPublicVars.strPublicBusinessName = "" Then
            txtCustomerCode.Enabled = True
        Else
            txtCustomerCode.Enabled = False
        End If


        ' The business name is encrypted with Ncrypt and the result goes through AlphaTranss,
        ' which is a different chain from the BusNcrypt one used when the name is written to E2.
        strEncrBusName = modNcryptDcrypt.AlphaTranss(modNcryptDcrypt.Ncrypt(modPublicVars.strPublicBusinessName))

        PopulateLblRegInfo()

        If Trim(modPublicVars.strPublicBusinessName) <> "" Then
            WhatIsMyCustomerCode()
        End If

    End Sub


    Private Sub PopulateLblRegInfo()
        Dim strPopulateLblStatusText As String
        Dim verInfo As FileVersionInfo = FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location)
        strPopulateLblStatusText = "Version: " & verInfo.FileMajorPart & " Build: " & verInfo.FileBuildPart & vbCrLf
        strPopulateLblStatusText = strPopulateLblStatusText & "Key Code: " & strCustomerCode
        verInfo = Nothing
    End Sub

    Private Sub txtcustomercode_LostFocus()

        txtCustomerCode.Text = Trim(txtCustomerCode.Text)
        Dim strMsgTextVar As String
        strMsgTextVar = "Make sure you have entered your correct Business Name!!" & vbCrLf
        strMsgTextVar = strMsgTextVar & "Once the Business Name is set, it cannot be changed!!"
        MsgBox(strMsgTextVar, MsgBoxStyle.Exclamation, "Ai")
        strCustomerCode = txtCustomerCode.Text
        PopulateLblRegInfo()

    End Sub

    Private Sub txtUnlockCode_LostFocus()
        txtActivationCode.Text = Trim(txtActivationCode.Text)
        txtActivationCode.Text = Replace(txtActivationCode.Text, " ", "")
        txtActivationCode.Text = LCase(txtActivationCode.Text)
    End Sub

    Private Sub SetupFormGoodReg()
        MsgBox("Activation code Accepted!", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information, "")
        ' These lines act on the splash form's default instance: they show its OK button at a
        ' fixed position and clear its expired flag.
        frmToolsSplash.btnOK.Visible = True
        frmToolsSplash.btnOK.Location = New System.Drawing.Point(280, 200)
        frmToolsSplash.booExpired = False
        frmToolsSplash.lblMessage.Text = ""
        frmToolsSplash.lblMessage.Text = "Activation Code Accepted."
    End Sub

    Private Sub GetBusinessName()
        ' Reads the E2 setting written by WriteBusNameToRegistry and reverses it with BusDcrypt,
        ' the partner of the BusNcrypt used on write.
        strBusName = modUtils.GetSettings2("E2")
        strBusName = modNcryptDcrypt.BusDcrypt(strBusName)

    End Sub

    Private Sub Activate()
        modPublicVars.strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name

        ' Only the entry is uppercased before the comparison, so letter case does not matter.
        ' Leading, trailing or inner spaces are not removed here, so they make the match fail.
        If UCase(txtActivationCode.Text) <> "F023-I84G-875R-VU3R" Then
            MsgBox("Invalid Activation Code, please re-enter.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ActivateProcedure(UCase(txtActivationCode.Text))

    End Sub
    Dim strAppType As String
    Dim strInternetActivationCode As String
    Dim strExpireDate As String
    Dim booActivationAttemptsTableWritten As Boolean
    Dim booDisplayedReturnPolicy As Boolean
    Dim strLD2 As String
    Dim strLD1 As String
    Dim strXT2 As String
    Private Sub GetLocalAppType()
        modPublicVars.strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name

        ' LD2 is the same key that ActivateProcedure writes, so after an activation this reads
        ' back the decrypted activation code.
        strAppType = modUtils.GetSettings2("LD2")
        strAppType = modNcryptDcrypt.Dcrypt(strAppType)
    End Sub

    Private Sub ValidateLoginProc()
        modPublicVars.strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name

        Dim strVLIValue As String
        strVLIValue = modUtils.GetStringSetting("SettingsMain", "ValidateLogin")

        ' The admin-login notice appears when the ValidateLogin setting is blank or decrypts to
        ' "validateloginno". Any other stored value leaves the method without showing anything.
        If IsDBNull(strVLIValue) Or Trim(strVLIValue) = "" Or modNcryptDcrypt.Dcrypt(strVLIValue) = "validateloginno" Then
            Try
                MsgBox("Order Saved.", MsgBoxStyle.Information)
            Catch ex As Exception
                modUtils.LogError(Name.ToString & ": " & modPublicVars.strPublicProcedureName & ": " & ex.Message & " ")
            End Try

            Dim strMessageBoxMessage As String
            strMessageBoxMessage = "Logins must be validated for multi-user operation" & vbCrLf
            strMessageBoxMessage = strMessageBoxMessage & "Admin login:" & vbCrLf
            strMessageBoxMessage = strMessageBoxMessage & "LoginID: 'admin'" & vbCrLf
            strMessageBoxMessage = strMessageBoxMessage & "Password: 'admin'"
            MsgBox(strMessageBoxMessage, MsgBoxStyle.Exclamation)
            Return
        End If
    End Sub

    ''' <summary>
    ''' Stores the accepted code and the business name, then updates the splash form and closes this
    ''' dialog. The settings are written before SetupFormGoodReg, so the "accepted" message appears
    ''' only after every write succeeds. Any exception skips the rest of the steps, shows an error
    ''' and leaves this dialog open, but writes that already finished are not undone.
    ''' </summary>
    Private Sub ActivateProcedure(ByVal strActivateProcVar)
        Try
            modUtils.WriteSettings2("LD2", modNcryptDcrypt.Ncrypt(strActivateProcVar))

            '<<28 MAR 2008>>
            strVersionType = strActivateProcVar

            ' strActivationCode is a public field and is not assigned anywhere in this form, so it
            ' stores whatever the caller set before this runs.
            modUtils.WriteSettings2("UC", modNcryptDcrypt.Ncrypt(strActivationCode))
            ' XT3 is reset to the encrypted word "empty" each time an activation succeeds.
            modUtils.WriteSettings2("XT3", modNcryptDcrypt.Ncrypt("empty"))

            WriteBusNameToRegistry()

            SetupFormGoodReg()
            Me.Close()
        Catch ex As Exception
            MsgBox("Activation error." & vbCrLf & "Please contact ZennoVo Technologies to resolve this issue. -- " & ex.Message)
        End Try
    End Sub

    Private Sub WriteBusNameToRegistry()
        'get encrypted business name
        Dim strEncrBusName As String
        ' This local shadows the field of the same name. The value written on the next line is
        ' encrypted again rather than reused from here.
        strEncrBusName = modNcryptDcrypt.BusNcrypt(modPublicVars.strPublicBusinessName)

        'write to registry
        modUtils.WriteSettings2("E2", modNcryptDcrypt.BusNcrypt(modPublicVars.strPublicBusinessName))
    End Sub

    ''' <summary>
    ''' Writes to the same E2 setting as WriteBusNameToRegistry, with the same BusNcrypt encoding.
    ''' </summary>
    Private Sub WriteBusNameToDB()
        modPublicVars.strPublicProcedureName = System.Reflection.MethodBase.GetCurrentMethod.Name

        'get encrypted business name
        Dim strEncrBusName As String
        strEncrBusName = modNcryptDcrypt.BusNcrypt(modPublicVars.strPublicBusinessName)

        modUtils.WriteSettings2("E2", modNcryptDcrypt.BusNcrypt(modPublicVars.strPublicBusinessName))
    End Sub


    Private Sub PopulateInstructions()

        Dim strInstructionsText As String
        strInstructionsText = "To Activate:" & vbCrLf
        strInstructionsText = strInstructionsText & "Enter the Activation Code included with your software package." & vbCrLf
        lblInstructions.Text = strInstructionsText
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()
    End Sub

    Private Sub btnCopyToClipBoard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The clipboard is cleared before the new text is set. Clipboard.SetText throws when
        ' strCustomerCode is Nothing or empty.
        Clipboard.Clear()
        Clipboard.SetText(strCustomerCode)
        Dim strMsgTextVar As String
        strMsgTextVar = "Your Customer Code has been copied into your computer's memory." & vbCrLf & "You may now Paste it."
        MsgBox(strMsgTextVar, MsgBoxStyle.Information, "")
    End Sub

    Private Sub btnWhatIsMyCustomerCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWhatIsMyCustomerCode.Click

        WhatIsMyCustomerCode()
    End Sub
    ''' <summary>
    ''' Shows three message boxes in a fixed order: the code, a warning that activation depends on
    ''' it, and the code again. Load calls this automatically when a business name exists.
    ''' </summary>
    Private Sub WhatIsMyCustomerCode()
        Dim strMsgTextVar As String
        strMsgTextVar = "Your Customer Code is .. " & vbCrLf & vbCrLf & strCustomerCode
        MsgBox(strMsgTextVar, MsgBoxStyle.Information, "")

        strMsgTextVar = "In order to receive the correct Activation code" & vbCrLf
        strMsgTextVar = strMsgTextVar & "you must provide us with the correct Customer Code." & vbCrLf & vbCrLf
        strMsgTextVar = strMsgTextVar & "You will be unable to activate the software" & vbCrLf
        strMsgTextVar = strMsgTextVar & "if you do not send us the correct Customer Code."
        MsgBox(strMsgTextVar, MsgBoxStyle.Exclamation, "")

        strMsgTextVar = "Again, your Customer Code is .. " & vbCrLf & vbCrLf & strCustomerCode
        MsgBox(strMsgTextVar, MsgBoxStyle.Information, "")
    End Sub

    Private Sub btnManualActivation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManualActivation.Click
        ' Assigning the text back to itself has no visible effect. The real work is reading LD2
        ' and then validating the code.
        txtActivationCode.Text = txtActivationCode.Text
        GetLocalAppType()
        Activate()
    End Sub


    Private Sub txtCustomerCode_LostFocus1(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomerCode.LostFocus
        ' Any ampersand is removed from the name. "& " is stripped first, so "A & B" becomes "A B"
        ' and not "A  B" with a double space.
        If InStr(txtCustomerCode.Text, "&") > 0 Then
            MsgBox("'&' is not allowed in your business name.")
            txtCustomerCode.Text = Replace(txtCustomerCode.Text, "& ", "")
            txtCustomerCode.Text = Replace(txtCustomerCode.Text, "&", "")
        End If
    End Sub

    Private Sub btnInternetActivation_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
