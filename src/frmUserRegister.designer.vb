Partial Class frmUserRegister
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUserRegister))
        Me.pnlRegStep3 = New System.Windows.Forms.Panel
        Me.VistaPanel1 = New NControlLibrary3.VistaControls.NgPanel
        Me.txtEmail = New NControlLibrary3.NcontrolEmailValue
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.chkSms = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtTel = New NControlLibrary3.NControlPhoneValue
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtMobile = New NControlLibrary3.NControlPhoneValue
        Me.NControlPasswordLevel1 = New NControlLibrary3.NControlPasswordLevel
        Me.txtUserPwd = New NControlLibrary3.VistaControls.VistaBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtUserPwd2 = New NControlLibrary3.VistaControls.VistaBox
        Me.btnMobileAuth = New NControlLibrary3.VistaControls.VistaButton
        Me.btnDuplicate = New NControlLibrary3.VistaControls.VistaButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtUserID = New NControlLibrary3.VistaControls.VistaBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtName = New NControlLibrary3.VistaControls.VistaBox
        Me.lblName = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.VistaButton2 = New NControlLibrary3.VistaControls.VistaButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlRegStep1 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.VistaPanel4 = New NControlLibrary3.VistaControls.NgPanel
        Me.chkAgreement = New System.Windows.Forms.CheckBox
        Me.btnAgreementSizeUp = New NControlLibrary3.VistaControls.VistaButton
        Me.btnAgreementSizeDown = New NControlLibrary3.VistaControls.VistaButton
        Me.txtAgreement = New NControlLibrary3.VistaControls.VistaBox
        Me.VistaButton7 = New NControlLibrary3.VistaControls.VistaButton
        Me.pnlRegStep5 = New System.Windows.Forms.Panel
        Me.pnlPayGate = New NControlLibrary3.VistaControls.NgPanel
        Me.pnlVelsazaCheck = New System.Windows.Forms.Panel
        Me.txtVelsazaPwd = New NControlLibrary3.VistaControls.VistaBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtVelsazaId = New NControlLibrary3.VistaControls.VistaBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnVelsazaCheck = New NControlLibrary3.VistaControls.VistaButton
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.pnlStep05_03 = New System.Windows.Forms.Panel
        Me.rdoPayDivOnline = New System.Windows.Forms.RadioButton
        Me.rdoPayDivMobile = New System.Windows.Forms.RadioButton
        Me.rdoPayDivSelBank = New System.Windows.Forms.RadioButton
        Me.rdoPayDivCredit = New System.Windows.Forms.RadioButton
        Me.pnlStep05_02 = New System.Windows.Forms.Panel
        Me.rdoTerm03 = New System.Windows.Forms.RadioButton
        Me.rdoTerm02 = New System.Windows.Forms.RadioButton
        Me.rdoTerm01 = New System.Windows.Forms.RadioButton
        Me.pnlStep05_01 = New System.Windows.Forms.Panel
        Me.rdoVelsaza02 = New System.Windows.Forms.RadioButton
        Me.rdoVelsaza01 = New System.Windows.Forms.RadioButton
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnPaymentNowPrice = New NControlLibrary3.VistaControls.VistaButton
        Me.lblBasePriceHelp = New System.Windows.Forms.Label
        Me.txtPayBasePrice = New NControlLibrary3.VistaControls.VistaBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.VistaButton8 = New NControlLibrary3.VistaControls.VistaButton
        Me.Label56 = New System.Windows.Forms.Label
        Me.pnlRegStep2 = New System.Windows.Forms.Panel
        Me.Label65 = New System.Windows.Forms.Label
        Me.NgPanel2 = New NControlLibrary3.VistaControls.NgPanel
        Me.chkPersonal = New System.Windows.Forms.CheckBox
        Me.btnPersonalSizeUp = New NControlLibrary3.VistaControls.VistaButton
        Me.btnPersonalSizeDown = New NControlLibrary3.VistaControls.VistaButton
        Me.txtPersonalData = New NControlLibrary3.VistaControls.VistaBox
        Me.VistaButton13 = New NControlLibrary3.VistaControls.VistaButton
        Me.pnlRegStep4 = New System.Windows.Forms.Panel
        Me.VistaPanel5 = New NControlLibrary3.VistaControls.NgPanel
        Me.txtCompanyAddress02 = New NControlLibrary3.VistaControls.VistaBox
        Me.txtCompanyAddress01 = New NControlLibrary3.VistaControls.VistaBox
        Me.btnSearchZip = New NControlLibrary3.NControlMiniButton
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtBusiness3 = New NControlLibrary3.VistaControls.VistaBox
        Me.txtBusiness2 = New NControlLibrary3.VistaControls.VistaBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.txtCompanyItem = New NControlLibrary3.VistaControls.VistaBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtCompanyCondition = New NControlLibrary3.VistaControls.VistaBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtBusiness1 = New NControlLibrary3.VistaControls.VistaBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.txtCompanyName = New NControlLibrary3.VistaControls.VistaBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.rdoCorporation2 = New System.Windows.Forms.RadioButton
        Me.rdoCorporation1 = New System.Windows.Forms.RadioButton
        Me.txtCompanyTitle = New NControlLibrary3.VistaControls.VistaBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.VistaButton3 = New NControlLibrary3.VistaControls.VistaButton
        Me.Label20 = New System.Windows.Forms.Label
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton
        Me.btnPrevStep = New NControlLibrary3.VistaControls.VistaButton
        Me.btnNextStep = New NControlLibrary3.VistaControls.VistaButton
        Me.pnlRegStep3.SuspendLayout()
        Me.VistaPanel1.SuspendLayout()
        Me.pnlRegStep1.SuspendLayout()
        Me.VistaPanel4.SuspendLayout()
        Me.pnlRegStep5.SuspendLayout()
        Me.pnlPayGate.SuspendLayout()
        Me.pnlVelsazaCheck.SuspendLayout()
        Me.pnlStep05_03.SuspendLayout()
        Me.pnlStep05_02.SuspendLayout()
        Me.pnlStep05_01.SuspendLayout()
        Me.pnlRegStep2.SuspendLayout()
        Me.NgPanel2.SuspendLayout()
        Me.pnlRegStep4.SuspendLayout()
        Me.VistaPanel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRegStep3
        '
        Me.pnlRegStep3.Controls.Add(Me.VistaPanel1)
        Me.pnlRegStep3.Controls.Add(Me.Label1)
        Me.pnlRegStep3.Location = New System.Drawing.Point(3, 3)
        Me.pnlRegStep3.Name = "pnlRegStep3"
        Me.pnlRegStep3.Size = New System.Drawing.Size(784, 397)
        Me.pnlRegStep3.TabIndex = 15
        '
        'VistaPanel1
        '
        Me.VistaPanel1.Controls.Add(Me.txtEmail)
        Me.VistaPanel1.Controls.Add(Me.Label19)
        Me.VistaPanel1.Controls.Add(Me.Label9)
        Me.VistaPanel1.Controls.Add(Me.Label17)
        Me.VistaPanel1.Controls.Add(Me.chkSms)
        Me.VistaPanel1.Controls.Add(Me.Label16)
        Me.VistaPanel1.Controls.Add(Me.txtTel)
        Me.VistaPanel1.Controls.Add(Me.Label15)
        Me.VistaPanel1.Controls.Add(Me.Label12)
        Me.VistaPanel1.Controls.Add(Me.txtMobile)
        Me.VistaPanel1.Controls.Add(Me.NControlPasswordLevel1)
        Me.VistaPanel1.Controls.Add(Me.Label13)
        Me.VistaPanel1.Controls.Add(Me.Label11)
        Me.VistaPanel1.Controls.Add(Me.txtUserPwd2)
        Me.VistaPanel1.Controls.Add(Me.btnMobileAuth)
        Me.VistaPanel1.Controls.Add(Me.btnDuplicate)
        Me.VistaPanel1.Controls.Add(Me.Label8)
        Me.VistaPanel1.Controls.Add(Me.txtUserPwd)
        Me.VistaPanel1.Controls.Add(Me.Label7)
        Me.VistaPanel1.Controls.Add(Me.txtUserID)
        Me.VistaPanel1.Controls.Add(Me.Label5)
        Me.VistaPanel1.Controls.Add(Me.txtName)
        Me.VistaPanel1.Controls.Add(Me.lblName)
        Me.VistaPanel1.Controls.Add(Me.Label2)
        Me.VistaPanel1.Controls.Add(Me.VistaButton2)
        Me.VistaPanel1.Location = New System.Drawing.Point(0, 40)
        Me.VistaPanel1.Name = "VistaPanel1"
        Me.VistaPanel1.Size = New System.Drawing.Size(784, 352)
        Me.VistaPanel1.Style3D = False
        Me.VistaPanel1.StyleNo = False
        Me.VistaPanel1.StyleNoOutLine = False
        Me.VistaPanel1.StyleToolBar = False
        Me.VistaPanel1.TabIndex = 1
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.Transparent
        Me.txtEmail.fnSetEmailAddress = ""
        Me.txtEmail.fnSetEnterToTabTF = False
        Me.txtEmail.fnSetMailServer = ""
        Me.txtEmail.fnSetUserID = ""
        Me.txtEmail.Location = New System.Drawing.Point(147, 248)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.SetEmailAddress = ""
        Me.txtEmail.SetMailServer = ""
        Me.txtEmail.SetUserID = ""
        Me.txtEmail.Size = New System.Drawing.Size(347, 22)
        Me.txtEmail.TabIndex = 18
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label19.Location = New System.Drawing.Point(456, 136)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(320, 16)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "조합으로 10자리 이상 입력하여야 합니다."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 23)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "*이메일:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(8, 320)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(768, 23)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "*별표가 된 내용은 필수입력항목입니다."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkSms
        '
        Me.chkSms.AutoSize = True
        Me.chkSms.Location = New System.Drawing.Point(147, 280)
        Me.chkSms.Name = "chkSms"
        Me.chkSms.Size = New System.Drawing.Size(15, 14)
        Me.chkSms.TabIndex = 31
        Me.chkSms.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(16, 276)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 23)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "문자수신동의:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTel
        '
        Me.txtTel.BackColor = System.Drawing.Color.Transparent
        Me.txtTel.fnNumberType = NControlLibrary3.NControlPhoneValue.InputType.allNumber
        Me.txtTel.fnReadOnly = False
        Me.txtTel.fnSetEnterToTabTF = False
        Me.txtTel.fnSetLocalCodeDirectTF = False
        Me.txtTel.fnSetNumber = ""
        Me.txtTel.Location = New System.Drawing.Point(147, 182)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.NumberType = NControlLibrary3.NControlPhoneValue.InputType.allNumber
        Me.txtTel.SetNumber = ""
        Me.txtTel.Size = New System.Drawing.Size(232, 23)
        Me.txtTel.TabIndex = 28
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(16, 182)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 23)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "일반전화:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 150)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 23)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "*비밀번호 재확인:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMobile
        '
        Me.txtMobile.BackColor = System.Drawing.Color.Transparent
        Me.txtMobile.fnNumberType = NControlLibrary3.NControlPhoneValue.InputType.allNumber
        Me.txtMobile.fnReadOnly = False
        Me.txtMobile.fnSetEnterToTabTF = False
        Me.txtMobile.fnSetLocalCodeDirectTF = False
        Me.txtMobile.fnSetNumber = "010--"
        Me.txtMobile.Location = New System.Drawing.Point(147, 214)
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.NumberType = NControlLibrary3.NControlPhoneValue.InputType.allNumber
        Me.txtMobile.SetNumber = "010--"
        Me.txtMobile.Size = New System.Drawing.Size(232, 23)
        Me.txtMobile.TabIndex = 11
        '
        'NControlPasswordLevel1
        '
        Me.NControlPasswordLevel1.Location = New System.Drawing.Point(283, 119)
        Me.NControlPasswordLevel1.Name = "NControlPasswordLevel1"
        Me.NControlPasswordLevel1.SetTextBox = Me.txtUserPwd
        Me.NControlPasswordLevel1.Size = New System.Drawing.Size(160, 21)
        Me.NControlPasswordLevel1.TabIndex = 11
        Me.NControlPasswordLevel1.TabStop = False
        '
        'txtUserPwd
        '
        Me.txtUserPwd.fnSetEnterToTabTF = False
        Me.txtUserPwd.ForeColor = System.Drawing.Color.Black
        Me.txtUserPwd.InputAutoComma = False
        Me.txtUserPwd.InputDecimalPoint = False
        Me.txtUserPwd.InputMinus = False
        Me.txtUserPwd.InputNumber = False
        Me.txtUserPwd.InputPlus = False
        Me.txtUserPwd.InputRequire = False
        Me.txtUserPwd.Location = New System.Drawing.Point(147, 119)
        Me.txtUserPwd.MaxLength = 20
        Me.txtUserPwd.Name = "txtUserPwd"
        Me.txtUserPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtUserPwd.SetBackColorChange = True
        Me.txtUserPwd.Size = New System.Drawing.Size(128, 21)
        Me.txtUserPwd.TabIndex = 9
        Me.txtUserPwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUserPwd.TextDefault = ""
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label13.Location = New System.Drawing.Point(451, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(325, 23)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "*사업자등록증상의 대표자 이름과 일치하여야 합니다."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(451, 120)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(325, 16)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "*비밀번호는 영문 대소문자/숫자/특수문자 세 가지 이상"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserPwd2
        '
        Me.txtUserPwd2.fnSetEnterToTabTF = False
        Me.txtUserPwd2.ForeColor = System.Drawing.Color.Black
        Me.txtUserPwd2.InputAutoComma = False
        Me.txtUserPwd2.InputDecimalPoint = False
        Me.txtUserPwd2.InputMinus = False
        Me.txtUserPwd2.InputNumber = False
        Me.txtUserPwd2.InputPlus = False
        Me.txtUserPwd2.InputRequire = False
        Me.txtUserPwd2.Location = New System.Drawing.Point(147, 150)
        Me.txtUserPwd2.MaxLength = 20
        Me.txtUserPwd2.Name = "txtUserPwd2"
        Me.txtUserPwd2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtUserPwd2.SetBackColorChange = True
        Me.txtUserPwd2.Size = New System.Drawing.Size(128, 21)
        Me.txtUserPwd2.TabIndex = 10
        Me.txtUserPwd2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUserPwd2.TextDefault = ""
        '
        'btnMobileAuth
        '
        Me.btnMobileAuth.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Dark
        Me.btnMobileAuth.Enabled = False
        Me.btnMobileAuth.Location = New System.Drawing.Point(283, 54)
        Me.btnMobileAuth.Name = "btnMobileAuth"
        Me.btnMobileAuth.SetImageXGap = 0
        Me.btnMobileAuth.SetImageYGap = 0
        Me.btnMobileAuth.SetXGap = 0
        Me.btnMobileAuth.SetYGap = 0
        Me.btnMobileAuth.Size = New System.Drawing.Size(88, 24)
        Me.btnMobileAuth.TabIndex = 3
        Me.btnMobileAuth.Text = "본인 확인"
        Me.btnMobileAuth.UseVisualStyleBackColor = True
        '
        'btnDuplicate
        '
        Me.btnDuplicate.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Dark
        Me.btnDuplicate.Location = New System.Drawing.Point(283, 85)
        Me.btnDuplicate.Name = "btnDuplicate"
        Me.btnDuplicate.SetImageXGap = 0
        Me.btnDuplicate.SetImageYGap = 0
        Me.btnDuplicate.SetXGap = 0
        Me.btnDuplicate.SetYGap = 0
        Me.btnDuplicate.Size = New System.Drawing.Size(88, 24)
        Me.btnDuplicate.TabIndex = 6
        Me.btnDuplicate.Text = "중복 확인"
        Me.btnDuplicate.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 23)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "*휴대전화:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 23)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "*비밀번호:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.txtUserID.Location = New System.Drawing.Point(147, 87)
        Me.txtUserID.MaxLength = 15
        Me.txtUserID.Name = "txtUserID"
        Me.txtUserID.SetBackColorChange = True
        Me.txtUserID.Size = New System.Drawing.Size(128, 21)
        Me.txtUserID.TabIndex = 5
        Me.txtUserID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUserID.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 86)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 23)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "*아이디:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtName
        '
        Me.txtName.fnSetEnterToTabTF = False
        Me.txtName.ForeColor = System.Drawing.Color.Black
        Me.txtName.InputAutoComma = False
        Me.txtName.InputDecimalPoint = False
        Me.txtName.InputMinus = False
        Me.txtName.InputNumber = False
        Me.txtName.InputPlus = False
        Me.txtName.InputRequire = False
        Me.txtName.Location = New System.Drawing.Point(147, 55)
        Me.txtName.MaxLength = 10
        Me.txtName.Name = "txtName"
        Me.txtName.SetBackColorChange = True
        Me.txtName.Size = New System.Drawing.Size(128, 21)
        Me.txtName.TabIndex = 2
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtName.TextDefault = ""
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblName.Location = New System.Drawing.Point(16, 54)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(120, 23)
        Me.lblName.TabIndex = 1
        Me.lblName.Text = "*이름:"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(760, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "알리미벨을 가입을 하시려는 명의자의 정보를 입력하여 주세요. "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VistaButton2
        '
        Me.VistaButton2.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.VistaButton2.Location = New System.Drawing.Point(504, 472)
        Me.VistaButton2.Name = "VistaButton2"
        Me.VistaButton2.SetImageXGap = 0
        Me.VistaButton2.SetImageYGap = 0
        Me.VistaButton2.SetXGap = 0
        Me.VistaButton2.SetYGap = 0
        Me.VistaButton2.Size = New System.Drawing.Size(88, 24)
        Me.VistaButton2.TabIndex = 3
        Me.VistaButton2.Text = "◀ 이전"
        Me.VistaButton2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(768, 24)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "회원가입"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlRegStep1
        '
        Me.pnlRegStep1.Controls.Add(Me.Label25)
        Me.pnlRegStep1.Controls.Add(Me.VistaPanel4)
        Me.pnlRegStep1.Location = New System.Drawing.Point(3, 3)
        Me.pnlRegStep1.Name = "pnlRegStep1"
        Me.pnlRegStep1.Size = New System.Drawing.Size(784, 397)
        Me.pnlRegStep1.TabIndex = 14
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(752, 24)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "이용 약권 동의"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VistaPanel4
        '
        Me.VistaPanel4.Controls.Add(Me.chkAgreement)
        Me.VistaPanel4.Controls.Add(Me.btnAgreementSizeUp)
        Me.VistaPanel4.Controls.Add(Me.btnAgreementSizeDown)
        Me.VistaPanel4.Controls.Add(Me.txtAgreement)
        Me.VistaPanel4.Controls.Add(Me.VistaButton7)
        Me.VistaPanel4.Location = New System.Drawing.Point(0, 40)
        Me.VistaPanel4.Name = "VistaPanel4"
        Me.VistaPanel4.Size = New System.Drawing.Size(784, 352)
        Me.VistaPanel4.Style3D = False
        Me.VistaPanel4.StyleNo = False
        Me.VistaPanel4.StyleNoOutLine = False
        Me.VistaPanel4.StyleToolBar = False
        Me.VistaPanel4.TabIndex = 1
        '
        'chkAgreement
        '
        Me.chkAgreement.BackColor = System.Drawing.Color.Transparent
        Me.chkAgreement.Location = New System.Drawing.Point(512, 312)
        Me.chkAgreement.Name = "chkAgreement"
        Me.chkAgreement.Size = New System.Drawing.Size(256, 24)
        Me.chkAgreement.TabIndex = 5
        Me.chkAgreement.Text = "위의 알리미벨 이용자 약관에 동의합니다."
        Me.chkAgreement.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAgreement.UseVisualStyleBackColor = False
        '
        'btnAgreementSizeUp
        '
        Me.btnAgreementSizeUp.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Dark
        Me.btnAgreementSizeUp.Location = New System.Drawing.Point(112, 312)
        Me.btnAgreementSizeUp.Name = "btnAgreementSizeUp"
        Me.btnAgreementSizeUp.SetImageXGap = 0
        Me.btnAgreementSizeUp.SetImageYGap = 0
        Me.btnAgreementSizeUp.SetXGap = 0
        Me.btnAgreementSizeUp.SetYGap = 0
        Me.btnAgreementSizeUp.Size = New System.Drawing.Size(88, 24)
        Me.btnAgreementSizeUp.TabIndex = 4
        Me.btnAgreementSizeUp.Text = "▲ 폰트 크게"
        Me.btnAgreementSizeUp.UseVisualStyleBackColor = True
        '
        'btnAgreementSizeDown
        '
        Me.btnAgreementSizeDown.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Dark
        Me.btnAgreementSizeDown.Location = New System.Drawing.Point(16, 312)
        Me.btnAgreementSizeDown.Name = "btnAgreementSizeDown"
        Me.btnAgreementSizeDown.SetImageXGap = 0
        Me.btnAgreementSizeDown.SetImageYGap = 0
        Me.btnAgreementSizeDown.SetXGap = 0
        Me.btnAgreementSizeDown.SetYGap = 0
        Me.btnAgreementSizeDown.Size = New System.Drawing.Size(88, 24)
        Me.btnAgreementSizeDown.TabIndex = 3
        Me.btnAgreementSizeDown.Text = "▼ 폰트 작게"
        Me.btnAgreementSizeDown.UseVisualStyleBackColor = True
        '
        'txtAgreement
        '
        Me.txtAgreement.BackColor = System.Drawing.SystemColors.Info
        Me.txtAgreement.fnSetEnterToTabTF = False
        Me.txtAgreement.ForeColor = System.Drawing.Color.Black
        Me.txtAgreement.InputAutoComma = False
        Me.txtAgreement.InputDecimalPoint = False
        Me.txtAgreement.InputMinus = False
        Me.txtAgreement.InputNumber = False
        Me.txtAgreement.InputPlus = False
        Me.txtAgreement.InputRequire = False
        Me.txtAgreement.Location = New System.Drawing.Point(16, 16)
        Me.txtAgreement.MaxLength = 10
        Me.txtAgreement.Multiline = True
        Me.txtAgreement.Name = "txtAgreement"
        Me.txtAgreement.ReadOnly = True
        Me.txtAgreement.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAgreement.SetBackColorChange = True
        Me.txtAgreement.Size = New System.Drawing.Size(752, 288)
        Me.txtAgreement.TabIndex = 2
        Me.txtAgreement.TabStop = False
        Me.txtAgreement.Text = resources.GetString("txtAgreement.Text")
        Me.txtAgreement.TextDefault = ""
        '
        'VistaButton7
        '
        Me.VistaButton7.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.VistaButton7.Location = New System.Drawing.Point(504, 472)
        Me.VistaButton7.Name = "VistaButton7"
        Me.VistaButton7.SetImageXGap = 0
        Me.VistaButton7.SetImageYGap = 0
        Me.VistaButton7.SetXGap = 0
        Me.VistaButton7.SetYGap = 0
        Me.VistaButton7.Size = New System.Drawing.Size(88, 24)
        Me.VistaButton7.TabIndex = 3
        Me.VistaButton7.Text = "◀ 이전"
        Me.VistaButton7.UseVisualStyleBackColor = True
        '
        'pnlRegStep5
        '
        Me.pnlRegStep5.Controls.Add(Me.pnlPayGate)
        Me.pnlRegStep5.Controls.Add(Me.Label56)
        Me.pnlRegStep5.Location = New System.Drawing.Point(795, 3)
        Me.pnlRegStep5.Name = "pnlRegStep5"
        Me.pnlRegStep5.Size = New System.Drawing.Size(784, 397)
        Me.pnlRegStep5.TabIndex = 19
        Me.pnlRegStep5.Visible = False
        '
        'pnlPayGate
        '
        Me.pnlPayGate.Controls.Add(Me.pnlVelsazaCheck)
        Me.pnlPayGate.Controls.Add(Me.Label27)
        Me.pnlPayGate.Controls.Add(Me.Label26)
        Me.pnlPayGate.Controls.Add(Me.Label24)
        Me.pnlPayGate.Controls.Add(Me.pnlStep05_03)
        Me.pnlPayGate.Controls.Add(Me.pnlStep05_02)
        Me.pnlPayGate.Controls.Add(Me.pnlStep05_01)
        Me.pnlPayGate.Controls.Add(Me.Label23)
        Me.pnlPayGate.Controls.Add(Me.Label22)
        Me.pnlPayGate.Controls.Add(Me.Label18)
        Me.pnlPayGate.Controls.Add(Me.Label10)
        Me.pnlPayGate.Controls.Add(Me.Label6)
        Me.pnlPayGate.Controls.Add(Me.btnPaymentNowPrice)
        Me.pnlPayGate.Controls.Add(Me.lblBasePriceHelp)
        Me.pnlPayGate.Controls.Add(Me.txtPayBasePrice)
        Me.pnlPayGate.Controls.Add(Me.Label3)
        Me.pnlPayGate.Controls.Add(Me.VistaButton8)
        Me.pnlPayGate.Location = New System.Drawing.Point(0, 40)
        Me.pnlPayGate.Name = "pnlPayGate"
        Me.pnlPayGate.Size = New System.Drawing.Size(784, 352)
        Me.pnlPayGate.Style3D = False
        Me.pnlPayGate.StyleNo = False
        Me.pnlPayGate.StyleNoOutLine = False
        Me.pnlPayGate.StyleToolBar = False
        Me.pnlPayGate.TabIndex = 3
        '
        'pnlVelsazaCheck
        '
        Me.pnlVelsazaCheck.BackColor = System.Drawing.Color.Transparent
        Me.pnlVelsazaCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVelsazaCheck.Controls.Add(Me.txtVelsazaPwd)
        Me.pnlVelsazaCheck.Controls.Add(Me.Label28)
        Me.pnlVelsazaCheck.Controls.Add(Me.txtVelsazaId)
        Me.pnlVelsazaCheck.Controls.Add(Me.Label14)
        Me.pnlVelsazaCheck.Controls.Add(Me.btnVelsazaCheck)
        Me.pnlVelsazaCheck.Enabled = False
        Me.pnlVelsazaCheck.Location = New System.Drawing.Point(152, 104)
        Me.pnlVelsazaCheck.Name = "pnlVelsazaCheck"
        Me.pnlVelsazaCheck.Size = New System.Drawing.Size(616, 40)
        Me.pnlVelsazaCheck.TabIndex = 41
        '
        'txtVelsazaPwd
        '
        Me.txtVelsazaPwd.fnSetEnterToTabTF = False
        Me.txtVelsazaPwd.ForeColor = System.Drawing.Color.Black
        Me.txtVelsazaPwd.InputAutoComma = False
        Me.txtVelsazaPwd.InputDecimalPoint = False
        Me.txtVelsazaPwd.InputMinus = False
        Me.txtVelsazaPwd.InputNumber = False
        Me.txtVelsazaPwd.InputPlus = False
        Me.txtVelsazaPwd.InputRequire = False
        Me.txtVelsazaPwd.Location = New System.Drawing.Point(296, 8)
        Me.txtVelsazaPwd.MaxLength = 20
        Me.txtVelsazaPwd.Name = "txtVelsazaPwd"
        Me.txtVelsazaPwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtVelsazaPwd.SetBackColorChange = True
        Me.txtVelsazaPwd.Size = New System.Drawing.Size(128, 21)
        Me.txtVelsazaPwd.TabIndex = 43
        Me.txtVelsazaPwd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVelsazaPwd.TextDefault = ""
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.Location = New System.Drawing.Point(216, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 23)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "비밀번호:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtVelsazaId
        '
        Me.txtVelsazaId.fnSetEnterToTabTF = False
        Me.txtVelsazaId.ForeColor = System.Drawing.Color.Black
        Me.txtVelsazaId.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtVelsazaId.InputAutoComma = False
        Me.txtVelsazaId.InputDecimalPoint = False
        Me.txtVelsazaId.InputMinus = False
        Me.txtVelsazaId.InputNumber = False
        Me.txtVelsazaId.InputPlus = False
        Me.txtVelsazaId.InputRequire = False
        Me.txtVelsazaId.Location = New System.Drawing.Point(72, 8)
        Me.txtVelsazaId.MaxLength = 15
        Me.txtVelsazaId.Name = "txtVelsazaId"
        Me.txtVelsazaId.SetBackColorChange = True
        Me.txtVelsazaId.Size = New System.Drawing.Size(128, 21)
        Me.txtVelsazaId.TabIndex = 42
        Me.txtVelsazaId.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtVelsazaId.TextDefault = ""
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 23)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "아이디:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnVelsazaCheck
        '
        Me.btnVelsazaCheck.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Dark
        Me.btnVelsazaCheck.Location = New System.Drawing.Point(472, 6)
        Me.btnVelsazaCheck.Name = "btnVelsazaCheck"
        Me.btnVelsazaCheck.SetImageXGap = 0
        Me.btnVelsazaCheck.SetImageYGap = 0
        Me.btnVelsazaCheck.SetXGap = 0
        Me.btnVelsazaCheck.SetYGap = 0
        Me.btnVelsazaCheck.Size = New System.Drawing.Size(136, 24)
        Me.btnVelsazaCheck.TabIndex = 44
        Me.btnVelsazaCheck.Text = "에듀그램 인증"
        Me.btnVelsazaCheck.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label27.Location = New System.Drawing.Point(152, 184)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(488, 23)
        Me.Label27.TabIndex = 40
        Me.Label27.Text = "*이용기간을 선택하여 주세요."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label26.Location = New System.Drawing.Point(152, 73)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(488, 23)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "*에듀그램 사용 여부를 선택하여 주세요."
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(296, 216)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 23)
        Me.Label24.TabIndex = 38
        Me.Label24.Text = "원(VAT 포함)"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlStep05_03
        '
        Me.pnlStep05_03.BackColor = System.Drawing.Color.Transparent
        Me.pnlStep05_03.Controls.Add(Me.rdoPayDivOnline)
        Me.pnlStep05_03.Controls.Add(Me.rdoPayDivMobile)
        Me.pnlStep05_03.Controls.Add(Me.rdoPayDivSelBank)
        Me.pnlStep05_03.Controls.Add(Me.rdoPayDivCredit)
        Me.pnlStep05_03.Enabled = False
        Me.pnlStep05_03.Location = New System.Drawing.Point(152, 272)
        Me.pnlStep05_03.Name = "pnlStep05_03"
        Me.pnlStep05_03.Size = New System.Drawing.Size(440, 32)
        Me.pnlStep05_03.TabIndex = 37
        '
        'rdoPayDivOnline
        '
        Me.rdoPayDivOnline.BackColor = System.Drawing.Color.Transparent
        Me.rdoPayDivOnline.Location = New System.Drawing.Point(304, 4)
        Me.rdoPayDivOnline.Name = "rdoPayDivOnline"
        Me.rdoPayDivOnline.Size = New System.Drawing.Size(96, 24)
        Me.rdoPayDivOnline.TabIndex = 27
        Me.rdoPayDivOnline.Text = "무통장 입금"
        Me.rdoPayDivOnline.UseVisualStyleBackColor = False
        '
        'rdoPayDivMobile
        '
        Me.rdoPayDivMobile.BackColor = System.Drawing.Color.Transparent
        Me.rdoPayDivMobile.Location = New System.Drawing.Point(216, 4)
        Me.rdoPayDivMobile.Name = "rdoPayDivMobile"
        Me.rdoPayDivMobile.Size = New System.Drawing.Size(80, 24)
        Me.rdoPayDivMobile.TabIndex = 26
        Me.rdoPayDivMobile.Text = "휴대전화"
        Me.rdoPayDivMobile.UseVisualStyleBackColor = False
        '
        'rdoPayDivSelBank
        '
        Me.rdoPayDivSelBank.BackColor = System.Drawing.Color.Transparent
        Me.rdoPayDivSelBank.Location = New System.Drawing.Point(88, 4)
        Me.rdoPayDivSelBank.Name = "rdoPayDivSelBank"
        Me.rdoPayDivSelBank.Size = New System.Drawing.Size(120, 24)
        Me.rdoPayDivSelBank.TabIndex = 25
        Me.rdoPayDivSelBank.Text = "실시간 계좌이체"
        Me.rdoPayDivSelBank.UseVisualStyleBackColor = False
        '
        'rdoPayDivCredit
        '
        Me.rdoPayDivCredit.BackColor = System.Drawing.Color.Transparent
        Me.rdoPayDivCredit.Location = New System.Drawing.Point(8, 4)
        Me.rdoPayDivCredit.Name = "rdoPayDivCredit"
        Me.rdoPayDivCredit.Size = New System.Drawing.Size(72, 24)
        Me.rdoPayDivCredit.TabIndex = 24
        Me.rdoPayDivCredit.Text = "신용카드"
        Me.rdoPayDivCredit.UseVisualStyleBackColor = False
        '
        'pnlStep05_02
        '
        Me.pnlStep05_02.BackColor = System.Drawing.Color.Transparent
        Me.pnlStep05_02.Controls.Add(Me.rdoTerm03)
        Me.pnlStep05_02.Controls.Add(Me.rdoTerm02)
        Me.pnlStep05_02.Controls.Add(Me.rdoTerm01)
        Me.pnlStep05_02.Enabled = False
        Me.pnlStep05_02.Location = New System.Drawing.Point(152, 152)
        Me.pnlStep05_02.Name = "pnlStep05_02"
        Me.pnlStep05_02.Size = New System.Drawing.Size(448, 32)
        Me.pnlStep05_02.TabIndex = 36
        '
        'rdoTerm03
        '
        Me.rdoTerm03.BackColor = System.Drawing.Color.Transparent
        Me.rdoTerm03.Location = New System.Drawing.Point(168, 4)
        Me.rdoTerm03.Name = "rdoTerm03"
        Me.rdoTerm03.Size = New System.Drawing.Size(72, 24)
        Me.rdoTerm03.TabIndex = 37
        Me.rdoTerm03.Text = "6개월"
        Me.rdoTerm03.UseVisualStyleBackColor = False
        '
        'rdoTerm02
        '
        Me.rdoTerm02.BackColor = System.Drawing.Color.Transparent
        Me.rdoTerm02.Location = New System.Drawing.Point(88, 4)
        Me.rdoTerm02.Name = "rdoTerm02"
        Me.rdoTerm02.Size = New System.Drawing.Size(72, 24)
        Me.rdoTerm02.TabIndex = 36
        Me.rdoTerm02.Text = "3개월"
        Me.rdoTerm02.UseVisualStyleBackColor = False
        '
        'rdoTerm01
        '
        Me.rdoTerm01.BackColor = System.Drawing.Color.Transparent
        Me.rdoTerm01.Location = New System.Drawing.Point(8, 4)
        Me.rdoTerm01.Name = "rdoTerm01"
        Me.rdoTerm01.Size = New System.Drawing.Size(72, 24)
        Me.rdoTerm01.TabIndex = 35
        Me.rdoTerm01.Text = "1개월"
        Me.rdoTerm01.UseVisualStyleBackColor = False
        '
        'pnlStep05_01
        '
        Me.pnlStep05_01.BackColor = System.Drawing.Color.Transparent
        Me.pnlStep05_01.Controls.Add(Me.rdoVelsaza02)
        Me.pnlStep05_01.Controls.Add(Me.rdoVelsaza01)
        Me.pnlStep05_01.Location = New System.Drawing.Point(152, 40)
        Me.pnlStep05_01.Name = "pnlStep05_01"
        Me.pnlStep05_01.Size = New System.Drawing.Size(448, 32)
        Me.pnlStep05_01.TabIndex = 35
        '
        'rdoVelsaza02
        '
        Me.rdoVelsaza02.BackColor = System.Drawing.Color.Transparent
        Me.rdoVelsaza02.Location = New System.Drawing.Point(88, 4)
        Me.rdoVelsaza02.Name = "rdoVelsaza02"
        Me.rdoVelsaza02.Size = New System.Drawing.Size(120, 24)
        Me.rdoVelsaza02.TabIndex = 30
        Me.rdoVelsaza02.Text = "미사용"
        Me.rdoVelsaza02.UseVisualStyleBackColor = False
        '
        'rdoVelsaza01
        '
        Me.rdoVelsaza01.BackColor = System.Drawing.Color.Transparent
        Me.rdoVelsaza01.Location = New System.Drawing.Point(8, 4)
        Me.rdoVelsaza01.Name = "rdoVelsaza01"
        Me.rdoVelsaza01.Size = New System.Drawing.Size(72, 24)
        Me.rdoVelsaza01.TabIndex = 29
        Me.rdoVelsaza01.Text = "사용"
        Me.rdoVelsaza01.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label23.Location = New System.Drawing.Point(16, 160)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(128, 23)
        Me.Label23.TabIndex = 31
        Me.Label23.Text = "이용기간:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(16, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(760, 23)
        Me.Label22.TabIndex = 29
        Me.Label22.Text = "에듀그램 사용자는 인증 후 이용료의 할인 혜택을 받을 수 있습니다."
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 23)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "에듀그램 사용여부:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(160, 312)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(383, 12)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "*신용카드, 실시간 계좌이체, 휴대전화는 실시간으로 충전 처리됩니다."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 280)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 23)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "결제 방법:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnPaymentNowPrice
        '
        Me.btnPaymentNowPrice.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Dark
        Me.btnPaymentNowPrice.Enabled = False
        Me.btnPaymentNowPrice.Location = New System.Drawing.Point(600, 274)
        Me.btnPaymentNowPrice.Name = "btnPaymentNowPrice"
        Me.btnPaymentNowPrice.SetImageXGap = 0
        Me.btnPaymentNowPrice.SetImageYGap = 0
        Me.btnPaymentNowPrice.SetXGap = 0
        Me.btnPaymentNowPrice.SetYGap = 0
        Me.btnPaymentNowPrice.Size = New System.Drawing.Size(160, 24)
        Me.btnPaymentNowPrice.TabIndex = 18
        Me.btnPaymentNowPrice.Text = "이용료 결제 하기"
        Me.btnPaymentNowPrice.UseVisualStyleBackColor = True
        '
        'lblBasePriceHelp
        '
        Me.lblBasePriceHelp.BackColor = System.Drawing.Color.Transparent
        Me.lblBasePriceHelp.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblBasePriceHelp.Location = New System.Drawing.Point(152, 241)
        Me.lblBasePriceHelp.Name = "lblBasePriceHelp"
        Me.lblBasePriceHelp.Size = New System.Drawing.Size(616, 23)
        Me.lblBasePriceHelp.TabIndex = 11
        Me.lblBasePriceHelp.Text = "*알림이벨 이용료로 이용 기간은"
        Me.lblBasePriceHelp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPayBasePrice
        '
        Me.txtPayBasePrice.fnSetEnterToTabTF = False
        Me.txtPayBasePrice.ForeColor = System.Drawing.Color.Black
        Me.txtPayBasePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPayBasePrice.InputAutoComma = False
        Me.txtPayBasePrice.InputDecimalPoint = False
        Me.txtPayBasePrice.InputMinus = False
        Me.txtPayBasePrice.InputNumber = True
        Me.txtPayBasePrice.InputPlus = False
        Me.txtPayBasePrice.InputRequire = False
        Me.txtPayBasePrice.Location = New System.Drawing.Point(152, 218)
        Me.txtPayBasePrice.MaxLength = 10
        Me.txtPayBasePrice.Name = "txtPayBasePrice"
        Me.txtPayBasePrice.ReadOnly = True
        Me.txtPayBasePrice.SetBackColorChange = True
        Me.txtPayBasePrice.Size = New System.Drawing.Size(144, 21)
        Me.txtPayBasePrice.TabIndex = 8
        Me.txtPayBasePrice.Text = "0"
        Me.txtPayBasePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtPayBasePrice.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 23)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "이용료:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VistaButton8
        '
        Me.VistaButton8.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.VistaButton8.Location = New System.Drawing.Point(504, 472)
        Me.VistaButton8.Name = "VistaButton8"
        Me.VistaButton8.SetImageXGap = 0
        Me.VistaButton8.SetImageYGap = 0
        Me.VistaButton8.SetXGap = 0
        Me.VistaButton8.SetYGap = 0
        Me.VistaButton8.Size = New System.Drawing.Size(88, 24)
        Me.VistaButton8.TabIndex = 3
        Me.VistaButton8.Text = "◀ 이전"
        Me.VistaButton8.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label56.Location = New System.Drawing.Point(8, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(432, 24)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "요금결제"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlRegStep2
        '
        Me.pnlRegStep2.Controls.Add(Me.Label65)
        Me.pnlRegStep2.Controls.Add(Me.NgPanel2)
        Me.pnlRegStep2.Location = New System.Drawing.Point(3, 3)
        Me.pnlRegStep2.Name = "pnlRegStep2"
        Me.pnlRegStep2.Size = New System.Drawing.Size(784, 397)
        Me.pnlRegStep2.TabIndex = 21
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label65.Location = New System.Drawing.Point(8, 8)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(432, 24)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "개인 정보수집 및 이용에 대한 안내"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NgPanel2
        '
        Me.NgPanel2.Controls.Add(Me.chkPersonal)
        Me.NgPanel2.Controls.Add(Me.btnPersonalSizeUp)
        Me.NgPanel2.Controls.Add(Me.btnPersonalSizeDown)
        Me.NgPanel2.Controls.Add(Me.txtPersonalData)
        Me.NgPanel2.Controls.Add(Me.VistaButton13)
        Me.NgPanel2.Location = New System.Drawing.Point(0, 40)
        Me.NgPanel2.Name = "NgPanel2"
        Me.NgPanel2.Size = New System.Drawing.Size(784, 352)
        Me.NgPanel2.Style3D = False
        Me.NgPanel2.StyleNo = False
        Me.NgPanel2.StyleNoOutLine = False
        Me.NgPanel2.StyleToolBar = False
        Me.NgPanel2.TabIndex = 1
        '
        'chkPersonal
        '
        Me.chkPersonal.BackColor = System.Drawing.Color.Transparent
        Me.chkPersonal.Location = New System.Drawing.Point(552, 312)
        Me.chkPersonal.Name = "chkPersonal"
        Me.chkPersonal.Size = New System.Drawing.Size(216, 24)
        Me.chkPersonal.TabIndex = 3
        Me.chkPersonal.Text = "위의 개인정보 정책에 동의합니다."
        Me.chkPersonal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPersonal.UseVisualStyleBackColor = False
        '
        'btnPersonalSizeUp
        '
        Me.btnPersonalSizeUp.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Dark
        Me.btnPersonalSizeUp.Location = New System.Drawing.Point(112, 312)
        Me.btnPersonalSizeUp.Name = "btnPersonalSizeUp"
        Me.btnPersonalSizeUp.SetImageXGap = 0
        Me.btnPersonalSizeUp.SetImageYGap = 0
        Me.btnPersonalSizeUp.SetXGap = 0
        Me.btnPersonalSizeUp.SetYGap = 0
        Me.btnPersonalSizeUp.Size = New System.Drawing.Size(88, 24)
        Me.btnPersonalSizeUp.TabIndex = 5
        Me.btnPersonalSizeUp.Text = "▲ 폰트 크게"
        Me.btnPersonalSizeUp.UseVisualStyleBackColor = True
        '
        'btnPersonalSizeDown
        '
        Me.btnPersonalSizeDown.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Dark
        Me.btnPersonalSizeDown.Location = New System.Drawing.Point(16, 312)
        Me.btnPersonalSizeDown.Name = "btnPersonalSizeDown"
        Me.btnPersonalSizeDown.SetImageXGap = 0
        Me.btnPersonalSizeDown.SetImageYGap = 0
        Me.btnPersonalSizeDown.SetXGap = 0
        Me.btnPersonalSizeDown.SetYGap = 0
        Me.btnPersonalSizeDown.Size = New System.Drawing.Size(88, 24)
        Me.btnPersonalSizeDown.TabIndex = 4
        Me.btnPersonalSizeDown.Text = "▼ 폰트 작게"
        Me.btnPersonalSizeDown.UseVisualStyleBackColor = True
        '
        'txtPersonalData
        '
        Me.txtPersonalData.BackColor = System.Drawing.SystemColors.Info
        Me.txtPersonalData.fnSetEnterToTabTF = False
        Me.txtPersonalData.ForeColor = System.Drawing.Color.Black
        Me.txtPersonalData.InputAutoComma = False
        Me.txtPersonalData.InputDecimalPoint = False
        Me.txtPersonalData.InputMinus = False
        Me.txtPersonalData.InputNumber = False
        Me.txtPersonalData.InputPlus = False
        Me.txtPersonalData.InputRequire = False
        Me.txtPersonalData.Location = New System.Drawing.Point(16, 16)
        Me.txtPersonalData.MaxLength = 10
        Me.txtPersonalData.Multiline = True
        Me.txtPersonalData.Name = "txtPersonalData"
        Me.txtPersonalData.ReadOnly = True
        Me.txtPersonalData.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPersonalData.SetBackColorChange = True
        Me.txtPersonalData.Size = New System.Drawing.Size(752, 288)
        Me.txtPersonalData.TabIndex = 2
        Me.txtPersonalData.Text = resources.GetString("txtPersonalData.Text")
        Me.txtPersonalData.TextDefault = ""
        '
        'VistaButton13
        '
        Me.VistaButton13.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.VistaButton13.Location = New System.Drawing.Point(504, 472)
        Me.VistaButton13.Name = "VistaButton13"
        Me.VistaButton13.SetImageXGap = 0
        Me.VistaButton13.SetImageYGap = 0
        Me.VistaButton13.SetXGap = 0
        Me.VistaButton13.SetYGap = 0
        Me.VistaButton13.Size = New System.Drawing.Size(88, 24)
        Me.VistaButton13.TabIndex = 3
        Me.VistaButton13.Text = "◀ 이전"
        Me.VistaButton13.UseVisualStyleBackColor = True
        '
        'pnlRegStep4
        '
        Me.pnlRegStep4.Controls.Add(Me.VistaPanel5)
        Me.pnlRegStep4.Controls.Add(Me.Label20)
        Me.pnlRegStep4.Location = New System.Drawing.Point(3, 3)
        Me.pnlRegStep4.Name = "pnlRegStep4"
        Me.pnlRegStep4.Size = New System.Drawing.Size(784, 397)
        Me.pnlRegStep4.TabIndex = 16
        '
        'VistaPanel5
        '
        Me.VistaPanel5.Controls.Add(Me.txtCompanyAddress02)
        Me.VistaPanel5.Controls.Add(Me.txtCompanyAddress01)
        Me.VistaPanel5.Controls.Add(Me.btnSearchZip)
        Me.VistaPanel5.Controls.Add(Me.WebBrowser1)
        Me.VistaPanel5.Controls.Add(Me.Label4)
        Me.VistaPanel5.Controls.Add(Me.txtBusiness3)
        Me.VistaPanel5.Controls.Add(Me.txtBusiness2)
        Me.VistaPanel5.Controls.Add(Me.Label36)
        Me.VistaPanel5.Controls.Add(Me.txtCompanyItem)
        Me.VistaPanel5.Controls.Add(Me.Label35)
        Me.VistaPanel5.Controls.Add(Me.txtCompanyCondition)
        Me.VistaPanel5.Controls.Add(Me.Label34)
        Me.VistaPanel5.Controls.Add(Me.txtBusiness1)
        Me.VistaPanel5.Controls.Add(Me.Label33)
        Me.VistaPanel5.Controls.Add(Me.txtCompanyName)
        Me.VistaPanel5.Controls.Add(Me.Label32)
        Me.VistaPanel5.Controls.Add(Me.rdoCorporation2)
        Me.VistaPanel5.Controls.Add(Me.rdoCorporation1)
        Me.VistaPanel5.Controls.Add(Me.txtCompanyTitle)
        Me.VistaPanel5.Controls.Add(Me.Label31)
        Me.VistaPanel5.Controls.Add(Me.Label21)
        Me.VistaPanel5.Controls.Add(Me.VistaButton3)
        Me.VistaPanel5.Location = New System.Drawing.Point(0, 40)
        Me.VistaPanel5.Name = "VistaPanel5"
        Me.VistaPanel5.Size = New System.Drawing.Size(784, 352)
        Me.VistaPanel5.Style3D = False
        Me.VistaPanel5.StyleNo = False
        Me.VistaPanel5.StyleNoOutLine = False
        Me.VistaPanel5.StyleToolBar = False
        Me.VistaPanel5.TabIndex = 2
        '
        'txtCompanyAddress02
        '
        Me.txtCompanyAddress02.fnSetEnterToTabTF = False
        Me.txtCompanyAddress02.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyAddress02.InputAutoComma = False
        Me.txtCompanyAddress02.InputDecimalPoint = False
        Me.txtCompanyAddress02.InputMinus = False
        Me.txtCompanyAddress02.InputNumber = False
        Me.txtCompanyAddress02.InputPlus = False
        Me.txtCompanyAddress02.InputRequire = False
        Me.txtCompanyAddress02.Location = New System.Drawing.Point(128, 184)
        Me.txtCompanyAddress02.MaxLength = 10
        Me.txtCompanyAddress02.Name = "txtCompanyAddress02"
        Me.txtCompanyAddress02.SetBackColorChange = True
        Me.txtCompanyAddress02.Size = New System.Drawing.Size(280, 21)
        Me.txtCompanyAddress02.TabIndex = 37
        Me.txtCompanyAddress02.TextDefault = ""
        '
        'txtCompanyAddress01
        '
        Me.txtCompanyAddress01.BackColor = System.Drawing.Color.White
        Me.txtCompanyAddress01.fnSetEnterToTabTF = False
        Me.txtCompanyAddress01.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyAddress01.InputAutoComma = False
        Me.txtCompanyAddress01.InputDecimalPoint = False
        Me.txtCompanyAddress01.InputMinus = False
        Me.txtCompanyAddress01.InputNumber = False
        Me.txtCompanyAddress01.InputPlus = False
        Me.txtCompanyAddress01.InputRequire = False
        Me.txtCompanyAddress01.Location = New System.Drawing.Point(128, 152)
        Me.txtCompanyAddress01.MaxLength = 7
        Me.txtCompanyAddress01.Name = "txtCompanyAddress01"
        Me.txtCompanyAddress01.ReadOnly = True
        Me.txtCompanyAddress01.SetBackColorChange = True
        Me.txtCompanyAddress01.Size = New System.Drawing.Size(568, 21)
        Me.txtCompanyAddress01.TabIndex = 36
        Me.txtCompanyAddress01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtCompanyAddress01.TextDefault = ""
        '
        'btnSearchZip
        '
        Me.btnSearchZip.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearchZip.BackgroundImage = CType(resources.GetObject("btnSearchZip.BackgroundImage"), System.Drawing.Image)
        Me.btnSearchZip.ButtonEnabled = True
        Me.btnSearchZip.ButtonType = 0
        Me.btnSearchZip.ButtonType2 = NControlLibrary3.NControlMiniButton.ButonTypeText.Index00
        Me.btnSearchZip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSearchZip.Location = New System.Drawing.Point(696, 152)
        Me.btnSearchZip.Name = "btnSearchZip"
        Me.btnSearchZip.Size = New System.Drawing.Size(40, 21)
        Me.btnSearchZip.TabIndex = 35
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(16, 184)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(40, 20)
        Me.WebBrowser1.TabIndex = 34
        Me.WebBrowser1.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(8, 320)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(768, 23)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "*위 내용들은 필수입력항목으로 입력이 안되면 세금 계산서 발급이 안되오니 꼭 입" & _
            "력을 해야 됩니다."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBusiness3
        '
        Me.txtBusiness3.fnSetEnterToTabTF = False
        Me.txtBusiness3.ForeColor = System.Drawing.Color.Black
        Me.txtBusiness3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBusiness3.InputAutoComma = False
        Me.txtBusiness3.InputDecimalPoint = False
        Me.txtBusiness3.InputMinus = False
        Me.txtBusiness3.InputNumber = True
        Me.txtBusiness3.InputPlus = False
        Me.txtBusiness3.InputRequire = False
        Me.txtBusiness3.Location = New System.Drawing.Point(648, 89)
        Me.txtBusiness3.MaxLength = 5
        Me.txtBusiness3.Name = "txtBusiness3"
        Me.txtBusiness3.SetBackColorChange = True
        Me.txtBusiness3.Size = New System.Drawing.Size(88, 21)
        Me.txtBusiness3.TabIndex = 10
        Me.txtBusiness3.TextDefault = ""
        '
        'txtBusiness2
        '
        Me.txtBusiness2.fnSetEnterToTabTF = False
        Me.txtBusiness2.ForeColor = System.Drawing.Color.Black
        Me.txtBusiness2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBusiness2.InputAutoComma = False
        Me.txtBusiness2.InputDecimalPoint = False
        Me.txtBusiness2.InputMinus = False
        Me.txtBusiness2.InputNumber = True
        Me.txtBusiness2.InputPlus = False
        Me.txtBusiness2.InputRequire = False
        Me.txtBusiness2.Location = New System.Drawing.Point(600, 89)
        Me.txtBusiness2.MaxLength = 2
        Me.txtBusiness2.Name = "txtBusiness2"
        Me.txtBusiness2.SetBackColorChange = True
        Me.txtBusiness2.Size = New System.Drawing.Size(40, 21)
        Me.txtBusiness2.TabIndex = 9
        Me.txtBusiness2.TextDefault = ""
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label36.Location = New System.Drawing.Point(16, 152)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 23)
        Me.Label36.TabIndex = 15
        Me.Label36.Text = "*주소:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyItem
        '
        Me.txtCompanyItem.fnSetEnterToTabTF = False
        Me.txtCompanyItem.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyItem.InputAutoComma = False
        Me.txtCompanyItem.InputDecimalPoint = False
        Me.txtCompanyItem.InputMinus = False
        Me.txtCompanyItem.InputNumber = False
        Me.txtCompanyItem.InputPlus = False
        Me.txtCompanyItem.InputRequire = False
        Me.txtCompanyItem.Location = New System.Drawing.Point(536, 121)
        Me.txtCompanyItem.MaxLength = 10
        Me.txtCompanyItem.Name = "txtCompanyItem"
        Me.txtCompanyItem.SetBackColorChange = True
        Me.txtCompanyItem.Size = New System.Drawing.Size(152, 21)
        Me.txtCompanyItem.TabIndex = 14
        Me.txtCompanyItem.TextDefault = ""
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label35.Location = New System.Drawing.Point(424, 120)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 23)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "*종목:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyCondition
        '
        Me.txtCompanyCondition.fnSetEnterToTabTF = False
        Me.txtCompanyCondition.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyCondition.InputAutoComma = False
        Me.txtCompanyCondition.InputDecimalPoint = False
        Me.txtCompanyCondition.InputMinus = False
        Me.txtCompanyCondition.InputNumber = False
        Me.txtCompanyCondition.InputPlus = False
        Me.txtCompanyCondition.InputRequire = False
        Me.txtCompanyCondition.Location = New System.Drawing.Point(128, 121)
        Me.txtCompanyCondition.MaxLength = 10
        Me.txtCompanyCondition.Name = "txtCompanyCondition"
        Me.txtCompanyCondition.SetBackColorChange = True
        Me.txtCompanyCondition.Size = New System.Drawing.Size(152, 21)
        Me.txtCompanyCondition.TabIndex = 12
        Me.txtCompanyCondition.TextDefault = ""
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label34.Location = New System.Drawing.Point(16, 120)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 23)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "*업태:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBusiness1
        '
        Me.txtBusiness1.fnSetEnterToTabTF = False
        Me.txtBusiness1.ForeColor = System.Drawing.Color.Black
        Me.txtBusiness1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBusiness1.InputAutoComma = False
        Me.txtBusiness1.InputDecimalPoint = False
        Me.txtBusiness1.InputMinus = False
        Me.txtBusiness1.InputNumber = True
        Me.txtBusiness1.InputPlus = False
        Me.txtBusiness1.InputRequire = False
        Me.txtBusiness1.Location = New System.Drawing.Point(536, 89)
        Me.txtBusiness1.MaxLength = 3
        Me.txtBusiness1.Name = "txtBusiness1"
        Me.txtBusiness1.SetBackColorChange = True
        Me.txtBusiness1.Size = New System.Drawing.Size(56, 21)
        Me.txtBusiness1.TabIndex = 8
        Me.txtBusiness1.TextDefault = ""
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label33.Location = New System.Drawing.Point(424, 88)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 23)
        Me.Label33.TabIndex = 7
        Me.Label33.Text = "*사업자번호:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCompanyName
        '
        Me.txtCompanyName.BackColor = System.Drawing.Color.White
        Me.txtCompanyName.fnSetEnterToTabTF = False
        Me.txtCompanyName.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyName.InputAutoComma = False
        Me.txtCompanyName.InputDecimalPoint = False
        Me.txtCompanyName.InputMinus = False
        Me.txtCompanyName.InputNumber = False
        Me.txtCompanyName.InputPlus = False
        Me.txtCompanyName.InputRequire = False
        Me.txtCompanyName.Location = New System.Drawing.Point(128, 89)
        Me.txtCompanyName.MaxLength = 20
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.SetBackColorChange = True
        Me.txtCompanyName.Size = New System.Drawing.Size(152, 21)
        Me.txtCompanyName.TabIndex = 6
        Me.txtCompanyName.TabStop = False
        Me.txtCompanyName.TextDefault = ""
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label32.Location = New System.Drawing.Point(16, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 23)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "*대표자:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoCorporation2
        '
        Me.rdoCorporation2.Location = New System.Drawing.Point(536, 55)
        Me.rdoCorporation2.Name = "rdoCorporation2"
        Me.rdoCorporation2.Size = New System.Drawing.Size(104, 24)
        Me.rdoCorporation2.TabIndex = 4
        Me.rdoCorporation2.Text = "법인사업자"
        Me.rdoCorporation2.UseVisualStyleBackColor = True
        '
        'rdoCorporation1
        '
        Me.rdoCorporation1.Checked = True
        Me.rdoCorporation1.Location = New System.Drawing.Point(424, 55)
        Me.rdoCorporation1.Name = "rdoCorporation1"
        Me.rdoCorporation1.Size = New System.Drawing.Size(104, 24)
        Me.rdoCorporation1.TabIndex = 3
        Me.rdoCorporation1.TabStop = True
        Me.rdoCorporation1.Text = "개인사업자"
        Me.rdoCorporation1.UseVisualStyleBackColor = True
        '
        'txtCompanyTitle
        '
        Me.txtCompanyTitle.fnSetEnterToTabTF = False
        Me.txtCompanyTitle.ForeColor = System.Drawing.Color.Black
        Me.txtCompanyTitle.InputAutoComma = False
        Me.txtCompanyTitle.InputDecimalPoint = False
        Me.txtCompanyTitle.InputMinus = False
        Me.txtCompanyTitle.InputNumber = False
        Me.txtCompanyTitle.InputPlus = False
        Me.txtCompanyTitle.InputRequire = False
        Me.txtCompanyTitle.Location = New System.Drawing.Point(128, 57)
        Me.txtCompanyTitle.MaxLength = 20
        Me.txtCompanyTitle.Name = "txtCompanyTitle"
        Me.txtCompanyTitle.SetBackColorChange = True
        Me.txtCompanyTitle.Size = New System.Drawing.Size(280, 21)
        Me.txtCompanyTitle.TabIndex = 2
        Me.txtCompanyTitle.TextDefault = ""
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label31.Location = New System.Drawing.Point(16, 56)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 23)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "*상호:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(16, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(752, 23)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "세금계산서 발급을 위해서 사업자등록 정보를 정확히 입력하여 주시기 바랍니다."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VistaButton3
        '
        Me.VistaButton3.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.VistaButton3.Location = New System.Drawing.Point(504, 472)
        Me.VistaButton3.Name = "VistaButton3"
        Me.VistaButton3.SetImageXGap = 0
        Me.VistaButton3.SetImageYGap = 0
        Me.VistaButton3.SetXGap = 0
        Me.VistaButton3.SetYGap = 0
        Me.VistaButton3.Size = New System.Drawing.Size(88, 24)
        Me.VistaButton3.TabIndex = 3
        Me.VistaButton3.Text = "◀ 이전"
        Me.VistaButton3.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label20.Location = New System.Drawing.Point(8, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(768, 24)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "사업자 정보"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(693, 412)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 22
        Me.btnCancel.Text = "창 닫기"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnPrevStep
        '
        Me.btnPrevStep.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrevStep.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnPrevStep.Location = New System.Drawing.Point(501, 412)
        Me.btnPrevStep.Name = "btnPrevStep"
        Me.btnPrevStep.SetImageXGap = 0
        Me.btnPrevStep.SetImageYGap = 0
        Me.btnPrevStep.SetXGap = 0
        Me.btnPrevStep.SetYGap = 0
        Me.btnPrevStep.Size = New System.Drawing.Size(88, 24)
        Me.btnPrevStep.TabIndex = 23
        Me.btnPrevStep.Text = "◀ 이전"
        Me.btnPrevStep.UseVisualStyleBackColor = True
        '
        'btnNextStep
        '
        Me.btnNextStep.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNextStep.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Green
        Me.btnNextStep.Location = New System.Drawing.Point(597, 412)
        Me.btnNextStep.Name = "btnNextStep"
        Me.btnNextStep.SetImageXGap = 0
        Me.btnNextStep.SetImageYGap = 0
        Me.btnNextStep.SetXGap = 0
        Me.btnNextStep.SetYGap = 0
        Me.btnNextStep.Size = New System.Drawing.Size(88, 24)
        Me.btnNextStep.TabIndex = 24
        Me.btnNextStep.Text = "다음 ▶"
        Me.btnNextStep.UseVisualStyleBackColor = True
        '
        'frmUserRegister
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(790, 444)
        Me.Controls.Add(Me.pnlRegStep3)
        Me.Controls.Add(Me.pnlRegStep4)
        Me.Controls.Add(Me.pnlRegStep2)
        Me.Controls.Add(Me.pnlRegStep1)
        Me.Controls.Add(Me.btnNextStep)
        Me.Controls.Add(Me.btnPrevStep)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.pnlRegStep5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUserRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "알리미벨 이용 신청"
        Me.pnlRegStep3.ResumeLayout(False)
        Me.VistaPanel1.ResumeLayout(False)
        Me.VistaPanel1.PerformLayout()
        Me.pnlRegStep1.ResumeLayout(False)
        Me.VistaPanel4.ResumeLayout(False)
        Me.VistaPanel4.PerformLayout()
        Me.pnlRegStep5.ResumeLayout(False)
        Me.pnlPayGate.ResumeLayout(False)
        Me.pnlPayGate.PerformLayout()
        Me.pnlVelsazaCheck.ResumeLayout(False)
        Me.pnlVelsazaCheck.PerformLayout()
        Me.pnlStep05_03.ResumeLayout(False)
        Me.pnlStep05_02.ResumeLayout(False)
        Me.pnlStep05_01.ResumeLayout(False)
        Me.pnlRegStep2.ResumeLayout(False)
        Me.NgPanel2.ResumeLayout(False)
        Me.NgPanel2.PerformLayout()
        Me.pnlRegStep4.ResumeLayout(False)
        Me.VistaPanel5.ResumeLayout(False)
        Me.VistaPanel5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
