<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrorReport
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

    Friend WithEvents cboErrorDiv As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtErrorText As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtErrorTitle As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents lblContent As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents txtUserName As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnOK As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnCancel As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmErrorReport))
        Me.cboErrorDiv = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtErrorText = New NControlLibrary3.VistaControls.VistaBox
        Me.txtErrorTitle = New NControlLibrary3.VistaControls.VistaBox
        Me.lblContent = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.txtUserName = New NControlLibrary3.VistaControls.VistaBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New NControlLibrary3.VistaControls.VistaPanel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnOK = New NControlLibrary3.VistaControls.VistaButton
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboErrorDiv
        '
        Me.cboErrorDiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboErrorDiv.Items.AddRange(New Object() {"오류(버그) 신고", "기능 개선 문의", "이용 문의", "기타"})
        Me.cboErrorDiv.Location = New System.Drawing.Point(128, 161)
        Me.cboErrorDiv.Name = "cboErrorDiv"
        Me.cboErrorDiv.Size = New System.Drawing.Size(200, 20)
        Me.cboErrorDiv.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "신고 구분:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtErrorText
        '
        Me.txtErrorText.AcceptsReturn = True
        Me.txtErrorText.BackColor = System.Drawing.Color.White
        Me.txtErrorText.fnSetEnterToTabTF = False
        Me.txtErrorText.InputAutoComma = False
        Me.txtErrorText.InputDecimalPoint = False
        Me.txtErrorText.InputMinus = False
        Me.txtErrorText.InputNumber = False
        Me.txtErrorText.InputPlus = False
        Me.txtErrorText.InputRequire = False
        Me.txtErrorText.Location = New System.Drawing.Point(128, 224)
        Me.txtErrorText.MaxLength = 500
        Me.txtErrorText.Multiline = True
        Me.txtErrorText.Name = "txtErrorText"
        Me.txtErrorText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtErrorText.SetBackColorChange = True
        Me.txtErrorText.Size = New System.Drawing.Size(408, 160)
        Me.txtErrorText.TabIndex = 8
        Me.txtErrorText.TextDefault = ""
        '
        'txtErrorTitle
        '
        Me.txtErrorTitle.BackColor = System.Drawing.Color.White
        Me.txtErrorTitle.fnSetEnterToTabTF = False
        Me.txtErrorTitle.InputAutoComma = False
        Me.txtErrorTitle.InputDecimalPoint = False
        Me.txtErrorTitle.InputMinus = False
        Me.txtErrorTitle.InputNumber = False
        Me.txtErrorTitle.InputPlus = False
        Me.txtErrorTitle.InputRequire = False
        Me.txtErrorTitle.Location = New System.Drawing.Point(128, 193)
        Me.txtErrorTitle.MaxLength = 30
        Me.txtErrorTitle.Name = "txtErrorTitle"
        Me.txtErrorTitle.SetBackColorChange = True
        Me.txtErrorTitle.Size = New System.Drawing.Size(408, 21)
        Me.txtErrorTitle.TabIndex = 6
        Me.txtErrorTitle.TextDefault = ""
        '
        'lblContent
        '
        Me.lblContent.Location = New System.Drawing.Point(16, 224)
        Me.lblContent.Name = "lblContent"
        Me.lblContent.Size = New System.Drawing.Size(100, 23)
        Me.lblContent.TabIndex = 7
        Me.lblContent.Text = "내용:"
        Me.lblContent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(16, 192)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(100, 23)
        Me.lblTitle.TabIndex = 5
        Me.lblTitle.Text = "제목:"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUserName
        '
        Me.txtUserName.BackColor = System.Drawing.Color.White
        Me.txtUserName.fnSetEnterToTabTF = False
        Me.txtUserName.InputAutoComma = False
        Me.txtUserName.InputDecimalPoint = False
        Me.txtUserName.InputMinus = False
        Me.txtUserName.InputNumber = False
        Me.txtUserName.InputPlus = False
        Me.txtUserName.InputRequire = False
        Me.txtUserName.Location = New System.Drawing.Point(128, 129)
        Me.txtUserName.MaxLength = 10
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.SetBackColorChange = True
        Me.txtUserName.Size = New System.Drawing.Size(200, 21)
        Me.txtUserName.TabIndex = 2
        Me.txtUserName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtUserName.TextDefault = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 128)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "신고자:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtUserName)
        Me.Panel1.Controls.Add(Me.txtErrorText)
        Me.Panel1.Controls.Add(Me.txtErrorTitle)
        Me.Panel1.Controls.Add(Me.cboErrorDiv)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.lblContent)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(552, 400)
        Me.Panel1.Style3D = True
        Me.Panel1.StyleNo = False
        Me.Panel1.StyleNoOutLine = False
        Me.Panel1.StyleToolBar = False
        Me.Panel1.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(16, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(520, 32)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "스쿨노트 알리미에 관한 이용 문의는 서비스 홈페이지 www.schoolnotice.example을 이용해 주시기 바랍니다. 감사합니다."
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(16, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(520, 32)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "접수된 오류 내용 및 기능 개선 사항에 대하여 (주)가나다소프트는 사용자에게 별도의 답변을 하지 않으니 양해를 부탁합니다."
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(16, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(432, 23)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "더 좋은 알리미를 위해서 오류 신고 및 기능 개선 내용을 작성해 주세요."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnOK.Location = New System.Drawing.Point(376, 416)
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
        Me.btnCancel.Location = New System.Drawing.Point(472, 416)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "창 닫기"
        '
        'frmErrorReport
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(568, 448)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmErrorReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "오류 신고 및 건의 사항"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
