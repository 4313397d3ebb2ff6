' Lets the logged-in user move part of their SMS balance to another account. On load the sender's
' balance is read and the controls are enabled or disabled by a minimum of 1,000. The user then
' confirms a recipient by ID and mobile number, which locks those fields and opens amount entry.
' Each amount change refreshes a preview of the recipient's resulting balance. OK checks the
' amount against the stored sender balance before calling the transfer procedure. The two fields
' below, and the shared dt table, carry state between these handlers.
Imports RiverControl

Imports System.Data.SqlClient

Public Class frmPaySmsTransReq
    ''' <summary>
    ''' Sender's transferable balance, taken from the SmsMoneyPay column on load. It is the upper
    ''' bound checked in btnOk_Click and the amount btnAll fills in.
    ''' </summary>
    Dim intSmsMoney As Integer = 0
    ''' <summary>
    ''' Zero means no recipient is confirmed, and btnOk_Click refuses to proceed while it is zero.
    ''' </summary>
    Dim intRcvUserKey As Integer = 0

    ''' <summary>
    ''' update_money must run first, because update_status decides availability from the intSmsMoney
    ''' it sets.
    ''' </summary>
    Private Sub frmPaySmsTransReq_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call update_money()
        Call update_status()
    End Sub

    Private Sub update_money()
        Try
            Me.Cursor = Cursors.WaitCursor

            'MONEY
            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_USER_USEINFO_SELECT",
                                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            ' With several rows the last one wins. With none, intSmsMoney stays 0 and
            ' update_status reports that there is nothing to transfer.
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    intSmsMoney = r.Item("SmsMoneyPay")

                    txtSmsMoney.Text = RcUserLib.fnFormatComma(intSmsMoney) & "원"
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Zero gets its own message, any other value below 1,000 gets the minimum message, and the
    ''' rest are available. For example, 750 disables the form and 1,000 enables it.
    ''' </summary>
    Private Sub update_status()
        Dim isAvailable As Boolean = True
        Dim reason As String = ""

        If intSmsMoney = 0 Then
            isAvailable = False
            reason = "이전 가능한 잔액이 없습니다."
        ElseIf intSmsMoney < 1000 Then
            isAvailable = False
            reason = "1,000원 미만의 잔액은 이전할 수 없습니다."
        Else
            isAvailable = True
        End If

        If isAvailable = True Then
            txtRefundStatus.Text = "이전 가능"
            txtRefundStatus.ForeColor = Color.MediumSeaGreen
            btnUserConfirm.Enabled = True
            btnOk.Enabled = True
        Else
            txtRefundStatus.Text = reason
            txtRefundStatus.ForeColor = Color.OrangeRed
            txtRcvUserId.Enabled = False
            txtRcvUserMobile.Enabled = False
            btnUserConfirm.Enabled = False
            btnOk.Enabled = False
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Checks run in a fixed order: recipient, then nonzero amount, then minimum, then balance.
        ' With a balance of 5,000, amounts from 1,000 to 5,000 pass and 6,000 is rejected.
        If intRcvUserKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("이전 대상을 입력한 후 계정 확인하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtRcvMoney.GetMoneyValueInt = 0 Then
            Call FUNC_MSGBOX.ShowMsg("이전할 잔액을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtRcvMoney.GetMoneyValueInt < 1000 Then
            Call FUNC_MSGBOX.ShowMsg("1,000원 미만의 잔액은 이전할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtRcvMoney.GetMoneyValueInt > intSmsMoney Then
            Call FUNC_MSGBOX.ShowMsg("이전할 잔액이 현재 잔액보다 클 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If FUNC_MSGBOX.ShowMsg(txtRcvUserName.Text & "님에게 정말로 잔액을 이전하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The scalar result decides the outcome: a value above zero counts as success, and
            ' anything else shows the generic error.
            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(SV_MAIN, "CS_USER_USEINFO_SMSTRANS_INSERT",
                                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                        New SqlParameter("@RcvUserKey", intRcvUserKey),
                                                        New SqlParameter("@RcvSmsMoney", txtRcvMoney.GetMoneyValueInt))

            If intResult > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "잔액 이전 완료", 0, 0, 0, 0, False)
                Call FUNC_MSGBOX.ShowMsg("잔액 이전이 완료되었습니다. 감사합니다.", MsgBoxStyle.Information)

                ' Setting DialogResult closes a form shown with ShowDialog and reports success to
                ' its caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnUserConfirm_Click(sender As Object, e As EventArgs) Handles btnUserConfirm.Click
        If txtRcvUserId.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("잔액을 받을 계정의 아이디를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtRcvUserMobile.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("잔액을 받을 계정의 휴대폰을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_USER_SELECT_BY_ID",
                                                   New SqlParameter("@UserId", txtRcvUserId.Text))

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' The stored mobile is compared as an exact string, so formatting differences
                    ' such as dashes will not match.
                    If r.Item("UserMobile").ToString = txtRcvUserMobile.Text Then
                        intRcvUserKey = r.Item("UserKey")
                        txtRcvUserName.Text = r.Item("UserName").ToString
                    Else
                        txtRcvUserName.Text = ""
                    End If
                Next
            Else
                txtRcvUserName.Text = ""
            End If

            If intRcvUserKey > 0 Then
                ' The user's own key is rejected and reset to 0, so the OK check still blocks the
                ' transfer.
                If intRcvUserKey = VARS.VARS_LOGIN_USER_KEY Then
                    Call FUNC_MSGBOX.ShowMsg("본인 또는 메인 매장을 이전 대상으로 지정할 수 없습니다.", MsgBoxStyle.Information)
                    intRcvUserKey = 0
                    txtRcvUserId.Focus()
                Else
                    Call FUNC_MSGBOX.ShowMsg("이전 대상 계정 정보를 확인한 후 이전 잔액을 입력하여 주세요.", MsgBoxStyle.Information)
                    ' Locks the recipient fields once confirmed, so the visible ID stays tied to
                    ' intRcvUserKey, and unlocks amount entry.
                    txtRcvUserId.Enabled = False
                    txtRcvUserMobile.Enabled = False
                    btnUserConfirm.Enabled = False
                    txtRcvMoney.Enabled = True
                    btnAll.Enabled = True

                    Call sbRcvSmsMoney()
                End If
            Else
                Call FUNC_MSGBOX.ShowMsg("일치하는 계정 정보를 찾을 수 없습니다.", MsgBoxStyle.Exclamation)
                txtRcvUserId.Focus()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnAll_Click(sender As Object, e As EventArgs) Handles btnAll.Click
        ' Fills in the whole sender balance, then refreshes the preview directly.
        txtRcvMoney.SetMoneyValue = intSmsMoney
        Call sbRcvSmsMoney()
    End Sub

    Private Sub txtRcvMoney_TextChanged(sender As Object, e As EventArgs) Handles txtRcvMoney.TextChanged
        Call sbRcvSmsMoney()
    End Sub

    ''' <summary>
    ''' Previews the recipient's balance after the transfer: their current SmsMoney plus the entered
    ''' amount. For example, 2,000 held plus 3,000 entered shows 5,000원. This queries the database
    ''' on every text change.
    ''' </summary>
    Private Sub sbRcvSmsMoney()
        Try
            Me.Cursor = Cursors.WaitCursor

            If intRcvUserKey > 0 Then
                dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_USER_USEINFO_SELECT",
                                                        New SqlParameter("@UserKey", intRcvUserKey))
                If dt.Rows.Count > 0 Then
                    For Each r As DataRow In dt.Rows
                        txtRcvSmsMoney.Text = RcUserLib.fnFormatComma(r.Item("SmsMoney") + txtRcvMoney.GetMoneyValueInt) & "원"
                    Next
                End If
            Else
                ' With no confirmed recipient, the preview is cleared rather than computed.
                txtRcvSmsMoney.Text = ""
            End If
        Catch ex As Exception
            ' Errors here are reported like in the other handlers, and the Finally block always
            ' restores the cursor.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
