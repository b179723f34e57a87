' Stand-in for the Jet engine behind System.Data.OleDb (Mono's OleDb is not implemented and no Jet
' runs here), written on Mono.Data.Sqlite. It keeps what the program relies on from Jet: '@name'
' placeholders bound by position in the order the parameters were added, WEEKDAY (Sunday is 1),
' HOUR and MINUTE, Boolean and Date columns, autonumber keys and a Data Source with backslashes.
' Compiled into the program so that these types win over System.Data's. Schema: zalmeria.sql.

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Only the four types the program uses are here, and their numeric values are not those of
    ''' System.Data.OleDb.OleDbType, where Integer is 3, Date 7, Boolean 11 and VarChar 200.
    ''' </summary>
    Public Enum OleDbType
        [Boolean]
        [Date]
        [Integer]
        VarChar
    End Enum

    ''' <summary>
    ''' Unlike System.Data.OleDb, the connection, command and reader here do not implement
    ''' IDisposable, so they cannot stand in a Using block.
    ''' </summary>
    Public Class OleDbConnection
        Friend ReadOnly Sqlite As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetWeekday))
            SqliteFunction.RegisterFunction(GetType(JetHour))
            SqliteFunction.RegisterFunction(GetType(JetMinute))
        End Sub

        Public Sub New(ByVal connectionString As String)
            Dim source As Match = Regex.Match(connectionString, "Data Source=([^;]*)", RegexOptions.IgnoreCase)
            Dim path As String = source.Groups(1).Value.Trim.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Sqlite = New SqliteConnection("Data Source=" & path & ";FailIfMissing=True")
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand(Me)
        End Function
    End Class

    Public Class OleDbCommand
        Private ReadOnly connection As OleDbConnection
        Public Property CommandText As String = ""
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        Friend Sub New(ByVal connection As OleDbConnection)
            Me.connection = connection
        End Sub

        ''' <summary>Each '@name' in the text takes the next parameter in the order they were added.</summary>
        Private Function Prepare() As SqliteCommand
            Dim cmd As SqliteCommand = connection.Sqlite.CreateCommand()
            Dim marks As Integer = 0
            cmd.CommandText = Regex.Replace(CommandText, "'[^']*'|@\w+",
                Function(m As Match)
                    If m.Value.StartsWith("'") Then Return m.Value
                    ' Jet reports this with an OleDbException, but here it is an
                    ' InvalidOperationException, so a Catch for OleDbException does not see it.
                    If marks >= Parameters.Count Then Throw New InvalidOperationException("No value given for one or more required parameters.")
                    cmd.Parameters.Add(New SqliteParameter With {.Value = Parameters(marks).JetValue()})
                    marks += 1
                    Return "?"
                End Function)
            Return cmd
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepare().ExecuteReader())
        End Function

        Public Function ExecuteScalar() As Object
            Return Prepare().ExecuteScalar()
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Prepare().ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbParameter
        Public ReadOnly ParameterName As String
        Public ReadOnly OleDbType As OleDbType
        Public Property Value As Object

        Friend Sub New(ByVal name As String, ByVal type As OleDbType)
            ParameterName = name
            OleDbType = type
        End Sub

        ''' <summary>The value converted to the column type, as OLE DB does.</summary>
        Friend Function JetValue() As Object
            If Value Is Nothing OrElse IsDBNull(Value) Then Return DBNull.Value
            Select Case OleDbType
                Case OleDbType.Integer : Return CInt(Value)
                Case OleDbType.Boolean : Return CBool(Value)
                Case OleDbType.Date : Return CDate(Value)
                Case Else : Return CStr(Value)
            End Select
        End Function
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly items As New List(Of OleDbParameter)

        Public Function Add(ByVal name As String, ByVal type As OleDbType) As OleDbParameter
            Dim parameter As New OleDbParameter(name, type)
            items.Add(parameter)
            Return parameter
        End Function

        Public Sub Clear()
            items.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return items(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As OleDbParameter
            Get
                ' A name that is not in the collection throws InvalidOperationException from
                ' First, where System.Data.OleDb throws IndexOutOfRangeException.
                Return items.First(Function(p) String.Equals(p.ParameterName, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return reader.HasRows
            End Get
        End Property

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Sub Close()
            reader.Close()
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property
    End Class

    ''' <summary>Jet date functions over the text that SQLite keeps for a date.</summary>
    Friend MustInherit Class JetDatePart
        Inherits SqliteFunction

        Protected MustOverride Function Part(ByVal value As DateTime) As Integer

        Public Overrides Function Invoke(ByVal args As Object()) As Object
            If args(0) Is Nothing OrElse IsDBNull(args(0)) Then Return DBNull.Value
            Return Part(DateTime.Parse(CStr(args(0)), CultureInfo.InvariantCulture))
        End Function
    End Class

    ''' <summary>
    ''' Jet's Weekday also takes an optional first day of the week, but it is registered here with
    ''' one argument, so a two-argument call fails.
    ''' </summary>
    <SqliteFunction(Name:="WEEKDAY", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetWeekday
        Inherits JetDatePart
        Protected Overrides Function Part(ByVal value As DateTime) As Integer
            Return value.DayOfWeek + 1
        End Function
    End Class

    <SqliteFunction(Name:="HOUR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetHour
        Inherits JetDatePart
        Protected Overrides Function Part(ByVal value As DateTime) As Integer
            Return value.Hour
        End Function
    End Class

    <SqliteFunction(Name:="MINUTE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetMinute
        Inherits JetDatePart
        Protected Overrides Function Part(ByVal value As DateTime) As Integer
            Return value.Minute
        End Function
    End Class

End Namespace
