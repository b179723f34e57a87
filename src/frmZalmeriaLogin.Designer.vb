<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZalmeriaLogin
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZalmeriaLogin))
        Me.lblVersion = New System.Windows.Forms.Label
        Me.btnUserRegister = New System.Windows.Forms.Label
        Me.chkUserIdSaveTF = New System.Windows.Forms.CheckBox
        Me.chkUserPwdSaveTF = New System.Windows.Forms.CheckBox
        Me.txtUserPwd = New NControlLibrary3.VistaControls.VistaBox
        Me.txtUserID = New NControlLibrary3.VistaControls.VistaBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblExit = New System.Windows.Forms.Label
        Me.btnLogin = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Font = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblVersion.ForeColor = System.Drawing.Color.Black
        Me.lblVersion.Location = New System.Drawing.Point(224, 272)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(96, 16)
        Me.lblVersion.TabIndex = 32
        Me.lblVersion.Text = "Ver."
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnUserRegister
        '
        Me.btnUserRegister.BackColor = System.Drawing.Color.Transparent
        Me.btnUserRegister.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUserRegister.Location = New System.Drawing.Point(48, 268)
        Me.btnUserRegister.Name = "btnUserRegister"
        Me.btnUserRegister.Size = New System.Drawing.Size(176, 20)
        Me.btnUserRegister.TabIndex = 20
        Me.btnUserRegister.Text = "알리미벨 이용 신청"
        Me.btnUserRegister.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkUserIdSaveTF
        '
        Me.chkUserIdSaveTF.AutoSize = True
        Me.chkUserIdSaveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUserIdSaveTF.Location = New System.Drawing.Point(80, 216)
        Me.chkUserIdSaveTF.Name = "chkUserIdSaveTF"
        Me.chkUserIdSaveTF.Size = New System.Drawing.Size(88, 16)
        Me.chkUserIdSaveTF.TabIndex = 14
        Me.chkUserIdSaveTF.Text = "아이디 저장"
        Me.chkUserIdSaveTF.UseVisualStyleBackColor = False
        '
        'chkUserPwdSaveTF
        '
        Me.chkUserPwdSaveTF.AutoSize = True
        Me.chkUserPwdSaveTF.BackColor = System.Drawing.Color.Transparent
        Me.chkUserPwdSaveTF.Location = New System.Drawing.Point(176, 216)
        Me.chkUserPwdSaveTF.Name = "chkUserPwdSaveTF"
        Me.chkUserPwdSaveTF.Size = New System.Drawing.Size(100, 16)
        Me.chkUserPwdSaveTF.TabIndex = 17
        Me.chkUserPwdSaveTF.Text = "비밀번호 저장"
        Me.chkUserPwdSaveTF.UseVisualStyleBackColor = False
        '
        'txtUserPwd
        '
        Me.txtUserPwd.fnSetEnterToTabTF = False
        Me.txtUserPwd.ForeColor = System.Drawing.Color.Black
        Me.txtUserPwd.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUserPwd.InputAutoComma = False
        Me.txtUserPwd.InputDecimalPoint = False
        Me.txtUserPwd.InputMinus = False
        Me.txtUserPwd.InputNumber = False
        Me.txtUserPwd.InputPlus = False
        Me.txtUserPwd.InputRequire = False
        Me.txtUserPwd.Location = New System.Drawing.Point(96, 178)
        Me.txtUserPwd.MaxLength = 100
        Me.txtUserPwd.Name = "txtUserPwd"
        Me.txtUserPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtUserPwd.SetBackColorChange = True
        Me.txtUserPwd.Size = New System.Drawing.Size(128, 21)
        Me.txtUserPwd.TabIndex = 5
        Me.txtUserPwd.TextDefault = ""
        '
        'txtUserID
        '
        Me.txtUserID.fnSetEnterToTabTF = False
        Me.txtUserID.ForeColor = System.Drawing.Color.Black
        Me.txtUserID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUserID.InputAutoComma = False
        Me.txtUserID.InputDecimalPoint = False
        Me.txtUserID.InputMinus = False
        Me.txtUserID.InputNumber = False
        Me.txtUserID.InputPlus = False
        Me.txtUserID.InputRequire = False
        Me.txtUserID.Location = New System.Drawing.Point(96, 146)
        Me.txtUserID.MaxLength = 15
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.SetBackColorChange = True
        Me.txtUserID.Size = New System.Drawing.Size(128, 21)
        Me.txtUserID.TabIndex = 3
        Me.txtUserID.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.Location = New System.Drawing.Point(20, 264)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 23)
        Me.Label5.TabIndex = 23
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblExit
        '
        Me.lblExit.BackColor = System.Drawing.Color.Transparent
        Me.lblExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblExit.Image = My.Resources.Resources.로그인_닫기
        Me.lblExit.Location = New System.Drawing.Point(320, 0)
        Me.lblExit.Name = "lblExit"
        Me.lblExit.Size = New System.Drawing.Size(20, 20)
        Me.lblExit.TabIndex = 35
        '
        'btnLogin
        '
        Me.btnLogin.BackgroundImage = My.Resources.Resources.로그인_버튼
        Me.btnLogin.Location = New System.Drawing.Point(232, 144)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(80, 53)
        Me.btnLogin.TabIndex = 36
        Me.btnLogin.UseVisualStyleBackColor = True
        '
        'frmZalmeriaLogin
        '
        Me.AcceptButton = Me.btnLogin
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(340, 300)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.lblExit)
        Me.Controls.Add(Me.chkUserIdSaveTF)
        Me.Controls.Add(Me.chkUserPwdSaveTF)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnUserRegister)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.txtUserID)
        Me.Controls.Add(Me.txtUserPwd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZalmeriaLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "알림이벨 로그"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnUserRegister As System.Windows.Forms.Label
    Friend WithEvents chkUserIdSaveTF As System.Windows.Forms.CheckBox
    Friend WithEvents chkUserPwdSaveTF As System.Windows.Forms.CheckBox
    Friend WithEvents txtUserPwd As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtUserID As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents lblExit As System.Windows.Forms.Label
    Friend WithEvents btnLogin As System.Windows.Forms.Button
End Class
