<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdverHelp
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAdverHelp))
        Me.btnOK = New NControlLibrary3.VistaControls.VistaButton()
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton()
        Me.Panel1 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtClientName = New NControlLibrary3.VistaControls.VistaBox()
        Me.txtEmail = New NControlLibrary3.VistaControls.VistaBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtHomepageURL = New NControlLibrary3.VistaControls.VistaBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtClientCompany = New NControlLibrary3.VistaControls.VistaBox()
        Me.txtContents = New NControlLibrary3.VistaControls.VistaBox()
        Me.txtTel = New NControlLibrary3.VistaControls.VistaBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblContent = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnOK.Location = New System.Drawing.Point(376, 344)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.SetImageXGap = 0
        Me.btnOK.SetImageYGap = 0
        Me.btnOK.SetXGap = 0
        Me.btnOK.SetYGap = 0
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "확인"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(472, 344)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "창 닫기"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtClientName)
        Me.Panel1.Controls.Add(Me.txtEmail)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtHomepageURL)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtClientCompany)
        Me.Panel1.Controls.Add(Me.txtContents)
        Me.Panel1.Controls.Add(Me.txtTel)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.lblContent)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(552, 328)
        Me.Panel1.Style3D = True
        Me.Panel1.StyleNo = False
        Me.Panel1.StyleNoOutLine = False
        Me.Panel1.StyleToolBar = False
        Me.Panel1.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "담당자:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.fnSetEnterToTabTF = False
        Me.txtClientName.InputAutoComma = False
        Me.txtClientName.InputDecimalPoint = False
        Me.txtClientName.InputMinus = False
        Me.txtClientName.InputNumber = False
        Me.txtClientName.InputPlus = False
        Me.txtClientName.InputRequire = False
        Me.txtClientName.Location = New System.Drawing.Point(128, 88)
        Me.txtClientName.MaxLength = 10
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.SetBackColorChange = True
        Me.txtClientName.Size = New System.Drawing.Size(200, 21)
        Me.txtClientName.TabIndex = 4
        Me.txtClientName.TextDefault = ""
        '
        'txtEmail
        '
        Me.txtEmail.BackColor = System.Drawing.Color.White
        Me.txtEmail.fnSetEnterToTabTF = False
        Me.txtEmail.InputAutoComma = False
        Me.txtEmail.InputDecimalPoint = False
        Me.txtEmail.InputMinus = False
        Me.txtEmail.InputNumber = False
        Me.txtEmail.InputPlus = False
        Me.txtEmail.InputRequire = False
        Me.txtEmail.Location = New System.Drawing.Point(128, 184)
        Me.txtEmail.MaxLength = 40
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.SetBackColorChange = True
        Me.txtEmail.Size = New System.Drawing.Size(200, 21)
        Me.txtEmail.TabIndex = 10
        Me.txtEmail.TextDefault = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "이메일:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHomepageURL
        '
        Me.txtHomepageURL.BackColor = System.Drawing.Color.White
        Me.txtHomepageURL.fnSetEnterToTabTF = False
        Me.txtHomepageURL.InputAutoComma = False
        Me.txtHomepageURL.InputDecimalPoint = False
        Me.txtHomepageURL.InputMinus = False
        Me.txtHomepageURL.InputNumber = False
        Me.txtHomepageURL.InputPlus = False
        Me.txtHomepageURL.InputRequire = False
        Me.txtHomepageURL.Location = New System.Drawing.Point(128, 120)
        Me.txtHomepageURL.MaxLength = 40
        Me.txtHomepageURL.Name = "txtHomepageURL"
        Me.txtHomepageURL.SetBackColorChange = True
        Me.txtHomepageURL.Size = New System.Drawing.Size(200, 21)
        Me.txtHomepageURL.TabIndex = 6
        Me.txtHomepageURL.TextDefault = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(16, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(520, 23)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "홈페이지 홍보! elvetia 알리미벨이 든든한 동반자가 되어 드립니다."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "회사/학원명:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtClientCompany
        '
        Me.txtClientCompany.BackColor = System.Drawing.Color.White
        Me.txtClientCompany.fnSetEnterToTabTF = False
        Me.txtClientCompany.InputAutoComma = False
        Me.txtClientCompany.InputDecimalPoint = False
        Me.txtClientCompany.InputMinus = False
        Me.txtClientCompany.InputNumber = False
        Me.txtClientCompany.InputPlus = False
        Me.txtClientCompany.InputRequire = False
        Me.txtClientCompany.Location = New System.Drawing.Point(128, 57)
        Me.txtClientCompany.MaxLength = 40
        Me.txtClientCompany.Name = "txtClientCompany"
        Me.txtClientCompany.SetBackColorChange = True
        Me.txtClientCompany.Size = New System.Drawing.Size(200, 21)
        Me.txtClientCompany.TabIndex = 2
        Me.txtClientCompany.TextDefault = ""
        '
        'txtContents
        '
        Me.txtContents.AcceptsReturn = True
        Me.txtContents.BackColor = System.Drawing.Color.White
        Me.txtContents.fnSetEnterToTabTF = False
        Me.txtContents.InputAutoComma = False
        Me.txtContents.InputDecimalPoint = False
        Me.txtContents.InputMinus = False
        Me.txtContents.InputNumber = False
        Me.txtContents.InputPlus = False
        Me.txtContents.InputRequire = False
        Me.txtContents.Location = New System.Drawing.Point(128, 216)
        Me.txtContents.MaxLength = 500
        Me.txtContents.Multiline = True
        Me.txtContents.Name = "txtContents"
        Me.txtContents.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContents.SetBackColorChange = True
        Me.txtContents.Size = New System.Drawing.Size(408, 96)
        Me.txtContents.TabIndex = 12
        Me.txtContents.TextDefault = ""
        '
        'txtTel
        '
        Me.txtTel.BackColor = System.Drawing.Color.White
        Me.txtTel.fnSetEnterToTabTF = False
        Me.txtTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTel.InputAutoComma = False
        Me.txtTel.InputDecimalPoint = False
        Me.txtTel.InputMinus = False
        Me.txtTel.InputNumber = True
        Me.txtTel.InputPlus = False
        Me.txtTel.InputRequire = False
        Me.txtTel.Location = New System.Drawing.Point(128, 152)
        Me.txtTel.MaxLength = 30
        Me.txtTel.Name = "txtTel"
        Me.txtTel.SetBackColorChange = True
        Me.txtTel.Size = New System.Drawing.Size(200, 21)
        Me.txtTel.TabIndex = 8
        Me.txtTel.TextDefault = ""
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(16, 152)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(100, 23)
        Me.lblTitle.TabIndex = 7
        Me.lblTitle.Text = "전화번호:"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblContent
        '
        Me.lblContent.Location = New System.Drawing.Point(16, 216)
        Me.lblContent.Name = "lblContent"
        Me.lblContent.Size = New System.Drawing.Size(100, 23)
        Me.lblContent.TabIndex = 11
        Me.lblContent.Text = "내용:"
        Me.lblContent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "홈페이지 URL:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmAdverHelp
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(568, 376)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAdverHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "광고 문의"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnOK As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnCancel As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Panel1 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblContent As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtContents As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtTel As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtHomepageURL As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtEmail As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtClientCompany As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtClientName As NControlLibrary3.VistaControls.VistaBox
End Class
