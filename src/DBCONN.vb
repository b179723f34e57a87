Imports System.Data.SqlClient

Imports System.Windows.Forms
Imports Microsoft.Win32

Module DBCONN

    ' 액세스 비밀번호
    Dim dbconnID As String = "Admin"
    Dim dbconnPWD As String = "<ACCESS_DB_PASSWORD>"

    ''' <summary>
    ''' Access database file under the data folder beside the executable; ConnectionString embeds it
    ''' as the Data Source.
    ''' </summary>
    Public dbconnServer As String = Application.StartupPath & "\data\zalmeria.mdb"
    ''' <summary>
    ''' Opens each level, creating any that are missing, down to the current user's Run key when the
    ''' module is first used, and keeps that key open in srk.
    ''' </summary>
    Public srk As RegistryKey = Registry.CurrentUser.CreateSubKey("SOFTWARE").CreateSubKey("Microsoft").CreateSubKey("Windows").CreateSubKey("CurrentVersion").CreateSubKey("run")

    ' SQL 비밀번호
    Private sqlconnID As String = "jkighfdecia`d^]b[Z]^WWZTWSRSOOSTKOHIJNEFBC"
    ''' <summary>
    ''' sqlconnID, sqlconnPWD and sqlconnServer are held in encoded form and are decoded by
    ''' fnReturnDecrypt only while a connection string is built.
    ''' </summary>
    Private sqlconnPWD As String = "ddcba`a_][\Z_]W[ZTWSRROOPRKQNHLIEEJB"
    Public sqlconnName As String = "VelsazaSolution"
    Public sqlTalriLinconnName As String = "PJ_TalriLin"
    ''' <summary>
    ''' Public because Main can replace it with the value returned by the update check; whatever it
    ''' holds is still passed through fnReturnDecrypt below.
    ''' </summary>
    Public sqlconnServer As String = "}~{y{xywuztrupornljkingfgdcbb`c^]``Z`[WYZTWWQWSNOOKQNHHJELGB"
    Private strHwan As String = "<DECRYPT_KEY>"

#Region "ConnectionString"
    ''' <summary>
    ''' 액세스 연결 문자열
    ''' </summary>
    Public Function ConnectionString() As String
        ' Jet 4.0 OLE DB string for the local Access file, using the fixed user and database
        ' password above.
        Dim strConn As String
        strConn = "Provider=" & """" & "Microsoft.Jet.OLEDB.4.0" & """" & _
                  "; User ID=" & dbconnID & _
                  "; Jet OLEDB:Database Password=" & dbconnPWD & _
                  "; Data Source=" & dbconnServer & _
                  "; Persist Security Info=True "
        Return strConn
    End Function

    ''' <summary>
    ''' SQL 연결 문자열
    ''' </summary>
    Public Function SqlTalriLinConnectionString() As String
        ' Same shape as SqlConnectionString except for the catalog sqlTalriLinconnName; decoding
        ' happens on every call, so a new sqlconnServer value takes effect at the next call.
        Dim strConn As String
        strConn = "User ID=" & NControlLibrary3.DF.fnReturnDecrypt(sqlconnID, strHwan) & _
                  "; Password=" & NControlLibrary3.DF.fnReturnDecrypt(sqlconnPWD, strHwan) & _
                  "; Initial Catalog=" & sqlTalriLinconnName & _
                  "; Data Source=" & NControlLibrary3.DF.fnReturnDecrypt(sqlconnServer, "<SERVER_DECRYPT_KEY>")
        Return strConn
    End Function

    ''' <summary>
    ''' SQL 연결 문자열
    ''' </summary>
    Public Function SqlConnectionString() As String
        Dim strConn As String
        strConn = "User ID=" & NControlLibrary3.DF.fnReturnDecrypt(sqlconnID, strHwan) & _
                  "; Password=" & NControlLibrary3.DF.fnReturnDecrypt(sqlconnPWD, strHwan) & _
                  "; Initial Catalog=" & sqlconnName & _
                  "; Data Source=" & NControlLibrary3.DF.fnReturnDecrypt(sqlconnServer, "<SERVER_DECRYPT_KEY>")
        Return strConn
    End Function
#End Region

#Region "SELECT 프로시져 실행"
    ''' <summary>
    ''' SELECT 프로시저를 실행시켜 데이타 테이블을 리턴한다.
    ''' </summary>
    Public Function fnGetExecProcSelect(ByVal strProc As String, _
                                        ByVal ParamArray pa As SqlClient.SqlParameter() _
                                        ) As DataTable
        ' On any failure the error is reported and the table is returned empty, so callers see the
        ' same result for an error as for no rows.
        Dim dtTemp As New DataTable
        Dim sqlConn As New SqlConnection(SqlConnectionString)
        Try
            ' No explicit Open is needed: SqlDataAdapter.Fill opens a closed connection itself and
            ' closes it again afterwards.
            Dim dataAdapter As New SqlDataAdapter(strProc, sqlConn)
            dataAdapter.SelectCommand.CommandType = CommandType.StoredProcedure
            ' With no extra arguments the ParamArray is an empty array, so the procedure runs
            ' without parameters.
            dataAdapter.SelectCommand.Parameters.AddRange(pa)

            dtTemp.Clear()
            dataAdapter.Fill(dtTemp)
        Catch ex As Exception
            Call ErrorReports("DBCONN:fnGetExecProcSelect", ex.Message, ex.StackTrace)
        End Try
        Return dtTemp
    End Function
#End Region

#Region "SELECT 프로시져 실행"
    ''' <summary>
    ''' SELECT 프로시저를 실행시켜 데이타 테이블을 리턴한다.
    ''' </summary>
    Public Function fnGetZalmeriaExecProcSelect(ByVal strProc As String, _
                                             ByVal ParamArray pa As SqlClient.SqlParameter() _
                                             ) As DataTable
        Dim dtTemp As New DataTable
        Dim sqlConn As New SqlConnection(SqlTalriLinConnectionString)
        Try
            Dim dataAdapter As New SqlDataAdapter(strProc, sqlConn)
            dataAdapter.SelectCommand.CommandType = CommandType.StoredProcedure
            dataAdapter.SelectCommand.Parameters.AddRange(pa)
            dtTemp.Clear()
            dataAdapter.Fill(dtTemp)
        Catch ex As Exception
            ' Reports under the fnGetExecProcSelect tag even though this is the other select
            ' method.
            Call ErrorReports("DBCONN:fnGetExecProcSelect", ex.Message, ex.StackTrace)
        End Try
        Return dtTemp
    End Function
#End Region

#Region "개수리턴 프로시저 실행"
    ''' <summary>
    ''' 프로시저를 실행시켜 개수를 리턴한다.
    ''' </summary>
    Public Function fnGetZalmeriaExecProcScalar(ByVal strProc As String, _
                                        ByVal ParamArray pa As SqlClient.SqlParameter() _
                                        ) As Object
        ' Returns the first column of the first row from ExecuteScalar, Nothing when the result
        ' set is empty, and Nothing when an exception is caught.
        Dim nResult As Object = Nothing
        Dim sqlConn As New SqlConnection(SqlTalriLinConnectionString)
        Dim sqlCmd As SqlCommand = sqlConn.CreateCommand

        Try
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.CommandText = strProc
            sqlCmd.Parameters.AddRange(pa)

            ' Unlike Fill, ExecuteScalar needs an open connection; the Finally closes it whether
            ' or not the call succeeded.
            sqlConn.Open()
            nResult = sqlCmd.ExecuteScalar()
        Catch ex As Exception
            Call ErrorReports("DBCONN:fnGetExecProcScalar", ex.Message, ex.StackTrace)
        Finally
            sqlConn.Close()
        End Try
        Return nResult
    End Function
#End Region
End Module
