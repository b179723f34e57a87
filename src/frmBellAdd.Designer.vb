<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBellAdd
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnCancel As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Panel2 As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnOK As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBellName As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents txtFileName As NControlLibrary3.VistaControls.VistaBox
    Friend WithEvents btnFileSearch As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents openBell As System.Windows.Forms.OpenFileDialog

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBellAdd))
    Me.btnCancel = New NControlLibrary3.VistaControls.VistaButton
    Me.Panel2 = New NControlLibrary3.VistaControls.VistaPanel
    Me.btnFileSearch = New NControlLibrary3.VistaControls.VistaButton
    Me.txtFileName = New NControlLibrary3.VistaControls.VistaBox
    Me.Label1 = New System.Windows.Forms.Label
    Me.txtBellName = New NControlLibrary3.VistaControls.VistaBox
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label8 = New System.Windows.Forms.Label
    Me.btnOK = New NControlLibrary3.VistaControls.VistaButton
    Me.openBell = New System.Windows.Forms.OpenFileDialog
    Me.Panel2.SuspendLayout()
    Me.SuspendLayout()
    '
    'btnCancel
    '
    Me.btnCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Option3
    Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCancel.Location = New System.Drawing.Point(432, 136)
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
    Me.Panel2.Controls.Add(Me.btnFileSearch)
    Me.Panel2.Controls.Add(Me.txtFileName)
    Me.Panel2.Controls.Add(Me.Label1)
    Me.Panel2.Controls.Add(Me.txtBellName)
    Me.Panel2.Controls.Add(Me.Label2)
    Me.Panel2.Controls.Add(Me.Label8)
    Me.Panel2.Location = New System.Drawing.Point(8, 8)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(512, 120)
    Me.Panel2.Style3D = True
    Me.Panel2.StyleNo = False
    Me.Panel2.StyleNoOutLine = False
    Me.Panel2.StyleToolBar = False
    Me.Panel2.TabIndex = 0
    '
    'btnFileSearch
    '
    Me.btnFileSearch.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Option
    Me.btnFileSearch.Location = New System.Drawing.Point(408, 79)
    Me.btnFileSearch.Name = "btnFileSearch"
    Me.btnFileSearch.SetImageXGap = 0
    Me.btnFileSearch.SetImageYGap = 0
    Me.btnFileSearch.SetXGap = 0
    Me.btnFileSearch.SetYGap = 0
    Me.btnFileSearch.Size = New System.Drawing.Size(88, 24)
    Me.btnFileSearch.TabIndex = 5
    Me.btnFileSearch.Text = "파일찾기..."
    '
    'txtFileName
    '
    Me.txtFileName.BackColor = System.Drawing.Color.White
    Me.txtFileName.fnSetEnterToTabTF = False
    Me.txtFileName.ForeColor = System.Drawing.Color.Black
    Me.txtFileName.InputAutoComma = False
    Me.txtFileName.InputDecimalPoint = False
    Me.txtFileName.InputMinus = False
    Me.txtFileName.InputNumber = False
    Me.txtFileName.InputPlus = False
    Me.txtFileName.InputRequire = False
    Me.txtFileName.Location = New System.Drawing.Point(128, 81)
    Me.txtFileName.MaxLength = 10
    Me.txtFileName.Name = "txtFileName"
    Me.txtFileName.ReadOnly = True
    Me.txtFileName.SetBackColorChange = True
    Me.txtFileName.Size = New System.Drawing.Size(272, 21)
    Me.txtFileName.TabIndex = 4
    Me.txtFileName.TextDefault = ""
    '
    'Label1
    '
    Me.Label1.Location = New System.Drawing.Point(16, 80)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(104, 23)
    Me.Label1.TabIndex = 3
    Me.Label1.Text = "파일:"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtBellName
    '
    Me.txtBellName.BackColor = System.Drawing.Color.White
    Me.txtBellName.fnSetEnterToTabTF = False
    Me.txtBellName.InputAutoComma = False
    Me.txtBellName.InputDecimalPoint = False
    Me.txtBellName.InputMinus = False
    Me.txtBellName.InputNumber = False
    Me.txtBellName.InputPlus = False
    Me.txtBellName.InputRequire = False
    Me.txtBellName.Location = New System.Drawing.Point(128, 49)
    Me.txtBellName.MaxLength = 20
    Me.txtBellName.Name = "txtBellName"
    Me.txtBellName.SetBackColorChange = True
    Me.txtBellName.Size = New System.Drawing.Size(216, 21)
    Me.txtBellName.TabIndex = 2
    Me.txtBellName.TextDefault = ""
    '
    'Label2
    '
    Me.Label2.Location = New System.Drawing.Point(16, 48)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(104, 23)
    Me.Label2.TabIndex = 1
    Me.Label2.Text = "벨 이름:"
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
    Me.Label8.Text = "각 알림시 필요한 벨 소리를 등록합니다."
    Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'btnOK
    '
    Me.btnOK.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Option3
    Me.btnOK.Location = New System.Drawing.Point(336, 136)
    Me.btnOK.Name = "btnOK"
    Me.btnOK.SetImageXGap = 0
    Me.btnOK.SetImageYGap = 0
    Me.btnOK.SetXGap = 0
    Me.btnOK.SetYGap = 0
    Me.btnOK.Size = New System.Drawing.Size(88, 24)
    Me.btnOK.TabIndex = 1
    Me.btnOK.Text = "확인"
    '
    'openBell
    '
    Me.openBell.Filter = "알리미벨 소리 파일|*.wma;*.wav;*.mp3;*.asf;*.mdi;*.aiff;*.au"
    Me.openBell.Title = "벨소리를 선택하세요"
    '
    'frmBellAdd
    '
    Me.AcceptButton = Me.btnOK
    Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
    Me.BackColor = System.Drawing.Color.White
    Me.CancelButton = Me.btnCancel
    Me.ClientSize = New System.Drawing.Size(528, 168)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.Panel2)
    Me.Controls.Add(Me.btnOK)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmBellAdd"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "벨 소리 등록"
    Me.Panel2.ResumeLayout(False)
    Me.Panel2.PerformLayout()
    Me.ResumeLayout(False)

  End Sub

End Class
