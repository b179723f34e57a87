<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSameBellTime
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its Value starts at 30 seconds past midnight, so the picker opens at 00:30; the caller reads
    ''' only Minute and Second from it.
    ''' </summary>
    Friend WithEvents dtpBellTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnOK As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnCancel As NControlLibrary3.VistaControls.VistaButton

    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpBellTime = New System.Windows.Forms.DateTimePicker()
        Me.btnOK = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 21)
        Me.Label1.Text = "벨 시간 (분:초):"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpBellTime
        '
        Me.dtpBellTime.CustomFormat = "mm:ss"
        Me.dtpBellTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBellTime.Location = New System.Drawing.Point(144, 16)
        Me.dtpBellTime.Name = "dtpBellTime"
        Me.dtpBellTime.ShowUpDown = True
        Me.dtpBellTime.Size = New System.Drawing.Size(96, 21)
        Me.dtpBellTime.TabIndex = 0
        Me.dtpBellTime.Value = New Date(2000, 1, 1, 0, 0, 30, 0)
        '
        'btnOK
        '
        Me.btnOK.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(56, 56)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "확인"
        '
        'btnCancel
        '
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(152, 56)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "취소"
        '
        'frmSameBellTime
        '
        Me.AcceptButton = Me.btnOK
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(256, 96)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpBellTime)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSameBellTime"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "벨 시간 고정"
        Me.ResumeLayout(False)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
