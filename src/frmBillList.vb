' Loads one admin code's fee and payment records through a stored procedure and shows them in a
' list view, one row per record with status, plan, amount, payment method, payer, bank, pay date,
' raw plan code and tax-invoice columns. The form load, the refresh button and an OK result from
' the payment dialog all run the same reload method. The connection, command, adapter and table
' are form fields reused by every reload, so each reload clears parameters and table before
' refilling them.
Imports System.Data.SqlClient
Imports System.Data
Imports NControlLibrary3
Imports NControlLibrary3.NControlButtons
Imports NControlLibrary3.NControlTextBoxes
Imports NControlLibrary3.NControlComboBoxes
Imports NControlLibrary3.VistaControls
Public Class frmBillList

#Region " Windows 양식 디자이너에서 생성한 코드 "

    ''' <summary>
    ''' The admin code passed here is kept for every reload; an empty code makes loading and
    ''' refreshing leave the list untouched.
    ''' </summary>
    Public Sub New(ByVal inAdminCode As String)
        MyBase.New()

        'Windows 양식 디자이너에 필요합니다.
        InitializeComponent()

        strAdminCode = inAdminCode

    End Sub

#End Region

#Region "컨트롤 이벤트 핸들러: 폼 로드시, 버튼 클릭시, 그리드뷰 선택시 처리하는 경우에 사용"

#Region "폼 로드시: 처리하는 경우에 사용"

    Private Sub frmBillList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        fnUpdateInfo_User_Fee(strAdminCode, Me.lvList)
    End Sub

#End Region

#Region "화면 설정 또는 기타 조회 버튼: 버튼 클릭시 처리하는 경우에 사용"

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        fnUpdateInfo_User_Fee(strAdminCode, Me.lvList)
    End Sub

#End Region

#Region "그리드뷰 클릭시"

    Private Sub btnBill_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBill.Click
        Dim frmOpen As New frmPayAdd

        ' The list is reloaded only when the dialog closes with OK; any other result leaves it as
        ' it was.
        If frmOpen.ShowDialog() = Windows.Forms.DialogResult.OK Then
            fnUpdateInfo_User_Fee(strAdminCode, Me.lvList)
        End If
        frmOpen.Dispose()
    End Sub

#End Region

#End Region

#Region "폼 변수 선언"

    Private strAdminCode As String = String.Empty

    ''' <summary>
    ''' These four objects live as long as the form and are shared by every reload, which is why
    ''' parameters and table are cleared on each call.
    ''' </summary>
    Private strConn As SqlConnection = New SqlConnection(DBCONN.SqlTalriLinConnectionString)
    Private cmdSQL As SqlCommand = strConn.CreateCommand
    Private da As New SqlDataAdapter
    Private dtDataTable As New DataTable

#End Region

    Private Sub fnUpdateInfo_User_Fee(ByVal strAdminCodeKey As String, ByVal lvListItem As VistaControls.VistaList)

        ' An empty key returns before any query, while Nothing would throw on Length here.
        If strAdminCodeKey.Length = 0 Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor

            cmdSQL.CommandType = CommandType.StoredProcedure
            cmdSQL.CommandText = "PJ_TalriLin..SP_TALRILIN_SELECT_FEE_LIST"

            With cmdSQL.Parameters
                ' The command is reused, so old parameters must go or @AdminCode would be added
                ' twice.
                .Clear()
                .Add("@AdminCode", SqlDbType.VarChar).Value = strAdminCodeKey
            End With

            da.SelectCommand = cmdSQL

            ' Without clearing, every reload would append to the rows of the last one.
            dtDataTable.Clear()
            strConn.Open()
            da.Fill(dtDataTable)

        Catch ex As Exception
            ' Errors are reported and the list is still rebuilt below from whatever the table
            ' holds.
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            Me.Cursor = Cursors.Default
            strConn.Close()
        End Try

        Try
            lvListItem.BeginUpdate()
            lvListItem.Items.Clear()

            If dtDataTable.Rows.Count > 0 Then
                Dim drDataRow As DataRow
                Dim lvItem As ListViewItem

                For Each drDataRow In dtDataTable.Rows
                    lvItem = lvListItem.Items.Add(DF.fnFormatDate(drDataRow("RegDate"), DF.DateFormat.fmYYYY_MM_DD_HH24_MI), 0)
                    ' Needed so the per-cell colours set below show instead of the row style.
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = drDataRow("Idx")

                    ' A null PayDate marks the payment as waiting; any date marks it complete.
                    If IsDBNull(drDataRow("PayDate")) = True Then
                        lvItem.SubItems.Add("입금대기").ForeColor = Color.Green
                    Else
                        lvItem.SubItems.Add("입금완료").ForeColor = Color.Blue
                    End If

                    ' A code other than A, B or C adds no cell, so the cells after it move one
                    ' column left.
                    Select Case drDataRow("RentalDiv").ToString()
                        Case "A"
                            lvItem.SubItems.Add("1개월(30일) 이용권")
                        Case "B"
                            lvItem.SubItems.Add("3개월(90일) 이용권")
                        Case "C"
                            lvItem.SubItems.Add("6개월(180일) 이용권")
                    End Select

                    lvItem.SubItems.Add(DF.fnFormatComma(drDataRow("PayAmount")))

                    Select Case drDataRow("PayDiv").ToString()
                        Case "A"
                            lvItem.SubItems.Add("신용카드")
                        Case "B"
                            lvItem.SubItems.Add("실시간 계좌")
                        Case "C"
                            lvItem.SubItems.Add("휴대전화")
                        Case "D"
                            lvItem.SubItems.Add("무통장 입금")
                    End Select

                    lvItem.SubItems.Add(drDataRow("PayName").ToString())
                    lvItem.SubItems.Add(drDataRow("PayBank").ToString())

                    If IsDBNull(drDataRow("PayDate")) = True Then
                        lvItem.SubItems.Add("")
                    Else
                        lvItem.SubItems.Add(drDataRow("PayDate"))
                    End If

                    ' The raw plan code is kept in its own column beside its display text.
                    lvItem.SubItems.Add(drDataRow("RentalDiv"))

                    ' The tax-invoice column is filled only for payment code D; other codes get a
                    ' blank cell to keep the column count.
                    If drDataRow("PayDiv") = "D" Then
                        If CBool(drDataRow("TaxTF")) Then
                            lvItem.SubItems.Add("발급").ForeColor = Color.Blue
                        Else
                            lvItem.SubItems.Add("미발급").ForeColor = Color.Red
                        End If
                    Else
                        lvItem.SubItems.Add("")
                    End If
                Next
            End If

        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            ' Run in Finally so the list repaints even when filling it fails.
            lvListItem.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
