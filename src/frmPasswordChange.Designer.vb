<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPasswordChange
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPasswordChange))
        Me.txtNewPwd2 = New NControlLibrary3.VistaControls.VistaBox
        Me.pnlPassword = New NControlLibrary3.VistaControls.NgPanel
        Me.NControlPasswordLevel1 = New NControlLibrary3.NControlPasswordLevel
        Me.txtNewPwd = New NControlLibrary3.VistaControls.VistaBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtOldPwd = New NControlLibrary3.VistaControls.VistaBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton
        Me.lblUserID = New System.Windows.Forms.Label
        Me.NgPanel1 = New NControlLibrary3.VistaControls.NgPanel
        Me.btnOk = New NControlLibrary3.VistaControls.VistaButton
        Me.pnlPassword.SuspendLayout()
        Me.NgPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtNewPwd2
        '
        Me.txtNewPwd2.fnSetEnterToTabTF = False
        Me.txtNewPwd2.ForeColor = System.Drawing.Color.Black
        Me.txtNewPwd2.InputAutoComma = False
        Me.txtNewPwd2.InputDecimalPoint = False
        Me.txtNewPwd2.InputMinus = False
        Me.txtNewPwd2.InputNumber = False
        Me.txtNewPwd2.InputPlus = False
        Me.txtNewPwd2.InputRequire = False
        Me.txtNewPwd2.Location = New System.Drawing.Point(120, 112)
        Me.txtNewPwd2.MaxLength = 16
        Me.txtNewPwd2.Name = "txtNewPwd2"
        Me.txtNewPwd2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtNewPwd2.SetBackColorChange = True
        Me.txtNewPwd2.Size = New System.Drawing.Size(192, 21)
        Me.txtNewPwd2.TabIndex = 8
        Me.txtNewPwd2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtNewPwd2.TextDefault = ""
        '
        'pnlPassword
        '
        Me.pnlPassword.Controls.Add(Me.NControlPasswordLevel1)
        Me.pnlPassword.Controls.Add(Me.txtNewPwd2)
        Me.pnlPassword.Controls.Add(Me.Label5)
        Me.pnlPassword.Controls.Add(Me.txtNewPwd)
        Me.pnlPassword.Controls.Add(Me.Label4)
        Me.pnlPassword.Controls.Add(Me.txtOldPwd)
        Me.pnlPassword.Controls.Add(Me.Label2)
        Me.pnlPassword.Controls.Add(Me.Label1)
        Me.pnlPassword.Location = New System.Drawing.Point(8, 72)
        Me.pnlPassword.Name = "pnlPassword"
        Me.pnlPassword.Size = New System.Drawing.Size(496, 152)
        Me.pnlPassword.Style3D = True
        Me.pnlPassword.StyleNo = False
        Me.pnlPassword.StyleNoOutLine = False
        Me.pnlPassword.StyleToolBar = False
        Me.pnlPassword.TabIndex = 26
        '
        'NControlPasswordLevel1
        '
        Me.NControlPasswordLevel1.Location = New System.Drawing.Point(320, 80)
        Me.NControlPasswordLevel1.Name = "NControlPasswordLevel1"
        Me.NControlPasswordLevel1.SetTextBox = Me.txtNewPwd
        Me.NControlPasswordLevel1.Size = New System.Drawing.Size(160, 21)
        Me.NControlPasswordLevel1.TabIndex = 9
        Me.NControlPasswordLevel1.TabStop = False
        '
        'txtNewPwd
        '
        Me.txtNewPwd.fnSetEnterToTabTF = False
        Me.txtNewPwd.ForeColor = System.Drawing.Color.Black
        Me.txtNewPwd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNewPwd.InputAutoComma = False
        Me.txtNewPwd.InputDecimalPoint = False
        Me.txtNewPwd.InputMinus = False
        Me.txtNewPwd.InputNumber = False
        Me.txtNewPwd.InputPlus = False
        Me.txtNewPwd.InputRequire = False
        Me.txtNewPwd.Location = New System.Drawing.Point(120, 80)
        Me.txtNewPwd.MaxLength = 16
        Me.txtNewPwd.Name = "txtNewPwd"
        Me.txtNewPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtNewPwd.SetBackColorChange = True
        Me.txtNewPwd.Size = New System.Drawing.Size(192, 21)
        Me.txtNewPwd.TabIndex = 6
        Me.txtNewPwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtNewPwd.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(16, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 23)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "비밀번호 확인:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 23)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "새 비밀번호:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOldPwd
        '
        Me.txtOldPwd.fnSetEnterToTabTF = False
        Me.txtOldPwd.ForeColor = System.Drawing.Color.Black
        Me.txtOldPwd.InputAutoComma = False
        Me.txtOldPwd.InputDecimalPoint = False
        Me.txtOldPwd.InputMinus = False
        Me.txtOldPwd.InputNumber = False
        Me.txtOldPwd.InputPlus = False
        Me.txtOldPwd.InputRequire = False
        Me.txtOldPwd.Location = New System.Drawing.Point(120, 48)
        Me.txtOldPwd.MaxLength = 16
        Me.txtOldPwd.Name = "txtOldPwd"
        Me.txtOldPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtOldPwd.SetBackColorChange = True
        Me.txtOldPwd.Size = New System.Drawing.Size(192, 21)
        Me.txtOldPwd.TabIndex = 4
        Me.txtOldPwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtOldPwd.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "비밀번호:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(464, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "알림이 벨 계정의 비밀번호를 변경합니다."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "아이디:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Light
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(416, 232)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "창 닫기"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lblUserID
        '
        Me.lblUserID.BackColor = System.Drawing.Color.Transparent
        Me.lblUserID.Location = New System.Drawing.Point(120, 16)
        Me.lblUserID.Name = "lblUserID"
        Me.lblUserID.Size = New System.Drawing.Size(368, 23)
        Me.lblUserID.TabIndex = 5
        Me.lblUserID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NgPanel1
        '
        Me.NgPanel1.Controls.Add(Me.lblUserID)
        Me.NgPanel1.Controls.Add(Me.Label3)
        Me.NgPanel1.Location = New System.Drawing.Point(8, 8)
        Me.NgPanel1.Name = "NgPanel1"
        Me.NgPanel1.Size = New System.Drawing.Size(496, 56)
        Me.NgPanel1.Style3D = True
        Me.NgPanel1.StyleNo = False
        Me.NgPanel1.StyleNoOutLine = False
        Me.NgPanel1.StyleToolBar = False
        Me.NgPanel1.TabIndex = 27
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Light
        Me.btnOk.Location = New System.Drawing.Point(320, 232)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.SetImageXGap = 0
        Me.btnOk.SetImageYGap = 0
        Me.btnOk.SetXGap = 0
        Me.btnOk.SetYGap = 0
        Me.btnOk.Size = New System.Drawing.Size(88, 24)
        Me.btnOk.TabIndex = 29
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmPasswordChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(514, 260)
        Me.Controls.Add(Me.pnlPassword)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.NgPanel1)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPasswordChange"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "비밀번호 변경"
        Me.pnlPassword.ResumeLayout(False)
        Me.pnlPassword.PerformLayout()
        Me.NgPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend txtNewPwd2 As NControlLibrary3.VistaControls.VistaBox
    Friend pnlPassword As NControlLibrary3.VistaControls.NgPanel
    Friend WithEvents NControlPasswordLevel1 As NControlLibrary3.NControlPasswordLevel
    Friend txtNewPwd As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend txtOldPwd As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend btnCancel As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents lblUserID As System.Windows.Forms.Label
    Friend NgPanel1 As NControlLibrary3.VistaControls.NgPanel
    Friend WithEvents btnOk As NControlLibrary3.VistaControls.VistaButton
End Class
