<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetVelsazaInfo
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnAcaAuth As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnCancel As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents txtUserID As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtUserPwd As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtAcaName As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAdminCode As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnOK As NControlLibrary3.VistaControls.VistaButton
    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboSubjectTime As System.Windows.Forms.ComboBox

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGetVelsazaInfo))
        Me.Panel1 = New NControlLibrary3.VistaControls.VistaPanel
        Me.cboSubjectTime = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAdminCode = New NControlLibrary3.VistaControls.VistaBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtAcaName = New NControlLibrary3.VistaControls.VistaBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtUserPwd = New NControlLibrary3.VistaControls.VistaBox
        Me.txtUserID = New NControlLibrary3.VistaControls.VistaBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnAcaAuth = New NControlLibrary3.VistaControls.VistaButton
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton
        Me.btnOK = New NControlLibrary3.VistaControls.VistaButton
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cboSubjectTime)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtAdminCode)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtAcaName)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtUserPwd)
        Me.Panel1.Controls.Add(Me.txtUserID)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnAcaAuth)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(432, 256)
        Me.Panel1.Style3D = True
        Me.Panel1.StyleNo = False
        Me.Panel1.StyleNoOutLine = False
        Me.Panel1.StyleToolBar = False
        Me.Panel1.TabIndex = 0
        '
        'cboSubjectTime
        '
        Me.cboSubjectTime.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSubjectTime.Items.AddRange(New Object() {"시간표 구성 #1", "시간표 구성 #2", "시간표 구성 #3", "시간표 구성 #4", "시간표 구성 #5"})
        Me.cboSubjectTime.Location = New System.Drawing.Point(136, 217)
        Me.cboSubjectTime.Name = "cboSubjectTime"
        Me.cboSubjectTime.Size = New System.Drawing.Size(144, 20)
        Me.cboSubjectTime.TabIndex = 24
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(24, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "시간표 구성:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAdminCode
        '
        Me.txtAdminCode.BackColor = System.Drawing.Color.White
        Me.txtAdminCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAdminCode.fnSetEnterToTabTF = False
        Me.txtAdminCode.ForeColor = System.Drawing.Color.Black
        Me.txtAdminCode.InputAutoComma = False
        Me.txtAdminCode.InputDecimalPoint = False
        Me.txtAdminCode.InputMinus = False
        Me.txtAdminCode.InputNumber = False
        Me.txtAdminCode.InputPlus = False
        Me.txtAdminCode.InputRequire = False
        Me.txtAdminCode.Location = New System.Drawing.Point(136, 188)
        Me.txtAdminCode.MaxLength = 10
        Me.txtAdminCode.Name = "txtAdminCode"
        Me.txtAdminCode.ReadOnly = True
        Me.txtAdminCode.SetBackColorChange = True
        Me.txtAdminCode.Size = New System.Drawing.Size(256, 14)
        Me.txtAdminCode.TabIndex = 10
        Me.txtAdminCode.TabStop = False
        Me.txtAdminCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAdminCode.TextDefault = ""
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(24, 184)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "학원코드:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAcaName
        '
        Me.txtAcaName.BackColor = System.Drawing.Color.White
        Me.txtAcaName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAcaName.fnSetEnterToTabTF = False
        Me.txtAcaName.ForeColor = System.Drawing.Color.Black
        Me.txtAcaName.InputAutoComma = False
        Me.txtAcaName.InputDecimalPoint = False
        Me.txtAcaName.InputMinus = False
        Me.txtAcaName.InputNumber = False
        Me.txtAcaName.InputPlus = False
        Me.txtAcaName.InputRequire = False
        Me.txtAcaName.Location = New System.Drawing.Point(136, 156)
        Me.txtAcaName.MaxLength = 10
        Me.txtAcaName.Name = "txtAcaName"
        Me.txtAcaName.ReadOnly = True
        Me.txtAcaName.SetBackColorChange = True
        Me.txtAcaName.Size = New System.Drawing.Size(256, 14)
        Me.txtAcaName.TabIndex = 8
        Me.txtAcaName.TabStop = False
        Me.txtAcaName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAcaName.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 152)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "학원명:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserPwd
        '
        Me.txtUserPwd.BackColor = System.Drawing.Color.White
        Me.txtUserPwd.fnSetEnterToTabTF = False
        Me.txtUserPwd.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtUserPwd.InputAutoComma = False
        Me.txtUserPwd.InputDecimalPoint = False
        Me.txtUserPwd.InputMinus = False
        Me.txtUserPwd.InputNumber = False
        Me.txtUserPwd.InputPlus = False
        Me.txtUserPwd.InputRequire = False
        Me.txtUserPwd.Location = New System.Drawing.Point(136, 105)
        Me.txtUserPwd.MaxLength = 10
        Me.txtUserPwd.Name = "txtUserPwd"
        Me.txtUserPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtUserPwd.SetBackColorChange = True
        Me.txtUserPwd.Size = New System.Drawing.Size(160, 21)
        Me.txtUserPwd.TabIndex = 5
        Me.txtUserPwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUserPwd.TextDefault = ""
        '
        'txtUserID
        '
        Me.txtUserID.BackColor = System.Drawing.Color.White
        Me.txtUserID.fnSetEnterToTabTF = False
        Me.txtUserID.InputAutoComma = False
        Me.txtUserID.InputDecimalPoint = False
        Me.txtUserID.InputMinus = False
        Me.txtUserID.InputNumber = False
        Me.txtUserID.InputPlus = False
        Me.txtUserID.InputRequire = False
        Me.txtUserID.Location = New System.Drawing.Point(136, 73)
        Me.txtUserID.MaxLength = 10
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.SetBackColorChange = True
        Me.txtUserID.Size = New System.Drawing.Size(160, 21)
        Me.txtUserID.TabIndex = 3
        Me.txtUserID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUserID.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "비밀번호:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(16, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(408, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "연동은 에듀그램3000 버전에서 원장님 계정 정보를 입력하여야 합니다."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(408, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "시간표 연동을 위해서 에듀그램의 이용자 정보를 확인합니다."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "아이디:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAcaAuth
        '
        Me.btnAcaAuth.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.BlueColor
        Me.btnAcaAuth.Location = New System.Drawing.Point(304, 103)
        Me.btnAcaAuth.Name = "btnAcaAuth"
        Me.btnAcaAuth.SetImageXGap = 0
        Me.btnAcaAuth.SetImageYGap = 0
        Me.btnAcaAuth.SetXGap = 0
        Me.btnAcaAuth.SetYGap = 0
        Me.btnAcaAuth.Size = New System.Drawing.Size(88, 24)
        Me.btnAcaAuth.TabIndex = 6
        Me.btnAcaAuth.Text = "학원 인증"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.SkyBlueColor
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(354, 272)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "창 닫기"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.SkyBlueColor
        Me.btnOK.Enabled = False
        Me.btnOK.Location = New System.Drawing.Point(258, 272)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.SetImageXGap = 0
        Me.btnOK.SetImageYGap = 0
        Me.btnOK.SetXGap = 0
        Me.btnOK.SetYGap = 0
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "확인"
        '
        'frmGetVelsazaInfo
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(450, 304)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGetVelsazaInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "에듀그램 정보 확인"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
