' Lets the logged-in user edit the company notice: its text, expiry date and font size. On load
' the font choices and a default expiry one month ahead are set, then any stored notice overwrites
' them. Saving runs the check, which disables the controls, then sends all three values to
' CS_NOTICE_INSERT. The controls are re-enabled on every exit path.
Imports System.Data.SqlClient

Public Class frmNoticeModify
    '회사 공지사항

    Private Sub frmPrivateMemoAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboFontSize.Items.Add(New RiverControl.RcCode("작게", 11))
        cboFontSize.Items.Add(New RiverControl.RcCode("보통", 13))
        cboFontSize.Items.Add(New RiverControl.RcCode("크게", 16))
        ' Index 2 selects the 16-point option; a stored notice loaded next replaces it.
        cboFontSize.SelectedIndex = 2

        dtpLimitDate.Value = Now.AddMonths(+1)

        UpdateList_Memo()
    End Sub

    Private Sub UpdateList_Memo()

        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_NOTICE_SELECT",
                {
                 New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                 }
            )
            If dt.Rows.Count > 0 Then
                ' Every row is applied in turn, so with several rows the last row's values remain.
                For Each drrow As DataRow In dt.Rows

                    ' Removing CR first and then turning LF into CRLF normalizes both CRLF and
                    ' bare LF endings, e.g. "a CR LF b" becomes "a LF b" and then "a CR LF b".
                    txtNoticeText.Text = drrow("NoticeText").ToString.Replace(vbCr, "").Replace(vbLf, vbNewLine)
                    dtpLimitDate.Value = drrow("LimitDate")
                    RiverControl.RcCode.fnSetComboValue(cboFontSize, drrow("FontSize"), "")
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The controls stay disabled while checking; on False the caller re-enables them, and on
        ' True the save's Finally block does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        '공지사항 내용 확인
        If txtNoticeText.Text.Length = 0 Then
            Dim resultMsg As DialogResult = FUNC_MSGBOX.ShowMsg("공지사항을 삭제하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question)
            If resultMsg = Windows.Forms.DialogResult.No Then
                txtNoticeText.Focus()
                Return False
            ElseIf resultMsg = Windows.Forms.DialogResult.Yes Then
                ' Confirming lets the empty text go on to be saved.
                Return True
            End If
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If


        Try
            Cursor = Cursors.WaitCursor

            Dim CNT As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_NOTICE_INSERT",
                {
                 New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                 New SqlParameter("@NoticeText", txtNoticeText.Text),
                 New SqlParameter("@LimitDate", dtpLimitDate.Value),
                 New SqlParameter("@FontSize", RiverControl.RcCode.fnGetComboValue(cboFontSize))
                 }
            )
            ' Only a positive scalar counts as success; setting DialogResult then closes the form
            ' when it is shown as a dialog.
            If CNT > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "공지사항 수정", 0, 0, 0, 0, False)

                FUNC_MSGBOX.ShowMsg("공지사항 작성이 완료되었습니다.", MsgBoxStyle.Information)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub
End Class
