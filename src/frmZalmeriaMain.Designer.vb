Imports System.Data.OleDb
Imports Microsoft.DirectX.AudioVideoPlayback
Imports WaveLib.AudioMixer

Partial Class frmZalmeriaMain
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents iconStart As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents imgButton As System.Windows.Forms.ImageList
    Friend WithEvents imgButtonOver As System.Windows.Forms.ImageList
    Friend WithEvents imgIcon As System.Windows.Forms.ImageList
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnTodayRefresh As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents iconExit As System.Windows.Forms.Label
    Friend WithEvents iconTray As System.Windows.Forms.Label
    Friend WithEvents iconAlert As System.Windows.Forms.Label
    Friend WithEvents iconStop As System.Windows.Forms.Label
    Friend WithEvents lvToday As System.Windows.Forms.ListView
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents btnSetStandardClock As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnVolumeDown As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnVolumeUp As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents chkStartOnBootup As System.Windows.Forms.CheckBox
    Friend WithEvents chkStartOnReady As System.Windows.Forms.CheckBox
    Friend WithEvents chkShutdownPreserve As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoMute As System.Windows.Forms.CheckBox
    Friend WithEvents VistaPanel1 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCompanyTitle As System.Windows.Forms.Label
    Friend WithEvents VistaPanel3 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblProgramName As System.Windows.Forms.Label
    Friend WithEvents lvSat As System.Windows.Forms.ListView
    Friend WithEvents lvFri As System.Windows.Forms.ListView
    Friend WithEvents lvThu As System.Windows.Forms.ListView
    Friend WithEvents lvWed As System.Windows.Forms.ListView
    Friend WithEvents lvTue As System.Windows.Forms.ListView
    Friend WithEvents lvMon As System.Windows.Forms.ListView
    Friend WithEvents lvSun As System.Windows.Forms.ListView
    Friend WithEvents openBell As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnTableInit As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnOnlineSupport As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnScheduleRemove As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnScheduleAdd As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents lblLanverenLink As System.Windows.Forms.Label
    Friend WithEvents btnScheduleModify As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents VistaPanel4 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents VistaPanel5 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents VistaPanel6 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents VistaPanel7 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents VistaPanel8 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents VistaPanel9 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents VistaPanel10 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pgbBell As System.Windows.Forms.ProgressBar
    Friend WithEvents chkSameBellTime As System.Windows.Forms.CheckBox
    Friend WithEvents lblTodayInfo As System.Windows.Forms.Label
    Friend WithEvents VistaPanel11 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents chkCrossFade As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboTimeDiv As System.Windows.Forms.ComboBox
    Friend WithEvents VistaPanel13 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents btnTimeDivAdd As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnTimeDivModify As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents VistaPanel14 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents btnBellPlay As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnBellRemove As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnBellAdd As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents lvBell As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnTimeDivRemove As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents imgBellDiv As System.Windows.Forms.ImageList
    Friend WithEvents chkStartOnTray As System.Windows.Forms.CheckBox
    Friend WithEvents lblCompanyName As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend VistaPanel12 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents pgbVolume As System.Windows.Forms.ProgressBar
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblYear1 As System.Windows.Forms.Label
    Friend WithEvents lblYear10 As System.Windows.Forms.Label
    Friend WithEvents lblDay1 As System.Windows.Forms.Label
    Friend WithEvents lblMonth1 As System.Windows.Forms.Label
    Friend WithEvents lblYear100 As System.Windows.Forms.Label
    Friend WithEvents lblWeekDay As System.Windows.Forms.Label
    Friend WithEvents lblDay10 As System.Windows.Forms.Label
    Friend WithEvents lblMonth10 As System.Windows.Forms.Label
    Friend WithEvents lblYear1000 As System.Windows.Forms.Label
    Friend WithEvents lblTimeHour10 As System.Windows.Forms.Label
    Friend WithEvents imgTime As System.Windows.Forms.ImageList
    Friend WithEvents lblTimeHour1 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblTimeSec1 As System.Windows.Forms.Label
    Friend WithEvents lblTimeMin1 As System.Windows.Forms.Label
    Friend WithEvents lblTimeSec10 As System.Windows.Forms.Label
    Friend WithEvents lblTimeMin10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTime As System.Windows.Forms.Label
    Friend WithEvents txtRemindTime As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents pnlRemindTime As System.Windows.Forms.Panel
    Friend WithEvents iconWeather As System.Windows.Forms.Label
    Friend WithEvents imgWeather As System.Windows.Forms.ImageList
    Friend WithEvents txtInfoWeather As System.Windows.Forms.Label
    Friend WithEvents lblEndDate As System.Windows.Forms.Label
    Friend WithEvents lblCompanyItem As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblCompanyCondition As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblCompanyNumber As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btnPwdChange As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents pnlCount01 As System.Windows.Forms.Panel
    Friend WithEvents pnlCount02 As System.Windows.Forms.Panel
    Friend WithEvents lblMinUP As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblSecDOWN As System.Windows.Forms.Label
    Friend WithEvents lblMinDOWN As System.Windows.Forms.Label
    Friend WithEvents lblSecUP As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblCountStart As System.Windows.Forms.Label
    Friend WithEvents btnCountReset As System.Windows.Forms.Label
    Friend WithEvents lblMin1 As System.Windows.Forms.Label
    Friend WithEvents lblSec10 As System.Windows.Forms.Label
    Friend WithEvents imgCount As System.Windows.Forms.ImageList
    Friend WithEvents lblSec1 As System.Windows.Forms.Label
    Friend WithEvents lblMin10 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents btnScheduleSave As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnBillList As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader

    '알리미 데이터베이스 개체
    Private strConn As New OleDbConnection(DBCONN.ConnectionString())
    Private cmdSQL As OleDbCommand = strConn.CreateCommand()
    Private dr As OleDbDataReader
    '메인 알리미 시작 여부
    Private ZalmeriaStart As Boolean = False
    Private StartUpStatus As Boolean = False
    Private ShutdownPreserve As Boolean = False
    Private ShutdownTimeHour As Integer = 0
    Private ShutdownTimeMinute As Integer = 0

    Private Const EWX_LOGOFF As Short = 0
    Private Const EWX_SHUTDOWN As Short = 1
    Private Const EWX_REBOOT As Short = 2
    Private Const EWX_FORCE As Short = 4
    Private Const EWX_POWEROFF As Short = 8

    Private PlayerFilename As String = ""
    '알리미 플레이어
    Private Player As Audio
    ' Volume Controls.
    Private mMixers As Mixer = Nothing
    Private intMinVolume As Integer = 0
    Private intMaxVolume As Integer = 0
    Private NowPlaying As Boolean = False
    Private TestPlaying As Boolean = False
    '벨 정보 저장
    Private bi(99) As ucBellItem
    Private MaxBellFileCount As Integer = 0
    '선택된 벨소리 정보 리스트 번호
    Private CurrentList As Integer = -1
    '선택된 벨 정보 번호
    Private Idx As Integer = 0
    Private iCountMin As Integer = 0
    Private strMin As String = String.Empty
    Private iCountSec As Integer = 0
    Private strSec As String = String.Empty
    Private ZalmeriaFilename As String = Application.StartupPath & "\data\countdown.wav"
    '선택된 저장 파일명
    Private strSaveFile As String = Application.StartupPath & "\data\zalmeria.mdb"
    '폼 로딩 완료 체크
    Private FormLoadComplete As Boolean = False

    Private imgDateNum As Image() = {My.Resources.Date_0, My.Resources.Date_1, My.Resources.Date_2, My.Resources.Date_3, My.Resources.Date_4, My.Resources.Date_5, My.Resources.Date_6, My.Resources.Date_7, My.Resources.Date_8, My.Resources.Date_9}
    Private imgCountNum As Image() = {My.Resources._0, My.Resources._1, My.Resources._2, My.Resources._3, My.Resources._4, My.Resources._5, My.Resources._6, My.Resources._7, My.Resources._8, My.Resources._9}
    Private imgWeekDay As Image() = {My.Resources.sun, My.Resources.mon, My.Resources.tue, My.Resources.wed, My.Resources.thu, My.Resources.fri, My.Resources.sat}

    Private Declare Function ExitWindowsEx Lib "user32" (ByVal uFlags As Integer, ByVal dwReserved As Integer) As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
