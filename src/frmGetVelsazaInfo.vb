' Form for entering a user ID and password. On load it selects the first subject-time entry. The
' authenticate button is enabled only while both credential boxes contain text. OK asks a yes/no
' question before going further. Database connections and commands are created with each form
' instance from DBCONN strings.
Option Strict Off
Option Explicit On

Imports System
Imports System.Math
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports NControlLibrary3

Public Class frmGetVelsazaInfo
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The command on the next line is bound to this SQL connection when the form is constructed.
    ''' </summary>
    Dim strSqlConn As New System.Data.SqlClient.SqlConnection(DBCONN.SqlConnectionString())
    Dim strSqlCmd As SqlClient.SqlCommand = strSqlConn.CreateCommand
    Dim dr As SqlDataReader

    Dim strConn As New System.Data.OleDb.OleDbConnection(DBCONN.ConnectionString())
    Dim cmdSQL As OleDbCommand = strConn.CreateCommand

    ''' <summary>
    ''' Declared with upper bound 100, so it has 101 slots, indexes 0 through 100.
    ''' </summary>
    Dim TimeData(100) As String
    Public TimeDiv As Integer = 0


    Private Sub frmGetVelsazaInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Index 0 needs the combo to hold at least one item, or setting it throws.
        cboSubjectTime.SelectedIndex = 0

    End Sub

    Private Sub btnAcaAuth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcaAuth.Click

    End Sub



    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Answering No leaves the handler at once; Yes falls through.
        If MsgBox("시간표 정보를 에듀그램의 시간 설정으로 변경하겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Both text boxes share this handler, so the button state is rechecked whichever box changes.
    ''' For example, ID "a" with an empty password leaves the button disabled.
    ''' </summary>
    Private Sub txtUserID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserID.TextChanged, txtUserPwd.TextChanged
        If Me.txtUserID.Text.Length > 0 And Me.txtUserPwd.Text.Length > 0 Then
            Me.btnAcaAuth.Enabled = True
        Else
            Me.btnAcaAuth.Enabled = False
        End If
    End Sub


End Class
