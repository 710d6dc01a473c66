''' <summary>
''' The start: the splash finds (here: makes) the database and opens the main window.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub SplashMakesTheDatabaseAndOpensTheMainWindow()
        Run(Sub()
                Start()
                Assert.True(IO.File.Exists(IO.Path.Combine(DataFolder, "Ai.mdb")))
                Assert.False(Forms.frmToolsSplash.Visible)
                Assert.Equal("Auto Shop Invoicer   vendor.example - Smart Software for Smart Business", Forms.frmMain.Text)
                Assert.Empty(Messages)
            End Sub)
    End Sub
End Class
