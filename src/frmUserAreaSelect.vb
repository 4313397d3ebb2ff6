' Lets the logged-in user choose a weather area from a combo box and saves it with
' CS_USER_UPDATE_USERAREA. OK disables the panel and buttons while it validates and saves. A
' failed check is re-enabled in btnOk_Click, and the Finally block re-enables the controls after a
' save. A positive scalar result logs the change, tells the user and closes the form with OK. Any
' other result shows an error and leaves the form open.
Imports FluentFTP
Imports System.Data.SqlClient


Public Class frmUserAreaSelect

    Private Sub frmEventMsgRcvInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RiverControl.RcCombo.fnSetComboWeatherArea(cboUserArea, "지역 선택")
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' These stay disabled when the function returns; the caller must turn them back on in
        ' either case.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' A key of -1 means no area has been chosen.
        If cboUserArea.fnGetSelectedKey() = -1 Then
            FUNC_MSGBOX.ShowMsg("지역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            fnFormValidCheck = False
            Exit Function
        End If

        fnFormValidCheck = True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intResult = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_UPDATE_USERAREA", _
                                                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                                    New SqlParameter("@UserAddrIdx", CInt(RiverControl.RcCode.fnGetComboValue(cboUserArea))))

            ' A result of zero or less is treated as a failed update.
            If CInt(intResult) > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 지역 수정", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("지역 정보가 변경되었습니다.", MsgBoxStyle.Information)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

            ' Finally still runs after this exit, so the controls are re-enabled even when the
            ' dialog is closing.
            Exit Sub
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

End Class
