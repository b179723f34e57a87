Imports System.Security.Cryptography
Module COMMONFUNC

    ''' <summary>
    ''' Writes sender and message on one line, then the stack trace, to standard error.
    ''' </summary>
    Public Sub ErrorReports(ByVal sender As String, ByVal message As String, ByVal trace As String)
        Console.Error.WriteLine(sender & ": " & message & vbCrLf & trace)
    End Sub

End Module
