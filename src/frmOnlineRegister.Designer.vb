<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOnlineRegister
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnCancel As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Panel2 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents btnOK As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAddress2 As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtAddress1 As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents btnSearchZip As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents txtZip As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtAcaName As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtUserName As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtMobile As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents chkEmailAgree As System.Windows.Forms.CheckBox
    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents rdoUserDiv1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoUserDiv2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoUserDiv3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoUserDiv4 As System.Windows.Forms.RadioButton
    Friend WithEvents txtHomepage As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents VistaPanel1 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboHowto As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnSoundTest As NControlLibrary3.VistaControls.VistaButton
    Public WithEvents btnAuthSend As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents txtEmail As NControlLibrary3.NcontrolEmailValue
    Friend WithEvents chkDirectLinkVelsazaNet As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

    'Windows Form 디자이너를 사용하여 수정하십시오.
    ' 코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOnlineRegister))
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton()
        Me.Panel2 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.chkDirectLinkVelsazaNet = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtEmail = New NControlLibrary3.NcontrolEmailValue()
        Me.btnAuthSend = New NControlLibrary3.VistaControls.VistaButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboHowto = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtHomepage = New NControlLibrary3.VistaControls.VistaBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.rdoUserDiv4 = New System.Windows.Forms.RadioButton()
        Me.rdoUserDiv3 = New System.Windows.Forms.RadioButton()
        Me.rdoUserDiv2 = New System.Windows.Forms.RadioButton()
        Me.rdoUserDiv1 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.chkEmailAgree = New System.Windows.Forms.CheckBox()
        Me.txtAddress2 = New NControlLibrary3.VistaControls.VistaBox()
        Me.txtAddress1 = New NControlLibrary3.VistaControls.VistaBox()
        Me.btnSearchZip = New NControlLibrary3.VistaControls.VistaButton()
        Me.txtZip = New NControlLibrary3.VistaControls.VistaBox()
        Me.txtMobile = New NControlLibrary3.VistaControls.VistaBox()
        Me.txtUserName = New NControlLibrary3.VistaControls.VistaBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAcaName = New NControlLibrary3.VistaControls.VistaBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSoundTest = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnOK = New NControlLibrary3.VistaControls.VistaButton()
        Me.VistaPanel1 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.VistaPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.MDI_Blue
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(480, 568)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "다음에 등록"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.chkDirectLinkVelsazaNet)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.txtEmail)
        Me.Panel2.Controls.Add(Me.btnAuthSend)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.cboHowto)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.txtHomepage)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.rdoUserDiv4)
        Me.Panel2.Controls.Add(Me.rdoUserDiv3)
        Me.Panel2.Controls.Add(Me.rdoUserDiv2)
        Me.Panel2.Controls.Add(Me.rdoUserDiv1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.chkEmailAgree)
        Me.Panel2.Controls.Add(Me.txtAddress2)
        Me.Panel2.Controls.Add(Me.txtAddress1)
        Me.Panel2.Controls.Add(Me.btnSearchZip)
        Me.Panel2.Controls.Add(Me.txtZip)
        Me.Panel2.Controls.Add(Me.txtMobile)
        Me.Panel2.Controls.Add(Me.txtUserName)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtAcaName)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.btnSoundTest)
        Me.Panel2.Location = New System.Drawing.Point(8, 152)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(560, 408)
        Me.Panel2.Style3D = True
        Me.Panel2.StyleNo = False
        Me.Panel2.StyleNoOutLine = False
        Me.Panel2.StyleToolBar = False
        Me.Panel2.TabIndex = 1
        '
        'chkDirectLinkVelsazaNet
        '
        Me.chkDirectLinkVelsazaNet.Checked = True
        Me.chkDirectLinkVelsazaNet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDirectLinkVelsazaNet.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkDirectLinkVelsazaNet.Location = New System.Drawing.Point(128, 367)
        Me.chkDirectLinkVelsazaNet.Name = "chkDirectLinkVelsazaNet"
        Me.chkDirectLinkVelsazaNet.Size = New System.Drawing.Size(280, 24)
        Me.chkDirectLinkVelsazaNet.TabIndex = 31
        Me.chkDirectLinkVelsazaNet.Text = "학원 포털 가상교육넷 학원 무료 등록 바로가기"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(16, 368)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 23)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "학원 포털:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.fnSetEmailAddress = ""
        Me.txtEmail.fnSetEnterToTabTF = False
        Me.txtEmail.fnSetMailServer = ""
        Me.txtEmail.fnSetUserID = ""
        Me.txtEmail.Location = New System.Drawing.Point(128, 144)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.SetEmailAddress = ""
        Me.txtEmail.SetMailServer = ""
        Me.txtEmail.SetUserID = ""
        Me.txtEmail.Size = New System.Drawing.Size(347, 22)
        Me.txtEmail.TabIndex = 29
        '
        'btnAuthSend
        '
        Me.btnAuthSend.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.MSCRM_Orange
        Me.btnAuthSend.Location = New System.Drawing.Point(240, 112)
        Me.btnAuthSend.Name = "btnAuthSend"
        Me.btnAuthSend.SetImageXGap = 0
        Me.btnAuthSend.SetImageYGap = 0
        Me.btnAuthSend.SetXGap = 0
        Me.btnAuthSend.SetYGap = 0
        Me.btnAuthSend.Size = New System.Drawing.Size(104, 24)
        Me.btnAuthSend.TabIndex = 11
        Me.btnAuthSend.Text = "인증번호 받기"
        Me.btnAuthSend.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(16, 336)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 23)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "테스트:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboHowto
        '
        Me.cboHowto.BackColor = System.Drawing.SystemColors.Window
        Me.cboHowto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHowto.Items.AddRange(New Object() {"어떻게 알리미벨를 알게 되었나요?", "알리미벨 홈페이지", "가상소프트 홈페이지", "주위 사람의 소개", "인터넷 포털 사이트", "인터넷 자료실", "기타"})
        Me.cboHowto.Location = New System.Drawing.Point(128, 305)
        Me.cboHowto.Name = "cboHowto"
        Me.cboHowto.Size = New System.Drawing.Size(280, 20)
        Me.cboHowto.TabIndex = 27
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(16, 304)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "경로:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHomepage
        '
        Me.txtHomepage.BackColor = System.Drawing.Color.White
        Me.txtHomepage.fnSetEnterToTabTF = False
        Me.txtHomepage.ForeColor = System.Drawing.Color.Black
        Me.txtHomepage.InputAutoComma = False
        Me.txtHomepage.InputDecimalPoint = False
        Me.txtHomepage.InputMinus = False
        Me.txtHomepage.InputNumber = False
        Me.txtHomepage.InputPlus = False
        Me.txtHomepage.InputRequire = False
        Me.txtHomepage.Location = New System.Drawing.Point(128, 209)
        Me.txtHomepage.MaxLength = 40
        Me.txtHomepage.Name = "txtHomepage"
        Me.txtHomepage.SetBackColorChange = True
        Me.txtHomepage.Size = New System.Drawing.Size(416, 21)
        Me.txtHomepage.TabIndex = 20
        Me.txtHomepage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHomepage.TextDefault = ""
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(16, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "홈페이지:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoUserDiv4
        '
        Me.rdoUserDiv4.BackColor = System.Drawing.Color.Transparent
        Me.rdoUserDiv4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdoUserDiv4.Location = New System.Drawing.Point(296, 15)
        Me.rdoUserDiv4.Name = "rdoUserDiv4"
        Me.rdoUserDiv4.Size = New System.Drawing.Size(48, 24)
        Me.rdoUserDiv4.TabIndex = 4
        Me.rdoUserDiv4.Text = "개인"
        Me.rdoUserDiv4.UseVisualStyleBackColor = False
        '
        'rdoUserDiv3
        '
        Me.rdoUserDiv3.BackColor = System.Drawing.Color.Transparent
        Me.rdoUserDiv3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdoUserDiv3.Location = New System.Drawing.Point(240, 15)
        Me.rdoUserDiv3.Name = "rdoUserDiv3"
        Me.rdoUserDiv3.Size = New System.Drawing.Size(48, 24)
        Me.rdoUserDiv3.TabIndex = 3
        Me.rdoUserDiv3.Text = "기업"
        Me.rdoUserDiv3.UseVisualStyleBackColor = False
        '
        'rdoUserDiv2
        '
        Me.rdoUserDiv2.BackColor = System.Drawing.Color.Transparent
        Me.rdoUserDiv2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdoUserDiv2.Location = New System.Drawing.Point(184, 15)
        Me.rdoUserDiv2.Name = "rdoUserDiv2"
        Me.rdoUserDiv2.Size = New System.Drawing.Size(48, 24)
        Me.rdoUserDiv2.TabIndex = 2
        Me.rdoUserDiv2.Text = "학교"
        Me.rdoUserDiv2.UseVisualStyleBackColor = False
        '
        'rdoUserDiv1
        '
        Me.rdoUserDiv1.BackColor = System.Drawing.Color.Transparent
        Me.rdoUserDiv1.Checked = True
        Me.rdoUserDiv1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdoUserDiv1.Location = New System.Drawing.Point(128, 15)
        Me.rdoUserDiv1.Name = "rdoUserDiv1"
        Me.rdoUserDiv1.Size = New System.Drawing.Size(48, 24)
        Me.rdoUserDiv1.TabIndex = 1
        Me.rdoUserDiv1.TabStop = True
        Me.rdoUserDiv1.Text = "학원"
        Me.rdoUserDiv1.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(16, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "사용자 구분:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkEmailAgree
        '
        Me.chkEmailAgree.Checked = True
        Me.chkEmailAgree.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEmailAgree.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.chkEmailAgree.Location = New System.Drawing.Point(128, 176)
        Me.chkEmailAgree.Name = "chkEmailAgree"
        Me.chkEmailAgree.Size = New System.Drawing.Size(280, 24)
        Me.chkEmailAgree.TabIndex = 18
        Me.chkEmailAgree.Text = "e-메일 수신에 동의합니다."
        '
        'txtAddress2
        '
        Me.txtAddress2.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress2.fnSetEnterToTabTF = False
        Me.txtAddress2.ForeColor = System.Drawing.Color.Black
        Me.txtAddress2.InputAutoComma = False
        Me.txtAddress2.InputDecimalPoint = False
        Me.txtAddress2.InputMinus = False
        Me.txtAddress2.InputNumber = False
        Me.txtAddress2.InputPlus = False
        Me.txtAddress2.InputRequire = False
        Me.txtAddress2.Location = New System.Drawing.Point(128, 272)
        Me.txtAddress2.MaxLength = 20
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.SetBackColorChange = True
        Me.txtAddress2.Size = New System.Drawing.Size(416, 21)
        Me.txtAddress2.TabIndex = 25
        Me.txtAddress2.TextDefault = ""
        '
        'txtAddress1
        '
        Me.txtAddress1.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress1.fnSetEnterToTabTF = False
        Me.txtAddress1.ForeColor = System.Drawing.Color.Black
        Me.txtAddress1.InputAutoComma = False
        Me.txtAddress1.InputDecimalPoint = False
        Me.txtAddress1.InputMinus = False
        Me.txtAddress1.InputNumber = False
        Me.txtAddress1.InputPlus = False
        Me.txtAddress1.InputRequire = False
        Me.txtAddress1.Location = New System.Drawing.Point(320, 241)
        Me.txtAddress1.MaxLength = 40
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.ReadOnly = True
        Me.txtAddress1.SetBackColorChange = True
        Me.txtAddress1.Size = New System.Drawing.Size(224, 21)
        Me.txtAddress1.TabIndex = 24
        Me.txtAddress1.TabStop = False
        Me.txtAddress1.TextDefault = ""
        '
        'btnSearchZip
        '
        Me.btnSearchZip.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.MSCRM_Orange
        Me.btnSearchZip.Location = New System.Drawing.Point(224, 239)
        Me.btnSearchZip.Name = "btnSearchZip"
        Me.btnSearchZip.SetImageXGap = 0
        Me.btnSearchZip.SetImageYGap = 0
        Me.btnSearchZip.SetXGap = 0
        Me.btnSearchZip.SetYGap = 0
        Me.btnSearchZip.Size = New System.Drawing.Size(88, 24)
        Me.btnSearchZip.TabIndex = 23
        Me.btnSearchZip.Text = "검색"
        '
        'txtZip
        '
        Me.txtZip.BackColor = System.Drawing.SystemColors.Window
        Me.txtZip.fnSetEnterToTabTF = False
        Me.txtZip.ForeColor = System.Drawing.Color.Black
        Me.txtZip.InputAutoComma = False
        Me.txtZip.InputDecimalPoint = False
        Me.txtZip.InputMinus = False
        Me.txtZip.InputNumber = False
        Me.txtZip.InputPlus = False
        Me.txtZip.InputRequire = False
        Me.txtZip.Location = New System.Drawing.Point(128, 241)
        Me.txtZip.MaxLength = 7
        Me.txtZip.Name = "txtZip"
        Me.txtZip.ReadOnly = True
        Me.txtZip.SetBackColorChange = True
        Me.txtZip.Size = New System.Drawing.Size(88, 21)
        Me.txtZip.TabIndex = 22
        Me.txtZip.TabStop = False
        Me.txtZip.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtZip.TextDefault = ""
        '
        'txtMobile
        '
        Me.txtMobile.BackColor = System.Drawing.Color.White
        Me.txtMobile.fnSetEnterToTabTF = False
        Me.txtMobile.ForeColor = System.Drawing.Color.Black
        Me.txtMobile.InputAutoComma = False
        Me.txtMobile.InputDecimalPoint = False
        Me.txtMobile.InputMinus = False
        Me.txtMobile.InputNumber = False
        Me.txtMobile.InputPlus = False
        Me.txtMobile.InputRequire = False
        Me.txtMobile.Location = New System.Drawing.Point(128, 113)
        Me.txtMobile.MaxLength = 15
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.ReadOnly = True
        Me.txtMobile.SetBackColorChange = True
        Me.txtMobile.Size = New System.Drawing.Size(104, 21)
        Me.txtMobile.TabIndex = 10
        Me.txtMobile.TabStop = False
        Me.txtMobile.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtMobile.TextDefault = ""
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.White
        Me.txtUserName.fnSetEnterToTabTF = False
        Me.txtUserName.ForeColor = System.Drawing.Color.Black
        Me.txtUserName.InputAutoComma = False
        Me.txtUserName.InputDecimalPoint = False
        Me.txtUserName.InputMinus = False
        Me.txtUserName.InputNumber = False
        Me.txtUserName.InputPlus = False
        Me.txtUserName.InputRequire = False
        Me.txtUserName.Location = New System.Drawing.Point(128, 49)
        Me.txtUserName.MaxLength = 10
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.SetBackColorChange = True
        Me.txtUserName.Size = New System.Drawing.Size(104, 21)
        Me.txtUserName.TabIndex = 6
        Me.txtUserName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUserName.TextDefault = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(16, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "e-메일:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "주소:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "휴대전화:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "이름:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAcaName
        '
        Me.txtAcaName.BackColor = System.Drawing.Color.White
        Me.txtAcaName.fnSetEnterToTabTF = False
        Me.txtAcaName.ForeColor = System.Drawing.Color.Black
        Me.txtAcaName.InputAutoComma = False
        Me.txtAcaName.InputDecimalPoint = False
        Me.txtAcaName.InputMinus = False
        Me.txtAcaName.InputNumber = False
        Me.txtAcaName.InputPlus = False
        Me.txtAcaName.InputRequire = False
        Me.txtAcaName.Location = New System.Drawing.Point(128, 81)
        Me.txtAcaName.MaxLength = 20
        Me.txtAcaName.Name = "txtAcaName"
        Me.txtAcaName.SetBackColorChange = True
        Me.txtAcaName.Size = New System.Drawing.Size(200, 21)
        Me.txtAcaName.TabIndex = 8
        Me.txtAcaName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtAcaName.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "학원(기업)명:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSoundTest
        '
        Me.btnSoundTest.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.MSCRM_Orange
        Me.btnSoundTest.Location = New System.Drawing.Point(128, 335)
        Me.btnSoundTest.Name = "btnSoundTest"
        Me.btnSoundTest.SetImageXGap = 0
        Me.btnSoundTest.SetImageYGap = 0
        Me.btnSoundTest.SetXGap = 0
        Me.btnSoundTest.SetYGap = 0
        Me.btnSoundTest.Size = New System.Drawing.Size(136, 24)
        Me.btnSoundTest.TabIndex = 21
        Me.btnSoundTest.Text = "사운드 출력 테스트"
        '
        'btnOK
        '
        Me.btnOK.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.MDI_Blue
        Me.btnOK.Location = New System.Drawing.Point(384, 568)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.SetImageXGap = 0
        Me.btnOK.SetImageYGap = 0
        Me.btnOK.SetXGap = 0
        Me.btnOK.SetYGap = 0
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "확인"
        '
        'VistaPanel1
        '
        Me.VistaPanel1.Controls.Add(Me.Label8)
        Me.VistaPanel1.Controls.Add(Me.Label6)
        Me.VistaPanel1.Controls.Add(Me.Label14)
        Me.VistaPanel1.Controls.Add(Me.Label20)
        Me.VistaPanel1.Location = New System.Drawing.Point(8, 8)
        Me.VistaPanel1.Name = "VistaPanel1"
        Me.VistaPanel1.Size = New System.Drawing.Size(560, 136)
        Me.VistaPanel1.Style3D = True
        Me.VistaPanel1.StyleNo = False
        Me.VistaPanel1.StyleNoOutLine = False
        Me.VistaPanel1.StyleToolBar = False
        Me.VistaPanel1.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(16, 96)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(528, 23)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "이름, 학원명등의 휴대전화를 제외한 다른 정보는 임의로 입력하셔도 관계가 없습니다." & _
            ""
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(16, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(528, 32)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "휴대폰 인증은 알리미를 사용하시는 고객님의 정보 보호를 위한 최소한의 조치이니 양" & _
            "해를 부탁드립니다."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label14.Location = New System.Drawing.Point(16, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(528, 23)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "가상교육 알리미를 이용하기 위해서 무료 사용자 등록을 하여 주시기 바랍니다."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label20.Location = New System.Drawing.Point(16, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(400, 23)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "온라인 고객 등록을 하시면 다양한 혜택을 받으실 수 있습니다."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmOnlineRegister
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(576, 600)
        Me.Controls.Add(Me.VistaPanel1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOnlineRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "온라인 고객 등록"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.VistaPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
