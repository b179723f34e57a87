' Stand-in for the maker's library NControlLibrary3 (which can't be had): its helper functions.

Public Module DF

    Public Enum DateFormat
        fmYYYY_MM_DD_HH24_MI
    End Enum

    ''' <summary>The number with thousands separators ("16500" gives "16,500").</summary>
    Public Function fnFormatComma(ByVal value As String) As String
        Dim digits As String = value.Replace(",", "").Trim
        If digits.Length = 0 OrElse Not IsNumeric(digits) Then Return digits
        Return CDec(digits).ToString("#,##0.##")
    End Function

    Public Function fnFormatDate(ByVal value As Date, ByVal format As DateFormat) As String
        Return value.ToString("yyyy-MM-dd HH:mm")
    End Function

    ''' <summary>The hex MD5 of the text (UTF-8).</summary>
    Public Function fnReturnMD5(ByVal text As String) As String
        Using md5 As System.Security.Cryptography.MD5 = System.Security.Cryptography.MD5.Create()
            Dim hash As Byte() = md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(text))
            Return String.Concat(hash.Select(Function(b) b.ToString("x2")))
        End Using
    End Function

    ''' <summary>True when the ID holds only letters, digits and _.</summary>
    Public Function fnValidUserID(ByVal userID As String) As Boolean
        Return System.Text.RegularExpressions.Regex.IsMatch(userID, "^[A-Za-z0-9_]+$")
    End Function

    ''' <summary>This machine's IPv4 address.</summary>
    Public Function fnGetIPAddress() As String
        For Each address As IPAddress In Dns.GetHostAddresses(Dns.GetHostName())
            If address.AddressFamily = AddressFamily.InterNetwork Then Return address.ToString
        Next
        Return IPAddress.Loopback.ToString
    End Function

    ''' <summary>Opens the address in the desktop's browser ($BROWSER, else xdg-open); where there is
    ''' none, writes the address to standard error.</summary>
    Public Sub fnViewWebPage(ByVal url As String)
        Dim browser As String = Environment.GetEnvironmentVariable("BROWSER")
        Try
            Process.Start(If(String.IsNullOrEmpty(browser), "xdg-open", browser), url)
        Catch ex As Exception
            Console.Error.WriteLine(url)
        End Try
    End Sub

    ''' <summary>Sends an SMS through the vendor server's SMS procedure on the connection given.</summary>
    Public Function fnSmsSend_Talnemex(ByVal connection As SqlConnection, ByVal companyCode As String,
                                       ByVal phone As String, ByVal callBack As String, ByVal message As String) As Boolean
        Try
            connection.Open()
            Using cmd As SqlCommand = connection.CreateCommand()
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "SP_TALNEMEX_SMS_SEND"
                cmd.Parameters.Add("@AdminCode", SqlDbType.VarChar).Value = companyCode
                cmd.Parameters.Add("@Phone", SqlDbType.VarChar).Value = phone
                cmd.Parameters.Add("@CallBack", SqlDbType.VarChar).Value = callBack
                cmd.Parameters.Add("@Message", SqlDbType.VarChar).Value = message
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            Return False
        Finally
            connection.Close()
        End Try
    End Function

    ''' <summary>The program's connection strings are hidden; this stand-in decodes nothing and hands
    ''' back the text it is given.</summary>
    Public Function fnReturnDecrypt(ByVal text As String, ByVal key As String) As String
        Return text
    End Function

    ''' <summary>The maker's update service: answers the vendor server's address from the setting
    ''' TALRILIN_SERVER (host,port of the server stand-in), and "-2" (no update information) without it.</summary>
    Public Function fnInitProgramUpdate(ByVal programCode As String, ByVal programName As String, ByVal autoStart As Boolean) As String
        Dim server As String = Environment.GetEnvironmentVariable("TALRILIN_SERVER")
        Return If(String.IsNullOrEmpty(server), "-2", server)
    End Function

End Module

''' <summary>The maker's notice pop-ups: there are none here.</summary>
Public Module DF_NOTICE
    Public Function fnNewPopupCheck_XML(ByVal programCode As String, ByVal value As String) As String
        Return value
    End Function
End Module

''' <summary>The maker's keyword service: nothing to do here.</summary>
Public Module DF_KEYWORD
    Public Sub fnRealtionKeyword(ByVal programName As String)
    End Sub
End Module

Public Class DF_WEB_DOWNLOADER
    ''' <summary>Downloads uri/file into folder over HTTP.</summary>
    Public Sub fnDownLoad(ByVal folder As String, ByVal uri As String, ByVal file As String)
        Using client As New WebClient()
            client.DownloadFile(uri & "/" & file, System.IO.Path.Combine(folder, file))
        End Using
    End Sub
End Class
