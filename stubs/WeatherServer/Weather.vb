' Stand-in for the weather web service: answers the weather URL, asked through the proxy setting,
' with the XML that the main window reads, for the woeid asked, from weather.txt.

Public Class Weather
    Private ReadOnly rows As New Dictionary(Of String, String())
    Private listener As TcpListener

    Public Sub New()
        For Each line As String In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "weather.txt"), Encoding.UTF8)
            If line.Length > 0 AndAlso Not line.StartsWith("#") Then rows(line.Split("|"c)(0)) = line.Split("|"c)
        Next
    End Sub

    ''' <summary>Listens on 127.0.0.1 (port 0 takes a free one) and returns the port.</summary>
    Public Function Start(ByVal port As Integer) As Integer
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim current As TcpListener = listener
        Dim accept As New Thread(Sub()
                                     Try
                                         Do
                                             Answer(current.AcceptTcpClient())
                                         Loop
                                     Catch ex As SocketException
                                         ' Stopped.
                                     End Try
                                 End Sub) With {.IsBackground = True}
        accept.Start()
        Return CType(listener.LocalEndpoint, IPEndPoint).Port
    End Function

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub Answer(ByVal client As TcpClient)
        Using stream As NetworkStream = client.GetStream(), reader As New StreamReader(stream, Encoding.ASCII)
            Dim requestLine As String = reader.ReadLine()
            While reader.ReadLine() <> ""
            End While
            Dim woeid As Match = Regex.Match(Uri.UnescapeDataString(If(requestLine, "")), "woeid=(\d+)")
            Dim status As String = "200 OK"
            Dim body As String
            If woeid.Success AndAlso rows.ContainsKey(woeid.Groups(1).Value) Then
                body = Xml(rows(woeid.Groups(1).Value))
            Else
                status = "404 Not Found"
                body = "<error>unknown woeid</error>"
            End If
            Dim content As Byte() = Encoding.UTF8.GetBytes(body)
            Dim head As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/xml; charset=utf-8" & vbCrLf &
                                                         "Content-Length: " & content.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
            stream.Write(head, 0, head.Length)
            stream.Write(content, 0, content.Length)
        End Using
        client.Close()
    End Sub

    ''' <summary>The condition (text, code, temp, date) and today's forecast (low, high, text).</summary>
    Private Shared Function Xml(ByVal row As String()) As String
        Dim now As String = DateTime.Now.ToString("ddd, dd MMM yyyy hh:mm tt", CultureInfo.InvariantCulture) & " KST"
        Return "<?xml version=""1.0"" encoding=""UTF-8""?><query><results><channel><item>" &
               "<condition text=""" & SecurityElement.Escape(row(1)) & """ code=""" & row(2) & """ temp=""" & row(3) & """ date=""" & now & """/>" &
               "<forecast low=""" & row(4) & """ high=""" & row(5) & """ text=""" & SecurityElement.Escape(row(6)) & """/>" &
               "</item></channel></results></query>"
    End Function
End Class
