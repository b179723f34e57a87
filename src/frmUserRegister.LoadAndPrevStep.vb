' Shows the registration step on load and moves back one step on the previous button, both through
' sbMoveFormStep.
Partial Public Class frmUserRegister
    Inherits System.Windows.Forms.Form

    Private Sub frmUserRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Call sbMoveFormStep()   '// 초기 회원가입단계 정보 셋팅하기 변수정보
        Catch ex As Exception
            Call COMMONFUNC.ErrorReports("알림이벨:frmUserRegister_Load", ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub btnPrevStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevStep.Click
        ' Decremented first so that sbMoveFormStep sees the earlier step number.
        iStepNum = iStepNum - 1
        Call sbMoveFormStep()
    End Sub

End Class
