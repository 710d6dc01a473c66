Imports Auto_Shop_Invoicer
Imports Auto_Shop_Invoicer.My

''' <summary>
''' Settings (the main window's Settings button): the shop's settings as the rest of the program
''' reads them, the footer of each document type, and the pictures and data folders.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' Every control of a window, its children's too: Mono's own dialogs have no names to go by.
    ''' </summary>
    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Presses the OK (or Open) button of one of Mono's folder or file dialogs.
    ''' </summary>
    Private Shared Sub PressOK(ByVal dialog As Form)
        AllControls(dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK" OrElse b.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

    ''' <summary>
    ''' Types a file's whole path into the File name box of Mono's file dialog and presses Open.
    ''' </summary>
    Private Shared Sub OpenFile(ByVal dialog As Form, ByVal file As String)
        AllControls(dialog).OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        PressOK(dialog)
    End Sub

    ''' <summary>
    ''' Lets the harness see a dialog closed, so that the same window shown again goes to the next
    ''' step.
    ''' </summary>
    Private Shared Sub LetTheHarnessSeeItClosed()
        Dim until = Date.Now.AddMilliseconds(200)
        WaitFor(Function() Date.Now > until)
    End Sub

    <Fact>
    Public Sub TaxesSavedShowOnReopeningAndTaxTheNextInvoice()
        Run(Sub()
                Start()
                OnNext(Sub(f)
                           Dim settings = CType(f, frmSettingsMain)
                           settings.txtTax1Rate.Text = "0.05"
                           settings.txtTax2Rate.Text = "0.08"
                           settings.chkSecondTaxApplyOnFirstTax.Checked = True
                           settings.btnSaveAndClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                Assert.Equal(5.0, CDbl(modUtils.GetTax1(100)))
                Assert.Equal(8.4, CDbl(modUtils.GetTax2(100)))
                LetTheHarnessSeeItClosed()

                Dim shown As String = ""
                OnNext(Sub(f)
                           Dim settings = CType(f, frmSettingsMain)
                           shown = settings.txtTax1Rate.Text & " " & settings.txtTax2Rate.Text & " " & settings.chkSecondTaxApplyOnFirstTax.Checked
                           ' A change closed without saving is not shown again.
                           settings.txtTax1Rate.Text = "0.09"
                           settings.btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                Assert.Equal(CStr(0.05) & " " & CStr(0.08) & " True", shown)
                LetTheHarnessSeeItClosed()
                OnNext(Sub(f)
                           shown = CType(f, frmSettingsMain).txtTax1Rate.Text
                           CType(f, frmSettingsMain).btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                Assert.Equal(CStr(0.05), shown)
                Assert.Equal(5.0, CDbl(modUtils.GetTax1(100)))
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub EmailLoginAndInvoiceSettingsSavedAreWhatTheirReadersGet()
        Run(Sub()
                Start()
                OnNext(Sub(f)
                           Dim settings = CType(f, frmSettingsMain)
                           settings.txtBusinessName.Text = "Main Street Motors"
                           settings.txtEmailAddress.Text = "shop@example.com"
                           settings.txtEmailPassword.Text = "mail pass"
                           settings.txtSMTPHost.Text = "localhost"
                           settings.chkValidateLogin.Checked = True
                           settings.txtAdminPassword.Text = "Secret"
                           settings.chkPrintInvoices.Checked = False
                           settings.chkPrintReceipts.Checked = True
                           settings.chkProcessCreditCards.Checked = True
                           settings.btnSaveAndClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                Assert.True(CheckEmailSettings())
                Assert.Equal({"Main Street Motors", "shop@example.com", "mail pass", "localhost"},
                             {"BusinessName", "EmailAddress", "EmailPassword", "SMTPHost"}.Select(Function(field) CStr(GetStringSetting("SettingsMain", field))))
                Assert.Equal({False, True, True}, {"PrintInvoices", "PrintReceipts", "ProcessCreditCards"}.Select(Function(field) CBool(GetBooleanSetting("SettingsAi", field))))
                Assert.Equal("validateloginyes", Dcrypt(GetStringSetting("SettingsMain", "ValidateLogin")))

                ' The login that frmMain shows when logins are validated takes the new password.
                OnNext(Sub(f)
                           Dim login = CType(f, frmToolsLogin)
                           login.txtLoginID.Text = "admin"
                           login.txtPassword.Text = "Secret"
                           login.btnLogin.PerformClick()
                       End Sub)
                Forms.frmToolsLogin.ShowDialog()
                Assert.Equal("admin", strPublicLoginID)
                Assert.DoesNotContain("Invalid Login ID or Password, please re-enter.", Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub EachFooterTypeSavedReadsBackAsTyped()
        Run(Sub()
                Start()
                Dim typed As New List(Of String)
                Dim read As New List(Of String)
                OnNext(Sub(f)
                           Dim settings = CType(f, frmSettingsMain)
                           For Each button In {settings.btnEstimateFooter, settings.btnRepairOrderFooter, settings.btnRepairOrder2Footer, settings.btnInvoiceFooter, settings.btnPayReceiptFooter}
                               Dim text = button.Text & vbCrLf & "  Thank you. "
                               typed.Add(text)
                               OnNext(Sub(g)
                                          CType(g, frmSettingsFooters).txtFooter.Text = text
                                          CType(g, frmSettingsFooters).btnSaveAndClose.PerformClick()
                                      End Sub,
                                      Sub(g)
                                          read.Add(CType(g, frmSettingsFooters).txtFooter.Text)
                                          CType(g, frmSettingsFooters).btnClose.PerformClick()
                                      End Sub)
                               button.PerformClick()
                               LetTheHarnessSeeItClosed()
                               button.PerformClick()
                               LetTheHarnessSeeItClosed()
                           Next
                           settings.btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                Assert.Equal(typed, read)
                ' The invoice footer is the one frmOrdersPayInvoice prints.
                Assert.Equal(typed(3), GetStringSetting("SettingsAi", "InvoiceFooter"))
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub PicturesFolderPickedIsWhereTheVehiclePictureDialogCopies()
        Run(Sub()
                Start()
                Dim folder = IO.Path.Combine(DataFolder, "Pictures")
                IO.Directory.CreateDirectory(folder)
                Dim picture = IO.Path.Combine(DataFolder, "car.bmp")
                Using bitmap As New Drawing.Bitmap(2, 2)
                    bitmap.Save(picture, Drawing.Imaging.ImageFormat.Bmp)
                End Using
                Try
                    Dim shown As String = ""
                    OnNext(Sub(f)
                               Dim settings = CType(f, frmSettingsMain)
                               OnNext(Sub(d)
                                          settings.FolderBrowserDialog1.SelectedPath = folder
                                          PressOK(d)
                                      End Sub)
                               settings.btnPictureFolder.PerformClick()
                               shown = settings.txtPictureFolder.Text
                               settings.btnSaveAndClose.PerformClick()
                           End Sub)
                    Forms.frmMain.btnSettings.PerformClick()
                    Assert.Equal(folder, shown)
                    Assert.Equal(folder, MySettings.Default.PictureFolder)
                    Assert.True(PicturesFolderExists())
                    Assert.Empty(Messages)

                    OnNext(Sub(f)
                               CType(f, frmToolsPictureAddEdit).btnFindPicture.PerformClick()
                               CType(f, frmToolsPictureAddEdit).btnClose.PerformClick()
                           End Sub,
                           Sub(d) OpenFile(d, picture))
                    Forms.frmToolsPictureAddEdit.ShowDialog()
                    Assert.True(IO.File.Exists(IO.Path.Combine(folder, "car.bmp")))
                Finally
                    MySettings.Default.PictureFolder = ""
                    MySettings.Default.Save()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub DataLocationAndRepairStatusFormsOpenFromSettings()
        Run(Sub()
                Start()
                Dim database = IO.Path.Combine(DataFolder, "Ai.mdb")
                Dim folderSaved As String = ""
                Try
                    OnNext(Sub(f)
                               Dim settings = CType(f, frmSettingsMain)
                               OnNext(Sub(g)
                                          Dim pathToData = CType(g, frmToolsGetPathToData)
                                          OnNext(Sub(d)
                                                     pathToData.FolderBrowserDialog1.SelectedPath = DataFolder
                                                     PressOK(d)
                                                 End Sub)
                                          pathToData.btnGetPathToData.PerformClick()
                                          pathToData.btnClose.PerformClick()
                                      End Sub)
                               settings.btnPathToData.PerformClick()
                               folderSaved = MySettings.Default.PathToData
                               OnNext(Sub(g)
                                          Dim selectDatabase = CType(g, frmToolsSelectAccessDatabase)
                                          OnNext(Sub(d) OpenFile(d, database))
                                          selectDatabase.btnFind.PerformClick()
                                          selectDatabase.btnContinue.PerformClick()
                                      End Sub)
                               settings.btnSelectDatabase.PerformClick()
                               OnNext(Sub(g) CType(g, frmToolsRepairStatusOptions).btnClose.PerformClick())
                               settings.btnRepairStatusOptions.PerformClick()
                               settings.btnClose.PerformClick()
                           End Sub)
                    Forms.frmMain.btnSettings.PerformClick()
                    Assert.Equal(DataFolder, folderSaved)
                    Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & database & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;", MySettings.Default.PathToData)
                    Assert.Empty(Messages)
                Finally
                    MySettings.Default.PathToData = ""
                    MySettings.Default.Save()
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub EmptyFooterAndBadSettingsAreRefusedAndNothingSaved()
        Run(Sub()
                Start()
                OnNext(Sub(f)
                           Dim settings = CType(f, frmSettingsMain)
                           OnNext(Sub(g)
                                      CType(g, frmSettingsFooters).txtFooter.Text = "   "
                                      CType(g, frmSettingsFooters).btnSaveAndClose.PerformClick()
                                      CType(g, frmSettingsFooters).btnClose.PerformClick()
                                  End Sub)
                           settings.btnInvoiceFooter.PerformClick()
                           settings.txtTax1Rate.Text = "seven"
                           settings.btnSaveAndClose.PerformClick()
                           settings.txtTax1Rate.Text = "0.07"
                           settings.txtTax2Rate.Text = ""
                           settings.btnSaveAndClose.PerformClick()
                           settings.txtTax2Rate.Text = "0"
                           settings.txtRoundingDecimalPlaces.Text = "-1"
                           settings.btnSaveAndClose.PerformClick()
                           settings.txtRoundingDecimalPlaces.Text = "2"
                           settings.txtAdminPassword.Text = " "
                           settings.btnSaveAndClose.PerformClick()
                           settings.btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                Assert.Equal({"Invalid Footer.", "Invalid Tax 1 Rate.", "Invalid Tax 2 Rate.", "Invalid Rounding Decimal Places.", "Invalid Admin Password."}, Messages)
                Assert.Equal("Thank you for your business.", GetStringSetting("SettingsAi", "InvoiceFooter"))
                Assert.Equal({CObj(0.0), "61646D696E"}, {Sql("select Tax1Rate from SettingsMain")(0), Sql("select AdminPassword from SettingsMain")(0)})
            End Sub)
    End Sub
End Class
