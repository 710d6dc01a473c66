Imports Auto_Shop_Invoicer

''' <summary>
''' Login validation at start, and this machine's row in LiveLogins.
''' </summary>
Public Class LoginTests
    ''' <summary>
    ''' Turns login validation on, using the hex form that Dcrypt reads back in the settings test.
    ''' It adds Tom, with his SecuritySettings row, as a technician whose ReportsRun is 0.
    ''' </summary>
    Private Const Validating = "UPDATE SettingsMain SET ValidateLogin = hex('validateloginyes');" &
        "INSERT INTO TechniciansMain (FirstName, LastName, LoginID, Password, AppID) VALUES ('Tom', 'Tech', 'tom', 'wrench', '1');" &
        "INSERT INTO SecuritySettings (LoginID, AppID, ReportsRun) VALUES ('tom', '1', 0)"

    ''' <summary>
    ''' The caller passes the dialog as a plain Form. A refused login leaves the dialog open, so
    ''' several calls can run against the same dialog.
    ''' </summary>
    Private Shared Sub LogIn(ByVal dialog As Form, ByVal id As String, ByVal password As String)
        CType(dialog, frmToolsLogin).txtLoginID.Text = id
        CType(dialog, frmToolsLogin).txtPassword.Text = password
        CType(dialog, frmToolsLogin).btnLogin.PerformClick()
    End Sub

    <Fact>
    Public Sub TechnicianLogsInAfterRefusalsAndLosesToolsAndReports()
        Dim typed As String = ""
        Run(Sub()
                OnNext(Sub(f)
                           ' The empty password, the unknown ID and the wrong password each bring
                           ' a different message, in the order asserted below.
                           LogIn(f, "tom", "")
                           LogIn(f, "bob", "wrench")
                           LogIn(f, "tom", "spanner")
                           ' A refused login leaves the dialog open for the next try.
                           Assert.Equal(DialogResult.None, f.DialogResult)
                           ' Typed a key at a time, a capital is lowered where it was typed.
                           For Each key In "Tom"
                               ' Setting SelectedText inserts at the caret, as a keystroke would,
                               ' so the text box's handling of each key takes part.
                               CType(f, frmToolsLogin).txtLoginID.SelectedText = key
                           Next
                           ' The text is read before the next LogIn overwrites it.
                           typed = CType(f, frmToolsLogin).txtLoginID.Text
                           LogIn(f, "tom", "wrench")
                       End Sub)
                ' The login step is queued before Start, because with validation on the dialog
                ' appears during start.
                Start(Validating)
                Assert.Equal({"Invalid Login ID or Password, please re-enter.", "Invalid LoginID.", "Invalid Password."}, Messages.Take(3))
                ' The fourth message is the greeting, which ends with the technician's first name.
                Assert.EndsWith(", Tom", Messages(3))
                Assert.False(Forms.frmMain.ToolsToolStripMenuItem.Enabled)
                Assert.False(Forms.frmMain.ReportsToolStripMenuItem.Enabled)
                ' Exactly one LiveLogins row is held, and it belongs to the logged-in technician.
                Assert.Equal({"tom"}, Sql("select LoginID from LiveLogins"))
            End Sub)
        ' This is checked after Run has returned, using the value captured inside the dialog step.
        Assert.Equal("tom", typed)
    End Sub

    <Fact>
    Public Sub AdminLogsInWithTheAdminPasswordAndIsTrackedBySettings()
        Run(Sub()
                OnNext(Sub(f)
                           ' The admin ID is refused with a technician's password and accepted
                           ' with 'admin'.
                           LogIn(f, "admin", "wrench")
                           LogIn(f, "admin", "admin")
                       End Sub)
                Start(Validating)
                Assert.Equal("Invalid Login ID or Password, please re-enter.", Messages(0))
                Assert.EndsWith(", Admin", Messages.Last())
                Assert.True(Forms.frmMain.ToolsToolStripMenuItem.Enabled)
                ' An admin login is recorded in SettingsMain instead of adding a LiveLogins row.
                Assert.Equal(True, Sql("select AdminLoggedIn from SettingsMain")(0))
                Assert.Empty(Sql("select ID from LiveLogins"))
            End Sub)
    End Sub

    <Fact>
    Public Sub StaleRowOfThisMachineIsAgedOutAtStart()
        Run(Sub()
                ' The timestamp is written with CStr in the current culture, so CDate below reads
                ' it back the same way.
                Start("INSERT INTO LiveLogins (LastPing, LoginID, MachineName, AppID) VALUES ('" & CStr(Date.Now.AddMinutes(-30)) & "', 'qerFwoL', '" & Environment.MachineName & "', '1')")
                Dim pings = Sql("select CAST(LastPing AS TEXT) from LiveLogins")
                ' A single row after start means this machine's stale row was replaced or
                ' refreshed, not joined by a second one.
                Assert.Single(pings)
                Assert.True(CDate(pings(0)) > Date.Now.AddMinutes(-1))
            End Sub)
    End Sub

    ''' <summary>
    ''' The program runs in a process of its own, from a copy of its folder, since Exit ends the
    ''' process; xdotool types its keys.
    ''' </summary>
    <Fact>
    Public Sub LiveLoginRowLastsUntilExit()
        ' A unique temporary folder keeps parallel or repeated runs from sharing a database.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "asi-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        For Each file In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            IO.File.Copy(file, IO.Path.Combine(folder, IO.Path.GetFileName(file)))
        Next
        Dim start As New ProcessStartInfo("mono", """Auto Shop Invoicer.exe""") With {.WorkingDirectory = folder, .UseShellExecute = False}
        ' HOME points at the copy, so anything the program keeps under the user's home directory
        ' stays in it.
        start.EnvironmentVariables("HOME") = folder
        Dim program = Process.Start(start)
        Try
            ' Tab goes from the web address button to Continue.
            Keys(program, "BranoVia.example Freeware", "Tab space")
            ' From here on Sql reads the copied database that the child process uses.
            DataFolder = folder
            WaitFor(Function() Sql("select LoginID from LiveLogins").Count > 0)
            Assert.Equal({"qerFwoL"}, Sql("select LoginID from LiveLogins"))
            ' Esc is the main window's Exit.
            Keys(program, "Smart Software for Smart Business", "Escape")
            ' The process must end within 20 seconds, and its LiveLogins row must then be gone.
            Assert.True(program.WaitForExit(20000))
            Assert.Empty(Sql("select LoginID from LiveLogins"))
        Finally
            ' A process still running after a failure is killed, so it cannot outlive the test.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    Private Shared Sub Keys(ByVal program As Process, ByVal title As String, ByVal keys As String)
        ' timeout caps the whole xdotool run at 30 seconds. The search waits for a visible window
        ' of this process with the given title, pauses half a second, then sends the keys to the
        ' first window found.
        Dim arguments = "30 xdotool search --sync --onlyvisible --pid " & program.Id & " --name """ & title & """ sleep 0.5 key --window %1 " & keys
        Using tool = Process.Start(New ProcessStartInfo("timeout", arguments) With {.UseShellExecute = False})
            tool.WaitForExit()
            ' A non-zero exit, such as timeout's 124 when the window never appeared, fails the
            ' test.
            Assert.Equal(0, tool.ExitCode)
        End Using
    End Sub
End Class
