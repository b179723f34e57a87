' Drives the bell side of the main window. On each Timer1 tick it redraws the clock images, and on
' the first tick of a new minute it looks in lvToday for an item due now and passes that item's
' bell index to SoundCall. SoundCall resolves the index to a file in lvBell and starts a
' background thread whose only job is to marshal PlayerPlay onto the window's thread, where the
' player, the progress bar and NowPlaying are used. NowPlaying and TestPlaying are shared by the
' tick, the preview button and PlayerStop, and the tick ends playback at the clip's end or at the
' fixed bell time. Other handlers edit the bell list in the database, save option checkboxes to
' My.Settings and swap hover images.
Option Explicit On

Imports System.Data.OleDb
Imports System.Diagnostics
Imports System.IO
Imports System.Threading

Imports Microsoft.DirectX.AudioVideoPlayback
Imports WaveLib.AudioMixer
Imports NControlLibrary3

Partial Public Class frmZalmeriaMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the bell editor for the selected bell, using the third column as its index, and
    ''' reloads the bell list only when the dialog returns OK.
    ''' </summary>
    Private Sub lvBell_DoubleClick(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles lvBell.DoubleClick

        If lvBell.SelectedItems.Count = 0 Then
            MsgBox("벨 소리를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim fBell As New TalriLin.frmBellAdd
            fBell.BellDivIdx = lvBell.SelectedItems(0).SubItems(2).Text
            If fBell.ShowDialog = DialogResult.OK Then
                UpdateBellDiv()
            End If
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnBellRemove_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles btnBellRemove.Click

        If lvBell.SelectedItems.Count = 0 Then
            MsgBox("벨 소리를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Index 1 is the default bell; the reassignment below points orphaned timetable rows at
        ' it, so it must never be deleted itself. The column text is compared to the number
        ' through implicit conversion.
        If lvBell.SelectedItems(0).SubItems(2).Text = 1 Then
            MsgBox("기본 벨은 삭제할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If MsgBox("선택한 벨소리를 삭제하시겠습니까?" + ControlChars.CrLf + _
                  "해당 벨소리 삭제시 삭제된 벨소리를 사용하는 시간은 기본 벨로 초기화됩니다.", _
                  MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor
            strConn.Open()
            ' One @BellDivIdx parameter is set once and serves both statements that follow, so it
            ' must not be cleared between them.
            Dim mParameters As OleDbParameterCollection = cmdSQL.Parameters
            With mParameters
                .Clear()
                .Add("@BellDivIdx", OleDbType.Integer).Value = lvBell.SelectedItems(0).SubItems(2).Text
            End With
            ' Timetable rows are moved to bell 1 before the bell row is deleted, so no timetable
            ' row is left referring to a missing bell.
            cmdSQL.CommandText = "UPDATE TB_TimeTable SET BellDivIdx=1 WHERE BellDivIdx=@BellDivIdx "
            cmdSQL.ExecuteNonQuery()
            cmdSQL.CommandText = "DELETE FROM TB_BellDiv WHERE BellDivIdx=@BellDivIdx "
            cmdSQL.ExecuteNonQuery()
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Cursor = Cursors.Default
        End Try

        ' Runs after the Finally block even when a statement failed, so the list always shows what
        ' the database now holds.
        UpdateBellDiv()
    End Sub

    Private Sub btnBellPlay_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles btnBellPlay.Click

        If lvBell.SelectedItems.Count = 0 Then
            MsgBox("벨 소리를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' TestPlaying makes the button a toggle: the first click starts a preview and relabels the
        ' button, the next click stops it. The preview calls PlayerPlay directly, because this
        ' handler already runs on the window's thread.
        If TestPlaying = False Then
            TestPlaying = True
            btnBellPlay.Text = "멈춤"
            PlayerPlay(lvBell.SelectedItems(0).SubItems(1).Text)
        Else
            TestPlaying = False
            btnBellPlay.Text = "듣기"
            PlayerStop()
        End If
    End Sub

    Private Sub lblBanner_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs)
        ' Each banner label handler only passes a fixed address to DF.fnViewWebPage.
        DF.fnViewWebPage("http://www.vendor.example")
    End Sub

    Private Sub lblBnVelsaza_Click(ByVal sender As System.Object, _
          ByVal e As System.EventArgs)
        DF.fnViewWebPage("http://vendorsoft.example/web/n_edu3000/n_edu3000_01")
    End Sub

    Private Sub lblBnSooPlus_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
        DF.fnViewWebPage("http://vendorsoft.example/web/n_sooplus/n_sooplus_01")
    End Sub

    Private Sub lblBnEduhigh_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
        DF.fnViewWebPage("http://vendorsoft.example/web/n_eduhiup/n_eduhiup_01")
    End Sub

    Private Sub lblBnFreeedu_Click(ByVal sender As System.Object, _
          ByVal e As System.EventArgs)
        DF.fnViewWebPage("http://vendorsoft.example/web/n_freeedu/n_freeedu_01")
    End Sub

    Private Sub lblBnAion_Click(ByVal sender As System.Object, _
         ByVal e As System.EventArgs)
        DF.fnViewWebPage("http://vendorsoft.example/web/n_aion/n_aion_01")
    End Sub

    Private Sub lblBnAdmong_Click(ByVal sender As System.Object, _
         ByVal e As System.EventArgs)
        DF.fnViewWebPage("http://ads.vendor.example/")
    End Sub

    Private Sub lblBnVelsazaMusic_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs)
        DF.fnViewWebPage("http://vendorsoft.example/")
    End Sub

    Private Sub lblBnPangPang_Click(ByVal sender As System.Object, _
         ByVal e As System.EventArgs)
        DF.fnViewWebPage("http://vendorsoft.example/web/n_velsaza_pangpang/n_velsaza_pangpang_01")
    End Sub

    Private Sub lblBnHealthPro_Click(ByVal sender As System.Object, _
         ByVal e As System.EventArgs)
        DF.fnViewWebPage("http://vendorsoft.example/")
    End Sub

    ''' <summary>
    ''' Runs as independent Try blocks, so a failure in the clock display does not stop the schedule
    ''' check, the tray start-up or the playback status from running on the same tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim strCurrentTimeY As String = String.Empty
        Dim strCurrentTimeM As String = String.Empty
        Dim strCurrentTimeD As String = String.Empty
        Dim strCurrentTimeH As String = String.Empty
        Dim strCurrentTimeN As String = String.Empty
        Dim strCurrentTimeS As String = String.Empty
        ' The minute whose schedule has been checked.
        Static intCheckedMinute As Integer = -1

        Try
            'Update current time
            lblCurrentTime.Text = Now.ToString("yyyy년 MM월 dd일 HH시 mm분 ss초")
            ' Padding guarantees the fixed number of characters that the Chars indexes below read,
            ' so 9 becomes "09" and both digits exist.
            strCurrentTimeY = Now.Year.ToString.PadLeft(4, "0")
            strCurrentTimeM = Now.Month.ToString.PadLeft(2, "0")
            strCurrentTimeD = Now.Day.ToString.PadLeft(2, "0")
            strCurrentTimeH = Now.Hour.ToString.PadLeft(2, "0")
            strCurrentTimeN = Now.Minute.ToString.PadLeft(2, "0")
            strCurrentTimeS = Now.Second.ToString.PadLeft(2, "0")

            lblYear1000.Image = imgDateNum(Integer.Parse(strCurrentTimeY.Chars(0)))
            lblYear100.Image = imgDateNum(Integer.Parse(strCurrentTimeY.Chars(1)))
            lblYear10.Image = imgDateNum(Integer.Parse(strCurrentTimeY.Chars(2)))
            lblYear1.Image = imgDateNum(Integer.Parse(strCurrentTimeY.Chars(3)))

            lblMonth10.Image = imgDateNum(Integer.Parse(strCurrentTimeM.Chars(0)))
            lblMonth1.Image = imgDateNum(Integer.Parse(strCurrentTimeM.Chars(1)))
            lblDay10.Image = imgDateNum(Integer.Parse(strCurrentTimeD.Chars(0)))
            lblDay1.Image = imgDateNum(Integer.Parse(strCurrentTimeD.Chars(1)))

            lblWeekDay.Image = imgWeekDay(Now.DayOfWeek)

            ' Each digit character becomes an image index; for 09:05:07 the hour labels show
            ' images 0 and 9, the minutes 0 and 5, and the seconds 0 and 7.
            lblTimeHour10.Image = imgTime.Images(Integer.Parse(strCurrentTimeH.Chars(0)))
            lblTimeHour1.Image = imgTime.Images(Integer.Parse(strCurrentTimeH.Chars(1)))
            lblTimeMin10.Image = imgTime.Images(Integer.Parse(strCurrentTimeN.Chars(0)))
            lblTimeMin1.Image = imgTime.Images(Integer.Parse(strCurrentTimeN.Chars(1)))
            lblTimeSec10.Image = imgTime.Images(Integer.Parse(strCurrentTimeS.Chars(0)))
            lblTimeSec1.Image = imgTime.Images(Integer.Parse(strCurrentTimeS.Chars(1)))
        Catch ex As Exception
            ErrorReports(Me.Text + ":CurrentTimeSet", ex.Message, ex.StackTrace)
        End Try

        Try
            If ZalmeriaStart = True Then
                'Check schedule
                ' The schedule is checked on the first tick of each minute: at second 0, or just
                ' after it when the timer runs late. Each item's Tag holds minutes since midnight,
                ' so 09:40 matches 580.
                If Now.Minute <> intCheckedMinute Then
                    intCheckedMinute = Now.Minute
                    For Each lvSchedule As ListViewItem In lvToday.Items
                        ' For example, 13:25 gives 13 * 60 + 25 = 805, which is compared with each
                        ' item's Tag.
                        Dim intCurrentTime As Integer = Now.Hour * 60 + Now.Minute
                        If CInt(lvSchedule.Tag) = intCurrentTime Then
                            SoundCall(CInt(lvSchedule.SubItems(3).Text))
                            lvSchedule.Remove()
                            ' The loop stops at the first match and removes it, so at most one
                            ' bell rings per minute even if several items carry the same Tag.
                            Exit For
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            ErrorReports(Me.Text + "-4", ex.Message, ex.StackTrace)
        End Try

        Try
            ' StartUpStatus is set on the first tick only, so hiding to the tray happens once
            ' after start-up and never again on later ticks.
            If StartUpStatus = False Then
                StartUpStatus = True
                If My.Settings.IS_START_ON_TRAY = True Then
                    NotifyIcon1.Visible = True
                    Visible = False
                End If
            End If
        Catch ex As Exception
            ErrorReports(Me.Text + ":StartUpStatus", ex.Message, ex.StackTrace)
        End Try

        Try
            'Update Timetable List
            Try
                ' Both refresh tests need a tick that falls in second 0. At 04:00:00 both are
                ' true, so the list is rebuilt twice in that tick.
                If Now.Hour = 4 And Now.Minute = 0 And Now.Second = 0 Then
                    UpdateTimetableList()
                End If
                If Now.Minute Mod 10 = 0 And Now.Second = 0 Then
                    UpdateTimetableList()
                End If
            Catch ex As Exception
                ErrorReports(Me.Text + ":UpdateTimeTableList", ex.Message, ex.StackTrace)
            End Try

            Try
                If NowPlaying = True Then
                    'Auto Mute Control
                    If My.Settings.IS_AUTO_MUTE = True Then
                        mMixers.Lines(0).Mute = False
                    End If

                    lblStatus.Text = "알리미벨 벨 작동 중입니다."
                    pnlRemindTime.Visible = False


                    ' The progress bar accepts only values up to its Maximum, so updates stop once
                    ' the position passes the capped length.
                    If CInt(Player.CurrentPosition) <= pgbBell.Maximum Then
                        pgbBell.Value = Player.CurrentPosition
                        If chkCrossFade.Checked = True Then
                            Dim nIntervalTime As Integer = 0
                            Dim nTemp As Integer = 0
                            nIntervalTime = pgbBell.Maximum - pgbBell.Value
                            ' Cross-fade lowers the volume over the last six seconds. With
                            ' PLAYER_VOLUME 80 and 3 seconds left, the value is (80 - 100 - 3 *
                            ' 10) * 100 = -5000. The clamp keeps it at -10000 or above.
                            If nIntervalTime < 6 Then
                                nTemp = My.Settings.PLAYER_VOLUME - 100
                                nTemp = nTemp - ((6 - nIntervalTime) * 10)
                                nTemp = nTemp * 100
                                If nTemp < -10000 Then nTemp = -10000
                                Player.Volume = nTemp
                            End If
                        End If
                    End If
                    ' Playback ends when the whole-number position reaches the duration, or, when
                    ' a fixed bell time is set, when it reaches that many seconds.
                    If CInt(Player.CurrentPosition) = CInt(Player.Duration) Or _
                    (My.Settings.SAME_BELL_TIME > 0 And CInt(Player.CurrentPosition) = My.Settings.SAME_BELL_TIME) Then
                        PlayerStop()
                        ' A preview that ends by itself leaves its button ready to play again.
                        TestPlaying = False
                        btnBellPlay.Text = "듣기"
                        Player.Volume = (My.Settings.PLAYER_VOLUME - 100) * 100
                    End If
                Else
                    If NowPlaying = False Then
                        'Auto Mute Control
                        If My.Settings.IS_AUTO_MUTE = True Then
                            mMixers.Lines(0).Mute = True
                            ' The mixer volume scales the saved percentage into the mixer range.
                            ' With intMaxVolume 1000, intMinVolume 0 and PLAYER_VOLUME 80, it is
                            ' 1000 / 100 * 80 + 0 = 800.
                            mMixers.Lines(0).Volume = intMaxVolume / 100 * My.Settings.PLAYER_VOLUME + intMinVolume
                        End If
                    End If

                    Dim intRemindTimeMin As Integer = 0
                    Dim intRemindTimeSec As Integer = 0
                    If lvToday.Items.Count > 0 Then
                        ' The countdown targets today's date plus the time text of the first item
                        ' in lvToday.
                        intRemindTimeMin = DateDiff(DateInterval.Minute, Now, CDate(Now.ToString("yyyy-MM-dd " + lvToday.Items(0).SubItems(1).Text)))
                        intRemindTimeSec = DateDiff(DateInterval.Second, Now, CDate(Now.ToString("yyyy-MM-dd " + lvToday.Items(0).SubItems(1).Text)))
                        ' The whole minutes are removed from the total seconds, then one is added.
                        ' With 100 seconds left, the minutes are 1 and the seconds are (100 - 60 +
                        ' 1) Mod 60 = 41.
                        intRemindTimeSec = (intRemindTimeSec - intRemindTimeMin * 60 + 1) Mod 60
                    End If
                    If ZalmeriaStart = True Then
                        If lvToday.Items.Count > 0 Then
                            lblStatus.Text = "다음 알림 스케줄은 " + lvToday.Items(0).SubItems(1).Text + " 입니다."
                            txtRemindTime.Text = intRemindTimeMin.ToString + "분 " + intRemindTimeSec.ToString.PadLeft(2, "0") + "초"
                            pnlRemindTime.Visible = True
                        Else
                            lblStatus.Text = "다음 알림 스케줄이 없습니다."
                            txtRemindTime.Text = "00분 00초"
                            pnlRemindTime.Visible = False
                        End If
                    Else
                        lblStatus.Text = "알리미가 시작되지 않았습니다."
                        txtRemindTime.Text = "00분 00초"
                        pnlRemindTime.Visible = False
                    End If
                End If
            Catch ex As Exception
                ErrorReports(Me.Text + "-3", ex.Message, ex.StackTrace)
            End Try
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the timer's thread, picks the bell file and hands playback to a new thread. It
    ''' returns silently when the resolved file does not exist.
    ''' </summary>
    Private Sub SoundCall(ByVal BellDivIdx As Short)
        Try
            For Each SoundFileSearch As ListViewItem In lvBell.Items
                ' The column text is compared with the Short index through implicit conversion,
                ' and the first matching row wins.
                If SoundFileSearch.SubItems(2).Text = BellDivIdx Then
                    PlayerFilename = SoundFileSearch.SubItems(1).Text
                    Exit For
                End If
            Next
            ' If no bell matches BellDivIdx, PlayerFilename keeps the file from the previous call.
            ' The sample file is used only while the field is still empty.
            If PlayerFilename.Length = 0 Then PlayerFilename = Application.StartupPath + "\data\sample.mp3"
            If File.Exists(PlayerFilename) = False Then Exit Sub
            ' The thread runs the argumentless PlayerPlay, which reads PlayerFilename, so the
            ' field must be set before Start. Being a background thread, it does not keep the
            ' process alive on exit.
            Dim PlaySound As New Thread(AddressOf PlayerPlay)
            PlaySound.IsBackground = True
            PlaySound.Name = "PlaySound"
            PlaySound.Start()
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
            MsgBox(Me.Text)
        End Try
    End Sub


    ''' <summary>
    ''' This overload exists so PlayerPlay can be used as a thread start without arguments. It
    ''' hands the file to the window's thread, which owns the player and the controls.
    ''' </summary>
    Private Sub PlayerPlay()
        Try
            Me.Invoke(New Action(Of String)(AddressOf PlayerPlay), PlayerFilename)
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Any sound still playing is stopped first, so starting a new bell always replaces the current
    ''' one. The progress bar is sized to the length the tick will actually play.
    ''' </summary>
    Private Sub PlayerPlay(ByVal SoundFile As String)
        Try
            'Playing Stop
            PlayerStop()

            'if can not find player file then exit function
            If File.Exists(SoundFile) = False Then Exit Sub

            Player.Open(SoundFile)
            pgbBell.Value = 0
            ' The progress maximum is the fixed bell time only when the clip is longer than it. A
            ' 40-second clip with SAME_BELL_TIME 30 gets a maximum of 30; with SAME_BELL_TIME 0,
            ' it gets the clip's full duration.
            If My.Settings.SAME_BELL_TIME > 0 AndAlso Player.Duration > My.Settings.SAME_BELL_TIME Then
                pgbBell.Maximum = My.Settings.SAME_BELL_TIME
            Else
                pgbBell.Maximum = Player.Duration
            End If
            Player.Play()
            ' NowPlaying is set only after Play succeeds. If Open or Play throws, the flag stays
            ' False and the tick shows the idle status.
            NowPlaying = True
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    ''' <summary>
    ''' Stops the player only while NowPlaying is set, so calling it when nothing plays does
    ''' nothing. The tick, the preview button and PlayerPlay all call it.
    ''' </summary>
    Private Sub PlayerStop()
        Try
            If NowPlaying Then
                Player.Stop()
                NowPlaying = False
            End If
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub cboTimeDiv_SelectedIndexChanged(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles cboTimeDiv.SelectedIndexChanged
        ' FormLoadComplete keeps the index changes made while the form is being filled from being
        ' saved or from triggering list rebuilds.
        If FormLoadComplete = False Then Exit Sub
        Try
            My.Settings.TIME_DIV = cboTimeDiv.SelectedIndex
            UpdateWeekdayList()
            UpdateTimetableList()
        Catch ex As Exception
            ' Any failure in saving or in either rebuild shows this same fixed message; the
            ' exception itself is not reported.
            MsgBox("윈도우즈 비스타 사용할 경우 레지스트리 설정을 변경하셔야 합니다." + vbCrLf + _
            "자세한 내용은 알리미벨 홈페이지를 참고해 주세요.", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub chkStartOnBootup_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles chkStartOnBootup.CheckedChanged
        Try
            My.Settings.IS_START_ON_BOOTUP = chkStartOnBootup.Checked

            If My.Settings.IS_START_ON_BOOTUP = True Then
                ' Writes the executable's path under the name TalriLin into srk when turned on,
                ' and an empty string when turned off.
                srk.SetValue("TalriLin", Application.StartupPath + "\TalriLin.exe")
            Else
                srk.SetValue("TalriLin", "")
            End If
        Catch ex As Exception
            MsgBox("윈도우 시작시 자동 실행 옵션을 설정하기에 권한이 부족합니다." + vbCrLf + _
            "(관리자 권한으로 실행 또는 제어판의 사용자 설정에서 계정 컨트롤 권한을 변경하셔야 합니다.)", MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub chkStartOnReady_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles chkStartOnReady.CheckedChanged
        Try
            My.Settings.IS_START_ON_READY = chkStartOnReady.Checked
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub chkStartOnTray_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles chkStartOnTray.CheckedChanged
        Try
            My.Settings.IS_START_ON_TRAY = chkStartOnTray.Checked
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub


    Private Sub AutoMute()
        Try
            If My.Settings.IS_AUTO_MUTE = True Then
                mMixers.Lines(0).Mute = True
            Else
                mMixers.Lines(0).Mute = False
            End If
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub chkSameBellTime_CheckedChanged(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles chkSameBellTime.CheckedChanged
        If FormLoadComplete = False Then Exit Sub
        If chkSameBellTime.Checked Then
            Dim fSbt As New frmSameBellTime
            If fSbt.ShowDialog = DialogResult.OK Then
                ' The picker's minutes and seconds become a single count of seconds, so 1:30 is
                ' stored as 90 and shown in the checkbox text.
                My.Settings.SAME_BELL_TIME = fSbt.dtpBellTime.Value.Second + _
            fSbt.dtpBellTime.Value.Minute * 60
                chkSameBellTime.Text = "벨 시간 고정(" & _
                  My.Settings.SAME_BELL_TIME & "초)"
            Else
                ' Unchecking here raises CheckedChanged again and runs the else branch, which sets
                ' the same zero and label a second time.
                chkSameBellTime.Checked = False
                My.Settings.SAME_BELL_TIME = 0
                chkSameBellTime.Text = "벨 시간 고정"
            End If
        Else
            My.Settings.SAME_BELL_TIME = 0
            chkSameBellTime.Text = "벨 시간 고정"
        End If
    End Sub

    ''' <summary>
    ''' Each icon swaps between the same index in imgButtonOver and imgButton: 0 start, 1 stop, 2
    ''' alert, 3 tray, 4 exit.
    ''' </summary>
    Private Sub iconStart_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconStart.MouseEnter
        iconStart.Image = imgButtonOver.Images(0)
    End Sub

    Private Sub iconStart_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconStart.MouseLeave
        iconStart.Image = imgButton.Images(0)
    End Sub

    Private Sub iconStop_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconStop.MouseEnter
        iconStop.Image = imgButtonOver.Images(1)
    End Sub

    Private Sub iconStop_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconStop.MouseLeave
        iconStop.Image = imgButton.Images(1)
    End Sub

    Private Sub iconAlert_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconAlert.MouseEnter
        iconAlert.Image = imgButtonOver.Images(2)
    End Sub

    Private Sub iconAlert_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconAlert.MouseLeave
        iconAlert.Image = imgButton.Images(2)
    End Sub

    Private Sub iconTray_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconTray.MouseEnter
        iconTray.Image = imgButtonOver.Images(3)
    End Sub

    Private Sub iconTray_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconTray.MouseLeave
        iconTray.Image = imgButton.Images(3)
    End Sub

    Private Sub iconExit_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconExit.MouseEnter
        iconExit.Image = imgButtonOver.Images(4)
    End Sub

    Private Sub iconExit_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iconExit.MouseLeave
        ' The count check avoids indexing an empty image list; when it is empty, the hover image
        ' stays in place.
        If Not (imgButton.Images.Count <= 0) Then
            iconExit.Image = imgButton.Images(4)
        End If
    End Sub

End Class
