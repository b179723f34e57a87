' Collects an advertising inquiry from six text boxes, refuses it while any box is empty, and
' saves it through a stored procedure. On success the form's DialogResult becomes OK, which closes
' it when shown modally; on a database error the message is shown and the form stays open for
' another try.
Imports System.Data.SqlClient

Public Class frmAdverHelp

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Checks run in field order and stop at the first empty box, so one warning appears per
        ' click; text of only spaces passes, because only Length is tested.
        If txtClientCompany.Text.Length = 0 Then
            MsgBox("회사/학원명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtClientName.Text.Length = 0 Then
            MsgBox("담당자명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtHomepageURL.Text.Length = 0 Then
            MsgBox("홈페이지 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtTel.Text.Length = 0 Then
            MsgBox("전화번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtEmail.Text.Length = 0 Then
            MsgBox("이메일 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtContents.Text.Length = 0 Then
            MsgBox("내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim sqlConn As New SqlConnection(DBCONN.SqlConnectionString())
        Dim sqlCmd As SqlClient.SqlCommand = sqlConn.CreateCommand

        ' Opening the connection inside Try lets a connection failure reach the same Catch as a
        ' failed insert.
        Try
            Me.Cursor = Cursors.WaitCursor
            sqlConn.Open()
            With sqlCmd
                .CommandType = CommandType.StoredProcedure
                .CommandText = "SP_ZALMERIA_ADVERHELP_INSERT"
                With .Parameters
                    .Clear()
                    .Add("@ClientCompany", SqlDbType.VarChar).Value = txtClientCompany.Text
                    .Add("@ClientName", SqlDbType.VarChar).Value = txtClientName.Text
                    .Add("@HomepageURL", SqlDbType.VarChar).Value = txtHomepageURL.Text
                    .Add("@Tel", SqlDbType.VarChar).Value = txtTel.Text
                    .Add("@Email", SqlDbType.VarChar).Value = txtEmail.Text
                    .Add("@Contents", SqlDbType.VarChar).Value = txtContents.Text
                End With
                .ExecuteNonQuery()
            End With
            MsgBox("광고 문의가 접수되었습니다. 감사합니다.", MsgBoxStyle.Information)
            ' Set only after ExecuteNonQuery returns, so a failed insert leaves the dialog open.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        Finally
            ' Runs on both paths, restoring the normal cursor after the wait cursor.
            sqlConn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
