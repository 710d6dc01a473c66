Imports Auto_Shop_Invoicer

''' <summary>
''' Tools and Help: the vehicle makes and models list, About, and the manual and the web address
''' handed to the desktop's opener.
''' </summary>
Public Class ToolsTests

    ''' <summary>
    ''' Reads each model as its shown text through GetItemText, so the checks compare what the user
    ''' sees, whatever type the list items are.
    ''' </summary>
    Private Shared Function Models(ByVal frm As frmToolsVehicleMakesAndModels) As List(Of String)
        Return frm.lstModels.Items.Cast(Of Object)().Select(Function(i) frm.lstModels.GetItemText(i)).ToList()
    End Function

    <Fact>
    Public Sub MakesAndModelsListIsFullAndKeepsAnAddedAndARemovedModel()
        Run(Sub()
                Start()
                ' The make count the list must match, for app 1; DISTINCT because a make can
                ' appear in several rows.
                Dim makes = CInt(Sql("select count(DISTINCT Make) from VehiclesMakesModels where AppID = '1'")(0))
                Dim makesShown As Integer
                Dim acura, acuraAgain As List(Of String)
                ' The two steps are taken in order: the first by the window the first menu click
                ' opens, the second by the window the second click opens.
                OnNext(Sub(f)
                           Dim frm = CType(f, frmToolsVehicleMakesAndModels)
                           makesShown = frm.lstMakes.Items.Count
                           frm.lstMakes.SelectedItem = "Acura"
                           ' Read right after Acura is chosen and before the add and remove, so
                           ' acura holds the models as first loaded.
                           acura = Models(frm)
                           frm.txtModel.Text = "TSX"
                           frm.btnAdd.PerformClick()
                           ' FindStringExact gives Legend's index, and Remove acts on that
                           ' selection.
                           frm.lstModels.SelectedIndex = frm.lstModels.FindStringExact("Legend")
                           frm.btnRemove.PerformClick()
                           frm.btnClose.PerformClick()
                       End Sub,
                       Sub(f)
                           Dim frm = CType(f, frmToolsVehicleMakesAndModels)
                           frm.lstMakes.SelectedItem = "Acura"
                           acuraAgain = Models(frm)
                           frm.btnClose.PerformClick()
                       End Sub)
                ' Two openings, so acuraAgain shows whether the add and the remove were kept
                ' rather than only shown.
                Forms.frmMain.VehicleMakesAndModelsToolStripMenuItem.PerformClick()
                Forms.frmMain.VehicleMakesAndModelsToolStripMenuItem.PerformClick()
                ' Above 40, so an empty table, where both counts would be zero, cannot pass.
                Assert.True(makes > 40)
                Assert.Equal(makes, makesShown)
                Assert.Contains("Legend", acura)
                Assert.DoesNotContain("TSX", acura)
                Assert.Contains("TSX", acuraAgain)
                Assert.DoesNotContain("Legend", acuraAgain)
                ' Exactly one TSX row, stored under AppID 1, the app the make count filters on.
                Assert.Equal({"1"}, Sql("select AppID from VehiclesMakesModels where Make = 'Acura' and Model = 'TSX'").ToArray())
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub MakesAndModelsRefusesABlankOrKnownModelAndARemoveWithoutAModel()
        Run(Sub()
                Start()
                ' Taken before the clicks and compared after, because refused input must write no
                ' row.
                Dim rows = Sql("select count(*) from VehiclesMakesModels")(0)
                OnNext(Sub(f)
                           Dim frm = CType(f, frmToolsVehicleMakesAndModels)
                           ' Three refusals in turn: Remove with nothing selected, Add with a
                           ' blank model after Acura is chosen, and Add of a model already listed.
                           ' Each message box is noted in Messages in that order.
                           frm.btnRemove.PerformClick()
                           frm.lstMakes.SelectedItem = "Acura"
                           frm.btnAdd.PerformClick()
                           frm.txtModel.Text = "Legend"
                           frm.btnAdd.PerformClick()
                           frm.btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.VehicleMakesAndModelsToolStripMenuItem.PerformClick()
                Assert.Equal({"Select the model to remove.", "Invalid Model.", "Acura Legend is already in the list."}, Messages.ToArray())
                Assert.Equal(rows, Sql("select count(*) from VehiclesMakesModels")(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        Run(Sub()
                Start()
                ' The expected version comes from the program assembly's file version; the About
                ' window shows only its major and build parts.
                Dim version = FileVersionInfo.GetVersionInfo(GetType(frmToolsAbout).Assembly.Location)
                Dim shown As String = Nothing
                OnNext(Sub(f)
                           Dim frm = CType(f, frmToolsAbout)
                           shown = frm.lblAppName.Text & " / " & frm.lblVersion.Text
                           frm.btnClose.PerformClick()
                       End Sub)
                Forms.frmMain.AboutToolStripMenuItem.PerformClick()
                Assert.Equal("Auto Shop Invoicer / Version: " & version.FileMajorPart & " Build: " & version.FileBuildPart, shown)
                Assert.Empty(Messages)
            End Sub)
    End Sub

    ''' <summary>
    ''' Puts a folder first on PATH that holds only what the lines make: an xdg-open script when
    ''' given, which writes each argument it gets to the file "args" beside it.
    ''' </summary>
    Private Shared Function OpenerFolder(ByVal withOpener As Boolean) As String
        ' Kept inside the test's data folder, so each test gets a new one; without the script it
        ' holds nothing.
        Dim folder = IO.Path.Combine(DataFolder, "bin")
        IO.Directory.CreateDirectory(folder)
        If withOpener Then
            Dim script = IO.Path.Combine(folder, "xdg-open")
            ' Appends one line per argument to args, so two opener calls leave two lines.
            IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "printf '%s\n' ""$@"" >> """ & IO.Path.Combine(folder, "args") & """" & vbLf)
            ' The written file cannot run until marked executable, so the test waits for chmod to
            ' finish.
            Process.Start("chmod", "+x """ & script & """").WaitForExit()
        End If
        Return folder
    End Function

    <Fact>
    Public Sub HelpAndTheWebButtonReachTheOpener()
        Run(Sub()
                ' Saved here and restored in Finally, so later tests see the usual PATH even when
                ' this one fails.
                Dim path = Environment.GetEnvironmentVariable("PATH")
                Try
                    Start()
                    Dim folder = OpenerFolder(True)
                    ' Put first, so the script is found ahead of any other xdg-open while other
                    ' commands still resolve.
                    Environment.SetEnvironmentVariable("PATH", folder & ":" & path)
                    Dim args = IO.Path.Combine(folder, "args")
                    Forms.frmMain.EULAToolStripMenuItem.PerformClick()
                    WaitFor(Function() IO.File.Exists(args))
                    Forms.frmMain.btnSmartAutoShop.PerformClick()
                    WaitFor(Function() IO.File.ReadAllLines(args).Length = 2)
                    Dim lines = IO.File.ReadAllLines(args)
                    Assert.Equal("AiManual.pdf", IO.Path.GetFileName(lines(0)))
                    ' The path must name a real PDF on disk, checked by its header.
                    Assert.StartsWith("%PDF-", IO.File.ReadAllText(lines(0)))
                    Assert.Equal("http://www.product.example", lines(1))
                    Assert.Empty(Messages)
                Finally
                    Environment.SetEnvironmentVariable("PATH", path)
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub WithoutAnOpenerHelpAndTheWebButtonSaySo()
        Run(Sub()
                Dim path = Environment.GetEnvironmentVariable("PATH")
                Try
                    Start()
                    ' PATH holds only the empty folder, so no opener can be found and each click
                    ' must end in a message instead.
                    Environment.SetEnvironmentVariable("PATH", OpenerFolder(False))
                    Forms.frmMain.EULAToolStripMenuItem.PerformClick()
                    Forms.frmMain.btnSmartAutoShop.PerformClick()
                    Assert.Equal({"Cannot find file requested.", "Cannot find website requested."}, Messages.ToArray())
                Finally
                    Environment.SetEnvironmentVariable("PATH", path)
                End Try
            End Sub)
    End Sub
End Class
