''' <summary>
''' Starts the application by setting visual styles, then refusing to run as a second instance or
''' without a network connection, and reading a command-line flag. It then runs an update check that
''' can stop start-up or replace sqlconnServer, shows a starter dialog, and shows a login dialog
''' before running the main form. Each stage after the instance and network checks has its own Try,
''' so a failure is reported and start-up moves on to the next stage. sqlconnServer is replaced
''' before any form is created, so later SQL connection strings use the new value.
''' </summary>
Module MAIN

    <STAThread()> _
    Public Sub Main(ByVal args As String())
        ' 스레드를 만났을 때 설정
        Application.EnableVisualStyles()
        Application.DoEvents()
        ' Turns off the runtime check that throws when a control is used from a thread other than
        ' the one that created it.
        Windows.Forms.Control.CheckForIllegalCrossThreadCalls = False

        NControlLibrary3.DF_KEYWORD.fnRealtionKeyword("TalriLin")
        '' 중지기능 공통화

        If UBound(Process.GetProcessesByName(Process.GetCurrentProcess.ProcessName)) > 0 Then
            ' UBound above 0 means at least two processes share this name, this one included.
            MsgBox("알림이벨이 이미 실행중입니다.", MsgBoxStyle.Exclamation)
            Application.Exit()
            End
        End If


        If fnGetNetworkConnected() = False Then
            MsgBox("현재 시스템 네트워크 상태를 확인하여 주세요." & vbCrLf & _
                   "알리미벨의 정상적인 이용을 위해서 인터넷에 연결되어야 합니다." _
                   , MsgBoxStyle.Critical)
            Application.Exit()
            End
        End If

        ' 윈도우시작 메뉴 설정
        Dim AutoStart As Boolean = True

        If (args.Length > 0) Then
            For Each InParam As String In args
                ' "-A" or "A" in any letter case turns AutoStart off; the flag is then passed to
                ' the update check.
                Select Case InParam.ToUpper
                    Case "-A", "A"
                        AutoStart = False
                End Select
            Next
        End If

        '업데이트 체크
        Try
            Dim strResult As String = String.Empty

            If My.Computer.Network.IsAvailable Then
                strResult = NControlLibrary3.DF.fnInitProgramUpdate("TALRILIN", "TalriLin", AutoStart)
                ' "-1" and "1" end the program, "-2" continues with settings unchanged, and any
                ' other result becomes the new sqlconnServer.
                Select Case strResult
                    Case "-1"
                        MsgBox("알림이벨 서버 점검중입니다.", MsgBoxStyle.Exclamation)
                        Application.Exit()
                        End
                    Case "-2"
                    Case "1"
                        Application.Exit()
                        End
                    Case Else
                        sqlconnServer = strResult
                End Select
            End If
        Catch ex As Exception
            Call ErrorReports("알림이벨:UPDATE_CHECK", ex.Message, ex.StackTrace)
        End Try

        'DB파일 체크
        Try
            Dim frmStarter As New frmZalmeriaStarter
            ' Only Cancel stops start-up; any other dialog result continues to the login dialog.
            If frmStarter.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Application.Exit()
                End
            End If
        Catch ex As Exception
            Call ErrorReports("알림이벨:DATA_FILE_CHECK", ex.Message, ex.StackTrace)
        End Try

        Try
            Dim login As New frmZalmeriaLogin
            ' The main form runs only after an OK login; any other result lets Main return, which
            ' ends the program.
            If login.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dim frmMain As New frmZalmeriaMain

                Application.Run(frmMain)

            End If
        Catch ex As Exception
            Call ErrorReports("알림이벨:LOGIN", ex.Message, ex.StackTrace)
        End Try
    End Sub

End Module
