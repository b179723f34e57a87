' Fills the main form's weather label, icon and tooltip from a remote XML weather query, and runs
' a minute/second countdown alarm whose digits are drawn as images. UpdateInfo_Weather downloads
' the feed into a DataSet, reads its condition and forecast tables, picks an icon index and a
' Korean caption, and shows a failure message if anything throws. The countdown keeps its state in
' the shared fields iCountMin, iCountSec, strMin and strSec. The arrow labels adjust it while
' stopped, the start label toggles Timer2, and each tick counts down until the alarm sound plays
' at zero. A bill-list dialog can also be opened modally.
Imports System.Xml

Partial Public Class frmZalmeriaMain
    Inherits System.Windows.Forms.Form

#Region "WEATHERINFO"
    ''' <summary>
    ''' Runs fetch, parse, icon choice, translation and display in that order inside one Try, so an
    ''' exception at any step skips the remaining steps and only replaces the label text.
    ''' </summary>
    Private Sub UpdateInfo_Weather()
        Dim DsTenki As New DataSet("ObjectList")
        Dim targetUrl As String = ""

        Dim strTenkiText As String = "" '날씨
        Dim strTenkiDate As String = "" '측정시간
        Dim strTenkiOndo As String = ""  '현재 온도
        Dim strTenkiCode As String

        Dim strTenkiHigh_today As String = ""  '오늘 최고온도
        Dim strTenkiLow_today As String = ""   '오늘 최저온도
        Dim strTenkiText_today As String = ""   '오늘 날씨

        Try
            Dim MyCompanyCode As String
            ' With the code fixed to "02", the Select below takes its first branch. Any unmatched
            ' code falls to the same location id as "053"/"054".
            MyCompanyCode = "02"

            Select Case MyCompanyCode
                Case "02", "031"
                    targetUrl = "http://query.yahooapis.com/v1/public/yql?q=select * from weather.forecast where woeid=1132599&u=c&format=xml"
                Case "032"
                    targetUrl = "http://query.yahooapis.com/v1/public/yql?q=select * from weather.forecast where woeid=1132496&u=c&format=xml"
                Case "041", "042", "043"
                    targetUrl = "http://query.yahooapis.com/v1/public/yql?q=select * from weather.forecast where woeid=2345975&u=c&format=xml"
                Case "051", "055"
                    targetUrl = "http://query.yahooapis.com/v1/public/yql?q=select * from weather.forecast where woeid=1132447&u=c&format=xml"
                Case "052"
                    targetUrl = "http://query.yahooapis.com/v1/public/yql?q=select * from weather.forecast where woeid=1132578&u=c&format=xml"
                Case "053", "054"
                    targetUrl = "http://query.yahooapis.com/v1/public/yql?q=select * from weather.forecast where woeid=1132466&u=c&format=xml"
                Case "061", "062", "063"
                    targetUrl = "http://query.yahooapis.com/v1/public/yql?q=select * from weather.forecast where woeid=1132481&u=c&format=xml"
                Case "064"
                    targetUrl = "http://query.yahooapis.com/v1/public/yql?q=select * from weather.forecast where woeid=1132454&u=c&format=xml"
                Case Else
                    targetUrl = "http://query.yahooapis.com/v1/public/yql?q=select * from weather.forecast where woeid=1132466&u=c&format=xml"
            End Select

            Dim xmlSettings As New XmlReaderSettings()
            ' The reader rejects documents carrying a DTD and resolves no external resources, so
            ' only the requested URL is read.
            xmlSettings.DtdProcessing = DtdProcessing.Prohibit
            xmlSettings.XmlResolver = Nothing
            Using xmlReaderTenki As XmlReader = XmlReader.Create(targetUrl, xmlSettings)
                ' ReadXml infers one table per repeating element, which is how the "condition" and
                ' "forecast" tables used below come to exist. If either is absent, the lookups
                ' throw and the Catch shows the failure message.
                DsTenki.ReadXml(xmlReaderTenki)
            End Using
            strTenkiText = DsTenki.Tables("condition").Rows(0)("text").ToString
            ' The raw cell object is passed straight to the Double parameter, relying on implicit
            ' conversion. A non-numeric value throws and lands in the Catch.
            strTenkiOndo = fnWeatherChange(DsTenki.Tables("condition").Rows(0)("temp"))

            ' Takes the text after the first comma, trimmed, and keeps its fourth space-separated
            ' token. A value with fewer tokens throws IndexOutOfRangeException, which is caught
            ' below.
            strTenkiDate = DsTenki.Tables("condition").Rows(0)("date").ToString.Split(",")(1).Trim.Split(" ")(3).Trim
            ' Row 0 of the forecast table is treated as today's forecast for the tooltip's high
            ' and low and for the caption fallback.
            strTenkiLow_today = DsTenki.Tables("forecast").Rows(0)("low").ToString
            strTenkiHigh_today = DsTenki.Tables("forecast").Rows(0)("high").ToString
            strTenkiText_today = DsTenki.Tables("forecast").Rows(0)("text").ToString


            ' The code is read by column position 1, not by name, so it depends on the column
            ' order ReadXml inferred.
            strTenkiCode = DsTenki.Tables("condition").Rows(0)(1).ToString
            ' Groups the numeric condition codes into six image-list slots, 0 to 5. Codes not
            ' listed share slot 5 with the last group.
            Select Case strTenkiCode
                Case "38", "37", "35", "17", "4", "3", "0"
                    iconWeather.ImageIndex = 0
                Case "46", "43", "42", "41", "25", "18", "16", "15", "14", "13", "6", "5"
                    iconWeather.ImageIndex = 1
                Case "47", "45", "40", "39", "12", "11", "10", "9", "8", "7", "2", "1"
                    iconWeather.ImageIndex = 2
                Case "31", "29", "27", "26", "24", "23", "22"
                    iconWeather.ImageIndex = 3
                Case "44", "30", "28", "21", "20", "19"
                    iconWeather.ImageIndex = 4
                Case "36", "34", "32", "33"
                    iconWeather.ImageIndex = 5
                Case Else
                    iconWeather.ImageIndex = 5
            End Select

            ' When the current condition text is "Unknown", today's forecast text is used instead,
            ' before translation.
            If strTenkiText = "Unknown" Then
                strTenkiText = strTenkiText_today
            End If

            ' Translates known English captions to Korean. Text that matches no case is shown
            ' unchanged in English.
            Select Case strTenkiText
                Case "Fog"
                    strTenkiText = "안개"
                Case "Mist"
                    strTenkiText = "엷은 안개"
                Case "Haze"
                    strTenkiText = "아지랑이, 연무"
                Case "Thunderstorm"
                    strTenkiText = "뇌우"
                Case "Thunder"
                    strTenkiText = "천둥"
                Case "Widespread Dust"
                    strTenkiText = "먼지많음"
                Case "Dust"
                    strTenkiText = "먼지"
                Case "Cloudy"
                    strTenkiText = "흐림"
                Case "Partly Cloudy"
                    strTenkiText = "구름조금"
                Case "Partly Cloudy/Windy"
                    strTenkiText = "구름조금"
                Case "Mostly Cloudy"
                    strTenkiText = "구름많음"
                Case "Fair"
                    strTenkiText = "맑음"
                Case "Sunny"
                    strTenkiText = "맑음"
                Case "Mostly Sunny"
                    strTenkiText = "대체로 맑음"
                Case "Showers"
                    strTenkiText = "소나기"
                Case "Showers Early"
                    strTenkiText = "이른 소나기"
                Case "PM Showers"
                    strTenkiText = "오후 소나기"
                Case "AM Showers"
                    strTenkiText = "오전 소나기"
                Case "Scattered Showers"
                    strTenkiText = "산발적인 소나기"
                Case "Light Rain Early"
                    strTenkiText = "이른 비"
                Case "Light Rain"
                    strTenkiText = "비 조금"
                Case "Light Rain With Thunder"
                    strTenkiText = "비 조금, 천둥"
                Case "AM Light Rain"
                    strTenkiText = "오전 비 조금"
                Case "PM Light Rain"
                    strTenkiText = "오후 비 조금"
                Case "Rain"
                    strTenkiText = "비"
                Case "AM Rain"
                    strTenkiText = "오전 비"
                Case "PM Rain"
                    strTenkiText = "오후 비"
                Case "Light Drizzle"
                    strTenkiText = "이슬비 조금"
                Case "Drizzle"
                    strTenkiText = "이슬비"
                Case "Clouds Early/Clearing Late"
                    strTenkiText = "오전 흐림"
                Case "Light Rain Shower"
                    strTenkiText = "비 조금, 소나기"
                Case "Rain Shower"
                    strTenkiText = "비, 소나기"
                Case "Unknown", ""
                    strTenkiText = "알수없음"
                Case "Wind"
                    strTenkiText = "바람"
                Case "Windy"
                    strTenkiText = "폭풍"
                Case "AM Snow"
                    strTenkiText = "오전 눈"
                Case "PM Snow"
                    strTenkiText = "오후 눈"
                Case "Sun"
                    strTenkiText = "해"
                Case "AM Sun"
                    strTenkiText = "오전 해"
                Case "PM Sun"
                    strTenkiText = "오후 해"
                Case "Clear"
                    strTenkiText = "쾌청"
                Case "Mostly Clear"
                    strTenkiText = "대체로 쾌청"
                Case "Light Snow"
                    strTenkiText = "눈 조금"
                Case "Snow"
                    strTenkiText = "눈"
                Case "Snow Showers"
                    strTenkiText = "눈보"
                Case "Snow Shower"
                    strTenkiText = "눈보라"
            End Select

            ' The label shows caption then temperature. The tooltip re-runs the string high and
            ' low values through fnWeatherChange, so they also go through implicit
            ' string-to-Double conversion.
            Me.txtInfoWeather.Text = strTenkiText & " " & strTenkiOndo
            Me.ToolTip1.SetToolTip( _
                Me.txtInfoWeather, _
                "최고 " & fnWeatherChange(strTenkiHigh_today) & _
                " 최저 " & fnWeatherChange(strTenkiLow_today) _
                )

        Catch ex As Exception
            ' Only the label text changes here. The tooltip keeps its previous text, and the icon
            ' keeps whatever index was set before the failure.
            Me.txtInfoWeather.Text = "날씨 정보 로딩 실패"
        End Try
    End Sub

    ''' <summary>
    ''' Applies (value − 32) / 1.8 with one decimal place and a ℃ suffix. For example, 50 gives 18 /
    ''' 1.8 = 10, shown as "10.0℃", and 23 gives −5.0℃.
    ''' </summary>
    Private Function fnWeatherChange(ByVal inWeather As Double) As String
        Return Format((inWeather - 32) / 1.8, "0.0") & "℃"
    End Function
#End Region

#Region "TIMER"
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '■ 발생 이벤트 : lblMinUP_Click
    '■ 처      리 : 분++
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub lblMinUP_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs _
            ) Handles lblMinUP.Click
        ' The minute counter is capped at 99 so it always fits the two digit images. Clicks at the
        ' cap are ignored.
        Try
            If iCountMin = 99 Then
                Exit Sub
            End If

            iCountMin = iCountMin + 1
            ' Zero-padding to two characters lets Left and Right pick the tens and ones digit. For
            ' example, 7 becomes "07", so the images at index 0 and index 7 are shown.
            strMin = CStr(iCountMin).PadLeft(2, "0")

            ' imgCountNum is indexed by a single digit, 0 to 9, so each label gets one digit
            ' image.
            Me.lblMin10.Image = Me.imgCountNum(CInt(Strings.Left(Me.strMin, 1)))
            Me.lblMin1.Image = Me.imgCountNum(CInt(Strings.Right(Me.strMin, 1)))
        Catch exError As Exception
            Call ErrorReports("알리미벨:lblMinUP_Click", exError.Message, exError.StackTrace)
        End Try
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '■ 발생 이벤트 : lblMinDOWN_Click
    '■ 처      리 : 분--
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub lblMinDOWN_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs _
            ) Handles lblMinDOWN.Click
        ' Clicks at zero are ignored, so the minute count never goes negative and the digit
        ' lookups stay in range.
        Try
            If iCountMin = 0 Then
                Exit Sub
            End If

            iCountMin = iCountMin - 1
            strMin = CStr(iCountMin).PadLeft(2, "0")

            Me.lblMin10.Image = Me.imgCountNum(CInt(Strings.Left(Me.strMin, 1)))
            Me.lblMin1.Image = Me.imgCountNum(CInt(Strings.Right(Me.strMin, 1)))
        Catch exError As Exception
            Call ErrorReports("알리미벨:lblMinDOWN_Click", exError.Message, exError.StackTrace)
        End Try
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '■ 발생 이벤트 : lblSecUP_Click
    '■ 처      리 : 초++
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub lblSecUP_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs _
            ) Handles lblSecUP.Click
        ' Seconds are capped at 59, so the tens digit never exceeds 5.
        Try
            If iCountSec = 59 Then
                Exit Sub
            End If

            iCountSec = iCountSec + 1
            strSec = CStr(iCountSec).PadLeft(2, "0")

            Me.lblSec10.Image = Me.imgCountNum(CInt(Strings.Left(Me.strSec, 1)))
            Me.lblSec1.Image = Me.imgCountNum(CInt(Strings.Right(Me.strSec, 1)))
        Catch exError As Exception
            Call ErrorReports("알리미벨:lblSecUP_Click", exError.Message, exError.StackTrace)
        End Try
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '■ 발생 이벤트 : lblSecDOWN_Click
    '■ 처      리 : 초--
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub lblSecDOWN_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs _
            ) Handles lblSecDOWN.Click
        ' Stops at zero. Seconds do not borrow from minutes here, unlike in Timer2_Tick.
        Try
            If iCountSec = 0 Then
                Exit Sub
            End If

            iCountSec = iCountSec - 1
            strSec = CStr(iCountSec).PadLeft(2, "0")

            Me.lblSec10.Image = Me.imgCountNum(CInt(Strings.Left(Me.strSec, 1)))
            Me.lblSec1.Image = Me.imgCountNum(CInt(Strings.Right(Me.strSec, 1)))
        Catch exError As Exception
            Call ErrorReports("알리미벨:lblSecDOWN_Click", exError.Message, exError.StackTrace)
        End Try
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '■ 발생 이벤트 : btnCountStart_Click
    '■ 처      리 : Timer 시작 또는 정지
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub btnCountStart_Click( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs _
            ) Handles lblCountStart.Click
        ' A zero duration is rejected, so the timer cannot start and fire the alarm immediately.
        Try
            If iCountMin = 0 And iCountSec = 0 Then
                Exit Sub
            End If

            ' The caption doubles as the running state: "시작" means stopped and "정지" means running.
            If lblCountStart.Text = "시작" Then
                ' The alarm sound plays once on start and again when the countdown ends.
                PlayerPlayZalmeria()
                lblCountStart.Text = "정지"
                ' The arrows and reset are disabled while running, so only Timer2_Tick changes the
                ' counters during a countdown.
                lblMinUP.Enabled = False
                lblMinDOWN.Enabled = False
                lblSecUP.Enabled = False
                lblSecDOWN.Enabled = False
                btnCountReset.Enabled = False

                Me.Timer2.Start()
            Else
                ' Stopping pauses the countdown. The remaining minutes and seconds are kept, and
                ' pressing start again resumes from them.
                lblCountStart.Text = "시작"
                lblMinUP.Enabled = True
                lblMinDOWN.Enabled = True
                lblSecUP.Enabled = True
                lblSecDOWN.Enabled = True
                btnCountReset.Enabled = True

                Me.Timer2.Stop()
            End If
        Catch exError As Exception
            Call ErrorReports("알리미벨:btnCountStart_Click", exError.Message, exError.StackTrace)
        End Try
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '■ 발생 이벤트 : btnCountReset_Click
    '■ 처      리 : 초기화
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub btnCountReset_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs _
       ) Handles btnCountReset.Click
        ' No Try here. It is reachable only while stopped, because starting disables
        ' btnCountReset. The string fields are emptied and are refilled by the next arrow click or
        ' tick.
        iCountMin = 0
        iCountSec = 0
        strMin = String.Empty
        strSec = String.Empty

        Me.lblMin10.Image = Me.imgCountNum(0)
        Me.lblMin1.Image = Me.imgCountNum(0)
        Me.lblSec10.Image = Me.imgCountNum(0)
        Me.lblSec1.Image = Me.imgCountNum(0)
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '■ 발생 이벤트 : Timer2_Tick
    '■ 처      리 : 인터벌 발생 (매 초)
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub Timer2_Tick( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs _
            ) Handles Timer2.Tick
        ' The zero check runs before decrementing. For example, from 00:01 one tick shows 00:00,
        ' and the following tick plays the alarm and stops.
        Try
            If iCountMin = 0 And iCountSec = 0 Then
                ' This branch restores the stopped state: caption, enabled adjusters, cleared
                ' counters, then Timer2.Stop. Exit Sub prevents a decrement to −1.
                PlayerPlayZalmeria()
                lblCountStart.Text = "시작"
                lblMinUP.Enabled = True
                lblMinDOWN.Enabled = True
                lblSecUP.Enabled = True
                lblSecDOWN.Enabled = True
                btnCountReset.Enabled = True

                iCountMin = 0
                iCountSec = 0
                strMin = String.Empty
                strSec = String.Empty

                Me.Timer2.Stop()
                Exit Sub
            End If
            ' The decrement borrows a minute when seconds underflow. For example, 01:00 becomes
            ' minute 0 and second 59, displayed as "00" and "59".
            iCountSec = iCountSec - 1
            If iCountSec = -1 Then
                iCountMin = iCountMin - 1
                iCountSec = 59
            End If
            strSec = CStr(iCountSec).PadLeft(2, "0")
            strMin = CStr(iCountMin).PadLeft(2, "0")

            ' All four digit images are redrawn on each tick, because a borrow changes both minute
            ' and second digits.
            Me.lblSec10.Image = Me.imgCountNum(CInt(Strings.Left(Me.strSec, 1)))
            Me.lblSec1.Image = Me.imgCountNum(CInt(Strings.Right(Me.strSec, 1)))
            Me.lblMin10.Image = Me.imgCountNum(CInt(Strings.Left(Me.strMin, 1)))
            Me.lblMin1.Image = Me.imgCountNum(CInt(Strings.Right(Me.strMin, 1)))
        Catch exError As Exception
            ' The location text passed to ErrorReports names the handler, so reports from each
            ' event can be told apart.
            Call ErrorReports("알리미벨:Timer2_Tick", exError.Message, exError.StackTrace)
        End Try
    End Sub

    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '■ 함수명   : PlayerPlayZalmeria
    '■ 처      리 : 알리미 벨소리 출력
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub PlayerPlayZalmeria()
        ' Both start and expiry call this wrapper, so they play the same file, ZalmeriaFilename.
        Call PlayerPlay(ZalmeriaFilename)
    End Sub
#End Region

#Region "BTN FORM EVENT"
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    '■ 발생 이벤트 : btnBillList_Click
    '■ 처      리 : 고지서 열람
    '■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■■
    Private Sub btnBillList_Click( _
               ByVal sender As System.Object, _
               ByVal e As System.EventArgs _
               ) Handles btnBillList.Click

        ' VARS_COMPANY_CODE is passed to the dialog's constructor. Using disposes the dialog after
        ' ShowDialog returns, whether it closed normally or threw.
        Using frmBL As New frmBillList(VARS_COMPANY_CODE)
            Try
                ' ShowDialog blocks this form until the bill list closes.
                Call frmBL.ShowDialog()
            Catch exError As Exception
                ' Errors raised while the dialog is shown are reported under the main form's
                ' caption.
                Call ErrorReports(Me.Text, exError.Message, exError.StackTrace)
            End Try
        End Using
    End Sub

#End Region

End Class
