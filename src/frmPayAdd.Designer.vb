<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayAdd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayAdd))
        Me.VistaPanel19 = New NControlLibrary3.VistaControls.NgPanel
        Me.pnlVelsazaCheck = New System.Windows.Forms.Panel
        Me.txtVelsazaPwd = New NControlLibrary3.VistaControls.VistaBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtVelsazaId = New NControlLibrary3.VistaControls.VistaBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnVelsazaCheck = New NControlLibrary3.VistaControls.VistaButton
        Me.lblVelsaza = New System.Windows.Forms.Label
        Me.lvService = New NControlLibrary3.VistaControls.VistaList
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.Label11 = New System.Windows.Forms.Label
        Me.VistaPanel1 = New NControlLibrary3.VistaControls.NgPanel
        Me.pnBank = New System.Windows.Forms.Panel
        Me.cboBank = New System.Windows.Forms.ComboBox
        Me.lblTalnemexBank = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.rdoPayDivSelBank = New System.Windows.Forms.RadioButton
        Me.txtServiceName = New NControlLibrary3.VistaControls.VistaBox
        Me.txtName = New NControlLibrary3.VistaControls.VistaBox
        Me.txtServicePrice = New NControlLibrary3.VistaControls.VistaBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.rdoPayDivOnline = New System.Windows.Forms.RadioButton
        Me.rdoPayDivSelMobile = New System.Windows.Forms.RadioButton
        Me.rdoPayDivCredit = New System.Windows.Forms.RadioButton
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton
        Me.btnOk = New NControlLibrary3.VistaControls.VistaButton
        Me.VistaPanel19.SuspendLayout()
        Me.pnlVelsazaCheck.SuspendLayout()
        Me.VistaPanel1.SuspendLayout()
        Me.pnBank.SuspendLayout()
        Me.SuspendLayout()
        '
        'VistaPanel19
        '
        Me.VistaPanel19.Controls.Add(Me.pnlVelsazaCheck)
        Me.VistaPanel19.Controls.Add(Me.lblVelsaza)
        Me.VistaPanel19.Controls.Add(Me.lvService)
        Me.VistaPanel19.Controls.Add(Me.Label11)
        Me.VistaPanel19.Location = New System.Drawing.Point(8, 8)
        Me.VistaPanel19.Name = "VistaPanel19"
        Me.VistaPanel19.Size = New System.Drawing.Size(624, 272)
        Me.VistaPanel19.Style3D = True
        Me.VistaPanel19.StyleNo = False
        Me.VistaPanel19.StyleNoOutLine = False
        Me.VistaPanel19.StyleToolBar = False
        Me.VistaPanel19.TabIndex = 5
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
        Me.pnlVelsazaCheck.Location = New System.Drawing.Point(16, 80)
        Me.pnlVelsazaCheck.Name = "pnlVelsazaCheck"
        Me.pnlVelsazaCheck.Size = New System.Drawing.Size(600, 40)
        Me.pnlVelsazaCheck.TabIndex = 45
        Me.pnlVelsazaCheck.Visible = False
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
        Me.btnVelsazaCheck.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnVelsazaCheck.Location = New System.Drawing.Point(456, 8)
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
        'lblVelsaza
        '
        Me.lblVelsaza.BackColor = System.Drawing.Color.Transparent
        Me.lblVelsaza.ForeColor = System.Drawing.Color.Red
        Me.lblVelsaza.Location = New System.Drawing.Point(16, 48)
        Me.lblVelsaza.Name = "lblVelsaza"
        Me.lblVelsaza.Size = New System.Drawing.Size(600, 23)
        Me.lblVelsaza.TabIndex = 30
        Me.lblVelsaza.Text = "에듀그램 사용자는 인증 후 이용료의 할인 혜택을 받을 수 있습니다."
        Me.lblVelsaza.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVelsaza.Visible = False
        '
        'lvService
        '
        Me.lvService.AllowColumnReorder = True
        Me.lvService.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvService.AutoSizeColumn = False
        Me.lvService.AutoSort = True
        Me.lvService.AutoSortEndUpdate = True
        Me.lvService.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader4, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5})
        Me.lvService.fnSetColumnSizeSaveTF = True
        Me.lvService.FullRowSelect = True
        Me.lvService.GridLines = True
        Me.lvService.HideSelection = False
        Me.lvService.Location = New System.Drawing.Point(16, 48)
        Me.lvService.MultiSelect = False
        Me.lvService.Name = "lvService"
        Me.lvService.Size = New System.Drawing.Size(600, 200)
        Me.lvService.TabIndex = 4
        Me.lvService.UseCompatibleStateImageBehavior = False
        Me.lvService.vcCurrentIndex = -1
        Me.lvService.vcCurrentListItemKey = ""
        Me.lvService.vcSelectedIndex = -1
        Me.lvService.View = System.Windows.Forms.View.Details
        Me.lvService.VScrollPosition = 0
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "상품명"
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "기간"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "이용요금(VAT 포함)"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Width = 0
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Width = 0
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(16, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(144, 23)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "상품 선택"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'VistaPanel1
        '
        Me.VistaPanel1.Controls.Add(Me.pnBank)
        Me.VistaPanel1.Controls.Add(Me.rdoPayDivSelBank)
        Me.VistaPanel1.Controls.Add(Me.txtServiceName)
        Me.VistaPanel1.Controls.Add(Me.txtName)
        Me.VistaPanel1.Controls.Add(Me.txtServicePrice)
        Me.VistaPanel1.Controls.Add(Me.Label17)
        Me.VistaPanel1.Controls.Add(Me.Label5)
        Me.VistaPanel1.Controls.Add(Me.Label4)
        Me.VistaPanel1.Controls.Add(Me.Label6)
        Me.VistaPanel1.Controls.Add(Me.Label2)
        Me.VistaPanel1.Controls.Add(Me.Label3)
        Me.VistaPanel1.Controls.Add(Me.rdoPayDivOnline)
        Me.VistaPanel1.Controls.Add(Me.rdoPayDivSelMobile)
        Me.VistaPanel1.Controls.Add(Me.rdoPayDivCredit)
        Me.VistaPanel1.Location = New System.Drawing.Point(8, 288)
        Me.VistaPanel1.Name = "VistaPanel1"
        Me.VistaPanel1.Size = New System.Drawing.Size(624, 176)
        Me.VistaPanel1.Style3D = True
        Me.VistaPanel1.StyleNo = False
        Me.VistaPanel1.StyleNoOutLine = False
        Me.VistaPanel1.StyleToolBar = False
        Me.VistaPanel1.TabIndex = 6
        '
        'pnBank
        '
        Me.pnBank.BackColor = System.Drawing.Color.Transparent
        Me.pnBank.Controls.Add(Me.cboBank)
        Me.pnBank.Controls.Add(Me.lblTalnemexBank)
        Me.pnBank.Controls.Add(Me.Label7)
        Me.pnBank.Location = New System.Drawing.Point(16, 176)
        Me.pnBank.Name = "pnBank"
        Me.pnBank.Size = New System.Drawing.Size(464, 24)
        Me.pnBank.TabIndex = 70
        Me.pnBank.Visible = False
        '
        'cboBank
        '
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboBank.Font = New System.Drawing.Font("굴림", 10.0!)
        Me.cboBank.FormattingEnabled = True
        Me.cboBank.Location = New System.Drawing.Point(112, 1)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(120, 21)
        Me.cboBank.TabIndex = 1
        '
        'lblTalnemexBank
        '
        Me.lblTalnemexBank.BackColor = System.Drawing.Color.Transparent
        Me.lblTalnemexBank.Location = New System.Drawing.Point(240, 0)
        Me.lblTalnemexBank.Name = "lblTalnemexBank"
        Me.lblTalnemexBank.Size = New System.Drawing.Size(184, 23)
        Me.lblTalnemexBank.TabIndex = 2
        Me.lblTalnemexBank.Text = "계좌번호"
        Me.lblTalnemexBank.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "계좌안내:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoPayDivSelBank
        '
        Me.rdoPayDivSelBank.BackColor = System.Drawing.Color.Transparent
        Me.rdoPayDivSelBank.Location = New System.Drawing.Point(208, 112)
        Me.rdoPayDivSelBank.Name = "rdoPayDivSelBank"
        Me.rdoPayDivSelBank.Size = New System.Drawing.Size(120, 24)
        Me.rdoPayDivSelBank.TabIndex = 9
        Me.rdoPayDivSelBank.Tag = "B"
        Me.rdoPayDivSelBank.Text = "실시간 계좌이체"
        Me.rdoPayDivSelBank.UseVisualStyleBackColor = False
        '
        'txtServiceName
        '
        Me.txtServiceName.BackColor = System.Drawing.Color.White
        Me.txtServiceName.fnSetEnterToTabTF = False
        Me.txtServiceName.ForeColor = System.Drawing.Color.Black
        Me.txtServiceName.InputAutoComma = False
        Me.txtServiceName.InputDecimalPoint = False
        Me.txtServiceName.InputMinus = False
        Me.txtServiceName.InputNumber = False
        Me.txtServiceName.InputPlus = False
        Me.txtServiceName.InputRequire = False
        Me.txtServiceName.Location = New System.Drawing.Point(128, 48)
        Me.txtServiceName.MaxLength = 100
        Me.txtServiceName.Name = "txtServiceName"
        Me.txtServiceName.ReadOnly = True
        Me.txtServiceName.SetBackColorChange = True
        Me.txtServiceName.Size = New System.Drawing.Size(144, 21)
        Me.txtServiceName.TabIndex = 2
        Me.txtServiceName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtServiceName.TextDefault = ""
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
        Me.txtName.Location = New System.Drawing.Point(128, 144)
        Me.txtName.MaxLength = 100
        Me.txtName.Name = "txtName"
        Me.txtName.SetBackColorChange = True
        Me.txtName.Size = New System.Drawing.Size(144, 21)
        Me.txtName.TabIndex = 13
        Me.txtName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtName.TextDefault = ""
        '
        'txtServicePrice
        '
        Me.txtServicePrice.BackColor = System.Drawing.Color.White
        Me.txtServicePrice.fnSetEnterToTabTF = False
        Me.txtServicePrice.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtServicePrice.ForeColor = System.Drawing.Color.Black
        Me.txtServicePrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtServicePrice.InputAutoComma = True
        Me.txtServicePrice.InputDecimalPoint = False
        Me.txtServicePrice.InputMinus = False
        Me.txtServicePrice.InputNumber = True
        Me.txtServicePrice.InputPlus = False
        Me.txtServicePrice.InputRequire = False
        Me.txtServicePrice.Location = New System.Drawing.Point(128, 80)
        Me.txtServicePrice.MaxLength = 10
        Me.txtServicePrice.Name = "txtServicePrice"
        Me.txtServicePrice.ReadOnly = True
        Me.txtServicePrice.SetBackColorChange = True
        Me.txtServicePrice.Size = New System.Drawing.Size(120, 21)
        Me.txtServicePrice.TabIndex = 5
        Me.txtServicePrice.Text = "0"
        Me.txtServicePrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtServicePrice.TextDefault = ""
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label17.Location = New System.Drawing.Point(16, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 23)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "요금 결제"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(16, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "신청인:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "결제 방법:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(256, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 23)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "원"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "상품명:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "결제 금액:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoPayDivOnline
        '
        Me.rdoPayDivOnline.BackColor = System.Drawing.Color.Transparent
        Me.rdoPayDivOnline.Location = New System.Drawing.Point(328, 112)
        Me.rdoPayDivOnline.Name = "rdoPayDivOnline"
        Me.rdoPayDivOnline.Size = New System.Drawing.Size(112, 24)
        Me.rdoPayDivOnline.TabIndex = 11
        Me.rdoPayDivOnline.Tag = "C"
        Me.rdoPayDivOnline.Text = "무통장 입금"
        Me.rdoPayDivOnline.UseVisualStyleBackColor = False
        '
        'rdoPayDivSelMobile
        '
        Me.rdoPayDivSelMobile.BackColor = System.Drawing.Color.Transparent
        Me.rdoPayDivSelMobile.Enabled = False
        Me.rdoPayDivSelMobile.Location = New System.Drawing.Point(464, 56)
        Me.rdoPayDivSelMobile.Name = "rdoPayDivSelMobile"
        Me.rdoPayDivSelMobile.Size = New System.Drawing.Size(120, 24)
        Me.rdoPayDivSelMobile.TabIndex = 10
        Me.rdoPayDivSelMobile.Tag = "D"
        Me.rdoPayDivSelMobile.Text = "휴대전화"
        Me.rdoPayDivSelMobile.UseVisualStyleBackColor = False
        Me.rdoPayDivSelMobile.Visible = False
        '
        'rdoPayDivCredit
        '
        Me.rdoPayDivCredit.BackColor = System.Drawing.Color.Transparent
        Me.rdoPayDivCredit.Checked = True
        Me.rdoPayDivCredit.Location = New System.Drawing.Point(128, 112)
        Me.rdoPayDivCredit.Name = "rdoPayDivCredit"
        Me.rdoPayDivCredit.Size = New System.Drawing.Size(120, 24)
        Me.rdoPayDivCredit.TabIndex = 8
        Me.rdoPayDivCredit.TabStop = True
        Me.rdoPayDivCredit.Tag = "A"
        Me.rdoPayDivCredit.Text = "신용카드"
        Me.rdoPayDivCredit.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Gray
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(544, 478)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 23
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Gray
        Me.btnOk.Location = New System.Drawing.Point(448, 478)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.SetImageXGap = 0
        Me.btnOk.SetImageYGap = 0
        Me.btnOk.SetXGap = 0
        Me.btnOk.SetYGap = 0
        Me.btnOk.Size = New System.Drawing.Size(88, 24)
        Me.btnOk.TabIndex = 24
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmPayAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(642, 512)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.VistaPanel1)
        Me.Controls.Add(Me.VistaPanel19)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPayAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "이용권 구매"
        Me.VistaPanel19.ResumeLayout(False)
        Me.pnlVelsazaCheck.ResumeLayout(False)
        Me.pnlVelsazaCheck.PerformLayout()
        Me.VistaPanel1.ResumeLayout(False)
        Me.VistaPanel1.PerformLayout()
        Me.pnBank.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend VistaPanel19 As NControlLibrary3.VistaControls.NgPanel
    Public WithEvents lvService As NControlLibrary3.VistaControls.VistaList
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend VistaPanel1 As NControlLibrary3.VistaControls.NgPanel
    Friend WithEvents pnBank As System.Windows.Forms.Panel
    Friend WithEvents cboBank As System.Windows.Forms.ComboBox
    Friend WithEvents lblTalnemexBank As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rdoPayDivSelBank As System.Windows.Forms.RadioButton
    Friend txtServiceName As NControlLibrary3.VistaControls.VistaBox
    Friend txtName As NControlLibrary3.VistaControls.VistaBox
    Friend txtServicePrice As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rdoPayDivOnline As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPayDivSelMobile As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPayDivCredit As System.Windows.Forms.RadioButton
    Friend btnCancel As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnOk As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents lblVelsaza As System.Windows.Forms.Label
    Friend WithEvents pnlVelsazaCheck As System.Windows.Forms.Panel
    Friend txtVelsazaPwd As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend txtVelsazaId As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnVelsazaCheck As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
   
End Class
