' Loads lookup data into the main form and handles its toolbar, schedule, time-division, bell,
' volume and tray commands. The local OleDb access goes through the shared fields strConn, cmdSQL
' and dr: each method opens strConn, runs cmdSQL, reads through dr and closes the connection in
' Finally. That means the methods must not overlap. SQL Server work (paid bells and the clock)
' uses a fresh SqlConnection from SqlConnectionString() each time. Most edits end by reloading
' through UpdateWeekdayList, UpdateTimetableList, UpdateTimeDiv or UpdateBellDiv, so the lists
' always show what the database holds.
Imports NControlLibrary3

Imports System.IO
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports WaveLib.AudioMixer
Imports Microsoft.DirectX.AudioVideoPlayback

Partial Public Class frmZalmeriaMain
    Inherits System.Windows.Forms.Form

    Private Sub UpdateTimeDiv()
        FormLoadComplete = False
        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()

            cmdSQL.CommandText = "SELECT TimeDivIdx, TimeDivTitle FROM TB_TimeDiv "
            dr = cmdSQL.ExecuteReader()

            cboTimeDiv.BeginUpdate()
            cboTimeDiv.Items.Clear()
            If dr.HasRows Then
                Do While dr.Read()
                    ' Each item carries TimeDivTitle as its text and TimeDivIdx as its code. Other
                    ' handlers read that code back through CodeData.
                    cboTimeDiv.Items.Add(New COMBOLIST.clsMyList(CStr(dr("TimeDivTitle")), CStr(dr("TimeDivIdx"))))
                Loop
            End If
            dr.Close()
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            cboTimeDiv.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

        FormLoadComplete = True
    End Sub

    Private Sub UpdateBellDiv()
        Dim blnBellExists As Boolean = False
        Dim strFileName As String
        Dim blnFileTF As Boolean

        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()

            cmdSQL.CommandText = "SELECT BellDivIdx, BellName, FileName FROM TB_BellDiv "
            dr = cmdSQL.ExecuteReader()

            lvBell.BeginUpdate()
            lvBell.Items.Clear()

            strFileName = ""
            blnFileTF = False
            If dr.HasRows Then
                Do While dr.Read()
                    ' Only the row with BellDivIdx 1 may leave FileName empty and fall back to
                    ' VARS.BELL_FILE_DEFAULT. Every other row uses its stored path as it is.
                    If dr("BellDivIdx") = 1 Then
                        If dr("FileName").ToString().Length > 0 Then
                            strFileName = CStr(dr("FileName"))
                        Else
                            strFileName = VARS.BELL_FILE_DEFAULT
                        End If
                    Else
                        strFileName = CStr(dr("FileName"))
                    End If

                    If File.Exists(strFileName) Then
                        blnFileTF = True
                        blnBellExists = True
                    Else
                        blnFileTF = False
                        strFileName = "해당 위치에 파일 없음"
                    End If

                    ' The columns are bell name, then path or the not-found message, then
                    ' BellDivIdx as the last sub-item. UseItemStyleForSubItems must be False for
                    ' the red ForeColor on one sub-item to take effect.
                    With lvBell.Items.Add(CStr(dr("BellName")), 0)
                        .UseItemStyleForSubItems = False
                        If blnFileTF Then
                            .SubItems.Add(strFileName)
                        Else
                            .SubItems.Add(strFileName).ForeColor = Color.Red
                        End If
                        .SubItems.Add(dr("BellDivIdx"))
                    End With
                Loop
            End If
            dr.Close()
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            lvBell.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

        Try
            ' The warning also appears when the query itself failed, because blnBellExists then
            ' keeps its initial False. The user is switched to TabPage2 before the message box
            ' opens.
            If Not blnBellExists Then
                TabControl1.SelectedTab = TabPage2
                MsgBox("정상적으로 등록된 벨소리가 없습니다." & vbCrLf & "이 경우는 해당 위치의 파일이 삭제되었을 수 있습니다." & vbCrLf & vbCrLf & "벨소리의 경로를 정확하게 수정 또는 새로운 벨소리를 등록하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub UpdateBellPayListData()
        ' With no ACADEMY_MOBILE setting, nothing is queried and the bi entries keep their current
        ' status.
        If My.Settings.ACADEMY_MOBILE.Length = 0 Then Exit Sub

        Dim rd As SqlDataReader
        Dim cn As New SqlConnection(SqlConnectionString())
        Dim cmd As SqlCommand = cn.CreateCommand()

        Try
            Me.Cursor = Cursors.WaitCursor
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "SP_TALRILIN_PAYMENT_BELLS_SELECT"
            With cmd.Parameters
                .Clear()
                ' The stored procedure receives the mobile setting as its only parameter. It
                ' returns one row per bell that applies to that number.
                .Add("@Mobile", SqlDbType.VarChar).Value = My.Settings.ACADEMY_MOBILE
            End With

            cn.Open()
            rd = cmd.ExecuteReader()
            If rd.HasRows Then
                Do While rd.Read()
                    ' BellIdx is used directly as the index into bi. Each returned bell is marked
                    ' as not to be bought and as downloadable.
                    bi(CInt(rd("BellIdx"))).SetBuyStatus = False
                    bi(CInt(rd("BellIdx"))).SetDownloadTF = True
                Loop
            End If
            rd.Close()
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            cn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub iconStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iconStart.Click
        ' An empty today list is reloaded once before giving up. Bells are started only when at
        ' least one entry exists for today.
        If Me.lvToday.Items.Count = 0 Then
            UpdateTimetableList()

            If Me.lvToday.Items.Count = 0 Then
                MsgBox("오늘 알림 스케줄이 없습니다." & vbCrLf & "일정 수정 및 등록을 먼저 하여주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        End If

        Call ZalmeriaStatusChange(True)
    End Sub

    Private Sub iconStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles iconStop.Click
        Call ZalmeriaStatusChange(False)
    End Sub

    Private Sub ZalmeriaStatusChange(ByVal blnStartTF As Boolean)
        ' The ZalmeriaStart flag and the two buttons change together, so exactly one of Start and
        ' Stop is enabled at any time.
        If blnStartTF Then
            ZalmeriaStart = True
            iconStart.Enabled = False
            iconStop.Enabled = True
        Else
            ZalmeriaStart = False
            iconStart.Enabled = True
            iconStop.Enabled = False
        End If
    End Sub

    Private Sub iconAlert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconAlert.Click
        If Me.lvToday.Items.Count = 0 Then Exit Sub
        Try
            ' The first row of lvToday is played at once, with sub-item 3 passed to SoundCall, and
            ' is then removed so it is not played again. If SoundCall throws, the row stays in the
            ' list.
            Call SoundCall(CInt(lvToday.Items(0).SubItems(3).Text))
            lvToday.Items(0).Remove()
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
            MsgBox(Me.Text)
        End Try
    End Sub

    Private Sub iconTray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconTray.Click
        Call ProgramHidden()
    End Sub

    Private Sub ProgramHidden()
        Me.Visible = False
        ' The balloon shows for 10000 ms and tells the user that double-clicking the tray icon
        ' brings the form back. NotifyIcon1_DoubleClick does exactly that.
        NotifyIcon1.ShowBalloonTip(10000, "알리미벨", "여기를 더블 클릭하면 알리미벨을 다시 불러올 수 있습니다.", ToolTipIcon.Info)
    End Sub

    Private Sub NotifyIcon1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotifyIcon1.DoubleClick
        Me.Visible = True
    End Sub

    Private Sub iconExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconExit.Click
        If MsgBox("알리미벨를 종료하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' Player.Volume is set and the application exits only after ProgramExit has disposed
            ' the bell objects.
            If ProgramExit() Then
                Player.Volume = 0
                Application.Exit()
            End If
        End If
    End Sub

    Private Function ProgramExit() As Boolean
        ' Slots 0 to 99 of bi are visited, and empty slots are skipped. The function returns True
        ' in every case.
        For i As Integer = 0 To 99
            If Not bi(i) Is Nothing Then
                bi(i).Dispose()
            End If
        Next

        Return True
    End Function

    Private Sub btnSetStandardClock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetStandardClock.Click
        Dim strNow As DateTime
        Dim cn As New SqlConnection(SqlConnectionString())
        Dim cmd As SqlCommand = cn.CreateCommand()

        Try
            Me.Cursor = Cursors.WaitCursor
            With cmd
                .CommandType = CommandType.Text
                .CommandText = "SELECT GETDATE() "
            End With

            cn.Open()
            ' The current time comes from the SQL Server's GETDATE rather than from the local
            ' clock.
            strNow = cmd.ExecuteScalar

            ' DateString and TimeString set the local system clock. The parts are joined without
            ' zero padding, for example hour 9, minute 5 and second 0 give "9:5:0".
            DateString = strNow.Year.ToString & "-" & strNow.Month.ToString & "-" & strNow.Day.ToString
            TimeString = strNow.Hour.ToString & ":" & strNow.Minute.ToString & ":" & strNow.Second.ToString

            MsgBox("인터넷 시간 동기화가 완료되었습니다.", MsgBoxStyle.Information)
        Catch ex As Exception
            ' Every failure lands here, including a failed connection or query, and shows the same
            ' no-permission message.
            MsgBox("시스템 날짜를 변경할 수 있는 권한이 없습니다.", MsgBoxStyle.Information)
        Finally
            cn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnTodayRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTodayRefresh.Click
        Call UpdateTimetableList()
    End Sub

    Private Sub btnVolumeUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVolumeUp.Click
        ' The volume moves in steps of 5 and is clamped to 5 to 100. From 98 a step up gives 103,
        ' which is then clamped to 100.
        My.Settings.PLAYER_VOLUME += 5
        If My.Settings.PLAYER_VOLUME > 100 Then My.Settings.PLAYER_VOLUME = 100

        SetVolume()
    End Sub

    Private Sub btnVolumeDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVolumeDown.Click
        My.Settings.PLAYER_VOLUME -= 5
        If My.Settings.PLAYER_VOLUME < 5 Then My.Settings.PLAYER_VOLUME = 5

        SetVolume()
    End Sub

    Private Sub frmZalmeriaMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Select Case e.KeyChar
            Case "+"
                My.Settings.PLAYER_VOLUME += 5
                If My.Settings.PLAYER_VOLUME > 100 Then My.Settings.PLAYER_VOLUME = 100
            Case "-"
                My.Settings.PLAYER_VOLUME -= 5
                If My.Settings.PLAYER_VOLUME < 5 Then My.Settings.PLAYER_VOLUME = 5
        End Select

        ' SetVolume runs after every key press, not only after + and -. Other keys simply
        ' redisplay the current value.
        SetVolume()
    End Sub

    Private Sub SetVolume()
        Try
            Me.lblStatus.Text = "볼륨: " & My.Settings.PLAYER_VOLUME & "%"
            ' pgbVolume.Value throws if the setting lies outside the bar's range. The Catch then
            ' reports it, and the mixer line is left unchanged.
            Me.pgbVolume.Value = My.Settings.PLAYER_VOLUME
            Me.ToolTip1.SetToolTip(Me.pgbVolume, "볼륨:" & My.Settings.PLAYER_VOLUME & "%")

            ' The mixer's first line gets intMinVolume plus PLAYER_VOLUME percent of intMaxVolume.
            ' At 50 this is half of intMaxVolume plus intMinVolume.
            mMixers.Lines(0).Volume = (intMaxVolume / 100) * My.Settings.PLAYER_VOLUME + intMinVolume
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnScheduleAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScheduleAdd.Click
        Try
            Dim f As New frmZalmeriaScheduleAdd
            ' The new entry is tied to the time division currently selected in cboTimeDiv. This
            ' throws if nothing is selected, and the Catch reports it.
            f.TimeDiv = CType(cboTimeDiv.SelectedItem, COMBOLIST.clsMyList).CodeData

            ' The proposed start is 10:00 today when lvMon is empty. Otherwise it is the time in
            ' the first column of lvMon's last row. The end is always 50 minutes later. The text
            ' is turned into a date by the current culture's parsing.
            If (Me.lvMon.Items.Count = 0) Then
                f.dtpClassStart01.Value = Now.ToShortDateString & " 10:00:00"
                f.dtpClassEnd01.Value = f.dtpClassStart01.Value.AddMinutes(50)
            Else
                f.dtpClassStart01.Value = Now.ToShortDateString & " " & Me.lvMon.Items(Me.lvMon.Items.Count - 1).SubItems(0).Text
                f.dtpClassEnd01.Value = f.dtpClassStart01.Value.AddMinutes(50)
            End If

            If (f.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Call UpdateWeekdayList()
                UpdateTimetableList()
            End If
            f.Dispose()
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnScheduleModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScheduleModify.Click
        Call ScheduleModify()
    End Sub

    Private Sub lvSun_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvSun.DoubleClick
        Call ScheduleModify()
    End Sub
    Private Sub lvMon_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvMon.DoubleClick
        Call ScheduleModify()
    End Sub
    Private Sub lvTue_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvTue.DoubleClick
        Call ScheduleModify()
    End Sub
    Private Sub lvWed_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvWed.DoubleClick
        Call ScheduleModify()
    End Sub
    Private Sub lvThu_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvThu.DoubleClick
        Call ScheduleModify()
    End Sub
    Private Sub lvFri_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvFri.DoubleClick
        Call ScheduleModify()
    End Sub
    Private Sub lvSat_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvSat.DoubleClick
        Call ScheduleModify()
    End Sub

    Private Sub ScheduleModify()
        ' Idx is a form field shared with btnScheduleRemove_Click. CurrentList values 0 to 6
        ' select lvSun through lvSat, and sub-item 1 of the selected row holds the TableIdx. Idx
        ' stays 0 when nothing is selected, and that is how a missing selection is detected.
        Idx = 0
        Select Case CurrentList
            Case 0 : If Me.lvSun.SelectedItems.Count > 0 Then Idx = CType(Me.lvSun.SelectedItems(0).SubItems(1).Text, Integer)
            Case 1 : If Me.lvMon.SelectedItems.Count > 0 Then Idx = CType(Me.lvMon.SelectedItems(0).SubItems(1).Text, Integer)
            Case 2 : If Me.lvTue.SelectedItems.Count > 0 Then Idx = CType(Me.lvTue.SelectedItems(0).SubItems(1).Text, Integer)
            Case 3 : If Me.lvWed.SelectedItems.Count > 0 Then Idx = CType(Me.lvWed.SelectedItems(0).SubItems(1).Text, Integer)
            Case 4 : If Me.lvThu.SelectedItems.Count > 0 Then Idx = CType(Me.lvThu.SelectedItems(0).SubItems(1).Text, Integer)
            Case 5 : If Me.lvFri.SelectedItems.Count > 0 Then Idx = CType(Me.lvFri.SelectedItems(0).SubItems(1).Text, Integer)
            Case 6 : If Me.lvSat.SelectedItems.Count > 0 Then Idx = CType(Me.lvSat.SelectedItems(0).SubItems(1).Text, Integer)
            Case Else : Idx = 0
        End Select

        If Idx = 0 Then
            MsgBox("수정할 시간을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim f As New frmZalmeriaScheduleModify
            ' The edit dialog receives only the TableIdx. On OK both the weekly lists and today's
            ' list are reloaded.
            f.Idx = Idx
            If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Call UpdateWeekdayList()
                Call UpdateTimetableList()
            End If
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnScheduleRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScheduleRemove.Click
        Idx = 0
        Select Case CurrentList
            Case 0 : If Me.lvSun.SelectedItems.Count > 0 Then Idx = CType(Me.lvSun.SelectedItems(0).SubItems(1).Text, Integer)
            Case 1 : If Me.lvMon.SelectedItems.Count > 0 Then Idx = CType(Me.lvMon.SelectedItems(0).SubItems(1).Text, Integer)
            Case 2 : If Me.lvTue.SelectedItems.Count > 0 Then Idx = CType(Me.lvTue.SelectedItems(0).SubItems(1).Text, Integer)
            Case 3 : If Me.lvWed.SelectedItems.Count > 0 Then Idx = CType(Me.lvWed.SelectedItems(0).SubItems(1).Text, Integer)
            Case 4 : If Me.lvThu.SelectedItems.Count > 0 Then Idx = CType(Me.lvThu.SelectedItems(0).SubItems(1).Text, Integer)
            Case 5 : If Me.lvFri.SelectedItems.Count > 0 Then Idx = CType(Me.lvFri.SelectedItems(0).SubItems(1).Text, Integer)
            Case 6 : If Me.lvSat.SelectedItems.Count > 0 Then Idx = CType(Me.lvSat.SelectedItems(0).SubItems(1).Text, Integer)
            Case Else : Idx = 0
        End Select

        If Idx = 0 Then
            MsgBox("삭제할 시간을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()

            ' Only the one TB_TimeTable row whose TableIdx was selected is deleted.
            cmdSQL.CommandText = "DELETE FROM TB_TimeTable WHERE TableIdx=@Idx "
            With cmdSQL.Parameters : .Clear()
                .Add("@Idx", OleDbType.Integer).Value = Idx
            End With

            cmdSQL.ExecuteNonQuery()
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try

        ' Both lists are reloaded even if the delete failed, so the display always reflects the
        ' database.
        UpdateWeekdayList()
        UpdateTimetableList()
    End Sub

    Private Sub btnTableInit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTableInit.Click
        If MsgBox("정말로 초기화 하시겠습니까?" & vbCrLf & "현재 구성의 모든 시간이 삭제됩니다.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()

            ' Every time entry of the selected time division is deleted. The TB_TimeDiv row itself
            ' is kept.
            cmdSQL.CommandText = "DELETE FROM TB_TimeTable WHERE TimeDiv=@TimeDiv "
            With cmdSQL.Parameters : .Clear()
                .Add("@TimeDiv", OleDbType.Integer).Value = CType(cboTimeDiv.SelectedItem, COMBOLIST.clsMyList).CodeData
            End With

            cmdSQL.ExecuteNonQuery()
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try

        Call UpdateWeekdayList()
        Call UpdateTimetableList()
    End Sub

    Private Sub btnScheduleSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScheduleSave.Click
        Try
            Me.SaveFileDialog1.FileName = "zalmeria.mdb"
            If (SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                ' strSaveFile is copied to the chosen path and overwrites any existing file there.
                File.Copy(strSaveFile, SaveFileDialog1.FileName, True)
            End If
        Catch ex As Exception
            Call ErrorReports("알리미벨:btnScheduleSave_Click", ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub lblLanverenLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLanverenLink.Click
        DF.fnViewWebPage("http://blog.vendor.example/")
    End Sub

    Private Sub btnPwdChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPwdChange.Click
        Dim f As New frmPasswordChange
        Try
            f.ShowDialog()
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            ' The password dialog is disposed in Finally, so it is released even if ShowDialog
            ' throws.
            f.Dispose()
        End Try
    End Sub

    Private Sub btnOnlineSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOnlineSupport.Click
        DF.fnViewWebPage("http://support.vendor.example/")
    End Sub

    Private Sub btnTimeDivAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeDivAdd.Click
        Try
            With New frmTimeDivAdd
                If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                    Call UpdateTimeDiv()
                    ' The new division is assumed to come last in UpdateTimeDiv's query order, so
                    ' the last combo entry is selected.
                    cboTimeDiv.SelectedIndex = cboTimeDiv.Items.Count - 1
                End If
            End With
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnTimeDivModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeDivModify.Click
        Try
            With New frmTimeDivAdd
                .TimeDiv = CType(cboTimeDiv.SelectedItem, COMBOLIST.clsMyList).CodeData
                If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                    Call UpdateTimeDiv()
                    ' The combo is reselected by the index stored in My.Settings.TIME_DIV, not by
                    ' the edited division's code.
                    cboTimeDiv.SelectedIndex = My.Settings.TIME_DIV
                End If
            End With
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnTimeDivRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimeDivRemove.Click
        If MsgBox("현재 타임 구성을 삭제하시겠습니까?" & vbCrLf & "구성 삭제시 시간 설정도 모두 삭제되니 주의 하시기 바랍니다.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The division whose code is 1 is the protected default and is never deleted here.
        If CType(cboTimeDiv.SelectedItem, COMBOLIST.clsMyList).CodeData = 1 Then
            MsgBox("기본 구성은 삭제할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()

            ' The @TimeDiv parameter is added once and reused by both DELETE statements. The
            ' timetable rows are deleted first, then the division row.
            With cmdSQL.Parameters
                .Clear()
                .Add("@TimeDiv", OleDbType.Integer).Value = CType(cboTimeDiv.SelectedItem, COMBOLIST.clsMyList).CodeData
            End With

            cmdSQL.CommandText = "DELETE FROM TB_TimeTable WHERE TimeDiv=@TimeDiv "
            cmdSQL.ExecuteNonQuery()

            cmdSQL.CommandText = "DELETE FROM TB_TimeDiv WHERE TimeDivIdx=@TimeDiv "
            cmdSQL.ExecuteNonQuery()
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try

        Call UpdateTimeDiv()
        ' After the reload, the first entry in the combo is selected, because the removed division
        ' no longer exists.
        cboTimeDiv.SelectedIndex = 0
    End Sub

    Private Sub btnBellAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBellAdd.Click
        Try
            With New frmBellAdd
                ' The bell list is rebuilt only when the add dialog returns OK. Its file checks
                ' and the no-bell warning run again.
                If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then Call UpdateBellDiv()
            End With
        Catch ex As Exception
            Call ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub
End Class
