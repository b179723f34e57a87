Imports System.Data.OleDb

''' <summary>
''' Loads one TB_TimeTable row, chosen by Idx, into a time picker, start/end radio buttons and a
''' bell combo filled from TB_BellDiv, and saves the edits with an UPDATE. Load must fill the combo
''' before reading the row, so that fnCodeToComboIndex can match the stored BellDivIdx against its
''' items. Each handler opens the shared connection, clears and refills the one command's
''' parameters, and closes the connection in Finally. DialogResult becomes OK only after the UPDATE
''' succeeds; on any error it is reported and left unset.
''' </summary>
Public Class frmZalmeriaScheduleModify

    ''' <summary>
    ''' One connection and command serve the whole form, as in frmZalmeriaScheduleAdd.
    ''' </summary>
    Dim strConn As New OleDb.OleDbConnection(ConnectionString)
    Dim cmdSQL As OleDbCommand = strConn.CreateCommand
    Dim dr As OleDbDataReader

    ''' <summary>
    ''' The TableIdx of the TB_TimeTable row to modify; the caller sets it before showing the form.
    ''' </summary>
    Public Idx As Integer = 0

    Private Sub frmZalmeriaScheduleModify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()
            cmdSQL.CommandText = "SELECT BellDivIdx, BellName FROM TB_BellDiv "
            dr = cmdSQL.ExecuteReader
            cboBell.Items.Clear()
            Do While dr.Read
                cboBell.Items.Add(New clsMyList(dr("BellName"), dr("BellDivIdx")))
            Loop
            dr.Close()

            cmdSQL.CommandText = "SELECT TableTime, StartOrStop, BellDivIdx FROM TB_TimeTable WHERE TableIdx=@Idx "
            With cmdSQL.Parameters
                .Clear()
                .Add("@Idx", OleDbType.Integer).Value = Idx
            End With
            dr = cmdSQL.ExecuteReader
            ' If no row has this Idx, for example when the caller left it at 0, the controls keep
            ' their designer values.
            If dr.Read Then
                ' Only the hour and minute of TableTime survive, placed on today's date, so a
                ' stored 08:40:30 shows as today 08:40.
                dtpTime.Value = Now.ToShortDateString & " " & CType(dr("TableTime"), Date).ToString("HH:mm")
                ' Both buttons are set from the one flag, so exactly one ends up checked.
                rdoStart.Checked = dr("StartOrStop")
                rdoEnd.Checked = Not dr("StartOrStop")
                cboBell.SelectedIndex = fnCodeToComboIndex(cboBell, dr("BellDivIdx"))
            End If
            dr.Close()
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If cboBell.SelectedItem Is Nothing Then
            MsgBox("벨 소리를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()
            ' OleDb binds parameters by position, so they are added in the order of the statement.
            cmdSQL.CommandText = "UPDATE TB_TimeTable SET TableTime=@TableTime, StartOrStop=@StartOrStop, BellDivIdx=@BellDivIdx WHERE TableIdx=@Idx "
            With cmdSQL.Parameters
                .Clear()
                ' The full picker value is saved, including today's date and any seconds it holds.
                .Add("@TableTime", OleDbType.Date).Value = dtpTime.Value
                .Add("@StartOrStop", OleDbType.Boolean).Value = rdoStart.Checked
                ' CodeData is read from a clsMyList item built in Load, so it carries a BellDivIdx
                ' value from TB_BellDiv.
                .Add("@BellDivIdx", OleDbType.Integer).Value = CType(cboBell.SelectedItem, clsMyList).CodeData
                .Add("@Idx", OleDbType.Integer).Value = Idx
            End With
            cmdSQL.ExecuteNonQuery()

            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
