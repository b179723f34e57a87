Module VARS

    Public BELL_FILE_DEFAULT As String = ""

    Public TALNEMEX_MOBILE_SDI As String = "01012345678"

    ''' <summary>
    ''' 회원 관리코드
    ''' </summary>
    Public VARS_COMPANY_CODE As String = String.Empty

    ''' <summary>
    ''' 회원 아이디
    ''' </summary>
    Public VARS_USER_ID As String = String.Empty

    ''' <summary>
    ''' 회원 이름
    ''' </summary>
    Public VARS_USER_NAME As String = String.Empty

    ''' <summary>
    ''' 회원 사무실전화번호
    ''' </summary>
    Public VARS_COMPANY_TEL As String = String.Empty
    
    ''' <summary>
    ''' 회원 휴대폰번호
    ''' </summary>
    Public VARS_COMPANY_MOBILE As String = String.Empty

    ''' <summary>
    ''' 회원 사업자구분
    ''' </summary>
    Public VARS_COMPANY_TITLE As String = String.Empty

    ''' <summary>
    ''' 회원 회사이름
    ''' </summary>
    Public VARS_COMPANY_NAME As String = String.Empty

    ''' <summary>
    ''' 회원 사업자등록번호
    ''' </summary>
    Public VARS_COMPANY_NUMBER As String = String.Empty

    ''' <summary>
    ''' 회원 업태
    ''' </summary>
    Public VARS_COMPANY_CONDITION As String = String.Empty

    ''' <summary>
    ''' 회원 업종
    ''' </summary>
    Public VARS_COMPANY_ITEM As String = String.Empty

    ''' <summary>
    ''' 회원 종료일
    ''' </summary>
    Public VARS_COMPANY_ENDDATE As Date

End Module
