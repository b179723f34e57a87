' Stand-in for the vendor's SQL Server (which can't be had): listens on 127.0.0.1 and answers the
' program's SqlClient. Usage: mono TalriLinServer.exe PORT [STORE]; STORE is the SQLite file that
' holds its data, made from schema.sql and seed.sql when it does not exist.
Module Program
    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 14330)
        Dim store As String = If(args.Length > 1, args(1), IO.Path.Combine(IO.Path.GetTempPath(), "talrilin-server.db"))
        Dim server As New TdsServer(store)
        Console.WriteLine("TalriLinServer listening on 127.0.0.1:" & server.Start(port) & ", store " & store)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
