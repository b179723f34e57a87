<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBellItem
    Inherits System.Windows.Forms.UserControl

    'UserControl은 구성 요소 목록을 정리하는 Dispose를 재정의합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnBuy As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents txtBellName As System.Windows.Forms.Label
    Friend WithEvents btnPlay As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents btnBuyCancel As NControlLibrary3.VistaControls.VistaButton

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlBackColor As NControlLibrary3.VistaControls.VistaPanel
    Friend WithEvents btnDownload As NControlLibrary3.VistaControls.VistaButton
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtPrice As System.Windows.Forms.Label
    Friend WithEvents imgSount As System.Windows.Forms.Label
    Friend WithEvents FlashPlayer2 As System.Windows.Forms.WebBrowser
    Friend WithEvents imgCheck As System.Windows.Forms.Label
    'Windows Form 디자이너를 사용하여 수정하십시오.  
    'Windows Form 디자이너에는 코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucBellItem))
        Me.pnlBackColor = New NControlLibrary3.VistaControls.VistaPanel
        Me.FlashPlayer2 = New System.Windows.Forms.WebBrowser
        Me.txtPrice = New System.Windows.Forms.Label
        Me.txtBellName = New System.Windows.Forms.Label
        Me.imgCheck = New System.Windows.Forms.Label
        Me.imgSount = New System.Windows.Forms.Label
        Me.btnDownload = New NControlLibrary3.VistaControls.VistaButton
        Me.btnPlay = New NControlLibrary3.VistaControls.VistaButton
        Me.btnBuyCancel = New NControlLibrary3.VistaControls.VistaButton
        Me.btnBuy = New NControlLibrary3.VistaControls.VistaButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.pnlBackColor.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBackColor
        '
        Me.pnlBackColor.BackColor = System.Drawing.Color.White
        Me.pnlBackColor.Controls.Add(Me.btnDownload)
        Me.pnlBackColor.Controls.Add(Me.txtPrice)
        Me.pnlBackColor.Controls.Add(Me.FlashPlayer2)
        Me.pnlBackColor.Controls.Add(Me.imgSount)
        Me.pnlBackColor.Controls.Add(Me.btnPlay)
        Me.pnlBackColor.Controls.Add(Me.btnBuy)
        Me.pnlBackColor.Controls.Add(Me.btnBuyCancel)
        Me.pnlBackColor.Controls.Add(Me.imgCheck)
        Me.pnlBackColor.Controls.Add(Me.txtBellName)
        Me.pnlBackColor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBackColor.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackColor.Name = "pnlBackColor"
        Me.pnlBackColor.Size = New System.Drawing.Size(304, 40)
        Me.pnlBackColor.Style3D = False
        Me.pnlBackColor.StyleNo = False
        Me.pnlBackColor.StyleNoOutLine = False
        Me.pnlBackColor.StyleToolBar = False
        Me.pnlBackColor.TabIndex = 10
        '
        'FlashPlayer2
        '
        Me.FlashPlayer2.Location = New System.Drawing.Point(8, 88)
        Me.FlashPlayer2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.FlashPlayer2.Name = "FlashPlayer2"
        Me.FlashPlayer2.Size = New System.Drawing.Size(48, 24)
        Me.FlashPlayer2.TabIndex = 19
        '
        'txtPrice
        '
        Me.txtPrice.BackColor = System.Drawing.Color.Transparent
        Me.txtPrice.ForeColor = System.Drawing.Color.Black
        Me.txtPrice.Location = New System.Drawing.Point(140, 11)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(64, 23)
        Me.txtPrice.TabIndex = 17
        Me.txtPrice.Text = "0원"
        Me.txtPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBellName
        '
        Me.txtBellName.BackColor = System.Drawing.Color.Transparent
        Me.txtBellName.ForeColor = System.Drawing.Color.SteelBlue
        Me.txtBellName.Location = New System.Drawing.Point(29, 12)
        Me.txtBellName.Name = "txtBellName"
        Me.txtBellName.Size = New System.Drawing.Size(140, 23)
        Me.txtBellName.TabIndex = 10
        Me.txtBellName.Text = "벨소리 #1"
        Me.txtBellName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgCheck
        '
        Me.imgCheck.BackColor = System.Drawing.Color.Transparent
        Me.imgCheck.Image = CType(resources.GetObject("imgCheck.Image"), System.Drawing.Image)
        Me.imgCheck.Location = New System.Drawing.Point(8, 12)
        Me.imgCheck.Name = "imgCheck"
        Me.imgCheck.Size = New System.Drawing.Size(16, 16)
        Me.imgCheck.TabIndex = 18
        Me.imgCheck.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.imgCheck.Visible = False
        '
        'imgSount
        '
        Me.imgSount.BackColor = System.Drawing.Color.Transparent
        Me.imgSount.Image = CType(resources.GetObject("imgSount.Image"), System.Drawing.Image)
        Me.imgSount.Location = New System.Drawing.Point(8, 12)
        Me.imgSount.Name = "imgSount"
        Me.imgSount.Size = New System.Drawing.Size(16, 16)
        Me.imgSount.TabIndex = 12
        Me.imgSount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnDownload
        '
        Me.btnDownload.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Standard
        Me.btnDownload.Image = CType(resources.GetObject("btnDownload.Image"), System.Drawing.Image)
        Me.btnDownload.Location = New System.Drawing.Point(208, 8)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.SetImageXGap = -30
        Me.btnDownload.SetImageYGap = 0
        Me.btnDownload.SetXGap = 8
        Me.btnDownload.SetYGap = 0
        Me.btnDownload.Size = New System.Drawing.Size(88, 24)
        Me.btnDownload.TabIndex = 16
        Me.btnDownload.Text = "다운로드"
        Me.ToolTip1.SetToolTip(Me.btnDownload, "다운로드")
        Me.btnDownload.Visible = False
        '
        'btnPlay
        '
        Me.btnPlay.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Standard
        Me.btnPlay.Image = CType(resources.GetObject("btnPlay.Image"), System.Drawing.Image)
        Me.btnPlay.Location = New System.Drawing.Point(256, 8)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.SetImageXGap = 0
        Me.btnPlay.SetImageYGap = 0
        Me.btnPlay.SetXGap = 0
        Me.btnPlay.SetYGap = 0
        Me.btnPlay.Size = New System.Drawing.Size(40, 24)
        Me.btnPlay.TabIndex = 9
        Me.btnPlay.Text = " "
        Me.ToolTip1.SetToolTip(Me.btnPlay, "미리듣기")
        '
        'btnBuyCancel
        '
        Me.btnBuyCancel.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Standard
        Me.btnBuyCancel.Image = CType(resources.GetObject("btnBuyCancel.Image"), System.Drawing.Image)
        Me.btnBuyCancel.Location = New System.Drawing.Point(208, 8)
        Me.btnBuyCancel.Name = "btnBuyCancel"
        Me.btnBuyCancel.SetImageXGap = 0
        Me.btnBuyCancel.SetImageYGap = 0
        Me.btnBuyCancel.SetXGap = 0
        Me.btnBuyCancel.SetYGap = 0
        Me.btnBuyCancel.Size = New System.Drawing.Size(40, 24)
        Me.btnBuyCancel.TabIndex = 13
        Me.btnBuyCancel.Text = " "
        Me.ToolTip1.SetToolTip(Me.btnBuyCancel, "제거하기")
        Me.btnBuyCancel.Visible = False
        '
        'btnBuy
        '
        Me.btnBuy.ButtonColorType = NControlLibrary3.VistaControls.VistaButton.ColorType.Standard
        Me.btnBuy.Image = CType(resources.GetObject("btnBuy.Image"), System.Drawing.Image)
        Me.btnBuy.Location = New System.Drawing.Point(208, 8)
        Me.btnBuy.Name = "btnBuy"
        Me.btnBuy.SetImageXGap = 0
        Me.btnBuy.SetImageYGap = 0
        Me.btnBuy.SetXGap = 0
        Me.btnBuy.SetYGap = 0
        Me.btnBuy.Size = New System.Drawing.Size(40, 24)
        Me.btnBuy.TabIndex = 11
        Me.btnBuy.Text = " "
        Me.ToolTip1.SetToolTip(Me.btnBuy, "벨소리 구매 선택")
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "벨소리 파일을 저장할 폴더를 선택하여 주세요."
        '
        'ucBellItem
        '
        Me.Controls.Add(Me.pnlBackColor)
        Me.Name = "ucBellItem"
        Me.Size = New System.Drawing.Size(304, 40)
        Me.pnlBackColor.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
