Imports System.IO

Public Class frmZalmeriaStarter

    ''' <summary>
    ''' MAIN's data-file check: closes with OK when the schedule file exists, and tells the user and
    ''' closes with Cancel when it does not.
    ''' </summary>
    Private Sub frmZalmeriaStarter_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If File.Exists(DBCONN.dbconnServer) Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            MsgBox("알리미벨 데이터 파일을 찾을 수 없습니다." & vbCrLf & DBCONN.dbconnServer, MsgBoxStyle.Critical)
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub
End Class
