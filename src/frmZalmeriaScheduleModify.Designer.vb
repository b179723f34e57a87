<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZalmeriaScheduleModify
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents rdoStart As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEnd As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboBell As System.Windows.Forms.ComboBox
    Friend WithEvents btnOK As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnCancel As NControlLibrary3.VistaControls.VistaButton

    Private Sub InitializeComponent()
        Me.Panel1 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpTime = New System.Windows.Forms.DateTimePicker()
        Me.rdoStart = New System.Windows.Forms.RadioButton()
        Me.rdoEnd = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboBell = New System.Windows.Forms.ComboBox()
        Me.btnOK = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.dtpTime)
        Me.Panel1.Controls.Add(Me.rdoStart)
        Me.Panel1.Controls.Add(Me.rdoEnd)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cboBell)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(336, 112)
        Me.Panel1.Style3D = True
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 21)
        Me.Label1.Text = "시간:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpTime
        '
        Me.dtpTime.CustomFormat = "tt hh:mm"
        Me.dtpTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTime.Location = New System.Drawing.Point(96, 16)
        Me.dtpTime.Name = "dtpTime"
        Me.dtpTime.ShowUpDown = True
        Me.dtpTime.Size = New System.Drawing.Size(112, 21)
        Me.dtpTime.TabIndex = 0
        '
        'rdoStart
        '
        Me.rdoStart.Location = New System.Drawing.Point(96, 44)
        Me.rdoStart.Name = "rdoStart"
        Me.rdoStart.Size = New System.Drawing.Size(96, 21)
        Me.rdoStart.TabIndex = 1
        Me.rdoStart.Text = "수업 시작"
        '
        'rdoEnd
        '
        Me.rdoEnd.Location = New System.Drawing.Point(200, 44)
        Me.rdoEnd.Name = "rdoEnd"
        Me.rdoEnd.Size = New System.Drawing.Size(96, 21)
        Me.rdoEnd.TabIndex = 2
        Me.rdoEnd.Text = "수업 마침"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 21)
        Me.Label2.Text = "벨 소리:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboBell
        '
        Me.cboBell.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBell.Location = New System.Drawing.Point(96, 72)
        Me.cboBell.Name = "cboBell"
        Me.cboBell.Size = New System.Drawing.Size(216, 20)
        Me.cboBell.TabIndex = 3
        '
        'btnOK
        '
        Me.btnOK.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnOK.Location = New System.Drawing.Point(160, 128)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "확인"
        '
        'btnCancel
        '
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(256, 128)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "창 닫기"
        '
        'frmZalmeriaScheduleModify
        '
        Me.AcceptButton = Me.btnOK
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(352, 160)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZalmeriaScheduleModify"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "알림 시간 수정"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
