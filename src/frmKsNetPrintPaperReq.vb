' Load fills the box count (1 to 5 boxes, under a header with key 0) and fills in the receiver
' from the logged-in user. btnOk_Click uses a lock pattern: fnFormValidCheck disables the panel
' and buttons, and they are enabled again either when a check fails or in Finally. A positive
' scalar from the insert logs the work and closes with OK; any other result keeps the form open.
Imports System.Data.SqlClient
Imports RiverControl

''' <summary>
''' Asks for receipt paper rolls for the card terminal. The request is stored with
''' CS_USER_KSCAT_PAPER_INSERT; nothing is charged here.
''' </summary>
Public Class frmKsNetPrintPaperReq
    Inherits frm00ShowDialog

    Private Sub frmKsNetPrintPaperReq_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The header's key is 0, so fnFormValidCheck refuses until a real count is picked. Each
        ' item's key equals its box count and is sent as @PaperCount.
        cboPaperCount.Items.Add(New RcCode("수량 선택", 0))
        For intCount As Integer = 1 To 5
            cboPaperCount.Items.Add(New RcCode(intCount & "박스", intCount))
        Next
        cboPaperCount.SelectedIndex = 0

        txtRecvName.Text = VARS.VARS_LOGIN_USER_NAME
        txtRecvMobile.Text = VARS.VARS_LOGIN_USER_MOBILE
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Disabled during the checks and, when they pass, kept disabled through the insert.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If cboPaperCount.fnGetSelectedKey() = 0 Then FUNC_MSGBOX.ShowMsg("신청 수량을 선택하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtRecvName.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("받는 분을 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' At least 9 digits are needed once hyphens are removed; for example, "02-123-4567" has 9
        ' and passes. The number is sent without hyphens.
        If txtRecvMobile.Text.Replace("-", "").Length < 9 Then FUNC_MSGBOX.ShowMsg("연락처를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' The address is checked trimmed; the memo is optional and sent trimmed, even when empty.
        If txtRecvAddress.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("받는 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' Demo mode is checked last, after every field.
        If VARS.VARS_LOGIN_TEST_MODE_TF Then FUNC_MSGBOX.ShowMsg("데모 모드에서는 신청할 수 없습니다.", MsgBoxStyle.Exclamation) : Return False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' A result above 0 counts as stored; 0 or less shows the generic error and keeps the
            ' form open.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_KSCAT_PAPER_INSERT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@PaperCount", cboPaperCount.fnGetSelectedKey()),
                                            New SqlParameter("@RecvName", txtRecvName.Text.Trim),
                                            New SqlParameter("@RecvMobile", txtRecvMobile.Text.Replace("-", "")),
                                            New SqlParameter("@RecvAddress", txtRecvAddress.Text.Trim),
                                            New SqlParameter("@EtcMemo", txtEtcMemo.Text.Trim))) > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 영수증 용지 신청", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("영수증 용지 신청이 접수되었습니다.", MsgBoxStyle.Information)
                Me.DialogResult = DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs whether the insert succeeded, returned 0 or threw, so the form never stays
            ' locked.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
