' Registers or updates this program's online customer record through stored procedures. On load, a
' mobile number saved in application settings is used to fetch an existing record and prefill the
' form. OK validates the form, sends every field to the insert procedure, and saves the academy
' name and mobile back to settings so the next load finds the record. Helper dialogs fill in the
' verified mobile and the zip/address. A sound-test button plays a bundled sample through DirectX
' audio and walks the user through troubleshooting.
Option Explicit On

Imports Microsoft.DirectX.AudioVideoPlayback
Imports System.Data.SqlClient

Public Class frmOnlineRegister
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One connection and one command are shared by every handler; each handler opens the
    ''' connection itself and closes it in Finally, so the connection is closed between events.
    ''' </summary>
    Dim strConn As SqlConnection = New System.Data.SqlClient.SqlConnection(DBCONN.SqlConnectionString())
    Dim cmdSQL As SqlCommand = strConn.CreateCommand()
    Dim dr As SqlDataReader
    ''' <summary>
    ''' Set by Load only when the select returns at least one row; it changes only the success
    ''' message, since OK always calls the insert procedure.
    ''' </summary>
    Dim CustomerEditMode As Boolean = False
    Dim Player As Audio
    ''' <summary>
    ''' Toggle flag for the sound-test button: True means the next click stops the player instead of
    ''' starting it.
    ''' </summary>
    Dim NowPlaying As Boolean = False

    Public Sub New()
        MyBase.New()

        '이 호출은 Windows Form 디자이너에 필요합니다.
        InitializeComponent()

        '초기화 코드를 InitializeComponent() 호출 뒤에 추가합니다.

    End Sub

    Private Sub frmOnlineRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Index 0 is treated as "nothing chosen"; btnOK_Click rejects it.
        cboHowto.SelectedIndex = 0

        ' An empty saved mobile means nothing has been registered from this PC yet, so no lookup
        ' is done.
        If My.Settings.ACADEMY_MOBILE.Length > 0 Then
            Try
                Me.Cursor = Cursors.WaitCursor
                strConn.Open()

                With cmdSQL
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SP_ZALMERIA_CUSTOMERS_SELECT"
                    With .Parameters
                        ' The shared command keeps parameters from earlier calls, so they are
                        ' cleared before each use.
                        .Clear()
                        .Add("@Mobile", SqlDbType.VarChar).Value = My.Settings.ACADEMY_MOBILE
                    End With
                    dr = .ExecuteReader()
                End With

                If dr.HasRows Then
                    ' Each row overwrites the controls, so if several rows match the mobile, the
                    ' last row read is what the form shows.
                    While dr.Read
                        ' These four labels match the values btnOK_Click writes for the same radio
                        ' buttons, so a saved record round-trips to the same choice.
                        Select Case dr.Item("UserDiv").ToString()
                            Case "학원"
                                rdoUserDiv1.Checked = True
                            Case "학교"
                                rdoUserDiv2.Checked = True
                            Case "기업"
                                rdoUserDiv3.Checked = True
                            Case "개인"
                                rdoUserDiv4.Checked = True
                        End Select

                        txtUserName.Text = dr.Item("UserName")
                        txtAcaName.Text = dr.Item("AcademyName")
                        txtMobile.Text = dr.Item("Mobile")
                        txtEmail.fnSetEmailAddress = dr.Item("Email")
                        Me.chkEmailAgree.Checked = dr.Item("EmailAgree")
                        txtHomepage.Text = dr.Item("HomePage")

                        txtZip.Text = dr.Item("ZipCode")
                        txtAddress1.Text = dr.Item("Address1")
                        txtAddress2.Text = dr.Item("Address2")

                        ' An empty stored value leaves the combo at its placeholder entry, which
                        ' forces the user to pick one before saving.
                        If dr.Item("HowtoCourse").ToString().Length > 0 Then
                            cboHowto.Text = dr.Item("HowtoCourse")
                        End If

                        CustomerEditMode = True
                    End While

                End If

                dr.Close()

            Catch ex As Exception
                ' Any failure here, including a read error, still reaches Finally, so the
                ' connection is closed and the cursor restored.
                COMMONFUNC.ErrorReports(Me.Text, ex.Message, ex.StackTrace)
            Finally
                strConn.Close()
                Me.Cursor = Cursors.Default
            End Try
        End If

        txtUserName.Focus()
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first empty field, focusing that field so the
    ''' user can correct it.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        '정보 입력에 대한 기본 체크
        If txtUserName.Text.Trim.Length = 0 Then
            MsgBox("이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtUserName.Focus()
            Exit Sub
        End If

        If txtAcaName.Text.Trim.Length = 0 Then
            MsgBox("학원명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAcaName.Focus()
            Exit Sub
        End If

        If txtAddress1.Text.Trim.Length = 0 Then
            MsgBox("주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            ' Address1 is filled from the zip search dialog, so focus goes to the search button
            ' rather than the text box.
            btnSearchZip.Focus()
            Exit Sub
        End If

        If txtAddress2.Text.Trim.Length = 0 Then
            MsgBox("주소를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAddress2.Focus()
            Exit Sub
        End If

        If cboHowto.SelectedIndex = 0 Then
            MsgBox("알리미벨을 알게된 경로를 선택해 주세요.", MsgBoxStyle.Exclamation)
            cboHowto.Focus()
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            strConn.Open()

            With cmdSQL
                .CommandType = CommandType.StoredProcedure
                .CommandText = "SP_ZALMERIA_CUSTOMERS_INSERT"
                With .Parameters
                    .Clear()
                    ' Only the checked radio button adds @UserDiv; the labels are the same ones
                    ' Load maps back to the radios.
                    If Me.rdoUserDiv1.Checked Then
                        .Add("@UserDiv", SqlDbType.VarChar).Value = "학원"
                    ElseIf Me.rdoUserDiv2.Checked Then
                        .Add("@UserDiv", SqlDbType.VarChar).Value = "학교"
                    ElseIf Me.rdoUserDiv3.Checked Then
                        .Add("@UserDiv", SqlDbType.VarChar).Value = "기업"
                    ElseIf Me.rdoUserDiv4.Checked Then
                        .Add("@UserDiv", SqlDbType.VarChar).Value = "개인"
                    End If
                    .Add("@UserName", SqlDbType.VarChar).Value = Me.txtUserName.Text
                    .Add("@AcademyName", SqlDbType.VarChar).Value = Me.txtAcaName.Text
                    .Add("@Mobile", SqlDbType.VarChar).Value = Me.txtMobile.Text
                    .Add("@Email", SqlDbType.VarChar).Value = Me.txtEmail.fnSetEmailAddress
                    .Add("@EmailAgree", SqlDbType.Bit).Value = Me.chkEmailAgree.Checked
                    .Add("@HomePage", SqlDbType.VarChar).Value = Me.txtHomepage.Text
                    .Add("@ZipCode", SqlDbType.Char).Value = Me.txtZip.Text
                    .Add("@Address1", SqlDbType.VarChar).Value = Me.txtAddress1.Text
                    .Add("@Address2", SqlDbType.VarChar).Value = Me.txtAddress2.Text
                    .Add("@Howto", SqlDbType.VarChar).Value = Me.cboHowto.Text
                End With
                .ExecuteNonQuery()
            End With

            If CustomerEditMode = True Then
                MsgBox("사용자 정보 수정이 완료되었습니다. 감사합니다.", MsgBoxStyle.Information)
            Else
                MsgBox("온라인 사용자 등록이 완료되었습니다. 감사합니다.", MsgBoxStyle.Information)
            End If

            ' Saving the mobile here is what lets the next Load find this record by mobile and
            ' open in edit mode.
            My.Settings.ACADEMY_NAME = Me.txtAcaName.Text
            My.Settings.ACADEMY_MOBILE = Me.txtMobile.Text
            My.Settings.Save()

            '포탈팀 연결...
            If chkDirectLinkVelsazaNet.Checked = True Then
                NControlLibrary3.DF.fnViewWebPage("http://portal.example/Detail/Academy/AcademyRegister.asp")
            End If

            ' Setting OK closes the modal form for its caller; on an exception this line is
            ' skipped, so the form stays open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Catch ex As Exception
            COMMONFUNC.ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        Finally
            strConn.Close()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnAuthSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAuthSend.Click
        Dim SMSAuth As NControlLibrary3.frmMobileAuth
        ' The shared connection is passed in while closed, since every handler closes it in
        ' Finally.
        SMSAuth = New NControlLibrary3.frmMobileAuth(strConn, "알리미벨")

        If SMSAuth.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The mobile text is replaced only when the dialog reports OK; cancelling keeps the
            ' current value.
            Me.txtMobile.Text = SMSAuth.fnGetMobile()
        End If

    End Sub

    Private Sub btnSearchZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchZip.Click
        Dim frmZipForm As NControlLibrary3.frmZip
        frmZipForm = New NControlLibrary3.frmZip(strConn, "알리미벨", "", "")

        If frmZipForm.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Zip and Address1 come from the dialog, and focus moves to Address2 because
            ' validation also requires that detail line.
            Me.txtZip.Text = frmZipForm.LoadZip
            Me.txtAddress1.Text = frmZipForm.LoadAddress
            Me.txtAddress2.Focus()
        End If
    End Sub

    Private Sub btnSoundTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSoundTest.Click
        Try
            ' If playing, the click only stops the player; otherwise it starts the test.
            If NowPlaying = True Then
                NowPlaying = False

                Player.Stop()
            Else
                Call PlayerPlay()
                ' If the sample file is missing on the first try, Player is still Nothing, so the
                ' flag stays False and the next click tries to play again.
                NowPlaying = Player IsNot Nothing
            End If
        Catch ex As Exception
            COMMONFUNC.ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub PlayerPlay()
        Try
            Dim strFilePath As String
            strFilePath = Application.StartupPath & "\data\sample.mp3"

            If System.IO.File.Exists(strFilePath) = False Then
                MsgBox("샘플 파일을 찾지 못했습니다.", MsgBoxStyle.Exclamation)
            Else
                ' The False argument keeps the constructor from starting playback; the explicit
                ' Open and Play then start the file.
                Player = New Audio(strFilePath, False)
                Player.Stop()

                Player.Open(strFilePath)
                Player.Play()

                ' MsgBox is modal, so the sample keeps playing while this question is shown; Yes
                ' stops it and disables the button, ending the test.
                If MsgBox("벨소리가 정상적으로 출력이 되었습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    NowPlaying = False
                    Player.Stop()
                    btnSoundTest.Enabled = False
                Else
                    ' A No answer leads to a second question: with DirectX present, reinstall
                    ' advice is shown; without it, the download page opens.
                    If MsgBox("다이렉트X가 해당 PC에 설치되어 있습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        MsgBox("알리미벨 및 닷넷프레임워크 2.0을 완전히 삭제한 후" & vbCrLf & "해당 PC에 악성코드 또는 바이러스 검사를 하여 주세요." & vbCrLf & vbCrLf & "그래도 작동이 되지 않으면 알리미벨 홈페이지에 문의하여 주시기 바랍니다.", MsgBoxStyle.Information)
                    Else
                        NControlLibrary3.DF.fnViewWebPage("http://download.example/doc/down01.html")
                        MsgBox("다이렉트X를 설치하여 주세요.", MsgBoxStyle.Information)
                    End If
                End If
            End If
        Catch ex As Exception
            COMMONFUNC.ErrorReports(Me.Text, ex.Message, ex.StackTrace)
        End Try
    End Sub
End Class
