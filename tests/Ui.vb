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
    Private ReadOnly Steps As New Queue(Of Action(Of Form))
    Private ReadOnly Handled As New HashSet(Of Form)
    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private WithEvents Watcher As Windows.Forms.Timer

    Sub New()
        Dim thread As New Thread(Sub()
                                     Watcher = New Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                                     For Each item In Work.GetConsumingEnumerable()
                                         item()
                                     Next
                                 End Sub)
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
    ''' </summary>
    Sub Run(ByVal body As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         For Each field In GetType(modPublicVars).GetFields().Where(Function(f) f.FieldType Is GetType(Boolean))
                             field.SetValue(Nothing, False)
                         Next
                         Messages.Clear()
                         Steps.Clear()
                         body()
                     Catch ex As Exception
                         failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                     Finally
                         For Each window In Application.OpenForms.Cast(Of Form).ToList()
                             window.Dispose()
                         Next
                         done.Set()
                     End Try
                 End Sub)
        If Not done.Wait(TimeSpan.FromMinutes(3)) Then Throw New TimeoutException("The UI thread did not finish the test.")
        If failure IsNot Nothing Then failure.Throw()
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
            Handled.Add(window)
            Dim text = GetType(MessageBox).GetNestedType("MessageBoxForm", Reflection.BindingFlags.NonPublic)
            If window.GetType() Is text Then
                Messages.Add(CStr(text.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window)))
                CType(text.GetField("buttons", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window), Button())(0).PerformClick()
            ElseIf Steps.Count > 0 Then
                Dim action = Steps.Dequeue()
                ' Run after this tick, so that a window the step opens is watched too.
                window.BeginInvoke(Sub() action(window))
            Else
                Messages.Add("Closed " & window.Name)
                window.Close()
            End If
        Next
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
    ''' Starts the program from its splash on a new data folder, where the splash makes Ai.mdb, and
    ''' waits for the main window; a trial install's notice is continued. With seed SQL, the
    ''' database is made first by the program's own CreateAccessDatabase and the SQL run on it.
    ''' </summary>
    Sub Start(Optional ByVal seed As String = Nothing, Optional ByVal trial As Boolean = True)
        DataFolder = IO.Path.Combine(IO.Path.GetTempPath(), "asi-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(DataFolder)
        MySettings.Default.PathToData = DataFolder
        If seed IsNot Nothing Then
            modUtils.CreateAccessDatabase(IO.Path.Combine(DataFolder, "Ai.mdb"))
            Sql(seed)
        End If
        If trial Then OnNext(Sub(f) CType(f, frmToolsFreeware).btnContinue.PerformClick())
        Forms.frmToolsSplash.Show()
        WaitFor(Function() Forms.frmMain.Visible)
        Assert.Empty(Steps)
    End Sub

    ''' <summary>
    ''' Runs SQL on the data file of the test and gives back the first column of each row.
    ''' </summary>
    Function Sql(ByVal text As String) As List(Of Object)
        Sql = New List(Of Object)
        Using connection As New SqliteConnection("Data Source=" & IO.Path.Combine(DataFolder, "Ai.mdb") & ";Journal Mode=WAL")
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
