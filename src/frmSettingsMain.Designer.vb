<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettingsMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpBusiness = New System.Windows.Forms.GroupBox
        Me.grpEmail = New System.Windows.Forms.GroupBox
        Me.grpTaxes = New System.Windows.Forms.GroupBox
        Me.grpLogin = New System.Windows.Forms.GroupBox
        Me.grpInvoices = New System.Windows.Forms.GroupBox
        Me.grpFooters = New System.Windows.Forms.GroupBox
        Me.grpFolders = New System.Windows.Forms.GroupBox
        Me.lblBusinessName = New System.Windows.Forms.Label
        Me.txtBusinessName = New System.Windows.Forms.TextBox
        Me.lblStreet = New System.Windows.Forms.Label
        Me.txtStreet = New System.Windows.Forms.TextBox
        Me.lblCity = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.lblState = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.lblPostalCode = New System.Windows.Forms.Label
        Me.txtPostalCode = New System.Windows.Forms.TextBox
        Me.lblPhone = New System.Windows.Forms.Label
        Me.txtPhone = New System.Windows.Forms.TextBox
        Me.lblFax = New System.Windows.Forms.Label
        Me.txtFax = New System.Windows.Forms.TextBox
        Me.lblWebsite = New System.Windows.Forms.Label
        Me.txtWebsite = New System.Windows.Forms.TextBox
        Me.lblEmailAddress = New System.Windows.Forms.Label
        Me.txtEmailAddress = New System.Windows.Forms.TextBox
        Me.lblEmailPassword = New System.Windows.Forms.Label
        Me.txtEmailPassword = New System.Windows.Forms.TextBox
        Me.lblSMTPHost = New System.Windows.Forms.Label
        Me.txtSMTPHost = New System.Windows.Forms.TextBox
        Me.lblTax1Name = New System.Windows.Forms.Label
        Me.txtTax1Name = New System.Windows.Forms.TextBox
        Me.lblTax1Rate = New System.Windows.Forms.Label
        Me.txtTax1Rate = New System.Windows.Forms.TextBox
        Me.lblTax2Name = New System.Windows.Forms.Label
        Me.txtTax2Name = New System.Windows.Forms.TextBox
        Me.lblTax2Rate = New System.Windows.Forms.Label
        Me.txtTax2Rate = New System.Windows.Forms.TextBox
        Me.lblRoundingDecimalPlaces = New System.Windows.Forms.Label
        Me.txtRoundingDecimalPlaces = New System.Windows.Forms.TextBox
        Me.chkTwoLevelsTaxation = New System.Windows.Forms.CheckBox
        Me.chkSecondTaxApplyOnFirstTax = New System.Windows.Forms.CheckBox
        Me.chkValidateLogin = New System.Windows.Forms.CheckBox
        Me.lblAdminPassword = New System.Windows.Forms.Label
        Me.txtAdminPassword = New System.Windows.Forms.TextBox
        Me.chkPrintInvoices = New System.Windows.Forms.CheckBox
        Me.chkPrintReceipts = New System.Windows.Forms.CheckBox
        Me.chkProcessCreditCards = New System.Windows.Forms.CheckBox
        Me.btnEstimateFooter = New System.Windows.Forms.Button
        Me.btnRepairOrderFooter = New System.Windows.Forms.Button
        Me.btnRepairOrder2Footer = New System.Windows.Forms.Button
        Me.btnInvoiceFooter = New System.Windows.Forms.Button
        Me.btnPayReceiptFooter = New System.Windows.Forms.Button
        Me.lblPictureFolder = New System.Windows.Forms.Label
        Me.txtPictureFolder = New System.Windows.Forms.TextBox
        Me.btnPictureFolder = New System.Windows.Forms.Button
        Me.btnPathToData = New System.Windows.Forms.Button
        Me.btnSelectDatabase = New System.Windows.Forms.Button
        Me.btnRepairStatusOptions = New System.Windows.Forms.Button
        Me.btnSaveAndClose = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.grpBusiness.SuspendLayout()
        Me.grpEmail.SuspendLayout()
        Me.grpTaxes.SuspendLayout()
        Me.grpLogin.SuspendLayout()
        Me.grpInvoices.SuspendLayout()
        Me.grpFooters.SuspendLayout()
        Me.grpFolders.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpBusiness
        '
        Me.grpBusiness.Controls.Add(Me.txtWebsite)
        Me.grpBusiness.Controls.Add(Me.lblWebsite)
        Me.grpBusiness.Controls.Add(Me.txtFax)
        Me.grpBusiness.Controls.Add(Me.lblFax)
        Me.grpBusiness.Controls.Add(Me.txtPhone)
        Me.grpBusiness.Controls.Add(Me.lblPhone)
        Me.grpBusiness.Controls.Add(Me.txtPostalCode)
        Me.grpBusiness.Controls.Add(Me.lblPostalCode)
        Me.grpBusiness.Controls.Add(Me.txtState)
        Me.grpBusiness.Controls.Add(Me.lblState)
        Me.grpBusiness.Controls.Add(Me.txtCity)
        Me.grpBusiness.Controls.Add(Me.lblCity)
        Me.grpBusiness.Controls.Add(Me.txtStreet)
        Me.grpBusiness.Controls.Add(Me.lblStreet)
        Me.grpBusiness.Controls.Add(Me.txtBusinessName)
        Me.grpBusiness.Controls.Add(Me.lblBusinessName)
        Me.grpBusiness.Location = New System.Drawing.Point(12, 12)
        Me.grpBusiness.Name = "grpBusiness"
        Me.grpBusiness.Size = New System.Drawing.Size(340, 346)
        Me.grpBusiness.TabIndex = 54
        Me.grpBusiness.TabStop = False
        Me.grpBusiness.Text = "Business"
        '
        'lblBusinessName
        '
        Me.lblBusinessName.AutoSize = True
        Me.lblBusinessName.Location = New System.Drawing.Point(7, 18)
        Me.lblBusinessName.Name = "lblBusinessName"
        Me.lblBusinessName.Size = New System.Drawing.Size(82, 13)
        Me.lblBusinessName.TabIndex = 1
        Me.lblBusinessName.Text = "Business Name"
        '
        'txtBusinessName
        '
        Me.txtBusinessName.Location = New System.Drawing.Point(10, 34)
        Me.txtBusinessName.Name = "txtBusinessName"
        Me.txtBusinessName.Size = New System.Drawing.Size(320, 20)
        Me.txtBusinessName.TabIndex = 2
        '
        'lblStreet
        '
        Me.lblStreet.AutoSize = True
        Me.lblStreet.Location = New System.Drawing.Point(7, 58)
        Me.lblStreet.Name = "lblStreet"
        Me.lblStreet.Size = New System.Drawing.Size(40, 13)
        Me.lblStreet.TabIndex = 3
        Me.lblStreet.Text = "Street"
        '
        'txtStreet
        '
        Me.txtStreet.Location = New System.Drawing.Point(10, 74)
        Me.txtStreet.Name = "txtStreet"
        Me.txtStreet.Size = New System.Drawing.Size(320, 20)
        Me.txtStreet.TabIndex = 4
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.Location = New System.Drawing.Point(7, 98)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(28, 13)
        Me.lblCity.TabIndex = 5
        Me.lblCity.Text = "City"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(10, 114)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(320, 20)
        Me.txtCity.TabIndex = 6
        '
        'lblState
        '
        Me.lblState.AutoSize = True
        Me.lblState.Location = New System.Drawing.Point(7, 138)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(34, 13)
        Me.lblState.TabIndex = 7
        Me.lblState.Text = "State"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(10, 154)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(320, 20)
        Me.txtState.TabIndex = 8
        '
        'lblPostalCode
        '
        Me.lblPostalCode.AutoSize = True
        Me.lblPostalCode.Location = New System.Drawing.Point(7, 178)
        Me.lblPostalCode.Name = "lblPostalCode"
        Me.lblPostalCode.Size = New System.Drawing.Size(70, 13)
        Me.lblPostalCode.TabIndex = 9
        Me.lblPostalCode.Text = "Postal Code"
        '
        'txtPostalCode
        '
        Me.txtPostalCode.Location = New System.Drawing.Point(10, 194)
        Me.txtPostalCode.Name = "txtPostalCode"
        Me.txtPostalCode.Size = New System.Drawing.Size(320, 20)
        Me.txtPostalCode.TabIndex = 10
        '
        'lblPhone
        '
        Me.lblPhone.AutoSize = True
        Me.lblPhone.Location = New System.Drawing.Point(7, 218)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(34, 13)
        Me.lblPhone.TabIndex = 11
        Me.lblPhone.Text = "Phone"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(10, 234)
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(320, 20)
        Me.txtPhone.TabIndex = 12
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Location = New System.Drawing.Point(7, 258)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(22, 13)
        Me.lblFax.TabIndex = 13
        Me.lblFax.Text = "Fax"
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(10, 274)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(320, 20)
        Me.txtFax.TabIndex = 14
        '
        'lblWebsite
        '
        Me.lblWebsite.AutoSize = True
        Me.lblWebsite.Location = New System.Drawing.Point(7, 298)
        Me.lblWebsite.Name = "lblWebsite"
        Me.lblWebsite.Size = New System.Drawing.Size(46, 13)
        Me.lblWebsite.TabIndex = 15
        Me.lblWebsite.Text = "Website"
        '
        'txtWebsite
        '
        Me.txtWebsite.Location = New System.Drawing.Point(10, 314)
        Me.txtWebsite.Name = "txtWebsite"
        Me.txtWebsite.Size = New System.Drawing.Size(320, 20)
        Me.txtWebsite.TabIndex = 16
        '
        'grpEmail
        '
        Me.grpEmail.Controls.Add(Me.txtSMTPHost)
        Me.grpEmail.Controls.Add(Me.lblSMTPHost)
        Me.grpEmail.Controls.Add(Me.txtEmailPassword)
        Me.grpEmail.Controls.Add(Me.lblEmailPassword)
        Me.grpEmail.Controls.Add(Me.txtEmailAddress)
        Me.grpEmail.Controls.Add(Me.lblEmailAddress)
        Me.grpEmail.Location = New System.Drawing.Point(12, 364)
        Me.grpEmail.Name = "grpEmail"
        Me.grpEmail.Size = New System.Drawing.Size(340, 146)
        Me.grpEmail.TabIndex = 55
        Me.grpEmail.TabStop = False
        Me.grpEmail.Text = "Email"
        '
        'lblEmailAddress
        '
        Me.lblEmailAddress.AutoSize = True
        Me.lblEmailAddress.Location = New System.Drawing.Point(7, 18)
        Me.lblEmailAddress.Name = "lblEmailAddress"
        Me.lblEmailAddress.Size = New System.Drawing.Size(82, 13)
        Me.lblEmailAddress.TabIndex = 17
        Me.lblEmailAddress.Text = "Email Address"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.Location = New System.Drawing.Point(10, 34)
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.Size = New System.Drawing.Size(320, 20)
        Me.txtEmailAddress.TabIndex = 18
        '
        'lblEmailPassword
        '
        Me.lblEmailPassword.AutoSize = True
        Me.lblEmailPassword.Location = New System.Drawing.Point(7, 58)
        Me.lblEmailPassword.Name = "lblEmailPassword"
        Me.lblEmailPassword.Size = New System.Drawing.Size(88, 13)
        Me.lblEmailPassword.TabIndex = 19
        Me.lblEmailPassword.Text = "Email Password"
        '
        'txtEmailPassword
        '
        Me.txtEmailPassword.Location = New System.Drawing.Point(10, 74)
        Me.txtEmailPassword.Name = "txtEmailPassword"
        Me.txtEmailPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtEmailPassword.Size = New System.Drawing.Size(320, 20)
        Me.txtEmailPassword.TabIndex = 20
        '
        'lblSMTPHost
        '
        Me.lblSMTPHost.AutoSize = True
        Me.lblSMTPHost.Location = New System.Drawing.Point(7, 98)
        Me.lblSMTPHost.Name = "lblSMTPHost"
        Me.lblSMTPHost.Size = New System.Drawing.Size(196, 13)
        Me.lblSMTPHost.TabIndex = 21
        Me.lblSMTPHost.Text = "Outgoing Mail Server (SMTP Host)"
        '
        'txtSMTPHost
        '
        Me.txtSMTPHost.Location = New System.Drawing.Point(10, 114)
        Me.txtSMTPHost.Name = "txtSMTPHost"
        Me.txtSMTPHost.Size = New System.Drawing.Size(320, 20)
        Me.txtSMTPHost.TabIndex = 22
        '
        'grpTaxes
        '
        Me.grpTaxes.Controls.Add(Me.chkSecondTaxApplyOnFirstTax)
        Me.grpTaxes.Controls.Add(Me.chkTwoLevelsTaxation)
        Me.grpTaxes.Controls.Add(Me.txtRoundingDecimalPlaces)
        Me.grpTaxes.Controls.Add(Me.lblRoundingDecimalPlaces)
        Me.grpTaxes.Controls.Add(Me.txtTax2Rate)
        Me.grpTaxes.Controls.Add(Me.lblTax2Rate)
        Me.grpTaxes.Controls.Add(Me.txtTax2Name)
        Me.grpTaxes.Controls.Add(Me.lblTax2Name)
        Me.grpTaxes.Controls.Add(Me.txtTax1Rate)
        Me.grpTaxes.Controls.Add(Me.lblTax1Rate)
        Me.grpTaxes.Controls.Add(Me.txtTax1Name)
        Me.grpTaxes.Controls.Add(Me.lblTax1Name)
        Me.grpTaxes.Location = New System.Drawing.Point(360, 12)
        Me.grpTaxes.Name = "grpTaxes"
        Me.grpTaxes.Size = New System.Drawing.Size(340, 268)
        Me.grpTaxes.TabIndex = 56
        Me.grpTaxes.TabStop = False
        Me.grpTaxes.Text = "Taxes"
        '
        'lblTax1Name
        '
        Me.lblTax1Name.AutoSize = True
        Me.lblTax1Name.Location = New System.Drawing.Point(7, 18)
        Me.lblTax1Name.Name = "lblTax1Name"
        Me.lblTax1Name.Size = New System.Drawing.Size(64, 13)
        Me.lblTax1Name.TabIndex = 23
        Me.lblTax1Name.Text = "Tax 1 Name"
        '
        'txtTax1Name
        '
        Me.txtTax1Name.Location = New System.Drawing.Point(10, 34)
        Me.txtTax1Name.Name = "txtTax1Name"
        Me.txtTax1Name.Size = New System.Drawing.Size(320, 20)
        Me.txtTax1Name.TabIndex = 24
        '
        'lblTax1Rate
        '
        Me.lblTax1Rate.AutoSize = True
        Me.lblTax1Rate.Location = New System.Drawing.Point(7, 58)
        Me.lblTax1Rate.Name = "lblTax1Rate"
        Me.lblTax1Rate.Size = New System.Drawing.Size(142, 13)
        Me.lblTax1Rate.TabIndex = 25
        Me.lblTax1Rate.Text = "Tax 1 Rate (0.07 is 7%)"
        '
        'txtTax1Rate
        '
        Me.txtTax1Rate.Location = New System.Drawing.Point(10, 74)
        Me.txtTax1Rate.Name = "txtTax1Rate"
        Me.txtTax1Rate.Size = New System.Drawing.Size(320, 20)
        Me.txtTax1Rate.TabIndex = 26
        '
        'lblTax2Name
        '
        Me.lblTax2Name.AutoSize = True
        Me.lblTax2Name.Location = New System.Drawing.Point(7, 98)
        Me.lblTax2Name.Name = "lblTax2Name"
        Me.lblTax2Name.Size = New System.Drawing.Size(64, 13)
        Me.lblTax2Name.TabIndex = 27
        Me.lblTax2Name.Text = "Tax 2 Name"
        '
        'txtTax2Name
        '
        Me.txtTax2Name.Location = New System.Drawing.Point(10, 114)
        Me.txtTax2Name.Name = "txtTax2Name"
        Me.txtTax2Name.Size = New System.Drawing.Size(320, 20)
        Me.txtTax2Name.TabIndex = 28
        '
        'lblTax2Rate
        '
        Me.lblTax2Rate.AutoSize = True
        Me.lblTax2Rate.Location = New System.Drawing.Point(7, 138)
        Me.lblTax2Rate.Name = "lblTax2Rate"
        Me.lblTax2Rate.Size = New System.Drawing.Size(142, 13)
        Me.lblTax2Rate.TabIndex = 29
        Me.lblTax2Rate.Text = "Tax 2 Rate (0.07 is 7%)"
        '
        'txtTax2Rate
        '
        Me.txtTax2Rate.Location = New System.Drawing.Point(10, 154)
        Me.txtTax2Rate.Name = "txtTax2Rate"
        Me.txtTax2Rate.Size = New System.Drawing.Size(320, 20)
        Me.txtTax2Rate.TabIndex = 30
        '
        'lblRoundingDecimalPlaces
        '
        Me.lblRoundingDecimalPlaces.AutoSize = True
        Me.lblRoundingDecimalPlaces.Location = New System.Drawing.Point(7, 178)
        Me.lblRoundingDecimalPlaces.Name = "lblRoundingDecimalPlaces"
        Me.lblRoundingDecimalPlaces.Size = New System.Drawing.Size(142, 13)
        Me.lblRoundingDecimalPlaces.TabIndex = 31
        Me.lblRoundingDecimalPlaces.Text = "Rounding Decimal Places"
        '
        'txtRoundingDecimalPlaces
        '
        Me.txtRoundingDecimalPlaces.Location = New System.Drawing.Point(10, 194)
        Me.txtRoundingDecimalPlaces.Name = "txtRoundingDecimalPlaces"
        Me.txtRoundingDecimalPlaces.Size = New System.Drawing.Size(320, 20)
        Me.txtRoundingDecimalPlaces.TabIndex = 32
        '
        'chkTwoLevelsTaxation
        '
        Me.chkTwoLevelsTaxation.AutoSize = True
        Me.chkTwoLevelsTaxation.Location = New System.Drawing.Point(10, 220)
        Me.chkTwoLevelsTaxation.Name = "chkTwoLevelsTaxation"
        Me.chkTwoLevelsTaxation.Size = New System.Drawing.Size(134, 17)
        Me.chkTwoLevelsTaxation.TabIndex = 33
        Me.chkTwoLevelsTaxation.Text = "Two Levels Taxation"
        Me.chkTwoLevelsTaxation.UseVisualStyleBackColor = True
        '
        'chkSecondTaxApplyOnFirstTax
        '
        Me.chkSecondTaxApplyOnFirstTax.AutoSize = True
        Me.chkSecondTaxApplyOnFirstTax.Location = New System.Drawing.Point(10, 243)
        Me.chkSecondTaxApplyOnFirstTax.Name = "chkSecondTaxApplyOnFirstTax"
        Me.chkSecondTaxApplyOnFirstTax.Size = New System.Drawing.Size(206, 17)
        Me.chkSecondTaxApplyOnFirstTax.TabIndex = 34
        Me.chkSecondTaxApplyOnFirstTax.Text = "Second Tax Applies On First Tax"
        Me.chkSecondTaxApplyOnFirstTax.UseVisualStyleBackColor = True
        '
        'grpLogin
        '
        Me.grpLogin.Controls.Add(Me.txtAdminPassword)
        Me.grpLogin.Controls.Add(Me.lblAdminPassword)
        Me.grpLogin.Controls.Add(Me.chkValidateLogin)
        Me.grpLogin.Location = New System.Drawing.Point(360, 286)
        Me.grpLogin.Name = "grpLogin"
        Me.grpLogin.Size = New System.Drawing.Size(340, 96)
        Me.grpLogin.TabIndex = 57
        Me.grpLogin.TabStop = False
        Me.grpLogin.Text = "Login"
        '
        'chkValidateLogin
        '
        Me.chkValidateLogin.AutoSize = True
        Me.chkValidateLogin.Location = New System.Drawing.Point(10, 19)
        Me.chkValidateLogin.Name = "chkValidateLogin"
        Me.chkValidateLogin.Size = New System.Drawing.Size(110, 17)
        Me.chkValidateLogin.TabIndex = 35
        Me.chkValidateLogin.Text = "Validate Logins"
        Me.chkValidateLogin.UseVisualStyleBackColor = True
        '
        'lblAdminPassword
        '
        Me.lblAdminPassword.AutoSize = True
        Me.lblAdminPassword.Location = New System.Drawing.Point(7, 42)
        Me.lblAdminPassword.Name = "lblAdminPassword"
        Me.lblAdminPassword.Size = New System.Drawing.Size(88, 13)
        Me.lblAdminPassword.TabIndex = 36
        Me.lblAdminPassword.Text = "Admin Password"
        '
        'txtAdminPassword
        '
        Me.txtAdminPassword.Location = New System.Drawing.Point(10, 58)
        Me.txtAdminPassword.Name = "txtAdminPassword"
        Me.txtAdminPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAdminPassword.Size = New System.Drawing.Size(320, 20)
        Me.txtAdminPassword.TabIndex = 37
        '
        'grpInvoices
        '
        Me.grpInvoices.Controls.Add(Me.chkProcessCreditCards)
        Me.grpInvoices.Controls.Add(Me.chkPrintReceipts)
        Me.grpInvoices.Controls.Add(Me.chkPrintInvoices)
        Me.grpInvoices.Location = New System.Drawing.Point(360, 388)
        Me.grpInvoices.Name = "grpInvoices"
        Me.grpInvoices.Size = New System.Drawing.Size(340, 122)
        Me.grpInvoices.TabIndex = 58
        Me.grpInvoices.TabStop = False
        Me.grpInvoices.Text = "Invoices"
        '
        'chkPrintInvoices
        '
        Me.chkPrintInvoices.AutoSize = True
        Me.chkPrintInvoices.Location = New System.Drawing.Point(10, 19)
        Me.chkPrintInvoices.Name = "chkPrintInvoices"
        Me.chkPrintInvoices.Size = New System.Drawing.Size(104, 17)
        Me.chkPrintInvoices.TabIndex = 38
        Me.chkPrintInvoices.Text = "Print Invoices"
        Me.chkPrintInvoices.UseVisualStyleBackColor = True
        '
        'chkPrintReceipts
        '
        Me.chkPrintReceipts.AutoSize = True
        Me.chkPrintReceipts.Location = New System.Drawing.Point(10, 42)
        Me.chkPrintReceipts.Name = "chkPrintReceipts"
        Me.chkPrintReceipts.Size = New System.Drawing.Size(104, 17)
        Me.chkPrintReceipts.TabIndex = 39
        Me.chkPrintReceipts.Text = "Print Receipts"
        Me.chkPrintReceipts.UseVisualStyleBackColor = True
        '
        'chkProcessCreditCards
        '
        Me.chkProcessCreditCards.AutoSize = True
        Me.chkProcessCreditCards.Location = New System.Drawing.Point(10, 65)
        Me.chkProcessCreditCards.Name = "chkProcessCreditCards"
        Me.chkProcessCreditCards.Size = New System.Drawing.Size(140, 17)
        Me.chkProcessCreditCards.TabIndex = 40
        Me.chkProcessCreditCards.Text = "Process Credit Cards"
        Me.chkProcessCreditCards.UseVisualStyleBackColor = True
        '
        'grpFooters
        '
        Me.grpFooters.Controls.Add(Me.btnPayReceiptFooter)
        Me.grpFooters.Controls.Add(Me.btnInvoiceFooter)
        Me.grpFooters.Controls.Add(Me.btnRepairOrder2Footer)
        Me.grpFooters.Controls.Add(Me.btnRepairOrderFooter)
        Me.grpFooters.Controls.Add(Me.btnEstimateFooter)
        Me.grpFooters.Location = New System.Drawing.Point(708, 12)
        Me.grpFooters.Name = "grpFooters"
        Me.grpFooters.Size = New System.Drawing.Size(340, 260)
        Me.grpFooters.TabIndex = 59
        Me.grpFooters.TabStop = False
        Me.grpFooters.Text = "Footers"
        '
        'btnEstimateFooter
        '
        Me.btnEstimateFooter.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.document2
        Me.btnEstimateFooter.Location = New System.Drawing.Point(10, 19)
        Me.btnEstimateFooter.Name = "btnEstimateFooter"
        Me.btnEstimateFooter.Size = New System.Drawing.Size(320, 41)
        Me.btnEstimateFooter.TabIndex = 41
        Me.btnEstimateFooter.Text = "Estimate Footer"
        Me.btnEstimateFooter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnEstimateFooter.UseVisualStyleBackColor = True
        '
        'btnRepairOrderFooter
        '
        Me.btnRepairOrderFooter.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.document2
        Me.btnRepairOrderFooter.Location = New System.Drawing.Point(10, 66)
        Me.btnRepairOrderFooter.Name = "btnRepairOrderFooter"
        Me.btnRepairOrderFooter.Size = New System.Drawing.Size(320, 41)
        Me.btnRepairOrderFooter.TabIndex = 42
        Me.btnRepairOrderFooter.Text = "Repair Order Footer"
        Me.btnRepairOrderFooter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRepairOrderFooter.UseVisualStyleBackColor = True
        '
        'btnRepairOrder2Footer
        '
        Me.btnRepairOrder2Footer.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.document2
        Me.btnRepairOrder2Footer.Location = New System.Drawing.Point(10, 113)
        Me.btnRepairOrder2Footer.Name = "btnRepairOrder2Footer"
        Me.btnRepairOrder2Footer.Size = New System.Drawing.Size(320, 41)
        Me.btnRepairOrder2Footer.TabIndex = 43
        Me.btnRepairOrder2Footer.Text = "Repair Order 2 Footer"
        Me.btnRepairOrder2Footer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRepairOrder2Footer.UseVisualStyleBackColor = True
        '
        'btnInvoiceFooter
        '
        Me.btnInvoiceFooter.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.document2
        Me.btnInvoiceFooter.Location = New System.Drawing.Point(10, 160)
        Me.btnInvoiceFooter.Name = "btnInvoiceFooter"
        Me.btnInvoiceFooter.Size = New System.Drawing.Size(320, 41)
        Me.btnInvoiceFooter.TabIndex = 44
        Me.btnInvoiceFooter.Text = "Invoice Footer"
        Me.btnInvoiceFooter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnInvoiceFooter.UseVisualStyleBackColor = True
        '
        'btnPayReceiptFooter
        '
        Me.btnPayReceiptFooter.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.document2
        Me.btnPayReceiptFooter.Location = New System.Drawing.Point(10, 207)
        Me.btnPayReceiptFooter.Name = "btnPayReceiptFooter"
        Me.btnPayReceiptFooter.Size = New System.Drawing.Size(320, 41)
        Me.btnPayReceiptFooter.TabIndex = 45
        Me.btnPayReceiptFooter.Text = "Pay Receipt Footer"
        Me.btnPayReceiptFooter.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPayReceiptFooter.UseVisualStyleBackColor = True
        '
        'grpFolders
        '
        Me.grpFolders.Controls.Add(Me.btnSelectDatabase)
        Me.grpFolders.Controls.Add(Me.btnPathToData)
        Me.grpFolders.Controls.Add(Me.btnPictureFolder)
        Me.grpFolders.Controls.Add(Me.txtPictureFolder)
        Me.grpFolders.Controls.Add(Me.lblPictureFolder)
        Me.grpFolders.Location = New System.Drawing.Point(708, 278)
        Me.grpFolders.Name = "grpFolders"
        Me.grpFolders.Size = New System.Drawing.Size(340, 232)
        Me.grpFolders.TabIndex = 60
        Me.grpFolders.TabStop = False
        Me.grpFolders.Text = "Folders"
        '
        'lblPictureFolder
        '
        Me.lblPictureFolder.AutoSize = True
        Me.lblPictureFolder.Location = New System.Drawing.Point(7, 18)
        Me.lblPictureFolder.Name = "lblPictureFolder"
        Me.lblPictureFolder.Size = New System.Drawing.Size(94, 13)
        Me.lblPictureFolder.TabIndex = 46
        Me.lblPictureFolder.Text = "Pictures Folder"
        '
        'txtPictureFolder
        '
        Me.txtPictureFolder.Location = New System.Drawing.Point(10, 34)
        Me.txtPictureFolder.Name = "txtPictureFolder"
        Me.txtPictureFolder.ReadOnly = True
        Me.txtPictureFolder.Size = New System.Drawing.Size(320, 20)
        Me.txtPictureFolder.TabIndex = 47
        '
        'btnPictureFolder
        '
        Me.btnPictureFolder.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.find
        Me.btnPictureFolder.Location = New System.Drawing.Point(10, 60)
        Me.btnPictureFolder.Name = "btnPictureFolder"
        Me.btnPictureFolder.Size = New System.Drawing.Size(320, 41)
        Me.btnPictureFolder.TabIndex = 48
        Me.btnPictureFolder.Text = "Pictures Folder"
        Me.btnPictureFolder.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPictureFolder.UseVisualStyleBackColor = True
        '
        'btnPathToData
        '
        Me.btnPathToData.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.process
        Me.btnPathToData.Location = New System.Drawing.Point(10, 107)
        Me.btnPathToData.Name = "btnPathToData"
        Me.btnPathToData.Size = New System.Drawing.Size(320, 41)
        Me.btnPathToData.TabIndex = 49
        Me.btnPathToData.Text = "Path To Data"
        Me.btnPathToData.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPathToData.UseVisualStyleBackColor = True
        '
        'btnSelectDatabase
        '
        Me.btnSelectDatabase.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.find
        Me.btnSelectDatabase.Location = New System.Drawing.Point(10, 154)
        Me.btnSelectDatabase.Name = "btnSelectDatabase"
        Me.btnSelectDatabase.Size = New System.Drawing.Size(320, 41)
        Me.btnSelectDatabase.TabIndex = 50
        Me.btnSelectDatabase.Text = "Select Database"
        Me.btnSelectDatabase.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSelectDatabase.UseVisualStyleBackColor = True
        '
        'btnRepairStatusOptions
        '
        Me.btnRepairStatusOptions.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.process
        Me.btnRepairStatusOptions.Location = New System.Drawing.Point(12, 516)
        Me.btnRepairStatusOptions.Name = "btnRepairStatusOptions"
        Me.btnRepairStatusOptions.Size = New System.Drawing.Size(155, 41)
        Me.btnRepairStatusOptions.TabIndex = 51
        Me.btnRepairStatusOptions.Text = "Repair Status Options"
        Me.btnRepairStatusOptions.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRepairStatusOptions.UseVisualStyleBackColor = True
        '
        'btnSaveAndClose
        '
        Me.btnSaveAndClose.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources.ok
        Me.btnSaveAndClose.Location = New System.Drawing.Point(818, 516)
        Me.btnSaveAndClose.Name = "btnSaveAndClose"
        Me.btnSaveAndClose.Size = New System.Drawing.Size(112, 41)
        Me.btnSaveAndClose.TabIndex = 52
        Me.btnSaveAndClose.Text = "Save And Close"
        Me.btnSaveAndClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSaveAndClose.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Image = Global.Auto_Shop_Invoicer.My.Resources.Resources._1001_cancel
        Me.btnClose.Location = New System.Drawing.Point(936, 516)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(112, 41)
        Me.btnClose.TabIndex = 53
        Me.btnClose.Text = "Close"
        Me.btnClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmSettingsMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(1060, 569)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSaveAndClose)
        Me.Controls.Add(Me.btnRepairStatusOptions)
        Me.Controls.Add(Me.grpFolders)
        Me.Controls.Add(Me.grpFooters)
        Me.Controls.Add(Me.grpInvoices)
        Me.Controls.Add(Me.grpLogin)
        Me.Controls.Add(Me.grpTaxes)
        Me.Controls.Add(Me.grpEmail)
        Me.Controls.Add(Me.grpBusiness)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettingsMain"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.grpBusiness.ResumeLayout(False)
        Me.grpBusiness.PerformLayout()
        Me.grpEmail.ResumeLayout(False)
        Me.grpEmail.PerformLayout()
        Me.grpTaxes.ResumeLayout(False)
        Me.grpTaxes.PerformLayout()
        Me.grpLogin.ResumeLayout(False)
        Me.grpLogin.PerformLayout()
        Me.grpInvoices.ResumeLayout(False)
        Me.grpInvoices.PerformLayout()
        Me.grpFooters.ResumeLayout(False)
        Me.grpFooters.PerformLayout()
        Me.grpFolders.ResumeLayout(False)
        Me.grpFolders.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBusiness As System.Windows.Forms.GroupBox
    Friend WithEvents grpEmail As System.Windows.Forms.GroupBox
    Friend WithEvents grpTaxes As System.Windows.Forms.GroupBox
    Friend WithEvents grpLogin As System.Windows.Forms.GroupBox
    Friend WithEvents grpInvoices As System.Windows.Forms.GroupBox
    Friend WithEvents grpFooters As System.Windows.Forms.GroupBox
    Friend WithEvents grpFolders As System.Windows.Forms.GroupBox
    Friend WithEvents lblBusinessName As System.Windows.Forms.Label
    Friend WithEvents txtBusinessName As System.Windows.Forms.TextBox
    Friend WithEvents lblStreet As System.Windows.Forms.Label
    Friend WithEvents txtStreet As System.Windows.Forms.TextBox
    Friend WithEvents lblCity As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents lblPostalCode As System.Windows.Forms.Label
    Friend WithEvents txtPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents lblPhone As System.Windows.Forms.Label
    Friend WithEvents txtPhone As System.Windows.Forms.TextBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents lblWebsite As System.Windows.Forms.Label
    Friend WithEvents txtWebsite As System.Windows.Forms.TextBox
    Friend WithEvents lblEmailAddress As System.Windows.Forms.Label
    Friend WithEvents txtEmailAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblEmailPassword As System.Windows.Forms.Label
    Friend WithEvents txtEmailPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblSMTPHost As System.Windows.Forms.Label
    Friend WithEvents txtSMTPHost As System.Windows.Forms.TextBox
    Friend WithEvents lblTax1Name As System.Windows.Forms.Label
    Friend WithEvents txtTax1Name As System.Windows.Forms.TextBox
    Friend WithEvents lblTax1Rate As System.Windows.Forms.Label
    Friend WithEvents txtTax1Rate As System.Windows.Forms.TextBox
    Friend WithEvents lblTax2Name As System.Windows.Forms.Label
    Friend WithEvents txtTax2Name As System.Windows.Forms.TextBox
    Friend WithEvents lblTax2Rate As System.Windows.Forms.Label
    Friend WithEvents txtTax2Rate As System.Windows.Forms.TextBox
    Friend WithEvents lblRoundingDecimalPlaces As System.Windows.Forms.Label
    Friend WithEvents txtRoundingDecimalPlaces As System.Windows.Forms.TextBox
    Friend WithEvents chkTwoLevelsTaxation As System.Windows.Forms.CheckBox
    Friend WithEvents chkSecondTaxApplyOnFirstTax As System.Windows.Forms.CheckBox
    Friend WithEvents chkValidateLogin As System.Windows.Forms.CheckBox
    Friend WithEvents lblAdminPassword As System.Windows.Forms.Label
    Friend WithEvents txtAdminPassword As System.Windows.Forms.TextBox
    Friend WithEvents chkPrintInvoices As System.Windows.Forms.CheckBox
    Friend WithEvents chkPrintReceipts As System.Windows.Forms.CheckBox
    Friend WithEvents chkProcessCreditCards As System.Windows.Forms.CheckBox
    Friend WithEvents btnEstimateFooter As System.Windows.Forms.Button
    Friend WithEvents btnRepairOrderFooter As System.Windows.Forms.Button
    Friend WithEvents btnRepairOrder2Footer As System.Windows.Forms.Button
    Friend WithEvents btnInvoiceFooter As System.Windows.Forms.Button
    Friend WithEvents btnPayReceiptFooter As System.Windows.Forms.Button
    Friend WithEvents lblPictureFolder As System.Windows.Forms.Label
    Friend WithEvents txtPictureFolder As System.Windows.Forms.TextBox
    Friend WithEvents btnPictureFolder As System.Windows.Forms.Button
    Friend WithEvents btnPathToData As System.Windows.Forms.Button
    Friend WithEvents btnSelectDatabase As System.Windows.Forms.Button
    Friend WithEvents btnRepairStatusOptions As System.Windows.Forms.Button
    Friend WithEvents btnSaveAndClose As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
