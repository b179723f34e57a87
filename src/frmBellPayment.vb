' Records a bell purchase and sends the buyer to a web payment page, using a count, a price and a
' semicolon-separated list of bell ids passed to the constructor. The OK handler validates the
' name and asks for confirmation. It then calls one stored procedure to create the payment, which
' returns an order index. With that index it inserts one row per bell id, then opens Internet
' Explorer on the payment request. Both procedure calls share one connection and one command held
' in fields, so each call clears the parameters before adding its own.
Imports System.Data.SqlClient
Imports NControlLibrary3

Public Class frmBellPayment

    Dim strSqlConn  As New SqlConnection(DBCONN.SqlConnectionString())
    Dim strSqlCmd   As SqlCommand = strSqlConn.CreateCommand
    Dim dr          As SqlDataReader

    Dim BellCount   As Integer = 0
    Dim BellPrice   As Integer = 0
    Dim BellFileIdx As String = ""

    Dim OrderIdx    As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal InBellCount As Integer, ByVal InBellPrice As Integer, ByVal InBellFileIdx As String)
        InitializeComponent()
        BellCount = InBellCount
        BellPrice = InBellPrice
        BellFileIdx = InBellFileIdx
    End Sub

    Private Sub frmBellPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtBellBuyCount.Text = CStr(BellCount) & "개"
        txtBellBuyPrice.Text = DF.fnFormatComma(CStr(BellPrice)) & "원"
    End Sub


    ''' <summary>
    ''' One handler serves all three radio buttons; only the second payment option enables the two
    ''' SSN boxes.
    ''' </summary>
    Private Sub rdoPayDiv1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoPayDiv1.CheckedChanged, rdoPayDiv2.CheckedChanged, rdoPayDiv3.CheckedChanged
        If rdoPayDiv1.Checked = True Then
            txtBuyerName.Enabled = True
            txtBuyerSsn1.Enabled = False
            txtBuyerSsn2.Enabled = False
        ElseIf rdoPayDiv2.Checked = True Then
            txtBuyerName.Enabled = True
            txtBuyerSsn1.Enabled = True
            txtBuyerSsn2.Enabled = True
        ElseIf rdoPayDiv3.Checked = True Then
            txtBuyerName.Enabled = True
            txtBuyerSsn1.Enabled = False
            txtBuyerSsn2.Enabled = False
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtBuyerName.Text.Trim.Length = 0 Then
            MsgBox("입금자의 성함을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtBuyerName.Focus()
            Exit Sub
        End If

        If MsgBox("정말로 결제를 하시겠습니까?" & vbCrLf & _
                  "(컨텐츠의 특성상 결제 후 환불이 불가능합니다.)" _
                , MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub

        ' The button is not re-enabled anywhere in this method, so the form cannot submit a second
        ' order.
        btnOK.Enabled = False

        Try
            Me.Cursor = Cursors.WaitCursor

            strSqlConn.Open()
            strSqlCmd.CommandType = CommandType.StoredProcedure
            strSqlCmd.CommandText = "SP_TALRILIN_PAYMENT_INSERT"
            With strSqlCmd.Parameters
                .Clear()
                .Add("@Mobile", SqlDbType.VarChar).Value = My.Settings.ACADEMY_MOBILE
                ' The order id is "BELL_" followed by the 14-digit local time, so two orders
                ' placed in the same second get the same id.
                .Add("@OrderId", SqlDbType.VarChar).Value = "BELL_" & Now.ToString("yyyyMMddHHmmss")

                .Add("@OrderPrice", SqlDbType.Int).Value = BellPrice
                .Add("@BuyerName", SqlDbType.VarChar).Value = txtBuyerName.Text
                ' Both SSN parts are sent joined even when their boxes are disabled, so whatever
                ' text they hold is still passed.
                .Add("@BuyerSsn", SqlDbType.VarChar).Value = txtBuyerSsn1.Text & txtBuyerSsn2.Text
            End With

            ' A positive result is the new payment index, -1 means the mobile number is not a
            ' registered user, and 0 does nothing.
            OrderIdx = CInt(strSqlCmd.ExecuteScalar)

            Select Case OrderIdx
                Case Is > 0
                strSqlCmd.CommandType = CommandType.StoredProcedure
                strSqlCmd.CommandText = "SP_TALRILIN_PAYMENT_BELLS_INSERT"
                    With strSqlCmd.Parameters
                        .Clear()
                        .Add("@PayIdx", SqlDbType.Int).Value = OrderIdx
                        ' The @BellIdx parameter is added once here, and the loop below only
                        ' overwrites its value.
                        .Add("@BellIdx", SqlDbType.Int).Value = 0
                    End With


                    Dim BuyBellIdx As Integer

                    ' Each piece is converted to Integer when it is assigned, so "3;7" runs the
                    ' insert twice, with 3 and 7.
                    For Each BuyBellIdx In BellFileIdx.Split(";"c)
                    strSqlCmd.Parameters("@BellIdx").Value = BuyBellIdx
                    strSqlCmd.ExecuteNonQuery()
                Next

                Dim PayMethod As String = ""
                Dim PayLink As String = ""


                ' Maps the checked radio button to a method code; if none is checked, the code
                ' stays empty.
                If rdoPayDiv1.Checked = True Then
                    PayMethod = "C"
                ElseIf rdoPayDiv2.Checked = True Then
                    PayMethod = "O"
                ElseIf rdoPayDiv3.Checked = True Then
                    PayMethod = "P"
                End If

                PayLink = "http://www.pay-service.example/PayService/PG/PayReq.asp?Idx=" & CStr(OrderIdx) & "&PayDiv=B&PayMethod=" & PayMethod

                Try
                    Dim ie As Object = CreateObject("InternetExplorer.Application")
                    ie.Navigate2(PayLink)
                    ie.Visible = True
                    ' Exit Sub still runs the outer Finally, so the connection is closed and the
                    ' cursor restored.
                    Exit Sub

                Catch ex As Exception
                    ErrorReports(Me.Text, ex.Message, ex.StackTrace)
                    Exit Sub
                End Try
                Case -1
                    MsgBox("등록되지 않은 사용자로 결제가 불가능합니다.", MsgBoxStyle.Exclamation)

                Case 0
                End Select

        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)

        Finally
            ' Runs on every path, including the early exits and the errors caught above.
            strSqlConn.Close()
            Me.Cursor = Cursors.Default
        End Try


    End Sub


End Class
