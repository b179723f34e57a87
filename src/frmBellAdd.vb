' Dialog for adding or editing one bell record (a name plus a sound file path) in the TB_BellDiv
' table. BellDivIdx selects the mode: 0 means a new record, and a positive value means the Load
' handler first fills the text boxes from that row. All handlers share one connection and command
' object, each opening it and closing it again in a Finally block. On a successful save, OK sets
' DialogResult so the caller can tell the record was written.
Imports System
Imports System.Drawing.Font
Imports System.Drawing.FontStyle

Public Class frmBellAdd
#Region " Windows Form 디자이너에서 생성한 코드 "

    Public Sub New()
        MyBase.New()

        '이 호출은 Windows Form 디자이너에 필요합니다.
        InitializeComponent()

    End Sub

#End Region

#Region " COMMON DB "
  Dim strConn As New OleDb.OleDbConnection(DBCONN.ConnectionString())
  Dim cmdSQL As OleDb.OleDbCommand = strConn.CreateCommand
  Dim dr As OleDb.OleDbDataReader

  ''' <summary>
  ''' Must be set before the form loads, because the Load handler reads it only once; 0 selects
  ''' insert mode and any positive value selects update mode.
  ''' </summary>
  Public BellDivIdx As Integer = 0
#End Region

  '------------------------------------------------------------------------
  ' PRIVATE CONTROL 
  '------------------------------------------------------------------------
  Private Sub frmBellAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    If BellDivIdx > 0 Then
      Try
        Me.Cursor = Cursors.WaitCursor
        strConn.Open()

        cmdSQL.CommandText = "SELECT BellName, FileName FROM TB_BellDiv WHERE BellDivIdx=@BellDivIdx "
        With cmdSQL.Parameters
          .Clear()
          ' OleDb binds parameters by position, not by name, so the order of the Add calls must
          ' match the order of the placeholders in the SQL.
          .Add("@BellDivIdx", OleDb.OleDbType.Integer).Value = BellDivIdx
        End With
        dr = cmdSQL.ExecuteReader
        If dr.HasRows = True Then
          Do Until dr.Read = False
            Me.txtBellName.Text = dr.Item("BellName")
            Me.txtFileName.Text = dr.Item("FileName")

            ' The row with index 1 keeps its name fixed: only its file can be changed.
            If BellDivIdx = 1 Then Me.txtBellName.Enabled = False
          Loop
        End If
        dr.Close()
      Catch ex As Exception
        Call COMMONFUNC.ErrorReports(Me.Text, ex.Message, ex.StackTrace)
      Finally
        strConn.Close()
        Me.Cursor = Cursors.Default
      End Try
    End If
  End Sub

  Private Sub btnFileSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFileSearch.Click
    Try
      ' The dialog starts in the Sound folder under the program's directory, but the full chosen
      ' path is stored.
      Me.openBell.InitialDirectory = Application.StartupPath & "\Sound\"

      If openBell.ShowDialog = DialogResult.OK Then
        Me.txtFileName.Text = openBell.FileName
      End If
    Catch ex As Exception
      Call COMMONFUNC.ErrorReports(Me.Text, ex.Message, ex.StackTrace)
    End Try
  End Sub

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
    ' Whitespace-only input is rejected, yet the untrimmed text is what gets saved.
    If Me.txtBellName.Text.Trim.Length = 0 Then
      MsgBox("벨 이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
      Exit Sub
    End If

    If Me.txtFileName.Text.Trim.Length = 0 Then
      MsgBox("벨 소리 파일을 등록하여 주세요.", MsgBoxStyle.Exclamation)
      Exit Sub
    End If

    Try
      Me.Cursor = Cursors.WaitCursor
      strConn.Open()

      With cmdSQL.Parameters
        .Clear()
        .Add("@BellName", OleDb.OleDbType.VarChar).Value = Me.txtBellName.Text
        .Add("@FileName", OleDb.OleDbType.VarChar).Value = Me.txtFileName.Text
      End With

      If BellDivIdx = 0 Then
        cmdSQL.CommandText = "SELECT COUNT(*) FROM TB_BellDiv WHERE BellName=@BellName "
        ' The duplicate-name check runs only for inserts, so an update can rename a bell to a name
        ' that is already in use.
        If CInt(cmdSQL.ExecuteScalar.ToString) > 0 Then
          MsgBox("이미 등록된 벨 이름입니다. 다른 이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
          Me.txtBellName.Focus()
          ' Exit Sub inside the Try still runs Finally, so the connection is closed.
          Exit Sub
        End If

        cmdSQL.CommandText = "INSERT INTO TB_BellDiv(BellName, FileName) VALUES(@BellName, @FileName) "
        cmdSQL.ExecuteNonQuery()
      Else
        cmdSQL.CommandText = "UPDATE TB_BellDiv SET BellName = @BellName, FileName = @FileName WHERE BellDivIdx = @BellDivIdx "
        ' Added after the two name parameters, matching its last position in the UPDATE statement.
        cmdSQL.Parameters.Add("@BellDivIdx", OleDb.OleDbType.Integer).Value = BellDivIdx
        cmdSQL.ExecuteNonQuery()
      End If

      ' Setting DialogResult closes the modal dialog; if an exception occurs, this line is skipped
      ' and the form stays open.
      Me.DialogResult = DialogResult.OK
    Catch ex As Exception
      Call COMMONFUNC.ErrorReports(Me.Text, ex.Message, ex.StackTrace)
    Finally
      strConn.Close()
      Me.Cursor = Cursors.Default
    End Try
  End Sub
End Class
