<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZalmeriaScheduleAdd
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlTime01 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents btnOK As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As NControlLibrary3.VistaControls.VistaButton
    Private components As System.ComponentModel.IContainer
    Friend WithEvents chkSat01 As System.Windows.Forms.CheckBox
    Friend WithEvents chkFri01 As System.Windows.Forms.CheckBox
    Friend WithEvents chkThu01 As System.Windows.Forms.CheckBox
    Friend WithEvents chkWed01 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTue01 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMon01 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSun01 As System.Windows.Forms.CheckBox
    Friend WithEvents dtpClassStart01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpClassEnd01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblLearnTime01 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkIsRest01 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboTimeLink01 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend pnlTimeHelp01 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents lblScheduleMent01 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpRestTime01 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboBellStart01 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnTimeAdd As NControlLibrary3.VistaControls.VistaButton
    Friend pnlTime02 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents cboBellEnd02 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboBellStart02 As System.Windows.Forms.ComboBox
    Friend WithEvents dtpRestTime02 As System.Windows.Forms.DateTimePicker
    Friend pnlTimeHelp02 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblScheduleMent02 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents cboTimeLink02 As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents chkIsRest02 As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents lblLearnTime02 As System.Windows.Forms.Label
    Friend WithEvents dtpClassEnd02 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents chkSat02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkFri02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkThu02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkWed02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTue02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkMon02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSun02 As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents dtpClassStart02 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents cboBellEnd01 As System.Windows.Forms.ComboBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZalmeriaScheduleAdd))
        Me.pnlTime01 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboBellEnd01 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboBellStart01 = New System.Windows.Forms.ComboBox()
        Me.dtpRestTime01 = New System.Windows.Forms.DateTimePicker()
        Me.pnlTimeHelp01 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblScheduleMent01 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboTimeLink01 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkIsRest01 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblLearnTime01 = New System.Windows.Forms.Label()
        Me.dtpClassEnd01 = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkSat01 = New System.Windows.Forms.CheckBox()
        Me.chkFri01 = New System.Windows.Forms.CheckBox()
        Me.chkThu01 = New System.Windows.Forms.CheckBox()
        Me.chkWed01 = New System.Windows.Forms.CheckBox()
        Me.chkTue01 = New System.Windows.Forms.CheckBox()
        Me.chkMon01 = New System.Windows.Forms.CheckBox()
        Me.chkSun01 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpClassStart01 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnOK = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnTimeAdd = New NControlLibrary3.VistaControls.VistaButton()
        Me.pnlTime02 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboBellEnd02 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboBellStart02 = New System.Windows.Forms.ComboBox()
        Me.dtpRestTime02 = New System.Windows.Forms.DateTimePicker()
        Me.pnlTimeHelp02 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblScheduleMent02 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.cboTimeLink02 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.chkIsRest02 = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lblLearnTime02 = New System.Windows.Forms.Label()
        Me.dtpClassEnd02 = New System.Windows.Forms.DateTimePicker()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.chkSat02 = New System.Windows.Forms.CheckBox()
        Me.chkFri02 = New System.Windows.Forms.CheckBox()
        Me.chkThu02 = New System.Windows.Forms.CheckBox()
        Me.chkWed02 = New System.Windows.Forms.CheckBox()
        Me.chkTue02 = New System.Windows.Forms.CheckBox()
        Me.chkMon02 = New System.Windows.Forms.CheckBox()
        Me.chkSun02 = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.dtpClassStart02 = New System.Windows.Forms.DateTimePicker()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.pnlTime01.SuspendLayout()
        Me.pnlTimeHelp01.SuspendLayout()
        Me.pnlTime02.SuspendLayout()
        Me.pnlTimeHelp02.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTime01
        '
        Me.pnlTime01.Controls.Add(Me.Label18)
        Me.pnlTime01.Controls.Add(Me.cboBellEnd01)
        Me.pnlTime01.Controls.Add(Me.Label17)
        Me.pnlTime01.Controls.Add(Me.cboBellStart01)
        Me.pnlTime01.Controls.Add(Me.dtpRestTime01)
        Me.pnlTime01.Controls.Add(Me.pnlTimeHelp01)
        Me.pnlTime01.Controls.Add(Me.Label16)
        Me.pnlTime01.Controls.Add(Me.Label15)
        Me.pnlTime01.Controls.Add(Me.Label14)
        Me.pnlTime01.Controls.Add(Me.Label13)
        Me.pnlTime01.Controls.Add(Me.Label12)
        Me.pnlTime01.Controls.Add(Me.Label11)
        Me.pnlTime01.Controls.Add(Me.Label3)
        Me.pnlTime01.Controls.Add(Me.Label10)
        Me.pnlTime01.Controls.Add(Me.Label9)
        Me.pnlTime01.Controls.Add(Me.Label8)
        Me.pnlTime01.Controls.Add(Me.cboTimeLink01)
        Me.pnlTime01.Controls.Add(Me.Label7)
        Me.pnlTime01.Controls.Add(Me.chkIsRest01)
        Me.pnlTime01.Controls.Add(Me.Label6)
        Me.pnlTime01.Controls.Add(Me.lblLearnTime01)
        Me.pnlTime01.Controls.Add(Me.dtpClassEnd01)
        Me.pnlTime01.Controls.Add(Me.Label4)
        Me.pnlTime01.Controls.Add(Me.chkSat01)
        Me.pnlTime01.Controls.Add(Me.chkFri01)
        Me.pnlTime01.Controls.Add(Me.chkThu01)
        Me.pnlTime01.Controls.Add(Me.chkWed01)
        Me.pnlTime01.Controls.Add(Me.chkTue01)
        Me.pnlTime01.Controls.Add(Me.chkMon01)
        Me.pnlTime01.Controls.Add(Me.chkSun01)
        Me.pnlTime01.Controls.Add(Me.Label2)
        Me.pnlTime01.Controls.Add(Me.dtpClassStart01)
        Me.pnlTime01.Controls.Add(Me.Label1)
        Me.pnlTime01.Location = New System.Drawing.Point(8, 8)
        Me.pnlTime01.Name = "pnlTime01"
        Me.pnlTime01.Size = New System.Drawing.Size(544, 456)
        Me.pnlTime01.Style3D = True
        Me.pnlTime01.StyleNo = False
        Me.pnlTime01.StyleNoOutLine = False
        Me.pnlTime01.StyleToolBar = False
        Me.pnlTime01.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(16, 144)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 23)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "마침 벨:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBellEnd01
        '
        Me.cboBellEnd01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBellEnd01.Location = New System.Drawing.Point(128, 145)
        Me.cboBellEnd01.Name = "cboBellEnd01"
        Me.cboBellEnd01.Size = New System.Drawing.Size(256, 20)
        Me.cboBellEnd01.TabIndex = 32
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(16, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 23)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "시작 벨:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBellStart01
        '
        Me.cboBellStart01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBellStart01.Location = New System.Drawing.Point(128, 49)
        Me.cboBellStart01.Name = "cboBellStart01"
        Me.cboBellStart01.Size = New System.Drawing.Size(256, 20)
        Me.cboBellStart01.TabIndex = 30
        '
        'dtpRestTime01
        '
        Me.dtpRestTime01.CustomFormat = "mm분"
        Me.dtpRestTime01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRestTime01.Location = New System.Drawing.Point(128, 209)
        Me.dtpRestTime01.Name = "dtpRestTime01"
        Me.dtpRestTime01.ShowUpDown = True
        Me.dtpRestTime01.Size = New System.Drawing.Size(128, 21)
        Me.dtpRestTime01.TabIndex = 29
        Me.dtpRestTime01.Value = New Date(2007, 10, 4, 9, 10, 0, 0)
        '
        'pnlTimeHelp01
        '
        Me.pnlTimeHelp01.Controls.Add(Me.Label5)
        Me.pnlTimeHelp01.Controls.Add(Me.lblScheduleMent01)
        Me.pnlTimeHelp01.Location = New System.Drawing.Point(16, 344)
        Me.pnlTimeHelp01.Name = "pnlTimeHelp01"
        Me.pnlTimeHelp01.Size = New System.Drawing.Size(512, 96)
        Me.pnlTimeHelp01.Style3D = False
        Me.pnlTimeHelp01.StyleNo = False
        Me.pnlTimeHelp01.StyleNoOutLine = False
        Me.pnlTimeHelp01.StyleToolBar = False
        Me.pnlTimeHelp01.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 23)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "참고하세요!"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblScheduleMent01
        '
        Me.lblScheduleMent01.BackColor = System.Drawing.Color.Transparent
        Me.lblScheduleMent01.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblScheduleMent01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblScheduleMent01.Location = New System.Drawing.Point(16, 32)
        Me.lblScheduleMent01.Name = "lblScheduleMent01"
        Me.lblScheduleMent01.Size = New System.Drawing.Size(488, 48)
        Me.lblScheduleMent01.TabIndex = 0
        Me.lblScheduleMent01.Text = "첫 수업이 오후 3시 00분에 시작하여 50분 수업에 10분 쉬는 시간이 6회(6교시) 반복되는 설정입니다. 수업 요일은 월, 화, 수, 목, 금요일로 주 5일입니다."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(432, 307)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 12)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "토"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(384, 307)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(17, 12)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "금"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(336, 307)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(17, 12)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "목"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(288, 307)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "수"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(240, 307)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 12)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "화"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(192, 307)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(17, 12)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "월"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(144, 307)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "일"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(128, 272)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(400, 23)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "*똑같이 알림 스케줄이 반복되면 반복 횟수만큼 시수를 정해주세요."
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(128, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(400, 23)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "*수업 마침 벨의 알림 시간을 설정하세요. 수업 시간이 표시됩니다."
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(128, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 23)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "*첫 벨의 알림 시간을 설정하여 주세요."
        '
        'cboTimeLink01
        '
        Me.cboTimeLink01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeLink01.Items.AddRange(New Object() {"1교시(반복 없음)", "2교시", "3교시", "4교시", "5교시", "6교시", "7교시", "8교시", "9교시", "10교시", "11교시", "12교시", "13교시", "14교시", "15교시"})
        Me.cboTimeLink01.Location = New System.Drawing.Point(128, 241)
        Me.cboTimeLink01.Name = "cboTimeLink01"
        Me.cboTimeLink01.Size = New System.Drawing.Size(128, 20)
        Me.cboTimeLink01.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(16, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "교시 반복:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkIsRest01
        '
        Me.chkIsRest01.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkIsRest01.Location = New System.Drawing.Point(264, 207)
        Me.chkIsRest01.Name = "chkIsRest01"
        Me.chkIsRest01.Size = New System.Drawing.Size(112, 24)
        Me.chkIsRest01.TabIndex = 9
        Me.chkIsRest01.Text = "쉬는 시간 없음"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(16, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "쉬는 시간:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLearnTime01
        '
        Me.lblLearnTime01.BackColor = System.Drawing.Color.Transparent
        Me.lblLearnTime01.Location = New System.Drawing.Point(264, 112)
        Me.lblLearnTime01.Name = "lblLearnTime01"
        Me.lblLearnTime01.Size = New System.Drawing.Size(112, 23)
        Me.lblLearnTime01.TabIndex = 5
        Me.lblLearnTime01.Text = "(50분 수업)"
        Me.lblLearnTime01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpClassEnd01
        '
        Me.dtpClassEnd01.CustomFormat = "tt hh시 mm분"
        Me.dtpClassEnd01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpClassEnd01.Location = New System.Drawing.Point(128, 112)
        Me.dtpClassEnd01.Name = "dtpClassEnd01"
        Me.dtpClassEnd01.ShowUpDown = True
        Me.dtpClassEnd01.Size = New System.Drawing.Size(128, 21)
        Me.dtpClassEnd01.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "수업 마침:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSat01
        '
        Me.chkSat01.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSat01.ForeColor = System.Drawing.Color.Blue
        Me.chkSat01.Location = New System.Drawing.Point(416, 303)
        Me.chkSat01.Name = "chkSat01"
        Me.chkSat01.Size = New System.Drawing.Size(16, 24)
        Me.chkSat01.TabIndex = 26
        '
        'chkFri01
        '
        Me.chkFri01.Checked = True
        Me.chkFri01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFri01.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkFri01.Location = New System.Drawing.Point(368, 303)
        Me.chkFri01.Name = "chkFri01"
        Me.chkFri01.Size = New System.Drawing.Size(16, 24)
        Me.chkFri01.TabIndex = 24
        '
        'chkThu01
        '
        Me.chkThu01.Checked = True
        Me.chkThu01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkThu01.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkThu01.Location = New System.Drawing.Point(320, 303)
        Me.chkThu01.Name = "chkThu01"
        Me.chkThu01.Size = New System.Drawing.Size(16, 24)
        Me.chkThu01.TabIndex = 22
        '
        'chkWed01
        '
        Me.chkWed01.Checked = True
        Me.chkWed01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWed01.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkWed01.Location = New System.Drawing.Point(272, 303)
        Me.chkWed01.Name = "chkWed01"
        Me.chkWed01.Size = New System.Drawing.Size(16, 24)
        Me.chkWed01.TabIndex = 20
        '
        'chkTue01
        '
        Me.chkTue01.Checked = True
        Me.chkTue01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTue01.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkTue01.Location = New System.Drawing.Point(224, 303)
        Me.chkTue01.Name = "chkTue01"
        Me.chkTue01.Size = New System.Drawing.Size(16, 24)
        Me.chkTue01.TabIndex = 18
        '
        'chkMon01
        '
        Me.chkMon01.Checked = True
        Me.chkMon01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMon01.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMon01.Location = New System.Drawing.Point(176, 303)
        Me.chkMon01.Name = "chkMon01"
        Me.chkMon01.Size = New System.Drawing.Size(16, 24)
        Me.chkMon01.TabIndex = 16
        '
        'chkSun01
        '
        Me.chkSun01.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSun01.ForeColor = System.Drawing.Color.Red
        Me.chkSun01.Location = New System.Drawing.Point(128, 303)
        Me.chkSun01.Name = "chkSun01"
        Me.chkSun01.Size = New System.Drawing.Size(16, 24)
        Me.chkSun01.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 304)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "적용 요일:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpClassStart01
        '
        Me.dtpClassStart01.CustomFormat = "tt hh시 mm분"
        Me.dtpClassStart01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpClassStart01.Location = New System.Drawing.Point(128, 17)
        Me.dtpClassStart01.Name = "dtpClassStart01"
        Me.dtpClassStart01.ShowUpDown = True
        Me.dtpClassStart01.Size = New System.Drawing.Size(128, 21)
        Me.dtpClassStart01.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "수업 시작:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnOK.Location = New System.Drawing.Point(368, 472)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.SetImageXGap = 0
        Me.btnOK.SetImageYGap = 0
        Me.btnOK.SetXGap = 0
        Me.btnOK.SetYGap = 0
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "알림 추가"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(464, 472)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "창 닫기"
        '
        'btnTimeAdd
        '
        Me.btnTimeAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTimeAdd.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnTimeAdd.Location = New System.Drawing.Point(8, 472)
        Me.btnTimeAdd.Name = "btnTimeAdd"
        Me.btnTimeAdd.SetImageXGap = 0
        Me.btnTimeAdd.SetImageYGap = 0
        Me.btnTimeAdd.SetXGap = 0
        Me.btnTimeAdd.SetYGap = 0
        Me.btnTimeAdd.Size = New System.Drawing.Size(88, 24)
        Me.btnTimeAdd.TabIndex = 5
        Me.btnTimeAdd.Text = "▼ 시간 추가"
        Me.btnTimeAdd.UseVisualStyleBackColor = True
        Me.btnTimeAdd.Visible = False
        '
        'pnlTime02
        '
        Me.pnlTime02.Controls.Add(Me.Label19)
        Me.pnlTime02.Controls.Add(Me.cboBellEnd02)
        Me.pnlTime02.Controls.Add(Me.Label20)
        Me.pnlTime02.Controls.Add(Me.cboBellStart02)
        Me.pnlTime02.Controls.Add(Me.dtpRestTime02)
        Me.pnlTime02.Controls.Add(Me.pnlTimeHelp02)
        Me.pnlTime02.Controls.Add(Me.Label23)
        Me.pnlTime02.Controls.Add(Me.Label24)
        Me.pnlTime02.Controls.Add(Me.Label25)
        Me.pnlTime02.Controls.Add(Me.Label26)
        Me.pnlTime02.Controls.Add(Me.Label27)
        Me.pnlTime02.Controls.Add(Me.Label28)
        Me.pnlTime02.Controls.Add(Me.Label29)
        Me.pnlTime02.Controls.Add(Me.Label30)
        Me.pnlTime02.Controls.Add(Me.Label31)
        Me.pnlTime02.Controls.Add(Me.Label32)
        Me.pnlTime02.Controls.Add(Me.cboTimeLink02)
        Me.pnlTime02.Controls.Add(Me.Label33)
        Me.pnlTime02.Controls.Add(Me.chkIsRest02)
        Me.pnlTime02.Controls.Add(Me.Label34)
        Me.pnlTime02.Controls.Add(Me.lblLearnTime02)
        Me.pnlTime02.Controls.Add(Me.dtpClassEnd02)
        Me.pnlTime02.Controls.Add(Me.Label36)
        Me.pnlTime02.Controls.Add(Me.chkSat02)
        Me.pnlTime02.Controls.Add(Me.chkFri02)
        Me.pnlTime02.Controls.Add(Me.chkThu02)
        Me.pnlTime02.Controls.Add(Me.chkWed02)
        Me.pnlTime02.Controls.Add(Me.chkTue02)
        Me.pnlTime02.Controls.Add(Me.chkMon02)
        Me.pnlTime02.Controls.Add(Me.chkSun02)
        Me.pnlTime02.Controls.Add(Me.Label37)
        Me.pnlTime02.Controls.Add(Me.dtpClassStart02)
        Me.pnlTime02.Controls.Add(Me.Label38)
        Me.pnlTime02.Location = New System.Drawing.Point(8, 480)
        Me.pnlTime02.Name = "pnlTime02"
        Me.pnlTime02.Size = New System.Drawing.Size(544, 456)
        Me.pnlTime02.Style3D = True
        Me.pnlTime02.StyleNo = False
        Me.pnlTime02.StyleNoOutLine = False
        Me.pnlTime02.StyleToolBar = False
        Me.pnlTime02.TabIndex = 6
        Me.pnlTime02.Visible = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(16, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 23)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "마침 벨:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBellEnd02
        '
        Me.cboBellEnd02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBellEnd02.Location = New System.Drawing.Point(128, 145)
        Me.cboBellEnd02.Name = "cboBellEnd02"
        Me.cboBellEnd02.Size = New System.Drawing.Size(256, 20)
        Me.cboBellEnd02.TabIndex = 32
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(16, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 23)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "시작 벨:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBellStart02
        '
        Me.cboBellStart02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBellStart02.Location = New System.Drawing.Point(128, 49)
        Me.cboBellStart02.Name = "cboBellStart02"
        Me.cboBellStart02.Size = New System.Drawing.Size(256, 20)
        Me.cboBellStart02.TabIndex = 30
        '
        'dtpRestTime02
        '
        Me.dtpRestTime02.CustomFormat = "mm분"
        Me.dtpRestTime02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRestTime02.Location = New System.Drawing.Point(128, 209)
        Me.dtpRestTime02.Name = "dtpRestTime02"
        Me.dtpRestTime02.ShowUpDown = True
        Me.dtpRestTime02.Size = New System.Drawing.Size(128, 21)
        Me.dtpRestTime02.TabIndex = 29
        Me.dtpRestTime02.Value = New Date(2007, 10, 4, 9, 10, 0, 0)
        '
        'pnlTimeHelp02
        '
        Me.pnlTimeHelp02.Controls.Add(Me.Label21)
        Me.pnlTimeHelp02.Controls.Add(Me.lblScheduleMent02)
        Me.pnlTimeHelp02.Location = New System.Drawing.Point(16, 344)
        Me.pnlTimeHelp02.Name = "pnlTimeHelp02"
        Me.pnlTimeHelp02.Size = New System.Drawing.Size(512, 96)
        Me.pnlTimeHelp02.Style3D = False
        Me.pnlTimeHelp02.StyleNo = False
        Me.pnlTimeHelp02.StyleNoOutLine = False
        Me.pnlTimeHelp02.StyleToolBar = False
        Me.pnlTimeHelp02.TabIndex = 28
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label21.Location = New System.Drawing.Point(8, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(200, 23)
        Me.Label21.TabIndex = 3
        Me.Label21.Text = "참고하세요!"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblScheduleMent02
        '
        Me.lblScheduleMent02.BackColor = System.Drawing.Color.Transparent
        Me.lblScheduleMent02.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblScheduleMent02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblScheduleMent02.Location = New System.Drawing.Point(16, 32)
        Me.lblScheduleMent02.Name = "lblScheduleMent02"
        Me.lblScheduleMent02.Size = New System.Drawing.Size(488, 48)
        Me.lblScheduleMent02.TabIndex = 0
        Me.lblScheduleMent02.Text = "첫 수업이 오후 3시 00분에 시작하여 50분 수업에 10분 쉬는 시간이 6회(6교시) 반복되는 설정입니다. 수업 요일은 월, 화, 수, 목, 금요일로 주 5일입니다."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(432, 307)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(17, 12)
        Me.Label23.TabIndex = 27
        Me.Label23.Text = "토"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(384, 307)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 12)
        Me.Label24.TabIndex = 25
        Me.Label24.Text = "금"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(336, 307)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(17, 12)
        Me.Label25.TabIndex = 23
        Me.Label25.Text = "목"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(288, 307)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(17, 12)
        Me.Label26.TabIndex = 21
        Me.Label26.Text = "수"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(240, 307)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(17, 12)
        Me.Label27.TabIndex = 19
        Me.Label27.Text = "화"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(192, 307)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(17, 12)
        Me.Label28.TabIndex = 17
        Me.Label28.Text = "월"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(144, 307)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(17, 12)
        Me.Label29.TabIndex = 15
        Me.Label29.Text = "일"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label30.Location = New System.Drawing.Point(128, 272)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(400, 23)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "*똑같이 알림 스케줄이 반복되면 반복 횟수만큼 시수를 정해주세요."
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label31.Location = New System.Drawing.Point(128, 176)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(400, 23)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "*수업 마침 벨의 알림 시간을 설정하세요. 수업 시간이 표시됩니다."
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label32.Location = New System.Drawing.Point(128, 80)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(400, 23)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "*첫 벨의 알림 시간을 설정하여 주세요."
        '
        'cboTimeLink02
        '
        Me.cboTimeLink02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeLink02.Items.AddRange(New Object() {"1교시(반복 없음)", "2교시", "3교시", "4교시", "5교시", "6교시", "7교시", "8교시", "9교시", "10교시", "11교시", "12교시", "13교시", "14교시", "15교시"})
        Me.cboTimeLink02.Location = New System.Drawing.Point(128, 241)
        Me.cboTimeLink02.Name = "cboTimeLink02"
        Me.cboTimeLink02.Size = New System.Drawing.Size(128, 20)
        Me.cboTimeLink02.TabIndex = 11
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(16, 240)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 23)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "교시 반복:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkIsRest02
        '
        Me.chkIsRest02.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkIsRest02.Location = New System.Drawing.Point(264, 207)
        Me.chkIsRest02.Name = "chkIsRest02"
        Me.chkIsRest02.Size = New System.Drawing.Size(112, 24)
        Me.chkIsRest02.TabIndex = 9
        Me.chkIsRest02.Text = "쉬는 시간 없음"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(16, 208)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 23)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "쉬는 시간:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLearnTime02
        '
        Me.lblLearnTime02.BackColor = System.Drawing.Color.Transparent
        Me.lblLearnTime02.Location = New System.Drawing.Point(264, 112)
        Me.lblLearnTime02.Name = "lblLearnTime02"
        Me.lblLearnTime02.Size = New System.Drawing.Size(112, 23)
        Me.lblLearnTime02.TabIndex = 5
        Me.lblLearnTime02.Text = "(50분 수업)"
        Me.lblLearnTime02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpClassEnd02
        '
        Me.dtpClassEnd02.CustomFormat = "tt hh시 mm분"
        Me.dtpClassEnd02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpClassEnd02.Location = New System.Drawing.Point(128, 112)
        Me.dtpClassEnd02.Name = "dtpClassEnd02"
        Me.dtpClassEnd02.ShowUpDown = True
        Me.dtpClassEnd02.Size = New System.Drawing.Size(128, 21)
        Me.dtpClassEnd02.TabIndex = 4
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(16, 112)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 23)
        Me.Label36.TabIndex = 3
        Me.Label36.Text = "수업 마침:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkSat02
        '
        Me.chkSat02.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSat02.ForeColor = System.Drawing.Color.Blue
        Me.chkSat02.Location = New System.Drawing.Point(416, 303)
        Me.chkSat02.Name = "chkSat02"
        Me.chkSat02.Size = New System.Drawing.Size(16, 24)
        Me.chkSat02.TabIndex = 26
        '
        'chkFri02
        '
        Me.chkFri02.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkFri02.Location = New System.Drawing.Point(368, 303)
        Me.chkFri02.Name = "chkFri02"
        Me.chkFri02.Size = New System.Drawing.Size(16, 24)
        Me.chkFri02.TabIndex = 24
        '
        'chkThu02
        '
        Me.chkThu02.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkThu02.Location = New System.Drawing.Point(320, 303)
        Me.chkThu02.Name = "chkThu02"
        Me.chkThu02.Size = New System.Drawing.Size(16, 24)
        Me.chkThu02.TabIndex = 22
        '
        'chkWed02
        '
        Me.chkWed02.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkWed02.Location = New System.Drawing.Point(272, 303)
        Me.chkWed02.Name = "chkWed02"
        Me.chkWed02.Size = New System.Drawing.Size(16, 24)
        Me.chkWed02.TabIndex = 20
        '
        'chkTue02
        '
        Me.chkTue02.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkTue02.Location = New System.Drawing.Point(224, 303)
        Me.chkTue02.Name = "chkTue02"
        Me.chkTue02.Size = New System.Drawing.Size(16, 24)
        Me.chkTue02.TabIndex = 18
        '
        'chkMon02
        '
        Me.chkMon02.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkMon02.Location = New System.Drawing.Point(176, 303)
        Me.chkMon02.Name = "chkMon02"
        Me.chkMon02.Size = New System.Drawing.Size(16, 24)
        Me.chkMon02.TabIndex = 16
        '
        'chkSun02
        '
        Me.chkSun02.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkSun02.ForeColor = System.Drawing.Color.Red
        Me.chkSun02.Location = New System.Drawing.Point(128, 303)
        Me.chkSun02.Name = "chkSun02"
        Me.chkSun02.Size = New System.Drawing.Size(16, 24)
        Me.chkSun02.TabIndex = 14
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(16, 304)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 23)
        Me.Label37.TabIndex = 13
        Me.Label37.Text = "적용 요일:"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpClassStart02
        '
        Me.dtpClassStart02.CustomFormat = "tt hh시 mm분"
        Me.dtpClassStart02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpClassStart02.Location = New System.Drawing.Point(128, 17)
        Me.dtpClassStart02.Name = "dtpClassStart02"
        Me.dtpClassStart02.ShowUpDown = True
        Me.dtpClassStart02.Size = New System.Drawing.Size(128, 21)
        Me.dtpClassStart02.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(16, 16)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 23)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "수업 시작:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmZalmeriaScheduleAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(560, 504)
        Me.Controls.Add(Me.pnlTime02)
        Me.Controls.Add(Me.btnTimeAdd)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.pnlTime01)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZalmeriaScheduleAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "알림 스케줄 추가"
        Me.pnlTime01.ResumeLayout(False)
        Me.pnlTime01.PerformLayout()
        Me.pnlTimeHelp01.ResumeLayout(False)
        Me.pnlTime02.ResumeLayout(False)
        Me.pnlTime02.PerformLayout()
        Me.pnlTimeHelp02.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
