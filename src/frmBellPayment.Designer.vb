Partial Class frmBellPayment
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend VistaPanel2 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents txtBellBuyPrice As System.Windows.Forms.Label
    Friend WithEvents txtBellBuyCount As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnOK As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnCancel As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents rdoPayDiv1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoPayDiv2 As System.Windows.Forms.RadioButton
    Friend WithEvents txtBuyerSsn1 As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtBuyerSsn2 As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtBuyerName As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rdoPayDiv3 As System.Windows.Forms.RadioButton
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBellPayment))
        Me.VistaPanel2 = New NControlLibrary3.VistaControls.VistaPanel
        Me.rdoPayDiv3 = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtBuyerSsn2 = New NControlLibrary3.VistaControls.VistaBox
        Me.txtBuyerSsn1 = New NControlLibrary3.VistaControls.VistaBox
        Me.txtBuyerName = New NControlLibrary3.VistaControls.VistaBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.rdoPayDiv2 = New System.Windows.Forms.RadioButton
        Me.rdoPayDiv1 = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtBellBuyPrice = New System.Windows.Forms.Label
        Me.txtBellBuyCount = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.btnOK = New NControlLibrary3.VistaControls.VistaButton
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.VistaPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'VistaPanel2
        '
        Me.VistaPanel2.Controls.Add(Me.rdoPayDiv3)
        Me.VistaPanel2.Controls.Add(Me.Label5)
        Me.VistaPanel2.Controls.Add(Me.Label4)
        Me.VistaPanel2.Controls.Add(Me.txtBuyerSsn2)
        Me.VistaPanel2.Controls.Add(Me.txtBuyerSsn1)
        Me.VistaPanel2.Controls.Add(Me.txtBuyerName)
        Me.VistaPanel2.Controls.Add(Me.Label3)
        Me.VistaPanel2.Controls.Add(Me.Label2)
        Me.VistaPanel2.Controls.Add(Me.rdoPayDiv2)
        Me.VistaPanel2.Controls.Add(Me.rdoPayDiv1)
        Me.VistaPanel2.Controls.Add(Me.Label1)
        Me.VistaPanel2.Controls.Add(Me.txtBellBuyPrice)
        Me.VistaPanel2.Controls.Add(Me.txtBellBuyCount)
        Me.VistaPanel2.Controls.Add(Me.Label23)
        Me.VistaPanel2.Controls.Add(Me.Label22)
        Me.VistaPanel2.Location = New System.Drawing.Point(8, 8)
        Me.VistaPanel2.Name = "VistaPanel2"
        Me.VistaPanel2.Size = New System.Drawing.Size(504, 192)
        Me.VistaPanel2.Style3D = True
        Me.VistaPanel2.StyleNo = False
        Me.VistaPanel2.StyleNoOutLine = False
        Me.VistaPanel2.StyleToolBar = False
        Me.VistaPanel2.TabIndex = 0
        '
        'rdoPayDiv3
        '
        Me.rdoPayDiv3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdoPayDiv3.Location = New System.Drawing.Point(352, 111)
        Me.rdoPayDiv3.Name = "rdoPayDiv3"
        Me.rdoPayDiv3.Size = New System.Drawing.Size(120, 24)
        Me.rdoPayDiv3.TabIndex = 14
        Me.rdoPayDiv3.Text = "휴대전화"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(16, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(480, 23)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "결제를 위해서 아래의 정보를 확인하여 주세요. 결제시 웹페이지로 이동합니다."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(248, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 23)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "-"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'txtBuyerSsn2
        '
        Me.txtBuyerSsn2.BackColor = System.Drawing.Color.White
        Me.txtBuyerSsn2.Enabled = False
        Me.txtBuyerSsn2.fnSetEnterToTabTF = False
        Me.txtBuyerSsn2.ForeColor = System.Drawing.Color.Black
        Me.txtBuyerSsn2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBuyerSsn2.InputAutoComma = False
        Me.txtBuyerSsn2.InputDecimalPoint = False
        Me.txtBuyerSsn2.InputMinus = False
        Me.txtBuyerSsn2.InputNumber = True
        Me.txtBuyerSsn2.InputPlus = False
        Me.txtBuyerSsn2.InputRequire = False
        Me.txtBuyerSsn2.Location = New System.Drawing.Point(272, 177)
        Me.txtBuyerSsn2.MaxLength = 7
        Me.txtBuyerSsn2.Name = "txtBuyerSsn2"
        Me.txtBuyerSsn2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtBuyerSsn2.SetBackColorChange = True
        Me.txtBuyerSsn2.Size = New System.Drawing.Size(96, 21)
        Me.txtBuyerSsn2.TabIndex = 13
        Me.txtBuyerSsn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBuyerSsn2.TextDefault = ""
        Me.txtBuyerSsn2.Visible = False
        '
        'txtBuyerSsn1
        '
        Me.txtBuyerSsn1.BackColor = System.Drawing.Color.White
        Me.txtBuyerSsn1.Enabled = False
        Me.txtBuyerSsn1.fnSetEnterToTabTF = False
        Me.txtBuyerSsn1.ForeColor = System.Drawing.Color.Black
        Me.txtBuyerSsn1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBuyerSsn1.InputAutoComma = False
        Me.txtBuyerSsn1.InputDecimalPoint = False
        Me.txtBuyerSsn1.InputMinus = False
        Me.txtBuyerSsn1.InputNumber = True
        Me.txtBuyerSsn1.InputPlus = False
        Me.txtBuyerSsn1.InputRequire = False
        Me.txtBuyerSsn1.Location = New System.Drawing.Point(152, 177)
        Me.txtBuyerSsn1.MaxLength = 6
        Me.txtBuyerSsn1.Name = "txtBuyerSsn1"
        Me.txtBuyerSsn1.SetBackColorChange = True
        Me.txtBuyerSsn1.Size = New System.Drawing.Size(96, 21)
        Me.txtBuyerSsn1.TabIndex = 11
        Me.txtBuyerSsn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBuyerSsn1.TextDefault = ""
        Me.txtBuyerSsn1.Visible = False
        '
        'txtBuyerName
        '
        Me.txtBuyerName.BackColor = System.Drawing.Color.White
        Me.txtBuyerName.Enabled = False
        Me.txtBuyerName.fnSetEnterToTabTF = False
        Me.txtBuyerName.ForeColor = System.Drawing.Color.Black
        Me.txtBuyerName.InputAutoComma = False
        Me.txtBuyerName.InputDecimalPoint = False
        Me.txtBuyerName.InputMinus = False
        Me.txtBuyerName.InputNumber = False
        Me.txtBuyerName.InputPlus = False
        Me.txtBuyerName.InputRequire = False
        Me.txtBuyerName.Location = New System.Drawing.Point(152, 145)
        Me.txtBuyerName.MaxLength = 10
        Me.txtBuyerName.Name = "txtBuyerName"
        Me.txtBuyerName.SetBackColorChange = True
        Me.txtBuyerName.Size = New System.Drawing.Size(128, 21)
        Me.txtBuyerName.TabIndex = 9
        Me.txtBuyerName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtBuyerName.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 176)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 23)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "입금자 주민등록번호:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "입금자 성명:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rdoPayDiv2
        '
        Me.rdoPayDiv2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdoPayDiv2.Location = New System.Drawing.Point(232, 111)
        Me.rdoPayDiv2.Name = "rdoPayDiv2"
        Me.rdoPayDiv2.Size = New System.Drawing.Size(120, 24)
        Me.rdoPayDiv2.TabIndex = 7
        Me.rdoPayDiv2.Text = "실시간 계좌이체"
        '
        'rdoPayDiv1
        '
        Me.rdoPayDiv1.Checked = True
        Me.rdoPayDiv1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.rdoPayDiv1.Location = New System.Drawing.Point(152, 111)
        Me.rdoPayDiv1.Name = "rdoPayDiv1"
        Me.rdoPayDiv1.Size = New System.Drawing.Size(80, 24)
        Me.rdoPayDiv1.TabIndex = 6
        Me.rdoPayDiv1.TabStop = True
        Me.rdoPayDiv1.Text = "신용카드"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "결제 방법:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBellBuyPrice
        '
        Me.txtBellBuyPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtBellBuyPrice.ForeColor = System.Drawing.Color.Red
        Me.txtBellBuyPrice.Location = New System.Drawing.Point(152, 80)
        Me.txtBellBuyPrice.Name = "txtBellBuyPrice"
        Me.txtBellBuyPrice.Size = New System.Drawing.Size(104, 23)
        Me.txtBellBuyPrice.TabIndex = 4
        Me.txtBellBuyPrice.Text = "0원"
        Me.txtBellBuyPrice.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtBellBuyCount
        '
        Me.txtBellBuyCount.BackColor = System.Drawing.Color.Transparent
        Me.txtBellBuyCount.ForeColor = System.Drawing.Color.Red
        Me.txtBellBuyCount.Location = New System.Drawing.Point(152, 48)
        Me.txtBellBuyCount.Name = "txtBellBuyCount"
        Me.txtBellBuyCount.Size = New System.Drawing.Size(104, 23)
        Me.txtBellBuyCount.TabIndex = 2
        Me.txtBellBuyCount.Text = "0개"
        Me.txtBellBuyCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(16, 80)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(128, 23)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "결제 금액:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(16, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(128, 23)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "선택한 벨소리:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Orange
        Me.btnOK.Location = New System.Drawing.Point(328, 256)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.SetImageXGap = 0
        Me.btnOK.SetImageYGap = 0
        Me.btnOK.SetXGap = 0
        Me.btnOK.SetYGap = 0
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "결제하기"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Orange
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(424, 256)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "창 닫기"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(8, 224)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(480, 23)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "※컨텐츠의 특성상 결제 후 환불이 불가능 하오니 신중히 결정하여 주시기 바랍니다." & _
            ""
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmBellPayment
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(520, 288)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.VistaPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBellPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "벨소리 결제"
        Me.VistaPanel2.ResumeLayout(False)
        Me.VistaPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
