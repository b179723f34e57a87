''' <summary>
''' Checks bell playback in the main window by calling its timer, icon and button handlers directly.
''' Between calls it pumps messages, so playback can start or run out. Playing reads the form's
''' NowPlaying field to tell whether a sound is on. Bell times are ListMinute plus a minute or two,
''' so they fall in today's list, and ringing a bell removes it from that list. Timer1's handler
''' rings due bells and also ends playback once the bell length has passed; Timer2's handler drives
''' the countdown.
''' </summary>
Public Class SoundTests

    Private Shared Function Playing(ByVal main As TalriLin.frmZalmeriaMain) As Boolean
        Return CBool(Ui.Field(main, "NowPlaying"))
    End Function

    <Fact>
    Public Sub TheScheduleRingsEachBellAtItsMinuteAndStopsAtTheEndOfTheFile()
        ' One minute ahead, so the bell is not yet due when ringing starts.
        Dim bell As DateTime = ListMinute().AddMinutes(1)
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui, setup:=Sub()
                                                                         AddTime(bell)
                                                                         ' start:=False adds a stop row one minute after the
                                                                         ' bell.
                                                                         AddTime(bell.AddMinutes(1), start:=False)
                                                                     End Sub)
            Ui.Run(main, "iconStart_Click")
            Ui.Run(main, "Timer1_Tick")
            Assert.Equal("다음 알림 스케줄은 " & bell.ToString("HH시 mm분") & " 입니다.", main.lblStatus.Text)
            Assert.True(main.pnlRemindTime.Visible)
            ' No tick lands on second 0 of the bell's minute: the first one after it rings the bell.
            main.Timer1.Stop()
            ' Pumps messages until 1.5 seconds into the bell's minute, so the window keeps
            ' handling events while the test waits.
            While DateTime.Now < bell.AddSeconds(1.5)
                Ui.Pump(50)
            End While
            Ui.Run(main, "Timer1_Tick")
            ' Gives playback time to start before it is checked.
            Ui.Pump(300)
            ' The rung bell leaves today's list, and only the stop row remains.
            Assert.Equal(1, main.lvToday.Items.Count)
            Assert.True(Playing(main))
            Ui.Run(main, "Timer1_Tick")
            Assert.Equal("알리미벨 벨 작동 중입니다.", main.lblStatus.Text)
            ' The progress maximum is the bell length in seconds; pumping for 3200 ms outlasts it,
            ' so the next tick stops playback.
            Assert.Equal(3, main.pgbBell.Maximum)
            Ui.Pump(3200)
            Ui.Run(main, "Timer1_Tick")
            Assert.False(Playing(main))
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub RingTheNextBellNow()
        Using ui As New Ui()
            Dim now As DateTime = ListMinute()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui, setup:=Sub()
                                                                         AddTime(now.AddMinutes(1))
                                                                         AddTime(now.AddMinutes(2))
                                                                     End Sub)
            Assert.Equal(2, main.lvToday.Items.Count)
            ' Rings the next bell at once and drops it from today's list, so only the later bell
            ' remains.
            Ui.Run(main, "iconAlert_Click")
            Ui.Pump(300)
            Assert.Equal(now.AddMinutes(2).ToString("HH시 mm분"), main.lvToday.Items.Cast(Of ListViewItem).Single().SubItems(1).Text)
            Assert.True(Playing(main))
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub StartAndStopAndStartRingingAtLaunch()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            Ui.Run(main, "iconStart_Click")
            ' With no bells for today, starting is refused and the start icon stays enabled.
            Assert.Contains("오늘 알림 스케줄이 없습니다", ui.Messages.Last())
            Assert.True(main.iconStart.Enabled)
            main.Dispose()

            main = MainWindow(ui, setup:=Sub()
                                             ' Set inside setup, so it is in place before the
                                             ' window loads and starts ringing on its own.
                                             TalriLin.My.Settings.IS_START_ON_READY = True
                                             AddTime(ListMinute().AddMinutes(1))
                                         End Sub)
            Assert.False(main.iconStart.Enabled)
            Assert.True(main.iconStop.Enabled)
            Ui.Run(main, "iconStop_Click")
            ' The tick after stopping sets the status to not started.
            Ui.Run(main, "Timer1_Tick")
            Assert.True(main.iconStart.Enabled)
            Assert.Equal("알리미가 시작되지 않았습니다.", main.lblStatus.Text)
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub PreviewPlaysAndStopsABellAndTheFixedBellLengthCutsItShort()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            main.TabControl1.SelectedTab = main.TabPage2
            main.lvBell.Items(0).Selected = True
            Ui.Run(main, "btnBellPlay_Click")
            Assert.Equal("멈춤", main.btnBellPlay.Text)
            Assert.True(Playing(main))
            ' Cross-fade in the last seconds lowers the player's volume and leaves the mixer line's.
            Dim line As WaveLib.AudioMixer.MixerLine = CType(Ui.Field(main, "mMixers"), WaveLib.AudioMixer.Mixer).Lines(0)
            Dim lineVolume As Integer = line.Volume
            main.chkCrossFade.Checked = True
            Ui.Run(main, "Timer1_Tick")
            ' DirectX Audio volume is in hundredths of a decibel with 0 as full volume, so a
            ' negative value means the sound is attenuated.
            Assert.True(CType(Ui.Field(main, "Player"), Microsoft.DirectX.AudioVideoPlayback.Audio).Volume < 0)
            Assert.Equal(lineVolume, line.Volume)
            Ui.Run(main, "btnBellPlay_Click")
            Assert.Equal("듣기", main.btnBellPlay.Text)
            Assert.False(Playing(main))

            ' SAME_BELL_TIME of 1 caps playback at one second whatever the file's length: the
            ' progress maximum becomes 1, and a tick after 1.2 s stops it.
            TalriLin.My.Settings.SAME_BELL_TIME = 1
            Ui.Run(main, "btnBellPlay_Click")
            Assert.Equal(1, main.pgbBell.Maximum)
            Ui.Pump(1200)
            Ui.Run(main, "Timer1_Tick")
            Assert.False(Playing(main))
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub VolumeGoesUpAndDownInStepsOfFiveBetweenFiveAndAHundred()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            Dim line As WaveLib.AudioMixer.MixerLine = CType(Ui.Field(main, "mMixers"), WaveLib.AudioMixer.Mixer).Lines(0)
            ' After Up the volume reads 100%, the top of the range.
            Ui.Run(main, "btnVolumeUp_Click")
            Assert.Equal("볼륨: 100%", main.lblStatus.Text)
            Ui.Run(main, "btnVolumeDown_Click")
            Assert.Equal(95, main.pgbVolume.Value)
            ' The mixer line gets the percentage scaled to 0–65535: 65535 / 100 * 95 = 62258.25,
            ' which CInt stores as 62258.
            Assert.Equal(CInt(65535 / 100 * 95), line.Volume)
            ' The minus and plus keys step like the buttons, 95 to 90 and back to 95, and the
            ' result is saved to PLAYER_VOLUME.
            Ui.Run(main, "frmZalmeriaMain_KeyPress", main, New KeyPressEventArgs("-"c))
            Assert.Equal("볼륨: 90%", main.lblStatus.Text)
            Ui.Run(main, "frmZalmeriaMain_KeyPress", main, New KeyPressEventArgs("+"c))
            Assert.Equal(95, TalriLin.My.Settings.PLAYER_VOLUME)
            ' At the floor of 5, Down leaves the volume at 5.
            TalriLin.My.Settings.PLAYER_VOLUME = 5
            Ui.Run(main, "btnVolumeDown_Click")
            Assert.Equal(5, main.pgbVolume.Value)
            main.Dispose()
        End Using
    End Sub

    <Fact>
    Public Sub CountdownPlaysItsSoundAtStartAndAtZeroAndResets()
        Using ui As New Ui()
            Dim main As TalriLin.frmZalmeriaMain = MainWindow(ui)
            ' imgCountNum holds the digit images indexed by value, so digits(1) is the image for
            ' 1.
            Dim digits As Image() = CType(Ui.Field(main, "imgCountNum"), Image())
            Ui.Run(main, "lblSecUP_Click")
            Assert.Same(digits(1), main.lblSec1.Image)
            ' Starting plays the start sound and disables reset while the countdown runs.
            Ui.Run(main, "btnCountStart_Click")
            Assert.Equal("정지", main.lblCountStart.Text)
            Assert.True(Playing(main))
            Assert.False(main.btnCountReset.Enabled)
            ' Stopping the start sound first means that playing after the next ticks can only come
            ' from the zero-time sound.
            Ui.Run(main, "PlayerStop")
            ' One tick counts the single second down to 0.
            Ui.Run(main, "Timer2_Tick")
            Assert.Same(digits(0), main.lblSec1.Image)
            Assert.False(Playing(main))
            ' The tick at zero plays the end sound and puts the button back to its start text.
            Ui.Run(main, "Timer2_Tick")
            Assert.True(Playing(main))
            Assert.Equal("시작", main.lblCountStart.Text)

            Ui.Run(main, "lblMinUP_Click")
            Ui.Run(main, "lblMinUP_Click")
            Assert.Same(digits(2), main.lblMin1.Image)
            ' Reset puts the minutes back to 0, both on screen and in iCountMin.
            Ui.Run(main, "btnCountReset_Click")
            Assert.Same(digits(0), main.lblMin1.Image)
            Assert.Equal(0, CInt(Ui.Field(main, "iCountMin")))
            main.Dispose()
        End Using
    End Sub

End Class
