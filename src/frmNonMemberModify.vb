''' <summary>
''' Changes the display name used for non-members. On load the form shows the current name from
''' VARS_CUSTOMNAME. OK checks that the new name is not empty, then runs the
''' CS_MEMBER_UPDATE_NONMEMBER procedure with the logged-in user key. Only a scalar result of 1
''' updates the shared name, logs the change through fnAddWorking and closes the form with
''' DialogResult.OK. Any other result, or an exception, leaves the form open.
''' </summary>
Public Class frmNonMemberModify

    Private Sub frmNonMemberModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtOldName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER

    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' The controls are disabled here and stay disabled when the check passes. btnOK_Click
        ' turns them back on after a failed check, and the Finally block in CardModifyMember turns
        ' them back on after the update.
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        If Me.txtNewName.Text.Length = 0 Then
            ShowMsg("비회원의 표시명을 입력하여 주세요.", vbExclamation)
            Return False
        End If

        Return True

    End Function

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Return
        End If

        CardModifyMember()

    End Sub

    Private Sub CardModifyMember()

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim objRtn As Object = fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_UPDATE_NONMEMBER", _
                New Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                New Data.SqlClient.SqlParameter("@MemberName", Me.txtNewName.Text))

            If objRtn = 1 Then
                VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER = Me.txtNewName.Text

                fnAddWorking(WORK_UPDATE, "비회원 표시명 변경", 0, 0, 0, 0, False)

                ShowMsg("비회원 표시명이 변경되었습니다.", vbInformation)

                Me.DialogResult = DialogResult.OK

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)

        Finally
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try


    End Sub

End Class
