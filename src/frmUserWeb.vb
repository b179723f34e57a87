Public Class frmUserWeb
    Private strInitUrl As String = String.Empty

    ''' <summary>
    ''' frmUserWeb 기본생성자
    ''' </summary>
    Public Sub New()

        ' 이 호출은 Windows Form 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하십시오.
    End Sub

    ''' <summary>
    ''' frmUserWeb 초기화 생성자
    ''' </summary>
    Public Sub New(ByVal InInitUrl As String)

        ' 이 호출은 Windows Form 디자이너에 필요합니다.
        InitializeComponent()

        strInitUrl = InInitUrl

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하십시오.
    End Sub

    ''' <summary>
    ''' 휴대폰인증 인증결과를 0 또는 1로 리턴 단 인증값은 COMMINI모듈에서 설정
    ''' </summary>
    Public Function fnGetResult() As String
        Dim docWVDocument As HtmlDocument
        docWVDocument = Me.WebBrowser1.Document

        Dim strResult As String = ""

        Try
            strResult = docWVDocument.GetElementById("result").GetAttribute("value")
        Catch ex As Exception
            Call ErrorReports("알림이벨:fnGetResult", ex.Message, ex.StackTrace)
        End Try

        Return strResult
    End Function

    Private Sub frmUserWeb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Url = New System.Uri(strInitUrl)
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, _
                                              ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs _
                                              ) Handles WebBrowser1.DocumentCompleted


        If WebBrowser1.Document.Url.AbsolutePath = "/VelsazaService/kmc/kmcis_web_result.asp" Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
