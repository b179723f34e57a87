''' <summary>
''' A user control that shows one bell entry in a list, with its name, play time, price, and buttons
''' for buy, cancel, play and download. The host fills the item through the Set properties. Setting
''' the name or play time rebuilds the label, and setting the price formats the price text.
''' SetDownloadTF switches between the buy/play buttons and a single download button. Buying or
''' cancelling, by button or through SetBuyStatus, goes through fnBuyStatusChange, which updates the
''' icons, buttons and name colour and then raises BuyStatusChange so the host can re-read
''' GetBuyStatus.
''' </summary>
Public Class ucBellItem

    Public Event BuyStatusChange()

    Dim Player As Microsoft.DirectX.AudioVideoPlayback.Audio
    Private BellIdx As Integer = 0
    Private BellName As String = ""
    Private BellPlayTime As Integer = 0
    Private BellFile As String = ""
    Private BellMp3File As String = ""
    Private BellPrice As Integer = 0
    Private BuyStatus As Boolean = False
    Private DownloadTF As Boolean = False
    ''' <summary>
    ''' One downloader instance is created with the control and reused for every download click.
    ''' </summary>
    Private wd As New NControlLibrary3.DF_WEB_DOWNLOADER
    Public Property SetBellIdx() As Integer
        Get
            Return BellIdx
        End Get
        Set(ByVal Value As Integer)
            BellIdx = Value
        End Set
    End Property
    Public Property SetBellName() As String
        Get
            Return BellName
        End Get
        Set(ByVal Value As String)
            BellName = Value
            ' Both the name and play-time setters rebuild the label, so it stays current whichever
            ' is set last.
            Call fnSetBellName()
        End Set
    End Property
    Public Property SetBellPlayTime() As Integer
        Get
            Return BellPlayTime
        End Get
        Set(ByVal Value As Integer)
            BellPlayTime = Value
            Call fnSetBellName()
        End Set
    End Property

    Private Sub fnSetBellName()
        ' An empty name is overwritten in the field itself, so SetBellName later returns this
        ' default rather than an empty string.
        If BellName.Length = 0 Then BellName = "기본벨"
        ' A play time of 0 means no suffix; name "X" with 30 gives "X (30초)".
        If BellPlayTime = 0 Then
            txtBellName.Text = BellName
        Else
            txtBellName.Text = BellName & " (" & BellPlayTime & "초)"
        End If
    End Sub
    Public Property SetBellFile() As String
        Get
            Return BellFile
        End Get
        Set(ByVal Value As String)
            BellFile = Value
        End Set
    End Property
    Public Property SetBellMp3File() As String
        Get
            Return BellMp3File
        End Get
        Set(ByVal Value As String)
            BellMp3File = Value
        End Set
    End Property
    Public Property SetBellPrice() As Integer
        Get
            Return BellPrice
        End Get
        Set(ByVal Value As Integer)
            BellPrice = Value
            txtPrice.Text = NControlLibrary3.DF.fnFormatComma(BellPrice) & "원"
        End Set
    End Property
    Public Property SetDownloadTF() As Boolean
        Get
            Return DownloadTF
        End Get
        Set(ByVal Value As Boolean)
            DownloadTF = Value
            ' This sets btnBuy and btnBuyCancel directly, but a later SetBuyStatus or
            ' fnBuyStatusChange call shows one of them again, so the order of setting matters.
            If DownloadTF = True Then        '다운로드한 파일일 경우

                btnBuy.Visible = False
                btnBuyCancel.Visible = False
                btnPlay.Visible = False
                btnDownload.Visible = True
            Else
                btnBuy.Visible = True
                btnBuyCancel.Visible = True
                btnPlay.Visible = True
                btnDownload.Visible = False
            End If
        End Set
    End Property
    ''' <summary>
    ''' Write-only; the state is read back through GetBuyStatus, and every set raises
    ''' BuyStatusChange even if the value is unchanged.
    ''' </summary>
    Public WriteOnly Property SetBuyStatus() As Boolean
        Set(ByVal Value As Boolean)
            BuyStatus = Value
            Call fnBuyStatusChange()
        End Set
        
    End Property
    Public Function GetBuyStatus() As Boolean
        Return BuyStatus
    End Function
    Private Sub btnBuy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuy.Click
        BuyStatus = True
        Call fnBuyStatusChange()
    End Sub


    Private Sub btnBuyCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuyCancel.Click
        BuyStatus = False
        Call fnBuyStatusChange()
    End Sub
    ''' <summary>
    ''' Afterwards exactly one of btnBuy and btnBuyCancel is visible, and the event fires on every
    ''' call.
    ''' </summary>
    Private Sub fnBuyStatusChange()
        If BuyStatus = True Then
            imgSount.Visible = False
            imgCheck.Visible = True
            btnBuy.Visible = False
            btnBuyCancel.Visible = True
            txtBellName.ForeColor = Color.Red
        Else
            imgSount.Visible = True
            imgCheck.Visible = False
            btnBuy.Visible = True
            btnBuyCancel.Visible = False
            txtBellName.ForeColor = Color.SteelBlue
        End If
        RaiseEvent BuyStatusChange()
    End Sub

    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        PlayerPlay(BellFile)
    End Sub

    Private Sub PlayerPlay(ByVal SoundFile As String)
        Try
            ' New Uri needs an absolute path or URI; a relative or empty string throws, and the
            ' Catch below reports it instead of letting it escape the click.
            FlashPlayer2.Navigate(New System.Uri(SoundFile))
        Catch ex As Exception
            COMMONFUNC.ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        Dim downUri As String = ""
        Dim DownFile As String = ""
        Dim dIdx As Integer = 0

        dIdx = BellMp3File.Split("/").Length - 1
        DownFile = BellMp3File.Split("/")(dIdx)
        downUri = BellMp3File.Remove(BellMp3File.Length - DownFile.Length)
        downUri = downUri.TrimEnd("/")


        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            wd.fnDownLoad(FolderBrowserDialog1.SelectedPath, downUri, DownFile)
            ' The completion message follows the fnDownLoad call directly, with no check of its
            ' outcome.
            If MsgBox("파일 다운로드가 완료되었습니다." & vbCrLf & "폴더를 확인하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Starting a folder path opens it in the system file browser.
                System.Diagnostics.Process.Start(FolderBrowserDialog1.SelectedPath)
            End If
        End If
    End Sub
End Class
