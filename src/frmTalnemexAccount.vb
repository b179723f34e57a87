' Loads bank accounts from a stored procedure into a list view when the form opens, lets the user
' open a bank's homepage, and exposes the chosen bank name, account number and owner through three
' getter functions. Each selection change copies the selected row's first three columns into the
' private fields. OK closes with DialogResult.OK only after a bank name has been captured, so
' callers should read the getters after that result.
Imports System.Data.SqlClient
Imports NControlLibrary3
Imports NControlLibrary3.DF
Public Class frmTalnemexAccount
    Private strSelectedBankName As String = String.Empty
    Private strSelectedAccount As String = String.Empty
    Private strSelectedBankOwner As String = String.Empty
    ''' <summary>
    ''' One connection and command are created per form instance; Load opens the connection and
    ''' closes it again in its Finally block.
    ''' </summary>
    Private strConn As New SqlClient.SqlConnection(DBCONN.SqlTalriLinConnectionString)
    Private cmdSQL As SqlClient.SqlCommand = strConn.CreateCommand
    Private dr As SqlClient.SqlDataReader
    Public Function fnGetBankName() As String
        Return strSelectedBankName
    End Function
    Public Function fnGetAccount() As String
        Return strSelectedAccount
    End Function
    Public Function fnGetBankOwner() As String
        Return strSelectedBankOwner
    End Function
    Private Sub frmTalnemexAccount_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()
            cmdSQL.CommandType = CommandType.StoredProcedure
            cmdSQL.CommandText = "SP_TALRILIN_ACCOUNT_SELECT"
            dr = cmdSQL.ExecuteReader()
            If dr.HasRows Then
                Do While dr.Read
                    ' Column order (bank name, account, owner, homepage) is what the index-based
                    ' lookups in the click and selection handlers depend on.
                    With lvBankList.Items.Add(dr("BankName"), dr("ImageIndex"))
                        ' Turning this off lets the account subitem keep its own colors and bold
                        ' font instead of the item's style.
                        .UseItemStyleForSubItems = False
                        .SubItems.Add(dr("AccountNumber"), Color.Black, Color.White, New Font("굴림", 12, FontStyle.Bold))
                        .SubItems.Add(dr("BankOwner"))
                        .SubItems.Add(dr("Homepage"))
                    End With
                Loop
            End If
            dr.Close()
        Catch ex As Exception
            ErrorReports("알림이벨:frmTalnemexAccount_Load", ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnBanking_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBanking.Click
        If lvBankList.SelectedItems.Count = 0 Then
            MsgBox("은행을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            ' Subitem 3 holds the homepage value added during Load.
            fnViewWebPage(lvBankList.SelectedItems(0).SubItems(3).Text)
        Catch ex As Exception
            ErrorReports("알림이벨:btnBanking_Click", ex.Message, ex.StackTrace)
        End Try
    End Sub
    Private Sub btnOk_Click(ByVal sender As Object, ByVal _
        e As EventArgs) Handles btnOk.Click
        ' This stays empty until a row has been selected at least once.
        If strSelectedBankName.Length = 0 Then
            MsgBox("입금을 원하는 은행을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        DialogResult = DialogResult.OK
    End Sub
    Private Sub lvBankList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvBankList.SelectedIndexChanged
        ' Deselecting also raises this event; exiting here keeps the last chosen values, so OK
        ' still passes after the selection is cleared.
        If lvBankList.SelectedItems.Count = 0 Then Exit Sub
        Try
            strSelectedBankName = lvBankList.SelectedItems(0).SubItems(0).Text
            strSelectedAccount = lvBankList.SelectedItems(0).SubItems(1).Text
            strSelectedBankOwner = lvBankList.SelectedItems(0).SubItems(2).Text
        Catch ex As Exception
            ErrorReports("알림이벨:lvBankList_SelectedIndexChanged", ex.Message, ex.StackTrace)
        End Try
    End Sub
End Class
