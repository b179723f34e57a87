''' <summary>
''' Drives the main window's schedule tab by calling its click handlers directly. Dialogs are
''' answered by handlers queued with ui.When before the click that opens them. Each test builds a
''' fresh window through MainWindow, which can seed times through its setup callback. Each test then
''' checks list views, settings and database rows, and disposes the window. Data runs SQL on the
''' schedule database, either to add rows behind the window's back or to read back what a removal
''' left. Times come from ListMinute, so the weekday list and today's list contain them whenever the
''' test runs.
''' </summary>
Public Class ScheduleTests

    <Fact>
    Public Sub FirstStartAsksForABellSet()
        Using ui As New Ui()
            ' Queued before MainWindow is built, so the naming dialog shown on a start without any
            ' bell set is accepted unchanged, and the combo ends up showing the default set title.
            ui.When("frmTimeDivAdd", Sub(f) Ui.Run(f, "btnOK_Click"))
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui, withSet:=False)
            ' The first message recorded is the notice that no bell set exists.
            Assert.Contains("벨 구성이 없습니다", ui.Messages.First())
            Assert.Equal("벨 기본 구성", main.cboTimeDiv.Text)
            Assert.True(main.cboTimeDiv.Enabled)
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub BellSetsAreAddedRenamedSwitchedAndDeletedButNotSetOne()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            ui.When("frmTimeDivAdd", Sub(f)
                                         CType(f, TalriLin.frmTimeDivAdd).txtTimeDiv.Text = "오후반"
                                         Ui.Run(f, "btnOK_Click")
                                     End Sub)
            Ui.Run(main, "btnTimeDivAdd_Click")
            Assert.Equal("오후반", main.cboTimeDiv.Text)
            ' Adding a set selects it, and the saved TIME_DIV follows the combo's index, so the
            ' second set is stored as 1.
            Assert.Equal(1, TalriLin.My.Settings.TIME_DIV)

            ' A title already in use is refused.
            ui.When("frmTimeDivAdd", Sub(f)
                                         CType(f, TalriLin.frmTimeDivAdd).txtTimeDiv.Text = "벨 기본 구성"
                                         Ui.Run(f, "btnOK_Click")
                                         ' A refused title keeps the dialog open, so the handler
                                         ' cancels it to let the modify click return.
                                         f.DialogResult = DialogResult.Cancel
                                     End Sub)
            Ui.Run(main, "btnTimeDivModify_Click")
            Assert.Contains("이미 등록된 구성 명칭", ui.Messages.Last())

            ui.When("frmTimeDivAdd", Sub(f)
                                         ' The modify dialog opens prefilled with the title of the
                                         ' set selected in the combo.
                                         Assert.Equal("오후반", CType(f, TalriLin.frmTimeDivAdd).txtTimeDiv.Text)
                                         CType(f, TalriLin.frmTimeDivAdd).txtTimeDiv.Text = "저녁반"
                                         Ui.Run(f, "btnOK_Click")
                                     End Sub)
            Ui.Run(main, "btnTimeDivModify_Click")
            Assert.Equal("저녁반", main.cboTimeDiv.Text)

            ' Changing SelectedIndex writes TIME_DIV as well, so selecting the first set stores 0.
            main.cboTimeDiv.SelectedIndex = 0
            Assert.Equal(0, TalriLin.My.Settings.TIME_DIV)
            ' Even with Yes queued for the confirmation, the first set cannot be deleted.
            ui.Answer(DialogResult.Yes)
            Ui.Run(main, "btnTimeDivRemove_Click")
            Assert.Contains("기본 구성은 삭제할 수 없습니다", ui.Messages.Last())

            main.cboTimeDiv.SelectedIndex = 1
            ' The set at combo index 1 is TimeDiv 2 in the table, so this time row belongs to the
            ' set about to be removed.
            Data("INSERT INTO TB_TimeTable (TimeDiv, TableWeekday, TableTime, StartOrStop, BellDivIdx) VALUES (2, 1, '2026-01-05 09:00:00', 1, 1)")
            ui.Answer(DialogResult.Yes)
            Ui.Run(main, "btnTimeDivRemove_Click")
            Assert.Equal(1, main.cboTimeDiv.Items.Count)
            ' Removing a set also deletes its time rows; the count is compared as a Long, the type
            ' the scalar comes back as.
            Assert.Equal(0L, Data("SELECT COUNT(*) FROM TB_TimeTable WHERE TimeDiv = 2"))
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub TimesAreAddedModifiedDeletedAndClearedInTheWeekdayAndTodaysLists()
        ' Five minutes after ListMinute, so that both this bell and the one a minute later are
        ' still upcoming when today's list is built.
        Dim soon As DateTime = ListMinute().AddMinutes(5)
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui, setup:=Sub()
                                                                         AddTime(soon)
                                                                         AddTime(soon.AddMinutes(1))
                                                                     End Sub)
            main.TabControl1.SelectedTab = main.TabPage2
            ' Column 1 of today's list holds the bell time in the HH시 mm분 form.
            Dim todays As Func(Of String()) = Function() main.lvToday.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToArray()
            Assert.Equal({soon.ToString("HH시 mm분"), soon.AddMinutes(1).ToString("HH시 mm분")}, todays())
            ' DayOfWeek counts from Sunday as 0, matching the order of this array, so this picks
            ' the list for soon's weekday; its first item is soon, the earlier of the two.
            Dim weekday As ListView = {main.lvSun, main.lvMon, main.lvTue, main.lvWed, main.lvThu, main.lvFri, main.lvSat}(soon.DayOfWeek)
            weekday.Items(0).Selected = True
            ' Removing a row from a weekday list drops the same bell from today's list too.
            Ui.Run(main, "btnScheduleRemove_Click")
            Assert.Equal({soon.AddMinutes(1).ToString("HH시 mm분")}, todays())
            ui.Answer(DialogResult.Yes)
            ' The Yes answer confirms clearing the table, which empties every weekday list and
            ' today's list.
            Ui.Run(main, "btnTableInit_Click")
            Assert.Equal(0, main.lvSun.Items.Count + main.lvMon.Items.Count + main.lvTue.Items.Count + main.lvWed.Items.Count +
                         main.lvThu.Items.Count + main.lvFri.Items.Count + main.lvSat.Items.Count)
            Assert.Empty(todays())

            ui.When("frmZalmeriaScheduleAdd", Sub(f)
                                                  Dim add As TalriLin.frmZalmeriaScheduleAdd = CType(f, TalriLin.frmZalmeriaScheduleAdd)
                                                  add.dtpClassStart01.Value = DateTime.Today.AddHours(9)
                                                  add.dtpClassEnd01.Value = DateTime.Today.AddHours(9).AddMinutes(50)
                                                  ' Index 1 of the link combo is the choice that makes
                                                  ' the dialog add a second period after the first.
                                                  add.cboTimeLink01.SelectedIndex = 1
                                                  add.chkSun01.Checked = True
                                                  ' Monday is left as the dialog sets it and still
                                                  ' receives the rows; Saturday is left alone as well
                                                  ' and is not checked.
                                                  add.chkTue01.Checked = False
                                                  add.chkWed01.Checked = False
                                                  add.chkThu01.Checked = False
                                                  add.chkFri01.Checked = False
                                                  Ui.Run(f, "btnOK_Click")
                                              End Sub)
            Ui.Run(main, "btnScheduleAdd_Click")
            ' Two periods with a 10-minute break, on Sunday and Monday.
            Assert.Equal({"09:00", "09:50", "10:00", "10:50"}, main.lvMon.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
            Assert.Equal(4, main.lvSun.Items.Count)
            Assert.Equal(0, main.lvTue.Items.Count)
            ' ImageIndex 0 marks a start row and 1 an end row, so they alternate through the two
            ' periods.
            Assert.Equal({0, 1, 0, 1}, main.lvMon.Items.Cast(Of ListViewItem).Select(Function(i) i.ImageIndex).ToArray())

            main.lvMon.Items(1).Selected = True
            ui.When("frmZalmeriaScheduleModify", Sub(f)
                                                     Dim modify As TalriLin.frmZalmeriaScheduleModify = CType(f, TalriLin.frmZalmeriaScheduleModify)
                                                     ' Item 1 is the 09:50 end row, so the modify dialog
                                                     ' opens with the end option checked.
                                                     Assert.True(modify.rdoEnd.Checked)
                                                     modify.dtpTime.Value = DateTime.Today.AddHours(9).AddMinutes(45)
                                                     Ui.Run(f, "btnOK_Click")
                                                 End Sub)
            Ui.Run(main, "btnScheduleModify_Click")
            ' The changed end time keeps its position, because 09:45 still sorts between 09:00 and
            ' 10:00.
            Assert.Equal("09:45", main.lvMon.Items(1).Text)

            main.lvMon.Items(0).Selected = True
            Ui.Run(main, "btnScheduleRemove_Click")
            ' Removing the 09:00 start row leaves the other three rows in order.
            Assert.Equal({"09:45", "10:00", "10:50"}, main.lvMon.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub TodaysListShowsTheComingBellsInRingingOrder()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            Dim now As DateTime = ListMinute()
            Dim today As DateTime = now.Date
            ' Bells of today's early morning, day and evening, of tomorrow's early morning and day,
            ' a minute before and after now, and a minute after now tomorrow.
            Dim bells As DateTime() = {today.AddHours(2), today.AddHours(5), today.AddHours(23).AddMinutes(59), today.AddDays(1).AddHours(1),
                                       today.AddDays(1).AddHours(5), now.AddMinutes(-1), now.AddMinutes(1), now.AddDays(1).AddMinutes(1)}
            For Each bell As DateTime In bells
                AddTime(bell)
            Next
            ' Refresh rebuilds today's list from the rows added after the window was built.
            Ui.Run(main, "btnTodayRefresh_Click")
            ' Later bells up to 04:00 tomorrow; before 04:00, those of today's date only.
            Dim ends As DateTime = today.AddDays(1).AddHours(If(now.Hour < 4, 0, 4))
            Dim expected = bells.Where(Function(b) b > now AndAlso b < ends).OrderBy(Function(b) b)
            ' Column 4 holds the day of the month, which tells today's rows from tomorrow's rows
            ' at the same time.
            Assert.Equal(expected.Select(Function(b) b.ToString("HH시 mm분 ") & b.Day & "일"),
                         main.lvToday.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text & " " & i.SubItems(4).Text))

            ' A bell whose sound is not in the bell list is marked, though a row with a sound comes before it.
            Data("INSERT INTO TB_TimeTable (TimeDiv, TableWeekday, TableTime, StartOrStop, BellDivIdx) VALUES (1, ?, ?, 1, 99)",
                 CInt(now.AddMinutes(2).DayOfWeek), "2026-01-05 " & now.AddMinutes(2).ToString("HH:mm") & ":00")
            Ui.Run(main, "btnTodayRefresh_Click")
            ' Column 3 holds the bell index, so 99 picks out the new row; the missing-file mark is
            ' in its first column.
            Assert.Equal("파일 없음", main.lvToday.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(3).Text = "99").Text)
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub BellSoundsAreAddedEditedAndDeletedWithTheirTimesMovedToBellOne()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            main.TabControl1.SelectedTab = main.TabPage2
            ' A sound file in the data folder of the test output, so the new bell points at a path
            ' that exists.
            Dim sound As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data", "sample.mp3")
            ui.When("frmBellAdd", Sub(f)
                                      CType(f, TalriLin.frmBellAdd).txtBellName.Text = "종소리"
                                      CType(f, TalriLin.frmBellAdd).txtFileName.Text = sound
                                      Ui.Run(f, "btnOK_Click")
                                  End Sub)
            Ui.Run(main, "btnBellAdd_Click")
            ' The new bell is listed after the default bell.
            Assert.Equal({"기본 벨", "종소리"}, main.lvBell.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray())

            main.lvBell.Items(1).Selected = True
            ui.When("frmBellAdd", Sub(f)
                                      Assert.Equal(sound, CType(f, TalriLin.frmBellAdd).txtFileName.Text)
                                      CType(f, TalriLin.frmBellAdd).txtFileName.Text = "/nowhere/bell.mp3"
                                      Ui.Run(f, "btnOK_Click")
                                  End Sub)
            ' Double-click opens the same dialog for editing, prefilled with the stored path.
            Ui.Run(main, "lvBell_DoubleClick")
            ' A path with no file behind it is flagged in column 1 in red.
            Assert.Equal("해당 위치에 파일 없음", main.lvBell.Items(1).SubItems(1).Text)
            Assert.Equal(Color.Red, main.lvBell.Items(1).SubItems(1).ForeColor)

            ' Bell index 2 is the sound just added, so this time row uses it.
            Data("INSERT INTO TB_TimeTable (TimeDiv, TableWeekday, TableTime, StartOrStop, BellDivIdx) VALUES (1, 1, '2026-01-05 09:00:00', 1, 2)")
            main.lvBell.Items(1).Selected = True
            ui.Answer(DialogResult.Yes)
            Ui.Run(main, "btnBellRemove_Click")
            Assert.Equal(1, main.lvBell.Items.Count)
            ' Removing the sound moves its time rows to bell 1 instead of deleting them.
            Assert.Equal(1L, Data("SELECT BellDivIdx FROM TB_TimeTable"))

            main.lvBell.Items(0).Selected = True
            ' The default bell is refused without any confirmation being queued.
            Ui.Run(main, "btnBellRemove_Click")
            Assert.Contains("기본 벨은 삭제할 수 없습니다", ui.Messages.Last())
            main.Dispose()
        End Using
    End Sub

End Class
