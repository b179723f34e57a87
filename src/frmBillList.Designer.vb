<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBillList
    Inherits NControlLibrary3.frm1MdiChildeParent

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

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBillList))
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.btnBill = New NControlLibrary3.NControlButtons
        Me.pnlSearch.SuspendLayout()
        Me.VistaPanel1.SuspendLayout()
        Me.pnlContents.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.Images.SetKeyName(0, "tag_blue.gif")
        Me.imgList.Images.SetKeyName(1, "tag_red.gif")
        Me.imgList.Images.SetKeyName(2, "tag_violet.gif")
        Me.imgList.Images.SetKeyName(3, "i_1.gif")
        Me.imgList.Images.SetKeyName(4, "sh1.gif")
        Me.imgList.Images.SetKeyName(5, "sh2.gif")
        Me.imgList.Images.SetKeyName(6, "sh3.gif")
        Me.imgList.Images.SetKeyName(7, "subject1.gif")
        Me.imgList.Images.SetKeyName(8, "subject2.gif")
        Me.imgList.Images.SetKeyName(9, "subject3.gif")
        Me.imgList.Images.SetKeyName(10, "attend1.gif")
        Me.imgList.Images.SetKeyName(11, "attend2.gif")
        Me.imgList.Images.SetKeyName(12, "book1.gif")
        Me.imgList.Images.SetKeyName(13, "book3.gif")
        Me.imgList.Images.SetKeyName(14, "cash1.gif")
        Me.imgList.Images.SetKeyName(15, "cash2.gif")
        '
        'pnlSearch
        '
        Me.pnlSearch.Location = New System.Drawing.Point(944, 64)
        Me.pnlSearch.Size = New System.Drawing.Size(0, 24)
        Me.pnlSearch.Visible = False
        '
        'btnSearch
        '
        Me.btnSearch.BackgroundImage = CType(resources.GetObject("btnSearch.BackgroundImage"), System.Drawing.Image)
        '
        'VistaPanel1
        '
        Me.VistaPanel1.Controls.Add(Me.btnBill)
        Me.VistaPanel1.Size = New System.Drawing.Size(904, 48)
        Me.VistaPanel1.Controls.SetChildIndex(Me.btnClose, 0)
        Me.VistaPanel1.Controls.SetChildIndex(Me.btnPrint, 0)
        Me.VistaPanel1.Controls.SetChildIndex(Me.btnExcel, 0)
        Me.VistaPanel1.Controls.SetChildIndex(Me.btnRefresh, 0)
        Me.VistaPanel1.Controls.SetChildIndex(Me.btnBill, 0)
        '
        'btnExcel
        '
        Me.btnExcel.Location = New System.Drawing.Point(440, 8)
        Me.btnExcel.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(376, 8)
        Me.btnPrint.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(136, 8)
        '
        'pnlContents
        '
        Me.pnlContents.Location = New System.Drawing.Point(8, 56)
        Me.pnlContents.Size = New System.Drawing.Size(888, 504)
        '
        'lvList
        '
        Me.lvList.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left
        Me.lvList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvList.Size = New System.Drawing.Size(888, 504)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "신청일"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "상태"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "상품명"
        Me.ColumnHeader3.Width = 150
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "결제 금액"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "결제 방법"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "주문자"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "입금은행"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "결제일자"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 170
        '
        'btnBill
        '
        Me.btnBill.ButtonStyle = 4
        Me.btnBill.ButtonText = "결제"
        Me.btnBill.Location = New System.Drawing.Point(72, 8)
        Me.btnBill.Name = "btnBill"
        Me.btnBill.Size = New System.Drawing.Size(56, 32)
        Me.btnBill.TabIndex = 4
        '
        'frmBillList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(904, 566)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBillList"
        Me.Text = "이용권 구매내역"
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        Me.VistaPanel1.ResumeLayout(False)
        Me.pnlContents.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnBill As NControlLibrary3.NControlButtons
End Class
