Partial Class frmZalmeriaMain
    Inherits System.Windows.Forms.Form

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZalmeriaMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblTimeSec1 = New System.Windows.Forms.Label()
        Me.imgTime = New System.Windows.Forms.ImageList(Me.components)
        Me.lblTimeMin1 = New System.Windows.Forms.Label()
        Me.lblTimeHour1 = New System.Windows.Forms.Label()
        Me.lblTimeSec10 = New System.Windows.Forms.Label()
        Me.lblTimeMin10 = New System.Windows.Forms.Label()
        Me.lblTimeHour10 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblYear1 = New System.Windows.Forms.Label()
        Me.lblYear10 = New System.Windows.Forms.Label()
        Me.lblDay1 = New System.Windows.Forms.Label()
        Me.lblMonth1 = New System.Windows.Forms.Label()
        Me.lblYear100 = New System.Windows.Forms.Label()
        Me.lblWeekDay = New System.Windows.Forms.Label()
        Me.lblDay10 = New System.Windows.Forms.Label()
        Me.lblMonth10 = New System.Windows.Forms.Label()
        Me.lblYear1000 = New System.Windows.Forms.Label()
        Me.pgbVolume = New System.Windows.Forms.ProgressBar()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.pgbBell = New System.Windows.Forms.ProgressBar()
        Me.pnlRemindTime = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtRemindTime = New System.Windows.Forms.Label()
        Me.VistaPanel12 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.lblEndDate = New System.Windows.Forms.Label()
        Me.iconWeather = New System.Windows.Forms.Label()
        Me.imgWeather = New System.Windows.Forms.ImageList(Me.components)
        Me.txtInfoWeather = New System.Windows.Forms.Label()
        Me.chkStartOnTray = New System.Windows.Forms.CheckBox()
        Me.chkStartOnBootup = New System.Windows.Forms.CheckBox()
        Me.chkCrossFade = New System.Windows.Forms.CheckBox()
        Me.btnTodayRefresh = New NControlLibrary3.VistaControls.VistaButton()
        Me.chkSameBellTime = New System.Windows.Forms.CheckBox()
        Me.btnSetStandardClock = New NControlLibrary3.VistaControls.VistaButton()
        Me.chkAutoMute = New System.Windows.Forms.CheckBox()
        Me.btnVolumeDown = New NControlLibrary3.VistaControls.VistaButton()
        Me.chkShutdownPreserve = New System.Windows.Forms.CheckBox()
        Me.btnVolumeUp = New NControlLibrary3.VistaControls.VistaButton()
        Me.chkStartOnReady = New System.Windows.Forms.CheckBox()
        Me.VistaPanel11 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.lvToday = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imgIcon = New System.Windows.Forms.ImageList(Me.components)
        Me.lblTodayInfo = New System.Windows.Forms.Label()
        Me.iconExit = New System.Windows.Forms.Label()
        Me.imgButton = New System.Windows.Forms.ImageList(Me.components)
        Me.iconTray = New System.Windows.Forms.Label()
        Me.iconAlert = New System.Windows.Forms.Label()
        Me.iconStop = New System.Windows.Forms.Label()
        Me.iconStart = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.pnlCount02 = New System.Windows.Forms.Panel()
        Me.btnCountReset = New System.Windows.Forms.Label()
        Me.lblCountStart = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblSecDOWN = New System.Windows.Forms.Label()
        Me.lblMinDOWN = New System.Windows.Forms.Label()
        Me.lblSecUP = New System.Windows.Forms.Label()
        Me.lblMinUP = New System.Windows.Forms.Label()
        Me.pnlCount01 = New System.Windows.Forms.Panel()
        Me.lblSec10 = New System.Windows.Forms.Label()
        Me.imgCount = New System.Windows.Forms.ImageList(Me.components)
        Me.lblSec1 = New System.Windows.Forms.Label()
        Me.lblMin10 = New System.Windows.Forms.Label()
        Me.lblMin1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.VistaPanel13 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.btnTimeDivRemove = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnTimeDivModify = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnTimeDivAdd = New NControlLibrary3.VistaControls.VistaButton()
        Me.cboTimeDiv = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.VistaPanel1 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.btnScheduleSave = New NControlLibrary3.VistaControls.VistaButton()
        Me.VistaPanel10 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.VistaPanel9 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.VistaPanel8 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.VistaPanel7 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.VistaPanel6 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.VistaPanel5 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.VistaPanel4 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnScheduleModify = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnScheduleRemove = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnTableInit = New NControlLibrary3.VistaControls.VistaButton()
        Me.lvSat = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvFri = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvThu = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvWed = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvTue = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvMon = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvSun = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnScheduleAdd = New NControlLibrary3.VistaControls.VistaButton()
        Me.VistaPanel14 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.lvBell = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imgBellDiv = New System.Windows.Forms.ImageList(Me.components)
        Me.btnBellPlay = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnBellRemove = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnBellAdd = New NControlLibrary3.VistaControls.VistaButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.btnBillList = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnPwdChange = New NControlLibrary3.VistaControls.VistaButton()
        Me.lblCompanyItem = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblCompanyCondition = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblCompanyNumber = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblCompanyName = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblCurrentTime = New System.Windows.Forms.Label()
        Me.lblCompanyTitle = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblProgramName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.VistaPanel3 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.lblLanverenLink = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnOnlineSupport = New NControlLibrary3.VistaControls.VistaButton()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.imgButtonOver = New System.Windows.Forms.ImageList(Me.components)
        Me.openBell = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlRemindTime.SuspendLayout()
        Me.VistaPanel12.SuspendLayout()
        Me.VistaPanel11.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.pnlCount02.SuspendLayout()
        Me.pnlCount01.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.VistaPanel13.SuspendLayout()
        Me.VistaPanel1.SuspendLayout()
        Me.VistaPanel10.SuspendLayout()
        Me.VistaPanel9.SuspendLayout()
        Me.VistaPanel8.SuspendLayout()
        Me.VistaPanel7.SuspendLayout()
        Me.VistaPanel6.SuspendLayout()
        Me.VistaPanel5.SuspendLayout()
        Me.VistaPanel4.SuspendLayout()
        Me.VistaPanel14.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.VistaPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(664, 640)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.VistaPanel12)
        Me.TabPage1.Controls.Add(Me.VistaPanel11)
        Me.TabPage1.Controls.Add(Me.iconExit)
        Me.TabPage1.Controls.Add(Me.iconTray)
        Me.TabPage1.Controls.Add(Me.iconAlert)
        Me.TabPage1.Controls.Add(Me.iconStop)
        Me.TabPage1.Controls.Add(Me.iconStart)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(656, 614)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "알리미벨"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.lblTimeSec1)
        Me.Panel2.Controls.Add(Me.lblTimeMin1)
        Me.Panel2.Controls.Add(Me.lblTimeHour1)
        Me.Panel2.Controls.Add(Me.lblTimeSec10)
        Me.Panel2.Controls.Add(Me.lblTimeMin10)
        Me.Panel2.Controls.Add(Me.lblTimeHour10)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.lblYear1)
        Me.Panel2.Controls.Add(Me.lblYear10)
        Me.Panel2.Controls.Add(Me.lblDay1)
        Me.Panel2.Controls.Add(Me.lblMonth1)
        Me.Panel2.Controls.Add(Me.lblYear100)
        Me.Panel2.Controls.Add(Me.lblWeekDay)
        Me.Panel2.Controls.Add(Me.lblDay10)
        Me.Panel2.Controls.Add(Me.lblMonth10)
        Me.Panel2.Controls.Add(Me.lblYear1000)
        Me.Panel2.Controls.Add(Me.pgbVolume)
        Me.Panel2.Controls.Add(Me.lblStatus)
        Me.Panel2.Controls.Add(Me.pgbBell)
        Me.Panel2.Controls.Add(Me.pnlRemindTime)
        Me.Panel2.Location = New System.Drawing.Point(8, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(640, 112)
        Me.Panel2.TabIndex = 0
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Image = CType(resources.GetObject("Label36.Image"), System.Drawing.Image)
        Me.Label36.Location = New System.Drawing.Point(592, 16)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(30, 46)
        Me.Label36.TabIndex = 4
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Image = CType(resources.GetObject("Label33.Image"), System.Drawing.Image)
        Me.Label33.Location = New System.Drawing.Point(488, 16)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(30, 46)
        Me.Label33.TabIndex = 4
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Image = CType(resources.GetObject("Label29.Image"), System.Drawing.Image)
        Me.Label29.Location = New System.Drawing.Point(384, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 46)
        Me.Label29.TabIndex = 4
        '
        'lblTimeSec1
        '
        Me.lblTimeSec1.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeSec1.ImageIndex = 3
        Me.lblTimeSec1.ImageList = Me.imgTime
        Me.lblTimeSec1.Location = New System.Drawing.Point(560, 18)
        Me.lblTimeSec1.Name = "lblTimeSec1"
        Me.lblTimeSec1.Size = New System.Drawing.Size(30, 44)
        Me.lblTimeSec1.TabIndex = 4
        '
        'imgTime
        '
        Me.imgTime.ImageStream = CType(resources.GetObject("imgTime.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgTime.TransparentColor = System.Drawing.Color.Empty
        Me.imgTime.Images.SetKeyName(0, "0.png")
        Me.imgTime.Images.SetKeyName(1, "1.png")
        Me.imgTime.Images.SetKeyName(2, "2.png")
        Me.imgTime.Images.SetKeyName(3, "3.png")
        Me.imgTime.Images.SetKeyName(4, "4.png")
        Me.imgTime.Images.SetKeyName(5, "5.png")
        Me.imgTime.Images.SetKeyName(6, "6.png")
        Me.imgTime.Images.SetKeyName(7, "7.png")
        Me.imgTime.Images.SetKeyName(8, "8.png")
        Me.imgTime.Images.SetKeyName(9, "9.png")
        '
        'lblTimeMin1
        '
        Me.lblTimeMin1.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeMin1.ImageIndex = 1
        Me.lblTimeMin1.ImageList = Me.imgTime
        Me.lblTimeMin1.Location = New System.Drawing.Point(456, 18)
        Me.lblTimeMin1.Name = "lblTimeMin1"
        Me.lblTimeMin1.Size = New System.Drawing.Size(30, 44)
        Me.lblTimeMin1.TabIndex = 4
        '
        'lblTimeHour1
        '
        Me.lblTimeHour1.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeHour1.ImageIndex = 1
        Me.lblTimeHour1.ImageList = Me.imgTime
        Me.lblTimeHour1.Location = New System.Drawing.Point(352, 18)
        Me.lblTimeHour1.Name = "lblTimeHour1"
        Me.lblTimeHour1.Size = New System.Drawing.Size(30, 44)
        Me.lblTimeHour1.TabIndex = 4
        '
        'lblTimeSec10
        '
        Me.lblTimeSec10.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeSec10.ImageIndex = 0
        Me.lblTimeSec10.ImageList = Me.imgTime
        Me.lblTimeSec10.Location = New System.Drawing.Point(528, 18)
        Me.lblTimeSec10.Name = "lblTimeSec10"
        Me.lblTimeSec10.Size = New System.Drawing.Size(30, 44)
        Me.lblTimeSec10.TabIndex = 4
        '
        'lblTimeMin10
        '
        Me.lblTimeMin10.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeMin10.ImageIndex = 0
        Me.lblTimeMin10.ImageList = Me.imgTime
        Me.lblTimeMin10.Location = New System.Drawing.Point(424, 18)
        Me.lblTimeMin10.Name = "lblTimeMin10"
        Me.lblTimeMin10.Size = New System.Drawing.Size(30, 44)
        Me.lblTimeMin10.TabIndex = 4
        '
        'lblTimeHour10
        '
        Me.lblTimeHour10.BackColor = System.Drawing.Color.Transparent
        Me.lblTimeHour10.ImageIndex = 0
        Me.lblTimeHour10.ImageList = Me.imgTime
        Me.lblTimeHour10.Location = New System.Drawing.Point(320, 18)
        Me.lblTimeHour10.Name = "lblTimeHour10"
        Me.lblTimeHour10.Size = New System.Drawing.Size(30, 44)
        Me.lblTimeHour10.TabIndex = 4
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Image = CType(resources.GetObject("Label30.Image"), System.Drawing.Image)
        Me.Label30.Location = New System.Drawing.Point(192, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 22)
        Me.Label30.TabIndex = 4
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Image = CType(resources.GetObject("Label26.Image"), System.Drawing.Image)
        Me.Label26.Location = New System.Drawing.Point(138, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(16, 22)
        Me.Label26.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Image = CType(resources.GetObject("Label21.Image"), System.Drawing.Image)
        Me.Label21.Location = New System.Drawing.Point(84, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 22)
        Me.Label21.TabIndex = 4
        '
        'lblYear1
        '
        Me.lblYear1.BackColor = System.Drawing.Color.Transparent
        Me.lblYear1.Image = My.Resources.Resources.Date_3
        Me.lblYear1.Location = New System.Drawing.Point(69, 16)
        Me.lblYear1.Name = "lblYear1"
        Me.lblYear1.Size = New System.Drawing.Size(14, 22)
        Me.lblYear1.TabIndex = 4
        '
        'lblYear10
        '
        Me.lblYear10.BackColor = System.Drawing.Color.Transparent
        Me.lblYear10.Image = My.Resources.Resources.Date_1
        Me.lblYear10.Location = New System.Drawing.Point(54, 16)
        Me.lblYear10.Name = "lblYear10"
        Me.lblYear10.Size = New System.Drawing.Size(14, 22)
        Me.lblYear10.TabIndex = 4
        '
        'lblDay1
        '
        Me.lblDay1.BackColor = System.Drawing.Color.Transparent
        Me.lblDay1.Image = My.Resources.Resources.Date_3
        Me.lblDay1.Location = New System.Drawing.Point(177, 16)
        Me.lblDay1.Name = "lblDay1"
        Me.lblDay1.Size = New System.Drawing.Size(14, 22)
        Me.lblDay1.TabIndex = 4
        '
        'lblMonth1
        '
        Me.lblMonth1.BackColor = System.Drawing.Color.Transparent
        Me.lblMonth1.Image = My.Resources.Resources.Date_1
        Me.lblMonth1.Location = New System.Drawing.Point(123, 16)
        Me.lblMonth1.Name = "lblMonth1"
        Me.lblMonth1.Size = New System.Drawing.Size(14, 22)
        Me.lblMonth1.TabIndex = 4
        '
        'lblYear100
        '
        Me.lblYear100.BackColor = System.Drawing.Color.Transparent
        Me.lblYear100.Image = My.Resources.Resources.Date_0
        Me.lblYear100.Location = New System.Drawing.Point(39, 16)
        Me.lblYear100.Name = "lblYear100"
        Me.lblYear100.Size = New System.Drawing.Size(14, 22)
        Me.lblYear100.TabIndex = 4
        '
        'lblWeekDay
        '
        Me.lblWeekDay.BackColor = System.Drawing.Color.Transparent
        Me.lblWeekDay.ImageKey = "sun.png"
        Me.lblWeekDay.Location = New System.Drawing.Point(215, 16)
        Me.lblWeekDay.Name = "lblWeekDay"
        Me.lblWeekDay.Size = New System.Drawing.Size(52, 22)
        Me.lblWeekDay.TabIndex = 4
        '
        'lblDay10
        '
        Me.lblDay10.BackColor = System.Drawing.Color.Transparent
        Me.lblDay10.Image = My.Resources.Resources.Date_1
        Me.lblDay10.Location = New System.Drawing.Point(162, 16)
        Me.lblDay10.Name = "lblDay10"
        Me.lblDay10.Size = New System.Drawing.Size(14, 22)
        Me.lblDay10.TabIndex = 4
        '
        'lblMonth10
        '
        Me.lblMonth10.BackColor = System.Drawing.Color.Transparent
        Me.lblMonth10.Image = My.Resources.Resources.Date_0
        Me.lblMonth10.Location = New System.Drawing.Point(108, 16)
        Me.lblMonth10.Name = "lblMonth10"
        Me.lblMonth10.Size = New System.Drawing.Size(14, 22)
        Me.lblMonth10.TabIndex = 4
        '
        'lblYear1000
        '
        Me.lblYear1000.BackColor = System.Drawing.Color.Transparent
        Me.lblYear1000.Image = My.Resources.Resources.Date_2
        Me.lblYear1000.Location = New System.Drawing.Point(24, 16)
        Me.lblYear1000.Name = "lblYear1000"
        Me.lblYear1000.Size = New System.Drawing.Size(14, 22)
        Me.lblYear1000.TabIndex = 4
        '
        'pgbVolume
        '
        Me.pgbVolume.Location = New System.Drawing.Point(464, 89)
        Me.pgbVolume.Name = "pgbVolume"
        Me.pgbVolume.Size = New System.Drawing.Size(160, 11)
        Me.pgbVolume.TabIndex = 3
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblStatus.ForeColor = System.Drawing.Color.White
        Me.lblStatus.Location = New System.Drawing.Point(48, 64)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(384, 24)
        Me.lblStatus.TabIndex = 1
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pgbBell
        '
        Me.pgbBell.Location = New System.Drawing.Point(43, 90)
        Me.pgbBell.Name = "pgbBell"
        Me.pgbBell.Size = New System.Drawing.Size(389, 11)
        Me.pgbBell.TabIndex = 2
        '
        'pnlRemindTime
        '
        Me.pnlRemindTime.BackColor = System.Drawing.Color.Transparent
        Me.pnlRemindTime.Controls.Add(Me.Label24)
        Me.pnlRemindTime.Controls.Add(Me.Label25)
        Me.pnlRemindTime.Controls.Add(Me.txtRemindTime)
        Me.pnlRemindTime.Location = New System.Drawing.Point(464, 64)
        Me.pnlRemindTime.Name = "pnlRemindTime"
        Me.pnlRemindTime.Size = New System.Drawing.Size(160, 24)
        Me.pnlRemindTime.TabIndex = 5
        Me.pnlRemindTime.Visible = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(8, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 24)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "알림"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Visible = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(128, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(24, 24)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "전"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Visible = False
        '
        'txtRemindTime
        '
        Me.txtRemindTime.BackColor = System.Drawing.Color.Transparent
        Me.txtRemindTime.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold)
        Me.txtRemindTime.ForeColor = System.Drawing.Color.Red
        Me.txtRemindTime.Location = New System.Drawing.Point(40, 0)
        Me.txtRemindTime.Name = "txtRemindTime"
        Me.txtRemindTime.Size = New System.Drawing.Size(96, 24)
        Me.txtRemindTime.TabIndex = 1
        Me.txtRemindTime.Text = "00분 00초"
        Me.txtRemindTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.txtRemindTime.Visible = False
        '
        'VistaPanel12
        '
        Me.VistaPanel12.Controls.Add(Me.lblEndDate)
        Me.VistaPanel12.Controls.Add(Me.iconWeather)
        Me.VistaPanel12.Controls.Add(Me.txtInfoWeather)
        Me.VistaPanel12.Controls.Add(Me.chkStartOnTray)
        Me.VistaPanel12.Controls.Add(Me.chkStartOnBootup)
        Me.VistaPanel12.Controls.Add(Me.chkCrossFade)
        Me.VistaPanel12.Controls.Add(Me.btnTodayRefresh)
        Me.VistaPanel12.Controls.Add(Me.chkSameBellTime)
        Me.VistaPanel12.Controls.Add(Me.btnSetStandardClock)
        Me.VistaPanel12.Controls.Add(Me.chkAutoMute)
        Me.VistaPanel12.Controls.Add(Me.btnVolumeDown)
        Me.VistaPanel12.Controls.Add(Me.chkShutdownPreserve)
        Me.VistaPanel12.Controls.Add(Me.btnVolumeUp)
        Me.VistaPanel12.Controls.Add(Me.chkStartOnReady)
        Me.VistaPanel12.Location = New System.Drawing.Point(416, 128)
        Me.VistaPanel12.Name = "VistaPanel12"
        Me.VistaPanel12.Size = New System.Drawing.Size(232, 424)
        Me.VistaPanel12.Style3D = False
        Me.VistaPanel12.StyleNo = False
        Me.VistaPanel12.StyleNoOutLine = False
        Me.VistaPanel12.StyleToolBar = False
        Me.VistaPanel12.TabIndex = 9
        '
        'lblEndDate
        '
        Me.lblEndDate.BackColor = System.Drawing.Color.Transparent
        Me.lblEndDate.Location = New System.Drawing.Point(16, 392)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(208, 23)
        Me.lblEndDate.TabIndex = 13
        Me.lblEndDate.Text = "남은기간:"
        Me.lblEndDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'iconWeather
        '
        Me.iconWeather.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.iconWeather.ImageIndex = 5
        Me.iconWeather.ImageList = Me.imgWeather
        Me.iconWeather.Location = New System.Drawing.Point(16, 16)
        Me.iconWeather.Name = "iconWeather"
        Me.iconWeather.Size = New System.Drawing.Size(16, 16)
        Me.iconWeather.TabIndex = 11
        Me.iconWeather.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgWeather
        '
        Me.imgWeather.ImageStream = CType(resources.GetObject("imgWeather.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgWeather.TransparentColor = System.Drawing.Color.Transparent
        Me.imgWeather.Images.SetKeyName(0, "")
        Me.imgWeather.Images.SetKeyName(1, "")
        Me.imgWeather.Images.SetKeyName(2, "")
        Me.imgWeather.Images.SetKeyName(3, "")
        Me.imgWeather.Images.SetKeyName(4, "")
        Me.imgWeather.Images.SetKeyName(5, "")
        '
        'txtInfoWeather
        '
        Me.txtInfoWeather.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtInfoWeather.ForeColor = System.Drawing.Color.Gray
        Me.txtInfoWeather.Location = New System.Drawing.Point(32, 19)
        Me.txtInfoWeather.Name = "txtInfoWeather"
        Me.txtInfoWeather.Size = New System.Drawing.Size(176, 16)
        Me.txtInfoWeather.TabIndex = 12
        Me.txtInfoWeather.Text = "오늘의 날씨"
        '
        'chkStartOnTray
        '
        Me.chkStartOnTray.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkStartOnTray.Location = New System.Drawing.Point(16, 112)
        Me.chkStartOnTray.Name = "chkStartOnTray"
        Me.chkStartOnTray.Size = New System.Drawing.Size(192, 24)
        Me.chkStartOnTray.TabIndex = 2
        Me.chkStartOnTray.Text = "알리미벨 시작시 트레이로"
        Me.ToolTip1.SetToolTip(Me.chkStartOnTray, "알리미가 실행시 자동으로 트레이(보통 우측하단 시계있는 부분)로 숨깁니다.")
        '
        'chkStartOnBootup
        '
        Me.chkStartOnBootup.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkStartOnBootup.Location = New System.Drawing.Point(16, 48)
        Me.chkStartOnBootup.Name = "chkStartOnBootup"
        Me.chkStartOnBootup.Size = New System.Drawing.Size(192, 24)
        Me.chkStartOnBootup.TabIndex = 0
        Me.chkStartOnBootup.Text = "윈도우즈 시작시 자동 실행"
        Me.ToolTip1.SetToolTip(Me.chkStartOnBootup, "윈도우즈 시작이 되면 자동으로 알리미가 실행됩니다.")
        '
        'chkCrossFade
        '
        Me.chkCrossFade.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkCrossFade.Location = New System.Drawing.Point(16, 320)
        Me.chkCrossFade.Name = "chkCrossFade"
        Me.chkCrossFade.Size = New System.Drawing.Size(192, 24)
        Me.chkCrossFade.TabIndex = 4
        Me.chkCrossFade.Text = "크로스 페이드"
        Me.ToolTip1.SetToolTip(Me.chkCrossFade, "알림 벨이 끝날때 볼륨이 점점 작아지는 효과입니다.")
        Me.chkCrossFade.Visible = False
        '
        'btnTodayRefresh
        '
        Me.btnTodayRefresh.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnTodayRefresh.Image = CType(resources.GetObject("btnTodayRefresh.Image"), System.Drawing.Image)
        Me.btnTodayRefresh.Location = New System.Drawing.Point(16, 248)
        Me.btnTodayRefresh.Name = "btnTodayRefresh"
        Me.btnTodayRefresh.SetImageXGap = -86
        Me.btnTodayRefresh.SetImageYGap = 0
        Me.btnTodayRefresh.SetXGap = 0
        Me.btnTodayRefresh.SetYGap = 0
        Me.btnTodayRefresh.Size = New System.Drawing.Size(200, 24)
        Me.btnTodayRefresh.TabIndex = 10
        Me.btnTodayRefresh.Text = "오늘 알림 스케줄 새로고침"
        '
        'chkSameBellTime
        '
        Me.chkSameBellTime.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSameBellTime.Location = New System.Drawing.Point(16, 144)
        Me.chkSameBellTime.Name = "chkSameBellTime"
        Me.chkSameBellTime.Size = New System.Drawing.Size(192, 24)
        Me.chkSameBellTime.TabIndex = 5
        Me.chkSameBellTime.Text = "벨 시간 고정"
        Me.ToolTip1.SetToolTip(Me.chkSameBellTime, "음원의 본래 연주 시간에 관계없이 설정된 시간만 알려집니다.")
        '
        'btnSetStandardClock
        '
        Me.btnSetStandardClock.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnSetStandardClock.Image = CType(resources.GetObject("btnSetStandardClock.Image"), System.Drawing.Image)
        Me.btnSetStandardClock.Location = New System.Drawing.Point(16, 216)
        Me.btnSetStandardClock.Name = "btnSetStandardClock"
        Me.btnSetStandardClock.SetImageXGap = -86
        Me.btnSetStandardClock.SetImageYGap = 0
        Me.btnSetStandardClock.SetXGap = -18
        Me.btnSetStandardClock.SetYGap = 0
        Me.btnSetStandardClock.Size = New System.Drawing.Size(200, 24)
        Me.btnSetStandardClock.TabIndex = 9
        Me.btnSetStandardClock.Text = "인터넷 시간 동기화"
        '
        'chkAutoMute
        '
        Me.chkAutoMute.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkAutoMute.Location = New System.Drawing.Point(16, 352)
        Me.chkAutoMute.Name = "chkAutoMute"
        Me.chkAutoMute.Size = New System.Drawing.Size(192, 24)
        Me.chkAutoMute.TabIndex = 6
        Me.chkAutoMute.Text = "자동 음소거"
        Me.ToolTip1.SetToolTip(Me.chkAutoMute, "알림 벨의 소리가 나는 시간이 아닐때는 컴퓨터의 볼륨을 0으로 설정하여, 소리가 나지 않도" & _
                "록 합니다.")
        Me.chkAutoMute.Visible = False
        '
        'btnVolumeDown
        '
        Me.btnVolumeDown.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnVolumeDown.Image = CType(resources.GetObject("btnVolumeDown.Image"), System.Drawing.Image)
        Me.btnVolumeDown.Location = New System.Drawing.Point(16, 184)
        Me.btnVolumeDown.Name = "btnVolumeDown"
        Me.btnVolumeDown.SetImageXGap = -30
        Me.btnVolumeDown.SetImageYGap = 0
        Me.btnVolumeDown.SetXGap = 10
        Me.btnVolumeDown.SetYGap = 0
        Me.btnVolumeDown.Size = New System.Drawing.Size(96, 24)
        Me.btnVolumeDown.TabIndex = 7
        Me.btnVolumeDown.Text = "소리 작게"
        '
        'chkShutdownPreserve
        '
        Me.chkShutdownPreserve.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkShutdownPreserve.Location = New System.Drawing.Point(16, 288)
        Me.chkShutdownPreserve.Name = "chkShutdownPreserve"
        Me.chkShutdownPreserve.Size = New System.Drawing.Size(192, 24)
        Me.chkShutdownPreserve.TabIndex = 3
        Me.chkShutdownPreserve.Text = "시스템 예약 종료"
        Me.ToolTip1.SetToolTip(Me.chkShutdownPreserve, "설정된 시간이 되면 시스템이 자동으로 종료됩니다.")
        Me.chkShutdownPreserve.Visible = False
        '
        'btnVolumeUp
        '
        Me.btnVolumeUp.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnVolumeUp.Image = CType(resources.GetObject("btnVolumeUp.Image"), System.Drawing.Image)
        Me.btnVolumeUp.Location = New System.Drawing.Point(120, 184)
        Me.btnVolumeUp.Name = "btnVolumeUp"
        Me.btnVolumeUp.SetImageXGap = -30
        Me.btnVolumeUp.SetImageYGap = 0
        Me.btnVolumeUp.SetXGap = 10
        Me.btnVolumeUp.SetYGap = 0
        Me.btnVolumeUp.Size = New System.Drawing.Size(96, 24)
        Me.btnVolumeUp.TabIndex = 8
        Me.btnVolumeUp.Text = "소리 크게"
        '
        'chkStartOnReady
        '
        Me.chkStartOnReady.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkStartOnReady.Location = New System.Drawing.Point(16, 80)
        Me.chkStartOnReady.Name = "chkStartOnReady"
        Me.chkStartOnReady.Size = New System.Drawing.Size(192, 24)
        Me.chkStartOnReady.TabIndex = 1
        Me.chkStartOnReady.Text = "알리미벨 시작시 바로 시작"
        Me.ToolTip1.SetToolTip(Me.chkStartOnReady, "알리미가 실행된 후 자동으로 알림 스케줄을 시작합니다.")
        '
        'VistaPanel11
        '
        Me.VistaPanel11.Controls.Add(Me.lvToday)
        Me.VistaPanel11.Controls.Add(Me.lblTodayInfo)
        Me.VistaPanel11.Location = New System.Drawing.Point(8, 128)
        Me.VistaPanel11.Name = "VistaPanel11"
        Me.VistaPanel11.Size = New System.Drawing.Size(400, 424)
        Me.VistaPanel11.Style3D = True
        Me.VistaPanel11.StyleNo = False
        Me.VistaPanel11.StyleNoOutLine = False
        Me.VistaPanel11.StyleToolBar = False
        Me.VistaPanel11.TabIndex = 8
        '
        'lvToday
        '
        Me.lvToday.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader12})
        Me.lvToday.FullRowSelect = True
        Me.lvToday.Location = New System.Drawing.Point(16, 40)
        Me.lvToday.Name = "lvToday"
        Me.lvToday.Size = New System.Drawing.Size(368, 376)
        Me.lvToday.SmallImageList = Me.imgIcon
        Me.lvToday.TabIndex = 1
        Me.lvToday.UseCompatibleStateImageBehavior = False
        Me.lvToday.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "알림 구분"
        Me.ColumnHeader1.Width = 120
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "알림 시간"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Idx"
        Me.ColumnHeader14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader14.Width = 0
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "BellDiv"
        Me.ColumnHeader15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader15.Width = 0
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "일자"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 80
        '
        'imgIcon
        '
        Me.imgIcon.ImageStream = CType(resources.GetObject("imgIcon.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcon.TransparentColor = System.Drawing.Color.Transparent
        Me.imgIcon.Images.SetKeyName(0, "0.png")
        Me.imgIcon.Images.SetKeyName(1, "1.png")
        Me.imgIcon.Images.SetKeyName(2, "2.png")
        Me.imgIcon.Images.SetKeyName(3, "")
        Me.imgIcon.Images.SetKeyName(4, "")
        Me.imgIcon.Images.SetKeyName(5, "")
        '
        'lblTodayInfo
        '
        Me.lblTodayInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblTodayInfo.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTodayInfo.ForeColor = System.Drawing.Color.Red
        Me.lblTodayInfo.Location = New System.Drawing.Point(16, 16)
        Me.lblTodayInfo.Name = "lblTodayInfo"
        Me.lblTodayInfo.Size = New System.Drawing.Size(368, 24)
        Me.lblTodayInfo.TabIndex = 0
        Me.lblTodayInfo.Text = "알리미벨의 오늘 알림 스케줄 입니다."
        Me.lblTodayInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'iconExit
        '
        Me.iconExit.ImageIndex = 4
        Me.iconExit.ImageList = Me.imgButton
        Me.iconExit.Location = New System.Drawing.Point(528, 560)
        Me.iconExit.Name = "iconExit"
        Me.iconExit.Size = New System.Drawing.Size(120, 40)
        Me.iconExit.TabIndex = 6
        Me.iconExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgButton
        '
        Me.imgButton.ImageStream = CType(resources.GetObject("imgButton.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgButton.TransparentColor = System.Drawing.Color.Transparent
        Me.imgButton.Images.SetKeyName(0, "0.png")
        Me.imgButton.Images.SetKeyName(1, "1.png")
        Me.imgButton.Images.SetKeyName(2, "2.png")
        Me.imgButton.Images.SetKeyName(3, "3.png")
        Me.imgButton.Images.SetKeyName(4, "4.png")
        Me.imgButton.Images.SetKeyName(5, "")
        Me.imgButton.Images.SetKeyName(6, "")
        Me.imgButton.Images.SetKeyName(7, "")
        Me.imgButton.Images.SetKeyName(8, "")
        Me.imgButton.Images.SetKeyName(9, "")
        '
        'iconTray
        '
        Me.iconTray.ImageIndex = 3
        Me.iconTray.ImageList = Me.imgButton
        Me.iconTray.Location = New System.Drawing.Point(398, 560)
        Me.iconTray.Name = "iconTray"
        Me.iconTray.Size = New System.Drawing.Size(120, 40)
        Me.iconTray.TabIndex = 5
        Me.iconTray.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'iconAlert
        '
        Me.iconAlert.ImageIndex = 2
        Me.iconAlert.ImageList = Me.imgButton
        Me.iconAlert.Location = New System.Drawing.Point(268, 560)
        Me.iconAlert.Name = "iconAlert"
        Me.iconAlert.Size = New System.Drawing.Size(120, 40)
        Me.iconAlert.TabIndex = 4
        Me.iconAlert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'iconStop
        '
        Me.iconStop.ImageIndex = 1
        Me.iconStop.ImageList = Me.imgButton
        Me.iconStop.Location = New System.Drawing.Point(138, 560)
        Me.iconStop.Name = "iconStop"
        Me.iconStop.Size = New System.Drawing.Size(120, 40)
        Me.iconStop.TabIndex = 3
        Me.iconStop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'iconStart
        '
        Me.iconStart.ImageIndex = 0
        Me.iconStart.ImageList = Me.imgButton
        Me.iconStart.Location = New System.Drawing.Point(8, 560)
        Me.iconStart.Name = "iconStart"
        Me.iconStart.Size = New System.Drawing.Size(120, 40)
        Me.iconStart.TabIndex = 2
        Me.iconStart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.pnlCount02)
        Me.TabPage4.Controls.Add(Me.pnlCount01)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(656, 614)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "카운터다운"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'pnlCount02
        '
        Me.pnlCount02.BackColor = System.Drawing.Color.LightGray
        Me.pnlCount02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCount02.Controls.Add(Me.btnCountReset)
        Me.pnlCount02.Controls.Add(Me.lblCountStart)
        Me.pnlCount02.Controls.Add(Me.Label23)
        Me.pnlCount02.Controls.Add(Me.Label20)
        Me.pnlCount02.Controls.Add(Me.lblSecDOWN)
        Me.pnlCount02.Controls.Add(Me.lblMinDOWN)
        Me.pnlCount02.Controls.Add(Me.lblSecUP)
        Me.pnlCount02.Controls.Add(Me.lblMinUP)
        Me.pnlCount02.Location = New System.Drawing.Point(8, 440)
        Me.pnlCount02.Name = "pnlCount02"
        Me.pnlCount02.Size = New System.Drawing.Size(640, 168)
        Me.pnlCount02.TabIndex = 1
        '
        'btnCountReset
        '
        Me.btnCountReset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCountReset.Image = My.Resources.Resources.reset
        Me.btnCountReset.Location = New System.Drawing.Point(488, 8)
        Me.btnCountReset.Name = "btnCountReset"
        Me.btnCountReset.Size = New System.Drawing.Size(144, 152)
        Me.btnCountReset.TabIndex = 7
        '
        'lblCountStart
        '
        Me.lblCountStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCountStart.ForeColor = System.Drawing.Color.LightGray
        Me.lblCountStart.Image = My.Resources.Resources.start
        Me.lblCountStart.Location = New System.Drawing.Point(336, 8)
        Me.lblCountStart.Name = "lblCountStart"
        Me.lblCountStart.Size = New System.Drawing.Size(144, 152)
        Me.lblCountStart.TabIndex = 6
        Me.lblCountStart.Text = "시작"
        Me.lblCountStart.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label23.Location = New System.Drawing.Point(176, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 48)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "초"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label20.Location = New System.Drawing.Point(16, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(136, 48)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "분"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSecDOWN
        '
        Me.lblSecDOWN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSecDOWN.Image = CType(resources.GetObject("lblSecDOWN.Image"), System.Drawing.Image)
        Me.lblSecDOWN.Location = New System.Drawing.Point(168, 120)
        Me.lblSecDOWN.Name = "lblSecDOWN"
        Me.lblSecDOWN.Size = New System.Drawing.Size(152, 40)
        Me.lblSecDOWN.TabIndex = 3
        '
        'lblMinDOWN
        '
        Me.lblMinDOWN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMinDOWN.Image = CType(resources.GetObject("lblMinDOWN.Image"), System.Drawing.Image)
        Me.lblMinDOWN.Location = New System.Drawing.Point(8, 120)
        Me.lblMinDOWN.Name = "lblMinDOWN"
        Me.lblMinDOWN.Size = New System.Drawing.Size(152, 40)
        Me.lblMinDOWN.TabIndex = 2
        '
        'lblSecUP
        '
        Me.lblSecUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSecUP.Image = My.Resources.Resources.up
        Me.lblSecUP.Location = New System.Drawing.Point(168, 8)
        Me.lblSecUP.Name = "lblSecUP"
        Me.lblSecUP.Size = New System.Drawing.Size(152, 40)
        Me.lblSecUP.TabIndex = 1
        '
        'lblMinUP
        '
        Me.lblMinUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMinUP.Image = My.Resources.Resources.up
        Me.lblMinUP.Location = New System.Drawing.Point(8, 8)
        Me.lblMinUP.Name = "lblMinUP"
        Me.lblMinUP.Size = New System.Drawing.Size(152, 40)
        Me.lblMinUP.TabIndex = 0
        '
        'pnlCount01
        '
        Me.pnlCount01.BackgroundImage = CType(resources.GetObject("pnlCount01.BackgroundImage"), System.Drawing.Image)
        Me.pnlCount01.Controls.Add(Me.lblSec10)
        Me.pnlCount01.Controls.Add(Me.lblSec1)
        Me.pnlCount01.Controls.Add(Me.lblMin10)
        Me.pnlCount01.Controls.Add(Me.lblMin1)
        Me.pnlCount01.Location = New System.Drawing.Point(8, 8)
        Me.pnlCount01.Name = "pnlCount01"
        Me.pnlCount01.Size = New System.Drawing.Size(640, 424)
        Me.pnlCount01.TabIndex = 0
        '
        'lblSec10
        '
        Me.lblSec10.BackColor = System.Drawing.Color.Transparent
        Me.lblSec10.ImageIndex = 0
        Me.lblSec10.ImageList = Me.imgCount
        Me.lblSec10.Location = New System.Drawing.Point(312, 128)
        Me.lblSec10.Name = "lblSec10"
        Me.lblSec10.Size = New System.Drawing.Size(122, 187)
        Me.lblSec10.TabIndex = 8
        '
        'imgCount
        '
        Me.imgCount.ImageStream = CType(resources.GetObject("imgCount.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgCount.TransparentColor = System.Drawing.Color.Empty
        Me.imgCount.Images.SetKeyName(0, "0.png")
        Me.imgCount.Images.SetKeyName(1, "1.png")
        Me.imgCount.Images.SetKeyName(2, "2.png")
        Me.imgCount.Images.SetKeyName(3, "3.png")
        Me.imgCount.Images.SetKeyName(4, "4.png")
        Me.imgCount.Images.SetKeyName(5, "5.png")
        Me.imgCount.Images.SetKeyName(6, "6.png")
        Me.imgCount.Images.SetKeyName(7, "7.png")
        Me.imgCount.Images.SetKeyName(8, "8.png")
        Me.imgCount.Images.SetKeyName(9, "9.png")
        '
        'lblSec1
        '
        Me.lblSec1.BackColor = System.Drawing.Color.Transparent
        Me.lblSec1.ImageIndex = 0
        Me.lblSec1.ImageList = Me.imgCount
        Me.lblSec1.Location = New System.Drawing.Point(432, 128)
        Me.lblSec1.Name = "lblSec1"
        Me.lblSec1.Size = New System.Drawing.Size(122, 187)
        Me.lblSec1.TabIndex = 7
        '
        'lblMin10
        '
        Me.lblMin10.BackColor = System.Drawing.Color.Transparent
        Me.lblMin10.ImageIndex = 0
        Me.lblMin10.ImageList = Me.imgCount
        Me.lblMin10.Location = New System.Drawing.Point(24, 128)
        Me.lblMin10.Name = "lblMin10"
        Me.lblMin10.Size = New System.Drawing.Size(122, 187)
        Me.lblMin10.TabIndex = 6
        '
        'lblMin1
        '
        Me.lblMin1.BackColor = System.Drawing.Color.Transparent
        Me.lblMin1.ImageIndex = 0
        Me.lblMin1.ImageList = Me.imgCount
        Me.lblMin1.Location = New System.Drawing.Point(144, 128)
        Me.lblMin1.Name = "lblMin1"
        Me.lblMin1.Size = New System.Drawing.Size(122, 187)
        Me.lblMin1.TabIndex = 5
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.VistaPanel13)
        Me.TabPage2.Controls.Add(Me.VistaPanel1)
        Me.TabPage2.Controls.Add(Me.VistaPanel14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(656, 614)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "수업시간 설정"
        '
        'VistaPanel13
        '
        Me.VistaPanel13.Controls.Add(Me.btnTimeDivRemove)
        Me.VistaPanel13.Controls.Add(Me.btnTimeDivModify)
        Me.VistaPanel13.Controls.Add(Me.btnTimeDivAdd)
        Me.VistaPanel13.Controls.Add(Me.cboTimeDiv)
        Me.VistaPanel13.Controls.Add(Me.Label10)
        Me.VistaPanel13.Location = New System.Drawing.Point(8, 8)
        Me.VistaPanel13.Name = "VistaPanel13"
        Me.VistaPanel13.Size = New System.Drawing.Size(640, 48)
        Me.VistaPanel13.Style3D = True
        Me.VistaPanel13.StyleNo = False
        Me.VistaPanel13.StyleNoOutLine = False
        Me.VistaPanel13.StyleToolBar = False
        Me.VistaPanel13.TabIndex = 0
        '
        'btnTimeDivRemove
        '
        Me.btnTimeDivRemove.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnTimeDivRemove.Location = New System.Drawing.Point(544, 12)
        Me.btnTimeDivRemove.Name = "btnTimeDivRemove"
        Me.btnTimeDivRemove.SetImageXGap = 0
        Me.btnTimeDivRemove.SetImageYGap = 0
        Me.btnTimeDivRemove.SetXGap = 0
        Me.btnTimeDivRemove.SetYGap = 0
        Me.btnTimeDivRemove.Size = New System.Drawing.Size(80, 24)
        Me.btnTimeDivRemove.TabIndex = 4
        Me.btnTimeDivRemove.Text = "삭제"
        '
        'btnTimeDivModify
        '
        Me.btnTimeDivModify.BackColor = System.Drawing.Color.White
        Me.btnTimeDivModify.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnTimeDivModify.Location = New System.Drawing.Point(456, 12)
        Me.btnTimeDivModify.Name = "btnTimeDivModify"
        Me.btnTimeDivModify.SetImageXGap = 0
        Me.btnTimeDivModify.SetImageYGap = 0
        Me.btnTimeDivModify.SetXGap = 0
        Me.btnTimeDivModify.SetYGap = 0
        Me.btnTimeDivModify.Size = New System.Drawing.Size(80, 24)
        Me.btnTimeDivModify.TabIndex = 3
        Me.btnTimeDivModify.Text = "수정"
        Me.btnTimeDivModify.UseVisualStyleBackColor = False
        '
        'btnTimeDivAdd
        '
        Me.btnTimeDivAdd.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnTimeDivAdd.Location = New System.Drawing.Point(368, 12)
        Me.btnTimeDivAdd.Name = "btnTimeDivAdd"
        Me.btnTimeDivAdd.SetImageXGap = 0
        Me.btnTimeDivAdd.SetImageYGap = 0
        Me.btnTimeDivAdd.SetXGap = 0
        Me.btnTimeDivAdd.SetYGap = 0
        Me.btnTimeDivAdd.Size = New System.Drawing.Size(80, 24)
        Me.btnTimeDivAdd.TabIndex = 2
        Me.btnTimeDivAdd.Text = "구성 추가"
        '
        'cboTimeDiv
        '
        Me.cboTimeDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeDiv.Location = New System.Drawing.Point(104, 14)
        Me.cboTimeDiv.Name = "cboTimeDiv"
        Me.cboTimeDiv.Size = New System.Drawing.Size(256, 20)
        Me.cboTimeDiv.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(16, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 23)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "알림 벨 구성:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VistaPanel1
        '
        Me.VistaPanel1.Controls.Add(Me.btnScheduleSave)
        Me.VistaPanel1.Controls.Add(Me.VistaPanel10)
        Me.VistaPanel1.Controls.Add(Me.VistaPanel9)
        Me.VistaPanel1.Controls.Add(Me.VistaPanel8)
        Me.VistaPanel1.Controls.Add(Me.VistaPanel7)
        Me.VistaPanel1.Controls.Add(Me.VistaPanel6)
        Me.VistaPanel1.Controls.Add(Me.VistaPanel5)
        Me.VistaPanel1.Controls.Add(Me.VistaPanel4)
        Me.VistaPanel1.Controls.Add(Me.btnScheduleModify)
        Me.VistaPanel1.Controls.Add(Me.btnScheduleRemove)
        Me.VistaPanel1.Controls.Add(Me.btnTableInit)
        Me.VistaPanel1.Controls.Add(Me.lvSat)
        Me.VistaPanel1.Controls.Add(Me.lvFri)
        Me.VistaPanel1.Controls.Add(Me.lvThu)
        Me.VistaPanel1.Controls.Add(Me.lvWed)
        Me.VistaPanel1.Controls.Add(Me.lvTue)
        Me.VistaPanel1.Controls.Add(Me.lvMon)
        Me.VistaPanel1.Controls.Add(Me.lvSun)
        Me.VistaPanel1.Controls.Add(Me.btnScheduleAdd)
        Me.VistaPanel1.Location = New System.Drawing.Point(8, 64)
        Me.VistaPanel1.Name = "VistaPanel1"
        Me.VistaPanel1.Size = New System.Drawing.Size(640, 416)
        Me.VistaPanel1.Style3D = True
        Me.VistaPanel1.StyleNo = False
        Me.VistaPanel1.StyleNoOutLine = False
        Me.VistaPanel1.StyleToolBar = False
        Me.VistaPanel1.TabIndex = 1
        '
        'btnScheduleSave
        '
        Me.btnScheduleSave.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnScheduleSave.Location = New System.Drawing.Point(120, 376)
        Me.btnScheduleSave.Name = "btnScheduleSave"
        Me.btnScheduleSave.SetImageXGap = 0
        Me.btnScheduleSave.SetImageYGap = 0
        Me.btnScheduleSave.SetXGap = 0
        Me.btnScheduleSave.SetYGap = 0
        Me.btnScheduleSave.Size = New System.Drawing.Size(96, 24)
        Me.btnScheduleSave.TabIndex = 26
        Me.btnScheduleSave.Text = "스케줄 저장"
        '
        'VistaPanel10
        '
        Me.VistaPanel10.Controls.Add(Me.Label9)
        Me.VistaPanel10.Location = New System.Drawing.Point(544, 17)
        Me.VistaPanel10.Name = "VistaPanel10"
        Me.VistaPanel10.Size = New System.Drawing.Size(80, 24)
        Me.VistaPanel10.Style3D = False
        Me.VistaPanel10.StyleNo = False
        Me.VistaPanel10.StyleNoOutLine = False
        Me.VistaPanel10.StyleToolBar = False
        Me.VistaPanel10.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 24)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "토요일"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VistaPanel9
        '
        Me.VistaPanel9.Controls.Add(Me.Label8)
        Me.VistaPanel9.Location = New System.Drawing.Point(456, 17)
        Me.VistaPanel9.Name = "VistaPanel9"
        Me.VistaPanel9.Size = New System.Drawing.Size(80, 24)
        Me.VistaPanel9.Style3D = False
        Me.VistaPanel9.StyleNo = False
        Me.VistaPanel9.StyleNoOutLine = False
        Me.VistaPanel9.StyleToolBar = False
        Me.VistaPanel9.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 24)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "금요일"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VistaPanel8
        '
        Me.VistaPanel8.Controls.Add(Me.Label7)
        Me.VistaPanel8.Location = New System.Drawing.Point(368, 17)
        Me.VistaPanel8.Name = "VistaPanel8"
        Me.VistaPanel8.Size = New System.Drawing.Size(80, 24)
        Me.VistaPanel8.Style3D = False
        Me.VistaPanel8.StyleNo = False
        Me.VistaPanel8.StyleNoOutLine = False
        Me.VistaPanel8.StyleToolBar = False
        Me.VistaPanel8.TabIndex = 23
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 24)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "목요일"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VistaPanel7
        '
        Me.VistaPanel7.Controls.Add(Me.Label6)
        Me.VistaPanel7.Location = New System.Drawing.Point(280, 17)
        Me.VistaPanel7.Name = "VistaPanel7"
        Me.VistaPanel7.Size = New System.Drawing.Size(80, 24)
        Me.VistaPanel7.Style3D = False
        Me.VistaPanel7.StyleNo = False
        Me.VistaPanel7.StyleNoOutLine = False
        Me.VistaPanel7.StyleToolBar = False
        Me.VistaPanel7.TabIndex = 22
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "수요일"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VistaPanel6
        '
        Me.VistaPanel6.Controls.Add(Me.Label5)
        Me.VistaPanel6.Location = New System.Drawing.Point(192, 17)
        Me.VistaPanel6.Name = "VistaPanel6"
        Me.VistaPanel6.Size = New System.Drawing.Size(80, 24)
        Me.VistaPanel6.Style3D = False
        Me.VistaPanel6.StyleNo = False
        Me.VistaPanel6.StyleNoOutLine = False
        Me.VistaPanel6.StyleToolBar = False
        Me.VistaPanel6.TabIndex = 21
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "화요일"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VistaPanel5
        '
        Me.VistaPanel5.Controls.Add(Me.Label2)
        Me.VistaPanel5.Location = New System.Drawing.Point(104, 17)
        Me.VistaPanel5.Name = "VistaPanel5"
        Me.VistaPanel5.Size = New System.Drawing.Size(80, 24)
        Me.VistaPanel5.Style3D = False
        Me.VistaPanel5.StyleNo = False
        Me.VistaPanel5.StyleNoOutLine = False
        Me.VistaPanel5.StyleToolBar = False
        Me.VistaPanel5.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 24)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "월요일"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VistaPanel4
        '
        Me.VistaPanel4.Controls.Add(Me.Label4)
        Me.VistaPanel4.Location = New System.Drawing.Point(16, 17)
        Me.VistaPanel4.Name = "VistaPanel4"
        Me.VistaPanel4.Size = New System.Drawing.Size(80, 24)
        Me.VistaPanel4.Style3D = False
        Me.VistaPanel4.StyleNo = False
        Me.VistaPanel4.StyleNoOutLine = False
        Me.VistaPanel4.StyleToolBar = False
        Me.VistaPanel4.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "일요일"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnScheduleModify
        '
        Me.btnScheduleModify.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnScheduleModify.Location = New System.Drawing.Point(488, 376)
        Me.btnScheduleModify.Name = "btnScheduleModify"
        Me.btnScheduleModify.SetImageXGap = 0
        Me.btnScheduleModify.SetImageYGap = 0
        Me.btnScheduleModify.SetXGap = 0
        Me.btnScheduleModify.SetYGap = 0
        Me.btnScheduleModify.Size = New System.Drawing.Size(64, 24)
        Me.btnScheduleModify.TabIndex = 10
        Me.btnScheduleModify.Text = "수정"
        '
        'btnScheduleRemove
        '
        Me.btnScheduleRemove.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnScheduleRemove.Location = New System.Drawing.Point(560, 376)
        Me.btnScheduleRemove.Name = "btnScheduleRemove"
        Me.btnScheduleRemove.SetImageXGap = 0
        Me.btnScheduleRemove.SetImageYGap = 0
        Me.btnScheduleRemove.SetXGap = 0
        Me.btnScheduleRemove.SetYGap = 0
        Me.btnScheduleRemove.Size = New System.Drawing.Size(64, 24)
        Me.btnScheduleRemove.TabIndex = 11
        Me.btnScheduleRemove.Text = "삭제"
        '
        'btnTableInit
        '
        Me.btnTableInit.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnTableInit.Location = New System.Drawing.Point(16, 376)
        Me.btnTableInit.Name = "btnTableInit"
        Me.btnTableInit.SetImageXGap = 0
        Me.btnTableInit.SetImageYGap = 0
        Me.btnTableInit.SetXGap = 0
        Me.btnTableInit.SetYGap = 0
        Me.btnTableInit.Size = New System.Drawing.Size(96, 24)
        Me.btnTableInit.TabIndex = 8
        Me.btnTableInit.Text = "스케줄 초기화"
        '
        'lvSat
        '
        Me.lvSat.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9})
        Me.lvSat.FullRowSelect = True
        Me.lvSat.GridLines = True
        Me.lvSat.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvSat.Location = New System.Drawing.Point(544, 40)
        Me.lvSat.MultiSelect = False
        Me.lvSat.Name = "lvSat"
        Me.lvSat.Size = New System.Drawing.Size(80, 328)
        Me.lvSat.SmallImageList = Me.imgIcon
        Me.lvSat.TabIndex = 6
        Me.lvSat.UseCompatibleStateImageBehavior = False
        Me.lvSat.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "벨"
        Me.ColumnHeader9.Width = 58
        '
        'lvFri
        '
        Me.lvFri.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8})
        Me.lvFri.FullRowSelect = True
        Me.lvFri.GridLines = True
        Me.lvFri.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvFri.Location = New System.Drawing.Point(456, 40)
        Me.lvFri.MultiSelect = False
        Me.lvFri.Name = "lvFri"
        Me.lvFri.Size = New System.Drawing.Size(80, 328)
        Me.lvFri.SmallImageList = Me.imgIcon
        Me.lvFri.TabIndex = 5
        Me.lvFri.UseCompatibleStateImageBehavior = False
        Me.lvFri.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "벨"
        Me.ColumnHeader8.Width = 58
        '
        'lvThu
        '
        Me.lvThu.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7})
        Me.lvThu.FullRowSelect = True
        Me.lvThu.GridLines = True
        Me.lvThu.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvThu.Location = New System.Drawing.Point(368, 40)
        Me.lvThu.MultiSelect = False
        Me.lvThu.Name = "lvThu"
        Me.lvThu.Size = New System.Drawing.Size(80, 328)
        Me.lvThu.SmallImageList = Me.imgIcon
        Me.lvThu.TabIndex = 4
        Me.lvThu.UseCompatibleStateImageBehavior = False
        Me.lvThu.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "벨"
        Me.ColumnHeader7.Width = 58
        '
        'lvWed
        '
        Me.lvWed.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6})
        Me.lvWed.FullRowSelect = True
        Me.lvWed.GridLines = True
        Me.lvWed.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvWed.Location = New System.Drawing.Point(280, 40)
        Me.lvWed.MultiSelect = False
        Me.lvWed.Name = "lvWed"
        Me.lvWed.Size = New System.Drawing.Size(80, 328)
        Me.lvWed.SmallImageList = Me.imgIcon
        Me.lvWed.TabIndex = 3
        Me.lvWed.UseCompatibleStateImageBehavior = False
        Me.lvWed.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "벨"
        Me.ColumnHeader6.Width = 58
        '
        'lvTue
        '
        Me.lvTue.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5})
        Me.lvTue.FullRowSelect = True
        Me.lvTue.GridLines = True
        Me.lvTue.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvTue.Location = New System.Drawing.Point(192, 40)
        Me.lvTue.MultiSelect = False
        Me.lvTue.Name = "lvTue"
        Me.lvTue.Size = New System.Drawing.Size(80, 328)
        Me.lvTue.SmallImageList = Me.imgIcon
        Me.lvTue.TabIndex = 2
        Me.lvTue.UseCompatibleStateImageBehavior = False
        Me.lvTue.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "벨"
        Me.ColumnHeader5.Width = 58
        '
        'lvMon
        '
        Me.lvMon.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lvMon.FullRowSelect = True
        Me.lvMon.GridLines = True
        Me.lvMon.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvMon.Location = New System.Drawing.Point(104, 40)
        Me.lvMon.MultiSelect = False
        Me.lvMon.Name = "lvMon"
        Me.lvMon.Size = New System.Drawing.Size(80, 328)
        Me.lvMon.SmallImageList = Me.imgIcon
        Me.lvMon.TabIndex = 1
        Me.lvMon.UseCompatibleStateImageBehavior = False
        Me.lvMon.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "벨"
        Me.ColumnHeader4.Width = 58
        '
        'lvSun
        '
        Me.lvSun.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.lvSun.FullRowSelect = True
        Me.lvSun.GridLines = True
        Me.lvSun.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvSun.Location = New System.Drawing.Point(16, 40)
        Me.lvSun.MultiSelect = False
        Me.lvSun.Name = "lvSun"
        Me.lvSun.Size = New System.Drawing.Size(80, 328)
        Me.lvSun.SmallImageList = Me.imgIcon
        Me.lvSun.TabIndex = 0
        Me.lvSun.UseCompatibleStateImageBehavior = False
        Me.lvSun.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "벨"
        Me.ColumnHeader3.Width = 58
        '
        'btnScheduleAdd
        '
        Me.btnScheduleAdd.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnScheduleAdd.Location = New System.Drawing.Point(344, 376)
        Me.btnScheduleAdd.Name = "btnScheduleAdd"
        Me.btnScheduleAdd.SetImageXGap = 0
        Me.btnScheduleAdd.SetImageYGap = 0
        Me.btnScheduleAdd.SetXGap = 0
        Me.btnScheduleAdd.SetYGap = 0
        Me.btnScheduleAdd.Size = New System.Drawing.Size(136, 24)
        Me.btnScheduleAdd.TabIndex = 9
        Me.btnScheduleAdd.Text = "알림 스케줄 추가"
        '
        'VistaPanel14
        '
        Me.VistaPanel14.Controls.Add(Me.lvBell)
        Me.VistaPanel14.Controls.Add(Me.btnBellPlay)
        Me.VistaPanel14.Controls.Add(Me.btnBellRemove)
        Me.VistaPanel14.Controls.Add(Me.btnBellAdd)
        Me.VistaPanel14.Location = New System.Drawing.Point(8, 488)
        Me.VistaPanel14.Name = "VistaPanel14"
        Me.VistaPanel14.Size = New System.Drawing.Size(640, 120)
        Me.VistaPanel14.Style3D = False
        Me.VistaPanel14.StyleNo = False
        Me.VistaPanel14.StyleNoOutLine = False
        Me.VistaPanel14.StyleToolBar = False
        Me.VistaPanel14.TabIndex = 10
        '
        'lvBell
        '
        Me.lvBell.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11})
        Me.lvBell.FullRowSelect = True
        Me.lvBell.GridLines = True
        Me.lvBell.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvBell.Location = New System.Drawing.Point(16, 16)
        Me.lvBell.MultiSelect = False
        Me.lvBell.Name = "lvBell"
        Me.lvBell.Size = New System.Drawing.Size(512, 88)
        Me.lvBell.SmallImageList = Me.imgBellDiv
        Me.lvBell.TabIndex = 11
        Me.lvBell.UseCompatibleStateImageBehavior = False
        Me.lvBell.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "구분명"
        Me.ColumnHeader10.Width = 170
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "파일명"
        Me.ColumnHeader11.Width = 300
        '
        'imgBellDiv
        '
        Me.imgBellDiv.ImageStream = CType(resources.GetObject("imgBellDiv.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgBellDiv.TransparentColor = System.Drawing.Color.Transparent
        Me.imgBellDiv.Images.SetKeyName(0, "2.png")
        Me.imgBellDiv.Images.SetKeyName(1, "")
        '
        'btnBellPlay
        '
        Me.btnBellPlay.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnBellPlay.Location = New System.Drawing.Point(536, 79)
        Me.btnBellPlay.Name = "btnBellPlay"
        Me.btnBellPlay.SetImageXGap = 0
        Me.btnBellPlay.SetImageYGap = 0
        Me.btnBellPlay.SetXGap = 0
        Me.btnBellPlay.SetYGap = 0
        Me.btnBellPlay.Size = New System.Drawing.Size(88, 24)
        Me.btnBellPlay.TabIndex = 10
        Me.btnBellPlay.Text = "듣기"
        '
        'btnBellRemove
        '
        Me.btnBellRemove.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnBellRemove.Location = New System.Drawing.Point(536, 47)
        Me.btnBellRemove.Name = "btnBellRemove"
        Me.btnBellRemove.SetImageXGap = 0
        Me.btnBellRemove.SetImageYGap = 0
        Me.btnBellRemove.SetXGap = 0
        Me.btnBellRemove.SetYGap = 0
        Me.btnBellRemove.Size = New System.Drawing.Size(88, 24)
        Me.btnBellRemove.TabIndex = 6
        Me.btnBellRemove.Text = "삭제"
        '
        'btnBellAdd
        '
        Me.btnBellAdd.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnBellAdd.Location = New System.Drawing.Point(536, 15)
        Me.btnBellAdd.Name = "btnBellAdd"
        Me.btnBellAdd.SetImageXGap = 0
        Me.btnBellAdd.SetImageYGap = 0
        Me.btnBellAdd.SetXGap = 0
        Me.btnBellAdd.SetYGap = 0
        Me.btnBellAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnBellAdd.TabIndex = 2
        Me.btnBellAdd.Text = "추가"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.btnBillList)
        Me.TabPage3.Controls.Add(Me.btnPwdChange)
        Me.TabPage3.Controls.Add(Me.lblCompanyItem)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.lblCompanyCondition)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.lblCompanyNumber)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.lblCompanyName)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.lblCurrentTime)
        Me.TabPage3.Controls.Add(Me.lblCompanyTitle)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.lblProgramName)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.VistaPanel3)
        Me.TabPage3.Controls.Add(Me.btnOnlineSupport)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(656, 614)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "프로그램 정보"
        '
        'btnBillList
        '
        Me.btnBillList.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Orange
        Me.btnBillList.Location = New System.Drawing.Point(8, 208)
        Me.btnBillList.Name = "btnBillList"
        Me.btnBillList.SetImageXGap = 0
        Me.btnBillList.SetImageYGap = 0
        Me.btnBillList.SetXGap = 0
        Me.btnBillList.SetYGap = 0
        Me.btnBillList.Size = New System.Drawing.Size(152, 24)
        Me.btnBillList.TabIndex = 21
        Me.btnBillList.Text = "이용권 구매내역"
        '
        'btnPwdChange
        '
        Me.btnPwdChange.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Orange
        Me.btnPwdChange.Location = New System.Drawing.Point(496, 208)
        Me.btnPwdChange.Name = "btnPwdChange"
        Me.btnPwdChange.SetImageXGap = 0
        Me.btnPwdChange.SetImageYGap = 0
        Me.btnPwdChange.SetXGap = 0
        Me.btnPwdChange.SetYGap = 0
        Me.btnPwdChange.Size = New System.Drawing.Size(152, 24)
        Me.btnPwdChange.TabIndex = 20
        Me.btnPwdChange.Text = "비밀번호 변경"
        '
        'lblCompanyItem
        '
        Me.lblCompanyItem.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblCompanyItem.Location = New System.Drawing.Point(120, 176)
        Me.lblCompanyItem.Name = "lblCompanyItem"
        Me.lblCompanyItem.Size = New System.Drawing.Size(264, 23)
        Me.lblCompanyItem.TabIndex = 19
        Me.lblCompanyItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 176)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 23)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "종목:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCompanyCondition
        '
        Me.lblCompanyCondition.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblCompanyCondition.Location = New System.Drawing.Point(120, 144)
        Me.lblCompanyCondition.Name = "lblCompanyCondition"
        Me.lblCompanyCondition.Size = New System.Drawing.Size(264, 23)
        Me.lblCompanyCondition.TabIndex = 17
        Me.lblCompanyCondition.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(8, 144)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 23)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "업태:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCompanyNumber
        '
        Me.lblCompanyNumber.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblCompanyNumber.Location = New System.Drawing.Point(120, 112)
        Me.lblCompanyNumber.Name = "lblCompanyNumber"
        Me.lblCompanyNumber.Size = New System.Drawing.Size(264, 23)
        Me.lblCompanyNumber.TabIndex = 15
        Me.lblCompanyNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 112)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 23)
        Me.Label22.TabIndex = 14
        Me.Label22.Text = "사업자번호:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblCompanyName.Location = New System.Drawing.Point(120, 80)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(264, 23)
        Me.lblCompanyName.TabIndex = 13
        Me.lblCompanyName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 80)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 23)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "대표자:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrentTime
        '
        Me.lblCurrentTime.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentTime.Font = New System.Drawing.Font("굴림", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblCurrentTime.ForeColor = System.Drawing.Color.PaleGreen
        Me.lblCurrentTime.Location = New System.Drawing.Point(136, 504)
        Me.lblCurrentTime.Name = "lblCurrentTime"
        Me.lblCurrentTime.Size = New System.Drawing.Size(512, 52)
        Me.lblCurrentTime.TabIndex = 0
        Me.lblCurrentTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCurrentTime.Visible = False
        '
        'lblCompanyTitle
        '
        Me.lblCompanyTitle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblCompanyTitle.Location = New System.Drawing.Point(120, 48)
        Me.lblCompanyTitle.Name = "lblCompanyTitle"
        Me.lblCompanyTitle.Size = New System.Drawing.Size(264, 23)
        Me.lblCompanyTitle.TabIndex = 4
        Me.lblCompanyTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "업체명:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProgramName
        '
        Me.lblProgramName.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblProgramName.Location = New System.Drawing.Point(120, 16)
        Me.lblProgramName.Name = "lblProgramName"
        Me.lblProgramName.Size = New System.Drawing.Size(264, 23)
        Me.lblProgramName.TabIndex = 2
        Me.lblProgramName.Text = "알리미벨"
        Me.lblProgramName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "프로그램:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.Location = New System.Drawing.Point(8, 544)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 16)
        Me.Label13.TabIndex = 4
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Visible = False
        '
        'VistaPanel3
        '
        Me.VistaPanel3.Controls.Add(Me.lblLanverenLink)
        Me.VistaPanel3.Controls.Add(Me.Label19)
        Me.VistaPanel3.Location = New System.Drawing.Point(8, 568)
        Me.VistaPanel3.Name = "VistaPanel3"
        Me.VistaPanel3.Size = New System.Drawing.Size(640, 40)
        Me.VistaPanel3.Style3D = False
        Me.VistaPanel3.StyleNo = False
        Me.VistaPanel3.StyleNoOutLine = False
        Me.VistaPanel3.StyleToolBar = False
        Me.VistaPanel3.TabIndex = 11
        '
        'lblLanverenLink
        '
        Me.lblLanverenLink.BackColor = System.Drawing.Color.Transparent
        Me.lblLanverenLink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLanverenLink.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblLanverenLink.Location = New System.Drawing.Point(376, 9)
        Me.lblLanverenLink.Name = "lblLanverenLink"
        Me.lblLanverenLink.Size = New System.Drawing.Size(256, 23)
        Me.lblLanverenLink.TabIndex = 3
        Me.lblLanverenLink.Text = "http://blog.bellmaker.example/bellmaker"
        Me.lblLanverenLink.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(16, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(344, 23)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Copyright ⓒ Since 2017 Bellmaker., All Rights Reserved."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOnlineSupport
        '
        Me.btnOnlineSupport.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Orange
        Me.btnOnlineSupport.Location = New System.Drawing.Point(496, 240)
        Me.btnOnlineSupport.Name = "btnOnlineSupport"
        Me.btnOnlineSupport.SetImageXGap = 0
        Me.btnOnlineSupport.SetImageYGap = 0
        Me.btnOnlineSupport.SetXGap = 0
        Me.btnOnlineSupport.SetYGap = 0
        Me.btnOnlineSupport.Size = New System.Drawing.Size(152, 24)
        Me.btnOnlineSupport.TabIndex = 10
        Me.btnOnlineSupport.Text = "원격지원"
        Me.btnOnlineSupport.Visible = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "알리미벨"
        Me.NotifyIcon1.Visible = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'imgButtonOver
        '
        Me.imgButtonOver.ImageStream = CType(resources.GetObject("imgButtonOver.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgButtonOver.TransparentColor = System.Drawing.Color.Transparent
        Me.imgButtonOver.Images.SetKeyName(0, "0_over.png")
        Me.imgButtonOver.Images.SetKeyName(1, "1_over.png")
        Me.imgButtonOver.Images.SetKeyName(2, "2_over.png")
        Me.imgButtonOver.Images.SetKeyName(3, "3_over.png")
        Me.imgButtonOver.Images.SetKeyName(4, "4_over.png")
        Me.imgButtonOver.Images.SetKeyName(5, "")
        Me.imgButtonOver.Images.SetKeyName(6, "")
        Me.imgButtonOver.Images.SetKeyName(7, "")
        Me.imgButtonOver.Images.SetKeyName(8, "")
        Me.imgButtonOver.Images.SetKeyName(9, "")
        '
        'openBell
        '
        Me.openBell.Filter = "알리미벨 소리 파일|*.wma;*.wav;*.mp3;*.asf;*.mdi;*.aiff;*.au"
        Me.openBell.Title = "벨소리를 선택하세요"
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'frmZalmeriaMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(679, 656)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZalmeriaMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "알리미벨"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlRemindTime.ResumeLayout(False)
        Me.VistaPanel12.ResumeLayout(False)
        Me.VistaPanel11.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.pnlCount02.ResumeLayout(False)
        Me.pnlCount01.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.VistaPanel13.ResumeLayout(False)
        Me.VistaPanel1.ResumeLayout(False)
        Me.VistaPanel10.ResumeLayout(False)
        Me.VistaPanel9.ResumeLayout(False)
        Me.VistaPanel8.ResumeLayout(False)
        Me.VistaPanel7.ResumeLayout(False)
        Me.VistaPanel6.ResumeLayout(False)
        Me.VistaPanel5.ResumeLayout(False)
        Me.VistaPanel4.ResumeLayout(False)
        Me.VistaPanel14.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.VistaPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
