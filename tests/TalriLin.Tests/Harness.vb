' Test helpers: answers the program's MsgBox and dialogs from a WinForms timer (it ticks inside their
' modal loops), runs the forms' private handlers, and lays out a fresh data file and vendor server.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Class Ui
    Implements IDisposable

    ''' <summary>The text of every message box shown, in order.</summary>
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly handlers As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private ReadOnly timer As New Timer With {.Interval = 30}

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
                act(form)
            ElseIf isBox Then
                form.DialogResult = DialogResult.OK
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub

    ''' <summary>Runs a private handler or method of a form, as its control's event would.</summary>
    Public Shared Function Run(ByVal target As Object, ByVal method As String, ParamArray args As Object()) As Object
        Dim info As MethodInfo = target.GetType().GetMethods(BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance) _
            .First(Function(m) m.Name = method AndAlso m.GetParameters().Length = If(args.Length = 0, 2, args.Length))
        If args.Length = 0 Then args = {target, EventArgs.Empty}
        Try
            Return info.Invoke(target, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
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

    ''' <summary>Points the program at a fresh copy of data\zalmeria.mdb and returns its path.</summary>
    Public Function FreshDataFile() As String
        Dim copy As String = Path.Combine(Path.GetTempPath(), "talrilin-" & Guid.NewGuid().ToString("N") & ".mdb")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "zalmeria.mdb"), copy)
        TalriLin.DBCONN.dbconnServer = copy
        Return copy
    End Function

    ''' <summary>Runs SQL directly on the data file.</summary>
    Public Function Data(ByVal sql As String) As Object
        Return Sqlite(TalriLin.DBCONN.dbconnServer, sql)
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
    Public Function Store(ByVal sql As String) As Object
        Return Sqlite(ServerStore, sql)
    End Function

    Private Function Sqlite(ByVal file As String, ByVal sql As String) As Object
        Using conn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & file)
            conn.Open()
            Using cmd As Mono.Data.Sqlite.SqliteCommand = conn.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
