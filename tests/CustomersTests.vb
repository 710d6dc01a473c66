Imports Auto_Shop_Invoicer
Imports Auto_Shop_Invoicer.My

''' <summary>
''' Customers, from the main window's button: the list, the customer form, vehicles with a
''' picture, and email to a sink on this machine.
''' </summary>
Public Class CustomersTests

    ''' <summary>
    ''' The seed of every test: a few makes and models. A seeded start is not a first start, so the
    ''' self-closing frmToolsVehiclesCreateVehicles, which can take the trial notice's step, does
    ''' not open.
    ''' </summary>
    Private Const Makes As String = "insert into VehiclesMakesModels (Make, Model, AppID) values ('Ford', 'F-150', '1'), ('Honda', 'Accord', '1'), ('Honda', 'Civic', '1');"

    <Fact>
    Public Sub TwoCustomersAddedOneEditedFoundAndDeleted()
        ' The list collects, in order, the company name seen when Bob is reopened for editing, the
        ' first name and cell phone of each row the find leaves, and the row count after the
        ' delete. The assert after the click checks that sequence.
        Dim found As New List(Of String)
        Run(Sub()
                Start(Makes)
                OnNext(Sub(f)
                           Dim main = CType(f, frmCustomersMain)
                           OnNext(Sub(m) Fill(CType(m, frmCustomersMod), "Ann", "Lee", "", "ann@example.com"))
                           main.btnAdd.PerformClick()
                           OnNext(Sub(m) Fill(CType(m, frmCustomersMod), "Bob", "Stone", "Stone Fleet", ""))
                           main.btnAdd.PerformClick()
                           ' Bob's row is picked by its Last Name cell, not by position, so the
                           ' test does not depend on how the grid sorts. Setting CurrentCell in
                           ' that row makes it the row that btnEdit opens, as the "Stone Fleet"
                           ' seen in the edit form shows.
                           main.dgvCustomers.CurrentCell = main.dgvCustomers.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("Last Name").Value = "Stone").Cells(1)
                           OnNext(Sub(m)
                                      Dim edit = CType(m, frmCustomersMod)
                                      found.Add(edit.txtCompanyName.Text)
                                      edit.txtCellPhone.Text = "555-0202"
                                      edit.btnSaveAndClose.PerformClick()
                                  End Sub)
                           main.btnEdit.PerformClick()
                           ' The search text is lower case while the company is "Stone Fleet". The
                           ' expected single row "Bob 555-0202" shows that the find matches the
                           ' company name regardless of case, and that Ann's row is left out.
                           main.txtFind.Text = "fleet"
                           main.btnFind.PerformClick()
                           found.AddRange(main.dgvCustomers.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("First Name").Value & " " & r.Cells("Cell Phone").Value)))
                           ' Delete acts on the row the find left current, which is Bob's. Its
                           ' prompt is the only message the test expects.
                           main.btnDelete.PerformClick()
                           ' Rows.Count is an Integer. Adding it to a List(Of String) turns it
                           ' into "0", which is why the expectation lists it as text.
                           found.Add(main.dgvCustomers.Rows.Count)
                           main.btnClose.PerformClick()
                       End Sub)
                ' Every queued step runs inside this one click. The asserts below run only after
                ' the customers window has been closed by its own Close button.
                Forms.frmMain.btnCustomers.PerformClick()
                Assert.Equal({"Stone Fleet", "Bob 555-0202", "0"}, found)
                ' Delete takes the shop's AppID off the row.
                Assert.Equal({"Ann Lee|ann@example.com|1", "Bob Stone||"}, Sql("select FullName || '|' || Email || '|' || AppID from CustomersMain order by ID"))
                ' Only the delete prompt is recorded, so the two saves, the edit and the find
                ' raised no message.
                Assert.Equal({"Delete Bob Stone?"}, Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub VehicleWithPictureShowsItAgainWhenReopened()
        ' Both flags are set inside the form steps and asserted only after the whole chain of
        ' forms has closed.
        Dim shownAgain, shownInDialog As Boolean
        Run(Sub()
                Start(Makes)
                Sql("insert into CustomersMain (FirstName, LastName, FullName, AppID) values ('Ann', 'Lee', 'Ann Lee', '1')")
                ' The pictures folder is made under the test's data folder, so the copied car.bmp
                ' can be checked there at the end.
                MySettings.Default.PictureFolder = IO.Directory.CreateDirectory(IO.Path.Combine(DataFolder, "pictures")).FullName
                OnNext(Sub(f)
                           OnNext(Sub(m)
                                      Dim customer = CType(m, frmCustomersMod)
                                      OnNext(Sub(v)
                                                 Dim vehicle = CType(v, frmCustomersAddEditVehicle)
                                                 vehicle.txtYear.Text = "2004"
                                                 vehicle.cmbMake.SelectedItem = "Honda"
                                                 vehicle.cmbModel.SelectedItem = "Civic"
                                                 vehicle.txtVIN.Text = "1HGES16504L000001"
                                                 vehicle.txtLicensePlate.Text = "ABC123"
                                                 ' PickNewPhoto writes car.bmp at this call, before
                                                 ' the dialog opens. The step it returns must be
                                                 ' queued before btnPicture, because it drives the
                                                 ' picture dialog that the click opens.
                                                 OnNext(PickNewPhoto())
                                                 vehicle.btnPicture.PerformClick()
                                                 vehicle.btnSaveAndClose.PerformClick()
                                             End Sub)
                                      ' The vehicle form saves and closes inside this click. That
                                      ' leaves Ann with one vehicle, which btnEditVehicle reopens
                                      ' below.
                                      customer.btnAddVehicle.PerformClick()
                                      OnNext(Sub(v)
                                                 ' This checks that the picture is loaded again when
                                                 ' the saved vehicle is reopened, not only right
                                                 ' after it was picked.
                                                 shownAgain = CType(v, frmCustomersAddEditVehicle).PictureBox1.Image IsNot Nothing
                                                 OnNext(Sub(p)
                                                            shownInDialog = CType(p, frmToolsPictureAddEdit).PictureBox1.Image IsNot Nothing
                                                            CType(p, frmToolsPictureAddEdit).btnClose.PerformClick()
                                                        End Sub)
                                                 ' On the reopened vehicle, the picture dialog must
                                                 ' also show the stored image. It is closed without
                                                 ' saving, so nothing changes.
                                                 CType(v, frmCustomersAddEditVehicle).btnPicture.PerformClick()
                                                 CType(v, frmCustomersAddEditVehicle).btnClose.PerformClick()
                                             End Sub)
                                      customer.btnEditVehicle.PerformClick()
                                      customer.btnClose.PerformClick()
                                  End Sub)
                           CType(f, frmCustomersMain).btnEdit.PerformClick()
                           CType(f, frmCustomersMain).btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnCustomers.PerformClick()
                ' CustomerID 1 is Ann's row inserted above. YearMakeModel joins year, make and
                ' model with spaces, and ImageName keeps only the file name, not the folder.
                Assert.Equal({"1|2004 Honda Civic|1HGES16504L000001|ABC123|car.bmp"}, Sql("select CustomerID || '|' || YearMakeModel || '|' || VIN || '|' || LicensePlate || '|' || ImageName from CustomersVehicles"))
                Assert.True(IO.File.Exists(IO.Path.Combine(MySettings.Default.PictureFolder, "car.bmp")))
                Assert.True(shownAgain)
                Assert.True(shownInDialog)
                ' An empty message list means copying the picture and showing it again raised no
                ' error.
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub EmailArrivesAtTheSinkAndAnEmptyAddressIsRefused()
        ' The sink is declared outside Run so that the Finally block can stop the SMTP server even
        ' when an assertion inside Run fails.
        Dim sink As Process = Nothing
        Dim received As New Text.StringBuilder
        Try
            Run(Sub()
                    Start(Makes)
                    Sql("update SettingsMain set EmailAddress = 'shop@example.com', SMTPHost = 'localhost'")
                    ' aiosmtpd is started with -n so it does not try to drop privileges, and
                    ' listens on localhost port 25. Python's -u keeps output unbuffered, so each
                    ' printed line reaches OutputDataReceived as it is written.
                    sink = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-u -m aiosmtpd -n -l localhost:25") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    AddHandler sink.OutputDataReceived, Sub(s, e)
                                                            ' OutputDataReceived fires on another thread. It
                                                            ' locks the same builder as TextOf, so reads never
                                                            ' meet a half-written append.
                                                            SyncLock received
                                                                received.AppendLine(e.Data)
                                                            End SyncLock
                                                        End Sub
                    sink.BeginOutputReadLine()
                    ' The test waits until a TCP connection to port 25 succeeds, so the first send
                    ' cannot race the server's start-up.
                    WaitFor(Function() Listening())
                    ' A log folder not made yet.
                    strPublicLogFileLocation = IO.Path.Combine(DataFolder, "logs")
                    OnNext(Sub(f)
                               OnNext(Sub(m)
                                          Dim customer = CType(m, frmCustomersMod)
                                          customer.txtFirstName.Text = "Ann"
                                          ' This first send runs while the customer's email box is
                                          ' still empty. It must be refused, and "No address" must
                                          ' never reach the sink.
                                          OnNext(Sub(e) Send(e, "No address", "Nobody reads this."))
                                          customer.btnEmail.PerformClick()
                                          ' The address is typed only after the refused attempt.
                                          ' The second email form then sends to it, as the "To:"
                                          ' line asserted below shows.
                                          customer.txtEmail.Text = "ann@example.com"
                                          OnNext(Sub(e) Send(e, "Your car is ready", "Pick it up any time."))
                                          customer.btnEmail.PerformClick()
                                          customer.btnClose.PerformClick()
                                      End Sub)
                               ' The customer form is closed without saving, which is why
                               ' CustomersMain is still empty at the end.
                               CType(f, frmCustomersMain).btnAdd.PerformClick()
                               CType(f, frmCustomersMain).btnClose.PerformClick()
                           End Sub)
                    Forms.frmMain.btnCustomers.PerformClick()
                    ' aiosmtpd's default debugging handler prints END MESSAGE after the whole of a
                    ' received message. Since the refused mail never went out, the only message
                    ' that can arrive is the second one.
                    WaitFor(Function() TextOf(received).Contains("END MESSAGE"))
                    Dim text = TextOf(received)
                    Assert.Contains("To: ann@example.com", text)
                    Assert.Contains("Subject: Your car is ready", text)
                    Assert.Contains("Pick it up any time.", text)
                    Assert.DoesNotContain("No address", text)
                    ' The blank address is shown and logged.
                    Assert.StartsWith("frmToolsSendSingleEmail: btnSendEmail_Click: ", Messages.Single())
                    ' The shown message must also be in the log file. That proves the logs folder,
                    ' absent at the start, was created when it was written.
                    Assert.Contains(Messages(0), IO.File.ReadAllText(IO.Path.Combine(DataFolder, "logs", "Auto Shop Invoicer LogFile.log")))
                    Assert.Empty(Sql("select ID from CustomersMain"))
                End Sub)
        Finally
            ' Kill would throw on a process that has already exited, so it is called only on a
            ' running sink.
            If sink IsNot Nothing AndAlso Not sink.HasExited Then sink.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub BlankNameVehicleAndMissingSettingsAreRefused()
        Run(Sub()
                Start(Makes)
                ' An empty pictures folder setting makes the first picture click give the "not
                ' been set" message.
                MySettings.Default.PictureFolder = ""
                OnNext(Sub(f)
                           OnNext(Sub(m)
                                      Dim customer = CType(m, frmCustomersMod)
                                      ' Saving with blank first and last names gives "Invalid
                                      ' Customer Name.". The customer form stays open, so the
                                      ' vehicle and email steps still run in it.
                                      customer.btnSaveAndClose.PerformClick()
                                      OnNext(Sub(v)
                                                 Dim vehicle = CType(v, frmCustomersAddEditVehicle)
                                                 vehicle.btnPicture.PerformClick()
                                                 ' A pictures folder that is gone: the copy fails, and the picture saved is none.
                                                 MySettings.Default.PictureFolder = IO.Path.Combine(DataFolder, "gone")
                                                 OnNext(PickNewPhoto())
                                                 vehicle.btnPicture.PerformClick()
                                                 ' After the failed copy, the picture box stays
                                                 ' empty.
                                                 Assert.Null(vehicle.PictureBox1.Image)
                                                 ' Saving with no year, make or model is refused, so
                                                 ' the form still has to be closed with its own Close
                                                 ' button.
                                                 vehicle.btnSaveAndClose.PerformClick()
                                                 vehicle.btnClose.PerformClick()
                                             End Sub)
                                      customer.btnAddVehicle.PerformClick()
                                      ' No shop email address is set in this test, so sending is
                                      ' refused with the company email message.
                                      OnNext(Sub(e) Send(e, "", ""))
                                      customer.btnEmail.PerformClick()
                                      customer.btnClose.PerformClick()
                                  End Sub)
                           CType(f, frmCustomersMain).btnAdd.PerformClick()
                           CType(f, frmCustomersMain).btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.btnCustomers.PerformClick()
                ' Messages(2) is the failed copy's message. Only the folder path in it is checked,
                ' and it is then removed so the remaining four can be compared exactly, in order.
                Assert.Contains(IO.Path.Combine(DataFolder, "gone"), Messages(2))
                Messages.RemoveAt(2)
                Assert.Equal({"Invalid Customer Name.",
                              "Your pictures folder has not been set." & vbCrLf & "Set your pictures folder in Settings.",
                              "Invalid Year, Make or Model.",
                              "Invalid Company Email Address." & vbCrLf & "Click Tools/Settings to change."}, Messages)
                ' The union all over both tables shows that neither the blank customer nor the
                ' blank vehicle was saved.
                Assert.Empty(Sql("select ID from CustomersMain union all select ID from CustomersVehicles"))
            End Sub)
    End Sub

    <Fact>
    Public Sub CustomersNeedsCustomersViewWhenLoginsAreValidated()
        Dim opened As Boolean
        Run(Sub()
                ' These two steps are queued before Start because the freeware notice and the
                ' login form open while the program starts. They are handled in that order.
                OnNext(Sub(f) CType(f, frmToolsFreeware).btnContinue.PerformClick(),
                       Sub(f)
                           CType(f, frmToolsLogin).txtLoginID.Text = "tom"
                           CType(f, frmToolsLogin).txtPassword.Text = "pw"
                           CType(f, frmToolsLogin).btnLogin.PerformClick()
                       End Sub)
                ' SQLite's hex() gives the same uppercase digits that Ncrypt gives for this ASCII
                ' text, so the stored flag reads back as 'validateloginyes'.
                Start(Makes & "update SettingsMain set ValidateLogin = hex('validateloginyes');" &
                      "insert into TechniciansMain (FirstName, LastName, LoginID, Password, AppID) values ('Tom', 'Ray', 'tom', 'pw', '1');" &
                      "insert into SecuritySettings (LoginID, AppID, CustomersView) values ('tom', '1', 0);", trial:=False)
                ' Clearing the list first means only the denial from this click is compared, not
                ' anything the start-up recorded.
                Messages.Clear()
                Forms.frmMain.btnCustomers.PerformClick()
                Assert.Equal({"Access to Customers is Denied." & vbNewLine & "Please contact your Administrator to obtain access permissions."}, Messages)
                ' The permission changes in the database while the program runs. The second click
                ' then opens the window, so the check reads SecuritySettings again on each click.
                Sql("update SecuritySettings set CustomersView = 1")
                OnNext(Sub(f)
                           opened = TypeOf f Is frmCustomersMain
                           ' The form is closed at once so that the click returns and the assert
                           ' can run.
                           f.Close()
                       End Sub)
                Forms.frmMain.btnCustomers.PerformClick()
                Assert.True(opened)
            End Sub)
    End Sub

    ''' <summary>
    ''' Types a customer into the open customer form and saves it.
    ''' </summary>
    Private Shared Sub Fill(ByVal customer As frmCustomersMod, ByVal first As String, ByVal last As String, ByVal company As String, ByVal email As String)
        customer.txtFirstName.Text = first
        customer.txtLastName.Text = last
        customer.txtCompanyName.Text = company
        customer.txtEmail.Text = email
        ' Save and close hands control back to the customers list, where the next queued step and
        ' click go on.
        customer.btnSaveAndClose.PerformClick()
    End Sub

    ''' <summary>
    ''' The picture dialog's step: finds a new small bitmap in the data folder of the test, then
    ''' saves and closes.
    ''' </summary>
    Private Shared Function PickNewPhoto() As Action(Of Form)
        ' The same name is written on every call, so the saved file and ImageName are always
        ' car.bmp.
        Dim photo = IO.Path.Combine(DataFolder, "car.bmp")
        ' An 8 by 8 bitmap is enough to be loaded as a picture. Using disposes it once it is
        ' written.
        Using bitmap As New Drawing.Bitmap(8, 8)
            bitmap.Save(photo, Drawing.Imaging.ImageFormat.Bmp)
        End Using
        Return Sub(p)
                   ' The find button opens a file dialog. This step, queued first, picks the photo
                   ' in that dialog.
                   OnNext(Sub(d) OpenFile(d, photo))
                   CType(p, frmToolsPictureAddEdit).btnFindPicture.PerformClick()
                   CType(p, frmToolsPictureAddEdit).btnSaveAndClose.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Close is clicked after every send, so the email form shuts whether or not the send was
    ''' refused.
    ''' </summary>
    Private Shared Sub Send(ByVal form As Form, ByVal subject As String, ByVal body As String)
        Dim email = CType(form, frmToolsSendSingleEmail)
        email.txtSubject.Text = subject
        email.txtMessage.Text = body
        email.btnSendEmail.PerformClick()
        email.btnClose.PerformClick()
    End Sub

    Private Shared Function TextOf(ByVal text As Text.StringBuilder) As String
        SyncLock text
            Return text.ToString()
        End SyncLock
    End Function

    ''' <summary>
    ''' A connection that is accepted means the sink is listening. Using closes it at once, and any
    ''' exception, such as a refused connection, returns False.
    ''' </summary>
    Private Shared Function Listening() As Boolean
        Try
            Using client As New Net.Sockets.TcpClient("localhost", 25)
            End Using
            Return True
        Catch
            Return False
        End Try
    End Function
End Class
