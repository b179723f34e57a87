' Test helpers: answers the program's MsgBox and dialogs from a WinForms timer (it ticks inside their
' modal loops), runs the forms' private handlers, and lays out a fresh data file and vendor server.

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Class Ui
    Implements IDisposable

    ''' <summary>The text of every message box shown, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly handlers As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly timer As New Timer With {.Interval = 30}
    Private failure As Exception

    Public Sub New()
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    ''' <summary>The next form whose type name contains name gets action (in the order queued).</summary>
    Public Function [When](ByVal name As String, ByVal action As Action(Of Form)) As Ui
        handlers.Add(New KeyValuePair(Of String, Action(Of Form))(name, action))
        Return Me
    End Function

    ''' <summary>Answers the next message box.</summary>
    Public Function Answer(ByVal result As DialogResult) As Ui
        Return [When]("MessageBox", Sub(f) f.DialogResult = result)
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not form.Visible Then Continue For
            Dim isBox As Boolean = form.GetType().Name.Contains("MessageBox")
            If isBox AndAlso form.Tag Is Nothing Then
                form.Tag = "seen"
                Messages.Add(CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form)))
            End If
            Dim index As Integer = handlers.FindIndex(Function(h) form.GetType().Name.Contains(h.Key))
            If index >= 0 AndAlso (isBox OrElse handlers(index).Key <> "MessageBox") Then
                Dim act As Action(Of Form) = handlers(index).Value
                handlers.RemoveAt(index)
                ' Posted, so that a message box that the action opens runs its own modal loop. A
                ' failed assert closes the form, and Dispose throws it.
                form.BeginInvoke(New Action(Of Form)(Sub(f)
                                                         Try
                                                             act(f)
                                                         Catch ex As Exception
                                                             failure = If(failure, ex)
                                                             f.DialogResult = DialogResult.Cancel
                                                         End Try
                                                     End Sub), form)
            ElseIf isBox Then
                form.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Runs a private handler or method of a form, as its control's event would.</summary>
    Public Shared Function Run(ByVal target As Object, ByVal method As String, ParamArray args As Object()) As Object
        Dim info As MethodInfo = target.GetType().GetMethods(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance) _
            .First(Function(m) m.Name = method AndAlso (m.GetParameters().Length = args.Length OrElse (args.Length = 0 AndAlso m.GetParameters().Length = 2)))
        If args.Length = 0 AndAlso info.GetParameters().Length = 2 Then args = {target, EventArgs.Empty}
        Try
            Return info.Invoke(target, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    Public Shared Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In parent.Controls
            all.Add(child)
            all.AddRange(AllControls(child))
        Next
        Return all
    End Function

    ''' <summary>Reads a private field of a form (or a protected WithEvents control of its base form).</summary>
    Public Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim info As FieldInfo = target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
        If info IsNot Nothing Then Return info.GetValue(target)
        Return target.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    ''' <summary>What the program writes to standard error (the reports, and addresses with no browser) while action runs.</summary>
    Public Shared Function StandardError(ByVal action As Action) As String
        Dim saved As TextWriter = Console.Error
        Dim captured As New StringWriter()
        Console.SetError(captured)
        Dim browser As String = Environment.GetEnvironmentVariable("BROWSER")
        Environment.SetEnvironmentVariable("BROWSER", "/nonexistent/browser")
        Try
            action()
        Finally
            Console.SetError(saved)
            Environment.SetEnvironmentVariable("BROWSER", browser)
        End Try
        Return captured.ToString()
    End Function

    ''' <summary>Lets queued timer ticks and messages run for a while.</summary>
    Public Shared Sub Pump(ByVal milliseconds As Integer)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Class

''' <summary>A copy of the shipped data file, and the vendor server stand-in on a free port.</summary>
Friend Module Env
    Private server As TalriLinServer.TdsServer
    Public ServerStore As String

    Public Weather As WeatherServer.Weather
    Public WeatherPort As Integer

    ''' <summary>The weather stand-in, reached as the http_proxy (set before the first web request).</summary>
    Public Sub StartWeather()
        If Weather Is Nothing Then
            Weather = New WeatherServer.Weather()
            WeatherPort = Weather.Start(0)
            Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & WeatherPort & "/")
        End If
    End Sub

    ''' <summary>Shows the main window on a fresh data file; with a bell set unless told otherwise.</summary>
    Public Function MainWindow(ByVal ui As Ui, Optional ByVal withSet As Boolean = True, Optional ByVal setup As Action = Nothing) As TalriLin.frmZalmeriaMain
        StartWeather()
        FreshDataFile()
        If withSet Then Data("INSERT INTO TB_TimeDiv (TimeDivTitle) VALUES ('벨 기본 구성')")
        TalriLin.My.Settings.Reset()
        If setup IsNot Nothing Then setup()
        Dim main As New TalriLin.frmZalmeriaMain()
        main.Show()
        Ui.Pump(100)
        Return main
    End Function

    ''' <summary>Lays out the program's data folder next to the running executable (the test host's
    ''' folder is Application.StartupPath), with a fresh copy of the shipped data file, and points the
    ''' program at it.</summary>
    Public Function FreshDataFile() As String
        Dim shipped As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
        Dim folder As String = Path.Combine(Application.StartupPath, "data")
        Directory.CreateDirectory(folder)
        For Each file As String In Directory.GetFiles(shipped)
            IO.File.Copy(file, Path.Combine(folder, Path.GetFileName(file)), True)
        Next
        TalriLin.DBCONN.dbconnServer = Application.StartupPath & "\data\zalmeria.mdb"
        Return Path.Combine(folder, "zalmeria.mdb")
    End Function

    ''' <summary>Adds a time of bell set 1 for a weekday (0 is Sunday) at HH:mm, ringing bell 1.</summary>
    Public Sub AddTime(ByVal weekday As Integer, ByVal time As String, Optional ByVal start As Boolean = True)
        Data("INSERT INTO TB_TimeTable (TimeDiv, TableWeekday, TableTime, StartOrStop, BellDivIdx) VALUES (1, ?, ?, ?, 1)",
             weekday, "2026-01-05 " & time & ":00", If(start, 1, 0))
    End Sub

    ''' <summary>Adds a bell at a time under its calendar weekday.</summary>
    Public Sub AddTime(ByVal time As DateTime, Optional ByVal start As Boolean = True)
        AddTime(CInt(time.DayOfWeek), time.ToString("HH:mm"), start)
    End Sub

    ''' <summary>The current minute, once a few seconds of it remain.</summary>
    Public Function ListMinute() As DateTime
        Do
            Dim now As DateTime = DateTime.Now
            If now.Second < 55 Then
                Return now.Date.AddHours(now.Hour).AddMinutes(now.Minute)
            End If
            Ui.Pump(500)
        Loop
    End Function

    ''' <summary>Runs SQL directly on the data file, with values bound to its ? in order.</summary>
    Public Function Data(ByVal sql As String, ParamArray values As Object()) As Object
        Return Sqlite(TalriLin.DBCONN.dbconnServer, sql, values)
    End Function

    ''' <summary>Starts the vendor server stand-in once, on a free port, with a fresh store.</summary>
    Public Sub StartServer()
        If server Is Nothing Then
            ServerStore = Path.Combine(Path.GetTempPath(), "talrilin-server-" & Guid.NewGuid().ToString("N") & ".db")
            server = New TalriLinServer.TdsServer(ServerStore)
            TalriLin.DBCONN.sqlconnServer = "127.0.0.1," & server.Start(0)
        End If
    End Sub

    ''' <summary>Runs SQL directly on the server stand-in's store (as only a test may).</summary>
    Public Function Store(ByVal sql As String, ParamArray values As Object()) As Object
        Return Sqlite(ServerStore, sql, values)
    End Function

    Private Function Sqlite(ByVal file As String, ByVal sql As String, ByVal values As Object()) As Object
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file.Replace("\"c, "/"c))
            conn.Open()
            Using cmd As Mono.Data.Sqlite.SqliteCommand = conn.CreateCommand()
                cmd.CommandText = sql
                For Each value As Object In values
                    cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = value})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
