''' <summary>
''' Tests of the main window, each shown by MainWindow on a fresh copy of the data file with one
''' bell set and default settings, inside a Ui scope that records message boxes and answers dialogs
''' queued with When or Answer. Private handlers run through Ui.Run, private fields are read with
''' Ui.Field, and check boxes are set directly so that their change handlers run. Each test disposes
''' its windows before the Ui scope ends.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub CompanyDataAndRemainingDaysWithTheirColours()
        TalriLin.VARS.VARS_COMPANY_TITLE = "한빛학원"
        ' The server's end date is a day (midnight): the days left run up to it.
        For Each days As Integer() In {New Integer() {2, 2, Color.Red.ToArgb()}, New Integer() {6, 6, Color.Orange.ToArgb()}, New Integer() {7, 7, Color.Black.ToArgb()}}
            ' Each triple holds the days to the end date, the days shown and the label colour:
            ' today plus 2 shows '남은기간 : 2일' in red, plus 6 shows orange, and plus 7 shows black.
            TalriLin.VARS.VARS_COMPANY_ENDDATE = DateTime.Today.AddDays(days(0))
            Using ui As New Ui()
                Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
                Assert.Equal("남은기간 : " & days(1) & "일", main.lblEndDate.Text)
                Assert.Equal(days(2), main.lblEndDate.ForeColor.ToArgb())
                Assert.Equal("한빛학원", main.lblCompanyTitle.Text)
                main.Dispose()
            End Using
        Next

        ' Without a player the window says so and goes no further.
        Using ui As New Ui()
            ' setup runs after the data folder is copied and before the window is built, so
            ' deleting sample.mp3 there makes the window's player check fail.
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui, setup:=Sub() File.Delete(Path.Combine(Application.StartupPath, "data", "sample.mp3")))
            Assert.Contains("다이렉트X가 설치되지 않았습니다", ui.Messages.Single())
            Assert.False(main.Timer1.Enabled)
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub TheClockIsDrawnFromTheDigitImages()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            Ui.Run(main, "Timer1_Tick")
            Dim digits As Image() = CType(Ui.Field(main, "imgDateNum"), Image())
            Dim weekdays As Image() = CType(Ui.Field(main, "imgWeekDay"), Image())
            ' Year Mod 10 is the units digit, so a year ending in 6 gives digits(6); Month \ 10 is
            ' the tens digit, which is 0 from January to September; weekday images go by
            ' DayOfWeek, with Sunday as 0.
            Assert.Same(digits(DateTime.Now.Year Mod 10), main.lblYear1.Image)
            Assert.Same(digits(DateTime.Now.Month \ 10), main.lblMonth10.Image)
            Assert.Same(weekdays(DateTime.Now.DayOfWeek), main.lblWeekDay.Image)
            ' Checked only for non-null, since the second may have moved on after the tick.
            Assert.NotNull(main.lblTimeSec1.Image)
            Assert.StartsWith(DateTime.Now.ToString("yyyy년 MM월 dd일"), main.lblCurrentTime.Text)
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub TheWindowKeepsItsSizeAndPositionAndClosingHidesItToTheTray()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            main.Location = New Point(40, 60)
            ' Close hides the window instead of disposing it.
            main.Close()
            Assert.False(main.Visible)
            Assert.False(main.IsDisposed)
            Ui.Run(main, "NotifyIcon1_DoubleClick")
            Assert.True(main.Visible)
            Ui.Run(main, "iconTray_Click")
            Assert.False(main.Visible)
            main.Dispose()

            ' A new window comes back at the location and size that the disposed one had, so these
            ' outlive the window.
            Dim size As Size = main.Size
            Dim again As New TalriLin.frmZalmeriaMain()
            again.Show()
            Assert.Equal(New Point(40, 60), again.Location)
            Assert.Equal(size, again.Size)
            again.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub StartInTrayHidesTheWindowOnTheFirstTick()
        Using ui As New Ui()
            ' The option is set before the window is built; pumping for 1300 ms lets the window's
            ' timer tick and hide it.
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui, setup:=Sub() TalriLin.My.Settings.IS_START_ON_TRAY = True)
            Assert.True(main.chkStartOnTray.Checked)
            Ui.Pump(1300)
            Assert.False(main.Visible)
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub StartOptionsAreKeptAndStartWithWindowsWritesTheRunKey()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            Try
                ' Setting Checked runs the change handler as a click would: it saves the option
                ' and writes the run key under srk.
                main.chkStartOnBootup.Checked = True
                Assert.True(TalriLin.My.Settings.IS_START_ON_BOOTUP)
                Assert.Equal(Application.StartupPath & "\TalriLin.exe", TalriLin.DBCONN.srk.GetValue("TalriLin"))
                main.chkStartOnBootup.Checked = False
                Assert.Equal("", TalriLin.DBCONN.srk.GetValue("TalriLin"))
                main.chkStartOnReady.Checked = True
                main.chkStartOnTray.Checked = True
                Assert.True(TalriLin.My.Settings.IS_START_ON_READY)
                Assert.True(TalriLin.My.Settings.IS_START_ON_TRAY)
            Finally
                ' Reset in Finally keeps the boot and tray options from reaching later tests, even
                ' when an assert fails.
                TalriLin.My.Settings.Reset()
                main.Dispose()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksForConfirmation()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            ' Answer queues a reply for the next message box only; without one, Ui answers a box
            ' with OK.
            ui.Answer(DialogResult.No)
            Ui.Run(main, "iconExit_Click")
            Assert.Contains("종료하시겠습니까", ui.Messages.Last())
            Assert.True(main.Visible)
            ui.Answer(DialogResult.Yes)
            Ui.Run(main, "iconExit_Click")
            Assert.True(main.IsDisposed)
            ' Application.Exit posted a quit message: let it go by before the next test's dialogs.
            Ui.Pump(200)
        End Using
    End Sub

    <Fact>
    Public Sub FixedBellLengthAsksForTheTimeAndCancelClearsIt()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            ui.When("frmSameBellTime", Sub(f)
                                           ' Zero hours, one minute and thirty seconds make the 90
                                           ' seconds kept in SAME_BELL_TIME and shown in the
                                           ' label.
                                           CType(f, TalriLin.frmSameBellTime).dtpBellTime.Value = New DateTime(2000, 1, 1, 0, 1, 30)
                                           f.DialogResult = DialogResult.OK
                                       End Sub)
            main.chkSameBellTime.Checked = True
            Assert.Equal(90, TalriLin.My.Settings.SAME_BELL_TIME)
            Assert.Equal("벨 시간 고정(90초)", main.chkSameBellTime.Text)
            ' Nothing is queued here, so unticking clears the length without opening the dialog.
            main.chkSameBellTime.Checked = False
            Assert.Equal(0, TalriLin.My.Settings.SAME_BELL_TIME)

            ui.When("frmSameBellTime", Sub(f) f.DialogResult = DialogResult.Cancel)
            main.chkSameBellTime.Checked = True
            ' A cancelled dialog unticks the box again and leaves the label without a length.
            Assert.False(main.chkSameBellTime.Checked)
            Assert.Equal("벨 시간 고정", main.chkSameBellTime.Text)
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub OnlineSupportHandsItsAddressToTheBrowser()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            ' StandardError points BROWSER at a missing program and captures standard error, which
            ' is where the address is written.
            Dim printed As String = Ui.StandardError(Sub() Ui.Run(main, "btnOnlineSupport_Click"))
            Assert.Contains("http://support.vendor.example/", printed)
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub TheScheduleFileIsBackedUp()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            Dim target As String = Path.Combine(Path.GetTempPath(), "backup-" & Guid.NewGuid().ToString("N") & ".mdb")
            ' The save dialog is found by its type name; the handler types the target into the
            ' file-name box, which starts as zalmeria.mdb, and then clicks Save.
            ui.When("DialogForm", Sub(f)
                                      Dim controls As List(Of Control) = Ui.AllControls(f)
                                      controls.OfType(Of ComboBox).First(Function(c) c.Text = "zalmeria.mdb").Text = target
                                      controls.OfType(Of Button).First(Function(b) b.Text = "Save").PerformClick()
                                  End Sub)
            Ui.Run(main, "btnScheduleSave_Click")
            ' The backup must match the data file in the program's data folder byte for byte.
            Assert.Equal(File.ReadAllBytes(Path.Combine(Application.StartupPath, "data", "zalmeria.mdb")), File.ReadAllBytes(target))
            main.Dispose()
        End Using
    End Sub

End Class
