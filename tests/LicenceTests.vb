Imports Auto_Shop_Invoicer

''' <summary>
''' The trial notice, the trial's expiry, and the activation that an expired install reaches.
''' </summary>
Public Class LicenceTests
    <Fact>
    Public Sub TrialShowsItsNoticeAndKeepsTheBusinessName()
        Run(Sub()
                ' Start continues the notice and fails when it did not come.
                Start("UPDATE SettingsMain SET BusinessName = 'Joe''s Garage'")
                ' Only a licensed install rewrites the name from E2 on each tick.
                Forms.frmMain.timBusinessName.Interval = 100
                Dim later = Date.Now.AddSeconds(1)
                WaitFor(Function() Date.Now > later)
                Assert.Equal("Joe's Garage", Sql("select BusinessName from SettingsMain")(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub ExpiredTrialLocksAndTheSplashRefusesAWrongCode()
        Run(Sub()
                Start("UPDATE Settings2Ai SET GD1 = hex('2020-01-01')")
                Assert.Equal(Ncrypt("lockitdown"), Sql("select XT3 from Settings2Ai")(0))
                Forms.frmMain.timSoftwareExpired.Interval = 100
                WaitFor(Function() Messages.Contains("This 'Trialware' has expired." & vbNewLine & "Go to www.vendor.example to obtain Purchasing information."))

                ' The next start stops at the splash, which leads to the activation.
                For Each window In Application.OpenForms.Cast(Of Form).ToList()
                    window.Dispose()
                Next
                Forms.frmToolsSplash.Show()
                Assert.True(Forms.frmToolsSplash.btnActivate.Visible)
                OnNext(Sub(f)
                           CType(f, frmToolsSoftwareActivation).txtActivationCode.Text = "AAAA-BBBB-CCCC-DDDD"
                           CType(f, frmToolsSoftwareActivation).btnManualActivation.PerformClick()
                           ' A wrong code leaves the form open for the re-entry.
                           Assert.Equal(DialogResult.None, f.DialogResult)
                           f.Close()
                       End Sub)
                Forms.frmToolsSplash.btnActivate.PerformClick()
                Assert.Contains("Invalid Activation Code, please re-enter.", Messages)
                Assert.Equal({Ncrypt("trial"), Ncrypt("lockitdown")}, Sql("select LD2 from Settings2Ai union all select XT3 from Settings2Ai"))
                Dim later = Date.Now.AddSeconds(2)
                WaitFor(Function() Date.Now > later)
                Assert.False(Forms.frmToolsSplash.btnOK.Visible)
                Assert.False(Application.OpenForms.OfType(Of frmMain).Any())
            End Sub)
    End Sub
End Class
