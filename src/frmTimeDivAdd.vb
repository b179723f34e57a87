' Dialog for adding a TB_TimeDiv title or renaming an existing one; its handlers share one
' connection and command. The caller sets TimeDiv before showing it: zero means insert, and a
' positive index means edit, in which case Load fills the text box with the current title. OK
' rejects blank or duplicate titles, then writes the row and returns DialogResult.OK. On failure
' the error goes to ErrorReports and the dialog stays open.
Option Explicit On
Option Strict On
Imports System.Data.OleDb
Public Class frmTimeDivAdd
    Private strConn As New OleDbConnection(DBCONN.ConnectionString())
    Private cmdSQL As OleDbCommand = strConn.CreateCommand()
    Private dr As OleDbDataReader
    ''' <summary>
    ''' Index of the row being edited; zero or a negative value selects insert mode.
    ''' </summary>
    Public TimeDiv As Integer = 0

    Private Sub frmTimeDivAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If TimeDiv > 0 Then
            Try
                Me.Cursor = Cursors.WaitCursor
                strConn.Open()
                cmdSQL.CommandText = "SELECT TimeDivTitle FROM TB_TimeDiv WHERE TimeDivIdx=@TimeDiv "
                With cmdSQL.Parameters
                    .Clear()
                    .Add("@TimeDiv", OleDbType.Integer).Value = TimeDiv
                End With
                txtTimeDiv.Text = cmdSQL.ExecuteScalar().ToString
            Catch ex As Exception
                ErrorReports(Me.Text, ex.Message, ex.StackTrace)
            Finally
                strConn.Close()
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If txtTimeDiv.Text.Trim.Length = 0 Then
            MsgBox("저장할 구성 명칭을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtTimeDiv.Focus()
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()
            ' OleDb binds parameters by position, so the title is added before the index to match
            ' the order in which every query here uses them.
            With cmdSQL.Parameters
                .Clear()
                .Add("@TimeDivTitle", OleDbType.VarChar).Value = txtTimeDiv.Text
                If TimeDiv > 0 Then .Add("@TimeDiv", OleDbType.Integer).Value = TimeDiv
            End With

            'check..
            If TimeDiv > 0 Then
                ' Excluding the row's own index lets an edit save its current title unchanged.
                cmdSQL.CommandText = "SELECT COUNT(*) FROM TB_TimeDiv WHERE TimeDivTitle=@TimeDivTitle AND TimeDivIdx<>@TimeDiv "
            Else
                cmdSQL.CommandText = "SELECT COUNT(*) FROM TB_TimeDiv WHERE TimeDivTitle=@TimeDivTitle "
            End If
            If CInt(cmdSQL.ExecuteScalar().ToString) > 0 Then
                MsgBox("이미 등록된 구성 명칭입니다. 다른 명칭을 입력하여 주세요.", MsgBoxStyle.Exclamation)
                txtTimeDiv.Focus()
                ' Leaving here still runs Finally, which closes the connection and restores the
                ' cursor.
                Exit Sub
            End If


            If TimeDiv > 0 Then
                cmdSQL.CommandText = "UPDATE TB_TimeDiv SET TimeDivTitle=@TimeDivTitle WHERE TimeDivIdx=@TimeDiv "
            Else
                cmdSQL.CommandText = "INSERT INTO TB_TimeDiv(TimeDivTitle) VALUES(@TimeDivTitle) "
            End If

            cmdSQL.ExecuteNonQuery()

            ' This is set only after the write succeeds; setting it on a modal dialog also closes
            ' it.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Sub
End Class
