' Loads the main bell form and fills its schedule views from the timetable database. On load, the
' form restores its saved window bounds and shows the company details and the days left until the
' end date. It then opens the wave-out mixer, updates the weather and calls InitProgram.
' InitProgram applies the saved options and creates the audio player. It selects a bell set, then
' fills the bell list, today's upcoming bells and the seven weekday lists, in that order. The list
' builders all share strConn, cmdSQL and dr, so each one opens the connection and closes it in its
' Finally. Closing the window from the title bar hides the form unless the close is forced.
Imports WaveLib
Imports WaveLib.AudioMixer
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.IO

Imports NControlLibrary3

Partial Public Class frmZalmeriaMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form first loads; InitProgram is left to the end so that the labels,
    ''' mixer range and weather are already in place when the schedule is built.
    ''' </summary>
    Private Sub frmZalmeriaMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '팝업 설정
        My.Settings.PROGRAM_POPUP_SHOW_TODAY = DF_NOTICE.fnNewPopupCheck_XML("TALRILIN", My.Settings.PROGRAM_POPUP_SHOW_TODAY)
        ' Saved straight away so the popup choice survives even if a later step fails.
        My.Settings.Save()

        ' The normal size and position that FormCloseForce saved, once there are any.
        If My.Settings.SizeWidth > 0 Then
            Me.StartPosition = FormStartPosition.Manual
            Me.Location = New Point(My.Settings.LocationX, My.Settings.LocationY)
            Me.Size = New Size(My.Settings.SizeWidth, My.Settings.SizeHeight)
        End If
        ' Applied after the normal bounds, so restoring from maximized returns to the saved size
        ' and position.
        If My.Settings.MaxFormTF Then Me.WindowState = FormWindowState.Maximized

        Dim i As Integer
        Try
            lblProgramName.Text = "알리미벨 Ver." & Application.ProductVersion
            lblCompanyTitle.Text = VARS_COMPANY_TITLE
            lblCompanyName.Text = VARS_COMPANY_NAME
            lblCompanyNumber.Text = VARS_COMPANY_NUMBER
            lblCompanyCondition.Text = VARS_COMPANY_CONDITION
            lblCompanyItem.Text = VARS_COMPANY_ITEM
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
        '열람기간 계산
        '열람기간이 6일 이하일 경우는 주황색으로 표시
        '열람기간이 2일 이하일 경우는 빨간색으로 표시
        ' Counts the end date itself as a day. If the end date is tomorrow, DateDiff gives 1 and
        ' the label shows 2 days. If it is today, the label shows 1 day. 2 days or fewer is red, 3
        ' to 6 days is orange.
        i = DateDiff(DateInterval.Day, Now(), VARS_COMPANY_ENDDATE) + 1
        ' A past end date gives zero or a negative count, which lands in the red case.
        Select Case i
            Case Is < 3
                lblEndDate.Text = "남은기간 : " & i & "일"
                lblEndDate.ForeColor = Color.Red
            Case Is < 7
                lblEndDate.Text = "남은기간 : " & i & "일"
                lblEndDate.ForeColor = Color.Orange
            Case Else
                lblEndDate.Text = "남은기간 : " & i & "일"
                lblEndDate.ForeColor = Color.Black
        End Select

        ' A mixer failure only warns the user; loading goes on with intMinVolume and intMaxVolume
        ' left unset.
        Try
            ' Create a new mixer.
            mMixers = New Mixer(MixerType.WaveOut)

            ' Get the volume range of line 0.
            intMinVolume = mMixers.Lines(0).VolumeMin
            intMaxVolume = mMixers.Lines(0).VolumeMax

        Catch ex As Exception
            MsgBox("오디오 믹서를 초기화하는데 실패하였습니다." & vbNewLine & _
            "알리미벨이 정상 작동되지 않을 수 있습니다.", _
            MsgBoxStyle.Exclamation)
        End Try

        '날씨
        UpdateInfo_Weather()

        InitProgram()
    End Sub

    ''' <summary>
    ''' Every close passes through here unforced, so a user close only hides the window.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FormCloseForce(False, e)
    End Sub

    ''' <summary>
    ''' Stores the window geometry, then cancels a user close unless ForceTF is True. Closes the
    ''' system starts, such as a Windows shutdown, always go through.
    ''' </summary>
    Private Sub FormCloseForce(ByVal ForceTF As Boolean, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        If Me.WindowState = FormWindowState.Maximized Then
            My.Settings.MaxFormTF = True
        Else
            ' Bounds are saved only in the normal state, so a maximized window keeps the last
            ' normal bounds for the next start.
            My.Settings.MaxFormTF = False
            My.Settings.LocationX = Me.Location.X
            My.Settings.LocationY = Me.Location.Y
            My.Settings.SizeWidth = Me.Size.Width
            My.Settings.SizeHeight = Me.Size.Height
        End If
        My.Settings.Save()

        If e.CloseReason = CloseReason.UserClosing Then
            If Not ForceTF Then
                e.Cancel = True
                ProgramHidden()
            End If
        End If
    End Sub


    '프로그램 초기화 : 설정 전부 불러옴
    Private Sub InitProgram()
        ' Loads all saved options into the controls, builds the player and chooses the bell set
        ' that every list query filters on.
        Dim frmTimeDivAddDialog As frmTimeDivAdd

        Dim strInit As String

        Try
            '시작프로그램 설정
            chkStartOnBootup.Checked = My.Settings.IS_START_ON_BOOTUP
            chkStartOnReady.Checked = My.Settings.IS_START_ON_READY
            chkStartOnTray.Checked = My.Settings.IS_START_ON_TRAY

            '초기 벨 파일 설정
            BELL_FILE_DEFAULT = Application.StartupPath & "\data\sample.mp3"
            '플레이어 설정
            Try
                ' The player is created with the sample file from the data folder; everything
                ' below that plays or sets volume depends on it.
                Player = New Microsoft.DirectX.AudioVideoPlayback.Audio(BELL_FILE_DEFAULT, False)
            Catch ex As Exception
                If MsgBox("다이렉트X가 설치되지 않았습니다. 프로그램을 실행할수 없습니다." & vbNewLine & _
                   "다이렉트X를 설치하시겠습니까?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                    strInit = Application.StartupPath & "\directx\dxwebsetup.exe"
                    If File.Exists(strInit) Then
                        System.Diagnostics.Process.Start(Application.StartupPath & "\directx\dxwebsetup.exe")
                    Else
                        DF.fnViewWebPage("http://www.schoolbell.example/doc/down01.html")
                    End If

                End If
                ' Application.Exit returns to this method, so the error report below still runs,
                ' and the set-up that needs the player ends here.
                Application.Exit()

                ErrorReports(Me.Text, ex.Message, ex.StackTrace)
                Exit Sub
            End Try

            Try
                SetVolume()
            Catch ex As Exception
                ErrorReports(Me.Text, ex.Message, ex.StackTrace)
            End Try
            ' FormLoadComplete is set before any bell set is selected, so the selection changes
            ' made below see the form as loaded.
            chkCrossFade.Checked = My.Settings.CROSS_FADE

            If My.Settings.SAME_BELL_TIME > 0 Then
                chkSameBellTime.Checked = True
                chkSameBellTime.Text = "벨 시간 고정(" & My.Settings.SAME_BELL_TIME & "초)"
            Else
                chkSameBellTime.Text = "벨 시간 고정"
            End If
            FormLoadComplete = True

            ' The saved TIME_DIV is an index into the combo. If it is past the end, the first set
            ' is used: with 3 sets, a saved value of 3 selects index 0.
            UpdateTimeDiv()

            Try
                If cboTimeDiv.Items.Count > 0 Then
                    If cboTimeDiv.Items.Count <= My.Settings.TIME_DIV Then
                        cboTimeDiv.SelectedIndex = 0
                    Else
                        cboTimeDiv.SelectedIndex = My.Settings.TIME_DIV
                    End If
                Else
                    cboTimeDiv.Enabled = False
                    ' With no bell sets, the user must create one. Cancel is disabled, and once
                    ' the dialog returns OK the new set, added last, is selected.
                    MsgBox("벨 구성이 없습니다. 구성을 추가해 주세요.", MsgBoxStyle.Exclamation)
                    Try
                        frmTimeDivAddDialog = New frmTimeDivAdd
                        frmTimeDivAddDialog.txtTimeDiv.Text = "벨 기본 구성"
                        frmTimeDivAddDialog.btnCancel.Enabled = False

                        If (frmTimeDivAddDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                            UpdateTimeDiv()
                            cboTimeDiv.Enabled = True
                            cboTimeDiv.SelectedIndex = cboTimeDiv.Items.Count - 1
                        End If
                    Catch ex As Exception
                        ErrorReports(Me.Text, ex.Message, ex.StackTrace)
                    End Try
                End If
            Catch ex As Exception
                ErrorReports(Me.Text, ex.Message, ex.StackTrace)
            End Try

            ' UpdateBellDiv must run before UpdateTimetableList, because ValidFileCheck looks
            ' files up in lvBell.
            UpdateBellDiv()
            UpdateTimetableList()
            UpdateWeekdayList()
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try

        '시작과 동시에 벨을 울릴 것인지?
        Try
            ' The timer starts whatever the options say. Bells start on their own only when that
            ' option is on and some bell is still left today.
            Timer1.Start()
            If chkStartOnReady.Checked AndAlso Me.lvToday.Items.Count > 0 Then
                Call ZalmeriaStatusChange(True)
            End If
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try

        Try
            ' Only the major part of the OS version is read; 6 and above means Vista or later,
            ' where the mute checkbox gets an explanatory tooltip.
            Select Case CInt((My.Computer.Info.OSVersion).Split(".")(0))
                Case Is > 5
                    ToolTip1.SetToolTip(chkAutoMute, "윈도우즈 비스타, 7 버전에서는 음소거 기능을 이용할 수 없습니다.")
            End Select
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try

        ' On the DirectX scale, which runs from -10000 up to 0, a value of 0 is full volume.
        Player.Volume = 0


    End Sub

    ''' <summary>
    ''' Lists the bells still to ring in the current schedule day, which runs from 04:00 to 03:59.
    ''' Each item's Tag holds its time in minutes after midnight, so 09:30 is 570. Its subitems are
    ''' the time text, "1" for a start bell or "0" for an end bell, the bell index and the day of
    ''' the month.
    ''' </summary>
    Private Sub UpdateTimetableList()

        Dim listViewColor As Color
        Dim itemStr As String
        Dim itemBackColor As Color
        Dim itemImage As Integer

        Try
            Me.Cursor = Cursors.WaitCursor

            strConn.Open()

            With cmdSQL
                ' Access WEEKDAY counts Sunday as 1, so subtracting 1 matches the stored weekday,
                ' where Sunday is 0. OleDb binds parameters by position, so they must be added in
                ' the order they appear in the SQL.
                .CommandText = "SELECT TableTime AS BellTime, StartOrStop, BellDivIdx " & _
                    "FROM TB_TimeTable " & _
                    "WHERE TableWeekday = WEEKDAY(@Today) - 1 AND HOUR(TableTime) > 3 AND TimeDiv=@TimeDiv " & _
                    "ORDER BY HOUR(TableTime), MINUTE(TableTime); "
                With .Parameters
                    .Clear()
                    .Add("@Today", OleDbType.Date).Value = Now()
                    .Add("@TimeDiv", OleDbType.Integer).Value = DirectCast(cboTimeDiv.SelectedItem, COMBOLIST.clsMyList).CodeData
                End With

                dr = .ExecuteReader()

                lvToday.BeginUpdate()

                lvToday.Items.Clear()

                itemImage = 0
                itemStr = ""
                ' These are reset for each row below; the starting values only matter before the
                ' first row.
                listViewColor = Color.Red
                itemBackColor = Color.White
                If dr.HasRows Then
                    Do While dr.Read()
                        If dr.Item("StartOrStop") Then
                            itemImage = 0
                            itemStr = "수업 시작"
                            listViewColor = Color.Red
                            itemBackColor = Color.LightGray
                        Else
                            itemImage = 1
                            itemStr = "수업 마침"
                            listViewColor = Color.Blue
                            itemBackColor = Color.White
                        End If

                        '벨 대장에 있는 파일을 참조하고 있는지 확인
                        If Not ValidFileCheck(dr.Item("BellDivIdx")) Then
                            itemImage = 2
                            itemStr = "파일 없음"
                        End If

                        ' Compares whole minutes, so a bell set for the current minute is already
                        ' left out.
                        If ((CType(dr.Item("BellTime"), Date).Hour * 60) + _
                                                CType(dr.Item("BellTime"), Date).Minute) > ((Now.Hour * 60) + Now.Minute) Then
                            With lvToday.Items.Add(itemStr, itemImage)
                                .UseItemStyleForSubItems = False
                                .BackColor = itemBackColor
                                .Tag = (CType(dr.Item("BellTime"), Date).Hour * 60) + CType(dr.Item("BellTime"), Date).Minute
                                With .SubItems.Add(CType(dr.Item("BellTime"), Date).ToString("HH시 mm분"))
                                    .BackColor = itemBackColor
                                    .ForeColor = listViewColor
                                End With
                                .SubItems.Add(IIf(dr.Item("StartOrStop"), "1", "0")).BackColor = itemBackColor
                                .SubItems.Add(dr.Item("BellDivIdx")).BackColor = itemBackColor
                                .SubItems.Add(Now.Day & "일").BackColor = itemBackColor
                            End With
                        End If
                    Loop
                End If
                dr.Close()

                ' Same query for hours 0 to 3, run against the weekday of the morning that ends
                ' the day begun at 04:00: tomorrow's from 04:00 on, today's from 00:00 to 03:59.
                ' From 04:00 on these rows are added after today's. Before 04:00 they come first,
                ' so they are inserted ahead of the first query's rows, keeping their order.
                .CommandText = "SELECT TableTime AS BellTime, StartOrStop, BellDivIdx " & _
                    "FROM TB_TimeTable " & _
                    "WHERE TableWeekday = WEEKDAY(@Today) - 1 AND HOUR(TableTime) < 4 AND TimeDiv=@TimeDiv " & _
                    "ORDER BY HOUR(TableTime), MINUTE(TableTime) "
                With .Parameters
                    .Clear()
                    ' Example: at Monday 10:00 this gives Tuesday 06:00, so Tuesday's early rows
                    ' are read. At Tuesday 02:00 it gives Tuesday 22:00, so they are still
                    ' Tuesday's.
                    .Add("@Today", OleDbType.Date).Value = Now.AddHours(-4).AddDays(+1)
                    .Add("@TimeDiv", OleDbType.Integer).Value = DirectCast(cboTimeDiv.SelectedItem, COMBOLIST.clsMyList).CodeData
                End With

                dr = .ExecuteReader()

                ' Counts only the rows actually listed. Before 04:00 it is the insert position, so
                ' each early row goes after the ones already inserted and they stay in time order.
                Dim earlyRows As Integer = 0
                If dr.HasRows Then
                    Do While dr.Read()
                        If dr.Item("StartOrStop") Then
                            itemImage = 0
                            itemStr = "수업 시작"
                            listViewColor = Color.Red
                            itemBackColor = Color.LightGray
                        Else
                            itemImage = 1
                            itemStr = "수업 마침"
                            listViewColor = Color.Blue
                            itemBackColor = Color.White
                        End If

                        '벨 대장에 있는 파일을 참조하고 있는지 확인
                        If Not ValidFileCheck(dr.Item("BellDivIdx")) Then
                            itemImage = 2
                            itemStr = "파일 없음"
                        End If

                        ' Early-morning rows are added without the time check from 04:00 on,
                        ' because they all come after now. From 00:00 to 03:59 only those later
                        ' than the current minute are listed. Their day column is shown in blue.
                        If Now.Hour > 3 OrElse ((CType(dr.Item("BellTime"), Date).Hour * 60) + _
                                                CType(dr.Item("BellTime"), Date).Minute) > ((Now.Hour * 60) + Now.Minute) Then
                        With lvToday.Items.Insert(IIf(Now.Hour < 4, earlyRows, lvToday.Items.Count), itemStr, itemImage)
                            .UseItemStyleForSubItems = False
                            .BackColor = itemBackColor
                            .Tag = (CType(dr.Item("BellTime"), Date).Hour * 60) + CType(dr.Item("BellTime"), Date).Minute
                            With .SubItems.Add(CType(dr.Item("BellTime"), Date).ToString("HH시 mm분"))
                                .ForeColor = listViewColor
                                .BackColor = itemBackColor
                            End With
                            .SubItems.Add(IIf(dr.Item("StartOrStop"), "1", "0")).BackColor = itemBackColor
                            .SubItems.Add(dr.Item("BellDivIdx")).BackColor = itemBackColor
                            ' The day shown is that of the morning the rows belong to, which can
                            ' differ from today's day in the first query.
                            With .SubItems.Add((Now.AddHours(-4).AddDays(+1).Day & "일"))
                                .ForeColor = Color.Blue
                                .BackColor = itemBackColor
                            End With

                        End With
                        earlyRows += 1
                        End If
                    Loop
                End If
                dr.Close()

            End With
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            lvToday.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Finds the first lvBell row whose third column equals the index and returns whether its file
    ''' exists. If no row matches, it returns False. As a side effect it sets PlayerFilename to the
    ''' path it checked.
    ''' </summary>
    Private Function ValidFileCheck(ByVal BellDivIdx As Integer) As Boolean
        '벨 대장에 있는 파일을 참조하고 있는지 확인
        Dim flag As Boolean = False

        Try
            For Each lvItem As ListViewItem In lvBell.Items
                ' The column text is compared with the integer, so the text must convert to a
                ' number for the match.
                If lvItem.SubItems.Item(2).Text = BellDivIdx Then
                    PlayerFilename = lvItem.SubItems(1).Text
                    flag = File.Exists(PlayerFilename)
                    Exit For
                End If
            Next
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try

        Return flag
    End Function

    Private Sub lvSun_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSun.SelectedIndexChanged
        ' Each weekday handler records which list was touched last; the numbers match
        ' TableWeekday, running from 0 for Sunday to 6 for Saturday.
        CurrentList = 0  '(일요일부터 0)
    End Sub

    Private Sub lvMon_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvMon.SelectedIndexChanged
        CurrentList = 1
    End Sub

    Private Sub lvTue_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvTue.SelectedIndexChanged
        CurrentList = 2
    End Sub

    Private Sub lvWed_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvWed.SelectedIndexChanged
        CurrentList = 3
    End Sub
    Private Sub lvThu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvThu.SelectedIndexChanged
        CurrentList = 4
    End Sub

    Private Sub lvFri_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvFri.SelectedIndexChanged
        CurrentList = 5
    End Sub

    Private Sub lvSat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvSat.SelectedIndexChanged
        CurrentList = 6
    End Sub

    ''' <summary>
    ''' Reloads every time of the selected bell set into the seven weekday lists, each already in
    ''' hour-and-minute order. The time text is the item and the row's TableIdx is its subitem.
    ''' </summary>
    Private Sub UpdateWeekdayList()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Cleared before the query, so if it fails the lists stay empty rather than showing
            ' rows from the previous bell set.
            lvSun.Items.Clear()
            lvMon.Items.Clear()
            lvTue.Items.Clear()
            lvWed.Items.Clear()
            lvThu.Items.Clear()
            lvFri.Items.Clear()
            lvSat.Items.Clear()

            strConn.Open()
            With cmdSQL
                .CommandText = "SELECT TableIdx, TableWeekday, TableTime, StartOrStop " & _
                                "FROM TB_TimeTable " & _
                                "WHERE TimeDiv=@TimeDiv " & _
                                "ORDER BY HOUR(TableTime), MINUTE(TableTime)"

                With .Parameters
                    .Clear()
                    .Add("@TimeDiv", OleDbType.Integer).Value = DirectCast(cboTimeDiv.SelectedItem, COMBOLIST.clsMyList).CodeData
                End With

                dr = .ExecuteReader()


                Dim iIcon As Short = 0
                If dr.HasRows Then
                    Do While dr.Read()
                        ' Icon 0 marks a start bell and 1 an end bell, as in today's list; missing
                        ' files are not checked here.
                        iIcon = IIf(dr.Item("StartOrStop"), 0, 1)
                        ' A weekday outside 0 to 6 matches no case, so that row is not shown in
                        ' any list.
                        Select Case CType(dr.Item("TableWeekday"), Integer)
                            Case 0
                                lvSun.Items.Add(CType(dr.Item("TableTime"), Date).ToString("HH:mm"), iIcon).SubItems.Add(dr.Item("TableIdx"))
                            Case 1
                                lvMon.Items.Add(CType(dr.Item("TableTime"), Date).ToString("HH:mm"), iIcon).SubItems.Add(dr.Item("TableIdx"))
                            Case 2
                                lvTue.Items.Add(CType(dr.Item("TableTime"), Date).ToString("HH:mm"), iIcon).SubItems.Add(dr.Item("TableIdx"))
                            Case 3
                                lvWed.Items.Add(CType(dr.Item("TableTime"), Date).ToString("HH:mm"), iIcon).SubItems.Add(dr.Item("TableIdx"))
                            Case 4
                                lvThu.Items.Add(CType(dr.Item("TableTime"), Date).ToString("HH:mm"), iIcon).SubItems.Add(dr.Item("TableIdx"))
                            Case 5
                                lvFri.Items.Add(CType(dr.Item("TableTime"), Date).ToString("HH:mm"), iIcon).SubItems.Add(dr.Item("TableIdx"))
                            Case 6
                                lvSat.Items.Add(CType(dr.Item("TableTime"), Date).ToString("HH:mm"), iIcon).SubItems.Add(dr.Item("TableIdx"))
                        End Select
                    Loop
                End If

                dr.Close()
            End With
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
