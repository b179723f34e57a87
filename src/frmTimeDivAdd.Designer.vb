<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTimeDivAdd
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
    Friend WithEvents txtTimeDiv As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnOK As NControlLibrary3.VistaControls.VistaButton

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정하십시오.  
    'Windows Form 디자이너를 사용하여 이 프로시저를 수정하십시오.
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTimeDivAdd))
        Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton()
        Me.Panel2 = New NControlLibrary3.VistaControls.VistaPanel()
        Me.txtTimeDiv = New NControlLibrary3.VistaControls.VistaBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnOK = New NControlLibrary3.VistaControls.VistaButton()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(352, 120)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.SetImageXGap = 0
        Me.btnCancel.SetImageYGap = 0
        Me.btnCancel.SetXGap = 0
        Me.btnCancel.SetYGap = 0
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "창 닫기"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtTimeDiv)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Location = New System.Drawing.Point(8, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(432, 104)
        Me.Panel2.Style3D = True
        Me.Panel2.StyleNo = False
        Me.Panel2.StyleNoOutLine = False
        Me.Panel2.StyleToolBar = False
        Me.Panel2.TabIndex = 0
        '
        'txtTimeDiv
        '
        Me.txtTimeDiv.BackColor = System.Drawing.Color.White
        Me.txtTimeDiv.fnSetEnterToTabTF = False
        Me.txtTimeDiv.InputAutoComma = False
        Me.txtTimeDiv.InputDecimalPoint = False
        Me.txtTimeDiv.InputMinus = False
        Me.txtTimeDiv.InputNumber = False
        Me.txtTimeDiv.InputPlus = False
        Me.txtTimeDiv.InputRequire = False
        Me.txtTimeDiv.Location = New System.Drawing.Point(144, 56)
        Me.txtTimeDiv.MaxLength = 10
        Me.txtTimeDiv.Name = "txtTimeDiv"
        Me.txtTimeDiv.SetBackColorChange = True
        Me.txtTimeDiv.Size = New System.Drawing.Size(216, 21)
        Me.txtTimeDiv.TabIndex = 2
        Me.txtTimeDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtTimeDiv.TextDefault = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(32, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "알림 구성 명:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(16, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(400, 23)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "추가 또는 수정할 알림 구성 명칭을 입력하여 주세요."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOK
        '
        Me.btnOK.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Blue
        Me.btnOK.Location = New System.Drawing.Point(256, 120)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.SetImageXGap = 0
        Me.btnOK.SetImageYGap = 0
        Me.btnOK.SetXGap = 0
        Me.btnOK.SetYGap = 0
        Me.btnOK.Size = New System.Drawing.Size(88, 24)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "확인"
        '
        'frmTimeDivAdd
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(450, 152)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTimeDivAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "벨 알림 구성"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
