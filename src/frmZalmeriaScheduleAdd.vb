' A dialog form that collects a weekly bell schedule and writes it as rows of TB_TimeTable. On
' load it fills the start and end bell combos from TB_BellDiv. The pickers, checkboxes and
' period-count combo all refresh a summary label through ViewHelpMessage01, which computes the
' final end time the same way the inserts do. On OK, btnOK_Click calls DataAdd once per checked
' weekday, and each call opens and closes the shared connection around its inserts. The form-level
' connection and command are reused by every handler.
Imports System.Data.OleDb
Imports NControlLibrary3.Vistacontrols

Public Class frmZalmeriaScheduleAdd

    Dim strConn As New OleDb.OleDbConnection(ConnectionString)
    Dim cmdSQL As OleDbCommand = strConn.CreateCommand
    Dim dr As OleDbDataReader

    ''' <summary>
    ''' Written unchanged into the TimeDiv column of every inserted row. It stays 0 unless something
    ''' outside the form sets it before OK is pressed.
    ''' </summary>
    Public TimeDiv As Integer = 0

    Dim blnTimeAdd As Boolean = False

    Private Sub frmZalmeriaScheduleAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()
            ' Both combos get the same TB_BellDiv rows in the same order, so index 0 is the same
            ' bell in each.
            cmdSQL.CommandText = "SELECT BellDivIdx, BellName FROM TB_BellDiv "
            dr = cmdSQL.ExecuteReader
            cboBellStart01.Items.Clear()
            cboBellEnd01.Items.Clear()
            If dr.HasRows Then
                Do While dr.Read
                    cboBellStart01.Items.Add(New clsMyList(dr("BellName"), dr("BellDivIdx")))
                    cboBellEnd01.Items.Add(New clsMyList(dr("BellName"), dr("BellDivIdx")))
                Loop
            End If
            dr.Close()
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try

        ' These run after Finally, outside the Try. They set defaults once the connection is
        ' closed.
        cboBellStart01.SelectedIndex = 0
        cboBellEnd01.SelectedIndex = 0

        ' The period count is SelectedIndex + 1, so index 5 makes the default six periods.
        cboTimeLink01.SelectedIndex = 5

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try


            ' Weekday numbers run from 0 for Sunday to 6 for Saturday. That number is stored as
            ' TableWeekday.
            For WeekNum As Integer = 0 To 6
                Select Case WeekNum
                    Case 0
                        If chkSun01.Checked Then
                            DataAdd(WeekNum)
                        End If
                    Case 1
                        If chkMon01.Checked Then
                            DataAdd(WeekNum)
                        End If
                    Case 2
                        If chkTue01.Checked Then
                            DataAdd(WeekNum)
                        End If
                    Case 3
                        If chkWed01.Checked Then
                            DataAdd(WeekNum)
                        End If
                    Case 4
                        If chkThu01.Checked Then
                            DataAdd(WeekNum)
                        End If
                    Case 5
                        If chkFri01.Checked Then
                            DataAdd(WeekNum)
                        End If
                    Case 6
                        If chkSat01.Checked Then
                            DataAdd(WeekNum)
                        End If
                End Select
            Next

            ' DataAdd catches its own exceptions, so a failed insert does not stop the remaining
            ' weekdays or this OK result.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub DataAdd(ByVal WeekNum As Integer)

        Dim ZalmeriaTime As Date = Me.dtpClassStart01.Value
        Dim ClassLong As Integer
        ' The class length is computed once from the two pickers and reused for every period of
        ' this weekday.
        ClassLong = DateDiff(DateInterval.Minute, dtpClassStart01.Value, dtpClassEnd01.Value)

        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()


            ' OleDb binds parameters by position rather than by name, so the Add order must match
            ' the column order in the VALUES list. The values set here are placeholders that the
            ' loop overwrites before each ExecuteNonQuery.
            With cmdSQL.Parameters
                .Clear()
                .Add("@TimeDiv", OleDbType.Integer).Value = Me.TimeDiv
                .Add("@TableWeekday", OleDbType.Integer).Value = WeekNum
                .Add("@TableTime", OleDbType.Date).Value = Now
                .Add("@StartOrStop", OleDbType.Boolean).Value = True
                .Add("@BellDivIdx", OleDbType.Integer).Value = 1
            End With

            ' CommandText is replaced here because cmdSQL still holds the SELECT that the Load
            ' handler ran.
            cmdSQL.CommandText = "INSERT INTO TB_TimeTable(TimeDiv, TableWeekday, TableTime, StartOrStop, BellDivIdx) VALUES(@TimeDiv, @TableWeekday, @TableTime, @StartOrStop, @BellDivIdx) "

            ' Each pass inserts a start row and, unless chkIsRest01 is checked, an end row.
            ' Example: start 09:00, end 09:50, rest minute 10, index 1 gives start 09:00, end
            ' 09:50, start 10:00, end 10:50.
            For i As Integer = 0 To Me.cboTimeLink01.SelectedIndex

                cmdSQL.Parameters("@TableTime").Value = ZalmeriaTime
                cmdSQL.Parameters("@StartOrStop").Value = True
                cmdSQL.Parameters("@BellDivIdx").Value = CType(cboBellStart01.SelectedItem, clsMyList).CodeData
                cmdSQL.ExecuteNonQuery()
                ' The time advances by the class length even when no end row is written. With rest
                ' checked, start rows are therefore spaced exactly one class length apart.
                ZalmeriaTime = ZalmeriaTime.AddMinutes(ClassLong)

                If Not Me.chkIsRest01.Checked Then
                    cmdSQL.Parameters("@TableTime").Value = ZalmeriaTime
                    cmdSQL.Parameters("@StartOrStop").Value = False
                    cmdSQL.Parameters("@BellDivIdx").Value = CType(cboBellEnd01.SelectedItem, clsMyList).CodeData
                    cmdSQL.ExecuteNonQuery()
                    ' Only the minute component of the rest picker is used, so the rest time
                    ' counts as 0 to 59 minutes.
                    ZalmeriaTime = ZalmeriaTime.AddMinutes(Me.dtpRestTime01.Value.Minute)
                End If
            Next


        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub dtpClassStart_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpClassStart01.ValueChanged

        ' Moving the start past the end pushes the end to start plus 50 minutes. That assignment
        ' fires dtpClassEnd_ValueChanged, which recalculates before the CalLearnTime01 call below.
        If Me.dtpClassStart01.Value > Me.dtpClassEnd01.Value Then
            Me.dtpClassEnd01.Value = Me.dtpClassStart01.Value.AddMinutes(50)
        End If

        CalLearnTime01()
    End Sub

    Private Sub dtpClassEnd_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpClassEnd01.ValueChanged

        ' When the end is before the start, the end is reset to the start. That re-fires this
        ' handler with equal values, which take the Else branch and show a 0-minute class.
        If Me.dtpClassStart01.Value > Me.dtpClassEnd01.Value Then
            MsgBox("수업 마침 시간이 수업 시작 시간 이 전일 수 없습니다.", MsgBoxStyle.Exclamation)
            Me.dtpClassEnd01.Value = Me.dtpClassStart01.Value
        Else
            CalLearnTime01()
        End If

    End Sub

    Private Sub CalLearnTime01()

        ' The class length in whole minutes, e.g. 09:00 to 09:50 shows 50.
        Me.lblLearnTime01.Text = "(" & DateDiff(DateInterval.Minute, dtpClassStart01.Value, dtpClassEnd01.Value) & "분 수업)"

        ' 일정 계획 메시지를 생성한다.
        ViewHelpMessage01()
    End Sub

    Private Sub chkIsRest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkIsRest01.CheckedChanged
        ' With no rest period the rest picker is disabled, since DataAdd and the summary both
        ' ignore it.
        If chkIsRest01.Checked = True Then
            Me.dtpRestTime01.Enabled = False
        Else
            Me.dtpRestTime01.Enabled = True
        End If

        ' 일정 계획 메시지를 생성한다.
        ViewHelpMessage01()
    End Sub

    Private Sub chkSun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSun01.CheckedChanged
        ' If this uncheck left no weekday selected, the box is checked again. That re-fires this
        ' handler, which now passes validation and refreshes the summary.
        If Not ValidCheckWeek() Then
            chkSun01.Checked = True
        End If
    End Sub

    Private Sub chkMon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMon01.CheckedChanged
        If Not ValidCheckWeek() Then
            chkMon01.Checked = True
        End If
    End Sub

    Private Sub chkTue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTue01.CheckedChanged
        If Not ValidCheckWeek() Then
            chkTue01.Checked = True
        End If
    End Sub

    Private Sub chkWed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkWed01.CheckedChanged
        If Not ValidCheckWeek() Then
            chkWed01.Checked = True
        End If
    End Sub

    Private Sub chkThu_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThu01.CheckedChanged
        If Not ValidCheckWeek() Then
            chkThu01.Checked = True
        End If
    End Sub

    Private Sub chkFri_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFri01.CheckedChanged
        If Not ValidCheckWeek() Then
            chkFri01.Checked = True
        End If
    End Sub

    Private Sub chkSat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSat01.CheckedChanged
        If Not ValidCheckWeek() Then
            chkSat01.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Returns False, after warning the user, only when all seven weekday boxes are unchecked.
    ''' Otherwise it refreshes the summary and returns True.
    ''' </summary>
    Private Function ValidCheckWeek() As Boolean

        If chkSun01.Checked = False And chkMon01.Checked = False And chkTue01.Checked = False And chkWed01.Checked = False And chkThu01.Checked = False And chkFri01.Checked = False And chkSat01.Checked = False Then
            MsgBox("수업 적용 요일은 최소 하나를 선택하여야 합니다.", MsgBoxStyle.Exclamation)
            ValidCheckWeek = False
        Else
            ViewHelpMessage01()
            ValidCheckWeek = True
        End If

    End Function

    Private Sub ViewHelpMessage01()

        Dim strMessage As String = ""

        Dim ClassTtime As Integer
        ' This uses the same minute difference as DataAdd, so the summary matches what will be
        ' inserted.
        ClassTtime = DateDiff(DateInterval.Minute, dtpClassStart01.Value, dtpClassEnd01.Value)

        ' The tt format gives the AM/PM designator, and hh gives the 12-hour clock.
        strMessage += "첫 수업이 " & dtpClassStart01.Value.ToString("tt hh시 mm분") & "에 시작하여 " & ClassTtime & "분 수업에 "

        If chkIsRest01.Checked Then
            strMessage += "쉬는 시간이 없으며, "
        Else
            strMessage += dtpRestTime01.Value.Minute & "분 쉬는 시간이며, "
        End If

        If cboTimeLink01.SelectedIndex = 0 Then
            strMessage += "1교시 설정(반복 없음) 입니다. "
        Else
            strMessage += Me.cboTimeLink01.SelectedIndex + 1 & "회(" & Me.cboTimeLink01.SelectedIndex + 1 & "교시) 반복되는 설정입니다. "
        End If

        ' When all seven days are checked, a single phrase replaces the list of days.
        If chkSun01.Checked And chkMon01.Checked And chkTue01.Checked And chkWed01.Checked And chkThu01.Checked And chkFri01.Checked And chkSat01.Checked Then
            strMessage += "수업은 주7일 모두 있습니다. "
        Else
            Dim WeekDayCount As Integer = 0
            strMessage += "수업 요일은"

            If chkSun01.Checked Then
                strMessage += " 일,"
                WeekDayCount += 1
            End If

            If chkMon01.Checked Then
                strMessage += " 월,"
                WeekDayCount += 1
            End If

            If chkTue01.Checked Then
                strMessage += " 화,"
                WeekDayCount += 1
            End If

            If chkWed01.Checked Then
                strMessage += " 수,"
                WeekDayCount += 1
            End If

            If chkThu01.Checked Then
                strMessage += " 목,"
                WeekDayCount += 1
            End If

            If chkFri01.Checked Then
                strMessage += " 금,"
                WeekDayCount += 1
            End If

            If chkSat01.Checked Then
                strMessage += " 토,"
                WeekDayCount += 1
            End If

            ' Each checked day is appended with a trailing comma, and this removes the last one.
            ' Example: Monday and Wednesday give " 월, 수" and a count of 2.
            strMessage = strMessage.TrimEnd(",")
            strMessage += "요일로 주 " & WeekDayCount & "일입니다. "
        End If

        Dim limitZalmeria01 As Date = dtpClassStart01.Value
        ' This mirrors the DataAdd loop but adds no rest after the last period, so the result is
        ' the end of the final class. Example: 09:00 start, 50-minute class, 10-minute rest, index
        ' 1 gives 09:50, then 10:00, then 10:50.
        For i As Integer = 0 To Me.cboTimeLink01.SelectedIndex
            limitZalmeria01 = limitZalmeria01.AddMinutes(ClassTtime)
            If Not i = cboTimeLink01.SelectedIndex Then
                If Not chkIsRest01.Checked Then
                    limitZalmeria01 = limitZalmeria01.AddMinutes(dtpRestTime01.Value.Minute)
                End If
            End If
        Next

        strMessage += "수업의 최종 마치는 시간은 " & limitZalmeria01.ToString("tt hh시 mm분") & "입니다."

        Me.lblScheduleMent01.Text = strMessage
    End Sub

    ''' <summary>
    ''' Any change to the rest picker refreshes the summary. Only its minute part affects the text.
    ''' </summary>
    Private Sub dtpRestTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpRestTime01.ValueChanged
        ViewHelpMessage01()
    End Sub

    ''' <summary>
    ''' Changing the period count refreshes both the repeat text and the computed final end time.
    ''' </summary>
    Private Sub cboTimeLink_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTimeLink01.SelectedIndexChanged
        ViewHelpMessage01()
    End Sub

End Class
