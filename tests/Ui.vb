Imports System.Threading
Imports Mono.Data.Sqlite
Imports Auto_Shop_Invoicer
Imports Auto_Shop_Invoicer.My

''' <summary>
''' Drives the program as a user does. Every test body runs on one UI thread, which owns the
''' program's default form instances. A modal window that opens is handed to the next step queued
''' with OnNext; with no step queued it is closed and noted in Messages. A message box is noted in
''' Messages and answered with its default button.
''' </summary>
Module Ui
    Public ReadOnly Messages As New List(Of String)
    Public DataFolder As String
    Private Steps As New Queue(Of Action(Of Form))
    Private ReadOnly Handled As New HashSet(Of Form)
    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private WithEvents Watcher As Windows.Forms.Timer
    Private Running As Boolean
    Private Failure As Runtime.ExceptionServices.ExceptionDispatchInfo

    Sub New()
        Dim thread As New Thread(Sub()
                                     Watcher = New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                                     For Each item In Work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub)
        ' End in the program calls Environment.Exit(0), which would end the run as if it passed.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() If Running Then Environment.FailFast("The program's End ended the test run.")
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
    End Sub

    ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs a test body on the UI thread as a fresh program would, then disposes every window.
    ''' What the body or a step throws fails the test.
    ''' </summary>
    Sub Run(ByVal body As Action)
        Dim done As New ManualResetEventSlim
        Failure = Nothing
        Work.Add(Sub()
                     Try
                         For Each field In GetType(modPublicVars).GetFields().Where(Function(f) f.FieldType Is GetType(Boolean))
                             field.SetValue(Nothing, False)
                         Next
                         Messages.Clear()
                         Steps.Clear()
                         Running = True
                         body()
                     Catch ex As Exception
                         If Failure Is Nothing Then Failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                     Finally
                         Running = False
                         ' A dialog that closed is hidden, not open, and its default instance would
                         ' be shown again with the last result it gave.
                         For Each window In Application.OpenForms.Cast(Of Form).Concat(GetType(MyProject.MyForms).GetFields().Select(Function(f) f.GetValue(Forms)).OfType(Of Form)()).ToList()
                             window.Dispose()
                         Next
                         ' Lets Mono take the windows off the screen.
                         Application.DoEvents()
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(3)) Then
            Running = False
            Throw New TimeoutException("The UI thread did not finish the test.")
        End If
        If Failure IsNot Nothing Then Failure.Throw()
    End Sub

    ''' <summary>
    ''' Queues what to do with the next modal windows, in order.
    ''' </summary>
    Sub OnNext(ByVal ParamArray actions() As Action(Of Form))
        For Each action In actions
            Steps.Enqueue(action)
        Next
    End Sub

    Private Sub Watcher_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watcher.Tick
        Handled.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
        For Each window In Application.OpenForms.Cast(Of Form).ToList()
            If Not window.Visible OrElse Not window.Modal OrElse Handled.Contains(window) Then Continue For
            ' A dialog that closed itself while loading (frmToolsVehiclesCreateVehicles) can still be visible here.
            If CBool(GetType(Form).GetField("closing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window)) Then Continue For
            Handled.Add(window)
            AddHandler window.VisibleChanged, AddressOf Forget
            Dim text = GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic)
            If window.GetType() Is text Then
                Messages.Add(CStr(text.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window)))
                CType(text.GetField("buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window), Button())(0).PerformClick()
            ElseIf Steps.Count > 0 Then
                Dim action = Steps.Dequeue()
                ' Run after this tick, so that a window the step opens is watched too.
                window.BeginInvoke(Sub()
                                       Try
                                           action(window)
                                       Catch ex As Exception
                                           If Failure Is Nothing Then Failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                                       End Try
                                   End Sub)
            Else
                Messages.Add("Closed " & window.Name)
                window.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' A window that hides is handed on again when it shows again, even before the next tick.
    ''' </summary>
    Private Sub Forget(ByVal sender As Object, ByVal e As EventArgs)
        If CType(sender, Form).Visible Then Exit Sub
        Handled.Remove(CType(sender, Form))
        RemoveHandler CType(sender, Form).VisibleChanged, AddressOf Forget
    End Sub

    ''' <summary>
    ''' Every control of a window, its children's too: Mono's own dialogs have no names to go by.
    ''' </summary>
    Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Presses the OK (or Open) button of one of Mono's folder or file dialogs.
    ''' </summary>
    Sub PressOK(ByVal dialog As Form)
        AllControls(dialog).OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "OK" OrElse b.Text.Replace("&", "") = "Open").PerformClick()
    End Sub

    ''' <summary>
    ''' Types a file's whole path into the File name box of Mono's file dialog and presses Open.
    ''' </summary>
    Sub OpenFile(ByVal dialog As Form, ByVal file As String)
        AllControls(dialog).OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
        PressOK(dialog)
    End Sub

    ''' <summary>
    ''' Lets the program run until the condition holds.
    ''' </summary>
    Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim until = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > until Then Throw New TimeoutException("Waited in vain.")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Starts the program from its splash on a new data folder (see NewDataFolder) and waits for
    ''' the main window. A trial install's notice comes first and is continued; the steps queued
    ''' before, for the dialogs of the start, follow it.
    ''' </summary>
    Sub Start(Optional ByVal seed As String = Nothing, Optional ByVal trial As Boolean = True)
        NewDataFolder(seed)
        If trial Then Steps = New Queue(Of Action(Of Form))(New Action(Of Form)() {Sub(f) CType(f, frmToolsFreeware).btnContinue.PerformClick()}.Concat(Steps))
        Forms.frmToolsSplash.Show()
        WaitFor(Function() Forms.frmMain.Visible)
        Assert.Empty(Steps)
    End Sub

    ''' <summary>
    ''' Points the settings at a new data folder, where the splash makes Ai.mdb. With seed SQL, the
    ''' database is made first by the program's own CreateAccessDatabase and the SQL run on it.
    ''' </summary>
    Sub NewDataFolder(Optional ByVal seed As String = Nothing)
        DataFolder = IO.Path.Combine(IO.Path.GetTempPath(), "asi-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(DataFolder)
        MySettings.Default.PathToData = DataFolder
        If seed IsNot Nothing Then
            modUtils.CreateAccessDatabase(IO.Path.Combine(DataFolder, "Ai.mdb"))
            Sql(seed)
        End If
    End Sub

    ''' <summary>
    ''' Runs SQL on the data file of the test and gives back the first column of each row.
    ''' </summary>
    Function Sql(ByVal text As String) As List(Of Object)
        Sql = New List(Of Object)
        Using connection As New SqliteConnection("Data Source=" & IO.Path.Combine(DataFolder, "Ai.mdb") & ";Journal Mode=Wal")
            connection.Open()
            Using command As New SqliteCommand(text, connection)
                Using reader = command.ExecuteReader()
                    While reader.Read()
                        Sql.Add(reader.GetValue(0))
                    End While
                End Using
            End Using
        End Using
    End Function
End Module
