Imports Auto_Shop_Invoicer
Imports Auto_Shop_Invoicer.My

''' <summary>
''' Settings (the main window's Settings button): the shop's settings as the rest of the program
''' reads them, the footer of each document type, and the pictures and data folders.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub TaxesSavedShowOnReopeningAndTaxTheNextInvoice()
        Run(Sub()
                Start()
                OnNext(Sub(f)
                           Dim settings = CType(f, frmSettingsMain)
                           settings.txtTax1Rate.Text = "0.05"
                           settings.txtTax2Rate.Text = "0.08"
                           ' With the second tax applied on the first, 100 gives 5.00 of tax 1,
                           ' and 8 % of 105.00 gives 8.40 of tax 2.
                           settings.chkSecondTaxApplyOnFirstTax.Checked = True
                           settings.btnSaveAndClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                Assert.Equal(5.0, CDbl(modUtils.GetTax1(100)))
                Assert.Equal(8.4, CDbl(modUtils.GetTax2(100)))

                Dim shown As String = ""
                OnNext(Sub(f)
                           Dim settings = CType(f, frmSettingsMain)
                           shown = settings.txtTax1Rate.Text & " " & settings.txtTax2Rate.Text & " " & settings.chkSecondTaxApplyOnFirstTax.Checked
                           ' A change closed without saving is not shown again.
                           settings.txtTax1Rate.Text = "0.09"
                           settings.btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                ' The rates are formatted with CStr so that the expected text follows the current
                ' culture's decimal separator, as the form shows it.
                Assert.Equal(CStr(0.05) & " " & CStr(0.08) & " True", shown)
                OnNext(Sub(f)
                           shown = CType(f, frmSettingsMain).txtTax1Rate.Text
                           CType(f, frmSettingsMain).btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                Assert.Equal(CStr(0.05), shown)
                ' The unsaved 0.09 has not reached the tax calculation either.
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
                ' With the address, password and host saved, CheckEmailSettings returns True.
                Assert.True(CheckEmailSettings())
                Assert.Equal({"Main Street Motors", "shop@example.com", "mail pass", "localhost"},
                             {"BusinessName", "EmailAddress", "EmailPassword", "SMTPHost"}.Select(Function(field) CStr(GetStringSetting("SettingsMain", field))))
                ' These flags live in SettingsAi, unlike the string settings read from
                ' SettingsMain above.
                Assert.Equal({False, True, True}, {"PrintInvoices", "PrintReceipts", "ProcessCreditCards"}.Select(Function(field) CBool(GetBooleanSetting("SettingsAi", field))))
                ' The flag is stored encoded, and Dcrypt turns it back into the text the login
                ' tests write with hex().
                Assert.Equal("validateloginyes", Dcrypt(GetStringSetting("SettingsMain", "ValidateLogin")))

                ' The login that frmMain shows when logins are validated takes the new password.
                OnNext(Sub(f)
                           Dim login = CType(f, frmToolsLogin)
                           login.txtLoginID.Text = "admin"
                           login.txtPassword.Text = "Secret"
                           login.btnLogin.PerformClick()
                       End Sub)
                ' The dialog is shown directly, so only the saved admin password is being tested,
                ' not the start-up path.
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
                               ' Each text holds the button's caption, a line break, and leading
                               ' and trailing spaces, so any trimming or loss of the line break
                               ' would show as a mismatch.
                               Dim text = button.Text & vbCrLf & "  Thank you. "
                               typed.Add(text)
                               ' The two nested steps serve the two footer forms opened by the two
                               ' clicks below: the first saves, the second reads back and closes
                               ' without saving.
                               OnNext(Sub(g)
                                          CType(g, frmSettingsFooters).txtFooter.Text = text
                                          CType(g, frmSettingsFooters).btnSaveAndClose.PerformClick()
                                      End Sub,
                                      Sub(g)
                                          read.Add(CType(g, frmSettingsFooters).txtFooter.Text)
                                          CType(g, frmSettingsFooters).btnClose.PerformClick()
                                      End Sub)
                               button.PerformClick()
                               button.PerformClick()
                           Next
                           settings.btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                ' The five texts typed must equal the five read, in button order.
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
                ' A 2 by 2 bitmap is enough to give the picture dialog a real file to copy.
                Using bitmap As New Drawing.Bitmap(2, 2)
                    bitmap.Save(picture, Drawing.Imaging.ImageFormat.Bmp)
                End Using
                Try
                    Dim shown As String = ""
                    OnNext(Sub(f)
                               Dim settings = CType(f, frmSettingsMain)
                               ' The folder browser is answered by setting its path and pressing
                               ' OK.
                               OnNext(Sub(d)
                                          settings.FolderBrowserDialog1.SelectedPath = folder
                                          PressOK(d)
                                      End Sub)
                               settings.btnPictureFolder.PerformClick()
                               ' The text box shows the picked folder before anything is saved.
                               shown = settings.txtPictureFolder.Text
                               settings.btnSaveAndClose.PerformClick()
                           End Sub)
                    Forms.frmMain.btnSettings.PerformClick()
                    Assert.Equal(folder, shown)
                    ' The folder is saved to the application's user settings, which outlast the
                    ' test; the Finally block clears it.
                    Assert.Equal(folder, MySettings.Default.PictureFolder)
                    Assert.True(PicturesFolderExists())
                    Assert.Empty(Messages)

                    OnNext(Sub(f)
                               ' Find Picture opens a file dialog, which the second step answers
                               ' with the bitmap.
                               CType(f, frmToolsPictureAddEdit).btnFindPicture.PerformClick()
                               CType(f, frmToolsPictureAddEdit).btnClose.PerformClick()
                           End Sub,
                           Sub(d) OpenFile(d, picture))
                    Forms.frmToolsPictureAddEdit.ShowDialog()
                    ' The picture is copied into the saved folder under its own file name.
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
                                                     ' The path form's folder browser is answered with
                                                     ' the test's data folder.
                                                     pathToData.FolderBrowserDialog1.SelectedPath = DataFolder
                                                     PressOK(d)
                                                 End Sub)
                                          pathToData.btnGetPathToData.PerformClick()
                                          pathToData.btnClose.PerformClick()
                                      End Sub)
                               settings.btnPathToData.PerformClick()
                               ' The saved path is read right after the path form closes, before
                               ' the database pick replaces it.
                               folderSaved = MySettings.Default.PathToData
                               OnNext(Sub(g)
                                          Dim selectDatabase = CType(g, frmToolsSelectAccessDatabase)
                                          OnNext(Sub(d) OpenFile(d, database))
                                          ' Find opens a file dialog answered with Ai.mdb, and
                                          ' Continue keeps the pick.
                                          selectDatabase.btnFind.PerformClick()
                                          selectDatabase.btnContinue.PerformClick()
                                      End Sub)
                               settings.btnSelectDatabase.PerformClick()
                               ' Continue without a pick keeps the database.
                               OnNext(Sub(g) CType(g, frmToolsSelectAccessDatabase).btnContinue.PerformClick())
                               settings.btnSelectDatabase.PerformClick()
                               OnNext(Sub(g) CType(g, frmToolsRepairStatusOptions).btnClose.PerformClick())
                               settings.btnRepairStatusOptions.PerformClick()
                               settings.btnClose.PerformClick()
                           End Sub)
                    Forms.frmMain.btnSettings.PerformClick()
                    Assert.Equal(DataFolder, folderSaved)
                    ' The final setting is a Jet connection string built around the picked file,
                    ' not the folder saved earlier.
                    Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & database & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;", MySettings.Default.PathToData)
                    Assert.Empty(Messages)
                Finally
                    ' The data path is a user setting that outlasts the test, so it is cleared
                    ' even when an assertion fails.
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
                                      ' A footer of only spaces is refused, and Close then leaves
                                      ' without saving it.
                                      CType(g, frmSettingsFooters).txtFooter.Text = "   "
                                      CType(g, frmSettingsFooters).btnSaveAndClose.PerformClick()
                                      CType(g, frmSettingsFooters).btnClose.PerformClick()
                                  End Sub)
                           settings.btnInvoiceFooter.PerformClick()
                           settings.txtTax1Rate.Text = "seven"
                           settings.btnSaveAndClose.PerformClick()
                           ' Each bad value is put right before the next save, so each save fails
                           ' on one field only. '0' passes as tax 2, since the next message is
                           ' about rounding.
                           settings.txtTax1Rate.Text = "0.07"
                           settings.txtTax2Rate.Text = ""
                           settings.btnSaveAndClose.PerformClick()
                           settings.txtTax2Rate.Text = "0"
                           settings.txtRoundingDecimalPlaces.Text = "-1"
                           settings.btnSaveAndClose.PerformClick()
                           settings.txtRoundingDecimalPlaces.Text = "2"
                           settings.txtAdminPassword.Text = " "
                           settings.btnSaveAndClose.PerformClick()
                           ' Every save was refused, so closing here leaves the stored settings as
                           ' they were.
                           settings.btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnSettings.PerformClick()
                Assert.Equal({"Invalid Footer.", "Invalid Tax 1 Rate.", "Invalid Tax 2 Rate.", "Invalid Rounding Decimal Places.", "Invalid Admin Password."}, Messages)
                ' The invoice footer keeps its default text.
                Assert.Equal("Thank you for your business.", GetStringSetting("SettingsAi", "InvoiceFooter"))
                ' Tax1Rate is still 0.0 and AdminPassword keeps its stored value, so none of the
                ' refused saves wrote anything.
                Assert.Equal({CObj(0.0), "61646D696E"}, {Sql("select Tax1Rate from SettingsMain")(0), Sql("select AdminPassword from SettingsMain")(0)})
            End Sub)
    End Sub
End Class
