Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports Microsoft.Win32
Module FUNC

    ''' <summary>
    ''' bRes stays False if reading SystemInformation.Network throws, so a failure counts as no
    ''' network.
    ''' </summary>
    Public Function fnGetNetworkConnected() As Boolean
        Dim bRes As Boolean

        Try
            bRes = SystemInformation.Network

        Catch ex As Exception
            Call ErrorReports("알림이벨:fnGetNetworkConnected", ex.Message, ex.StackTrace)
        End Try
        Return bRes
    End Function

    Public Function fnSmsSendAdmin(ByVal PhoneNumber As String, _
                                   ByVal Message As String _
                                   ) As Boolean

        ' Fills in the fixed callback number "15000000" and the current time, then calls the
        ' four-argument overload.
        Return fnSmsSendAdmin(PhoneNumber, "15000000", Message, Now())

    End Function

    Public Function fnSmsSendAdmin(ByVal PhoneNumber As String, _
                                   ByVal CallBack As String, _
                                   ByVal Message As String, _
                                   ByVal ReserveDate As Date _
                                   ) As Boolean

        ' Passes an unopened connection to the database named by sqlTalriLinconnName, together
        ' with VARS_COMPANY_CODE; the Boolean result comes straight from the library call.
        Dim SqlSmsConnection As New SqlConnection(SqlTalriLinConnectionString)

        Return NControlLibrary3.DF.fnSmsSend_Talnemex(SqlSmsConnection, _
                                                   VARS_COMPANY_CODE, _
                                                   PhoneNumber, _
                                                   CallBack, Message)
    End Function

    ''' <summary>
    ''' Gathers machine and program details, then inserts one log row through
    ''' SP_TALRILIN_SYSLOG_INSERT; each gathering step has its own Try, so a failed lookup leaves
    ''' empty strings instead of stopping the insert.
    ''' </summary>
    Public Sub WritingSystemLog(ByVal AdminCode As String, _
                                ByVal UserID As String _
                                )

        Dim SqlConn As New SqlConnection(SqlTalriLinConnectionString)
        Dim SqlCmd As SqlCommand = SqlConn.CreateCommand

        Dim strCompName As String = String.Empty
        Dim strCPU As String = String.Empty
        Dim strOS As String = String.Empty
        Dim strMemory As String = String.Empty
        Dim strProgram As String = String.Empty
        Dim strVersion As String = String.Empty

        Try
            ' If the processor key is missing, OpenSubKey returns Nothing and GetValue throws; the
            ' Catch then also skips the name, OS and memory lines below, and they stay empty.
            strCPU = Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").GetValue("ProcessorNameString", "").ToString
            strCompName = My.Computer.Name
            strOS = My.Computer.Info.OSFullName
            ' TotalPhysicalMemory is a byte count, so 8 GiB is sent as "8589934592".
            strMemory = My.Computer.Info.TotalPhysicalMemory.ToString
        Catch ex As Exception
            Call ErrorReports("알림이벨:WritingSystemLog:GetInformation", ex.Message, ex.StackTrace)
        End Try

        Try
            strProgram = Application.ProductName
            strVersion = Application.ProductVersion
        Catch ex As Exception
            Call ErrorReports("알림이벨:WritingSystemLog:GetProductInformation", ex.Message, ex.StackTrace)
        End Try

        Try
            SqlConn.Open()
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "SP_TALRILIN_SYSLOG_INSERT"
            With SqlCmd.Parameters
                .Clear()
                .Add("@AdminCode", SqlDbType.VarChar).Value = AdminCode
                .Add("@LoginUserID", SqlDbType.VarChar).Value = UserID
                .Add("@LoginProgram", SqlDbType.VarChar).Value = strProgram
                .Add("@LoginVersion", SqlDbType.VarChar).Value = strVersion
                .Add("@ComputerIP", SqlDbType.VarChar).Value = NControlLibrary3.DF.fnGetIPAddress
                .Add("@ComputerName", SqlDbType.VarChar).Value = strCompName
                .Add("@ComputerOSVersion", SqlDbType.VarChar).Value = strOS
                ' Trim strips leading and trailing spaces from the registry text before it is
                ' stored.
                .Add("@ComputerCPU", SqlDbType.VarChar).Value = strCPU.Trim
                .Add("@ComputerMemory", SqlDbType.VarChar).Value = strMemory
            End With
            SqlCmd.ExecuteNonQuery()
        Catch ex As Exception
            Call ErrorReports("알림이벨:SP_TALRILIN_SYSLOG_INSERT", ex.Message, ex.StackTrace)
        Finally
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills TargetCombo from SP_TALRILIN_ACCOUNT_SELECT, optionally putting an "all accounts" item
    ''' with code "0" first; each row becomes text BankName, code BankAccountIdx, and a second value
    ''' "AccountNumber/BankOwner", for example "123-45/Owner".
    ''' </summary>
    Public Sub fnSetComboTalnemexBackAccout(ByVal TargetCombo As ComboBox, ByVal isAllTF As Boolean)

        Dim SqlConn As New SqlConnection(SqlTalriLinConnectionString)
        Dim SqlCmd As SqlCommand = SqlConn.CreateCommand
        Dim SqlReader As SqlDataReader

        Try
            SqlConn.Open()
            SqlCmd.CommandType = CommandType.StoredProcedure
            SqlCmd.CommandText = "SP_TALRILIN_ACCOUNT_SELECT"
            With SqlCmd.Parameters
                .Clear()
            End With
            SqlReader = SqlCmd.ExecuteReader

            TargetCombo.BeginUpdate()
            TargetCombo.Items.Clear()

            If isAllTF = True Then
                TargetCombo.Items.Add(New NControlLibrary3.CodeItems("모든 계좌", "0"))
            End If

            If SqlReader.HasRows = True Then
                While SqlReader.Read
                    TargetCombo.Items.Add(New NControlLibrary3.CodeItems(SqlReader("BankName"), SqlReader("BankAccountIdx"), SqlReader("AccountNumber") & "/" & SqlReader("BankOwner")))
                End While
            End If

            TargetCombo.EndUpdate()
            ' The reader is closed here, before the Finally closes the connection that it uses.
            SqlReader.Close()
        Catch ex As Exception
            Call ErrorReports("알림이벨:fnSetComboTalnemexBackAccout", ex.Message, ex.StackTrace)
        Finally
            SqlConn.Close()
        End Try

        ' Runs after the Finally even when loading failed, so the combo is enabled and shows its
        ' first item, which is the "all accounts" entry when isAllTF is True.
        TargetCombo.Enabled = True
        If TargetCombo.Items.Count > 0 Then TargetCombo.SelectedIndex = 0
    End Sub

End Module
