' Stand-in for the weather web service (query.yahooapis.com, gone and not reachable here): a small
' HTTP server on 127.0.0.1 that the program reaches as its http_proxy. Usage: mono WeatherServer.exe PORT
Module Program
    Sub Main(ByVal args As String())
        Dim server As New Weather()
        Console.WriteLine("WeatherServer listening on 127.0.0.1:" & server.Start(If(args.Length > 0, CInt(args(0)), 18080)))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
