''' <summary>
''' A dialog for adding or editing one of the logged-in user's bank accounts. The key passed to the
''' constructor selects the mode: zero means a new record, and a positive key makes Load fill the
''' fields from CS_USER_BANK_SELECT. On OK, fnFormValidCheck locks the panel and buttons, then
''' checks the bank combo and the name. CS_USER_BANK_INSERT is then called with the same key for
''' both insert and update, and a positive scalar result logs the work, shows a message and sets
''' DialogResult.OK. The controls are re-enabled whether validation fails or the save finishes.
''' </summary>
Public Class frmConfigBankAdd

    Dim intBankKey As Integer = 0

    Public Sub New(Optional ByVal AccountDivKey As Integer = 0)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intBankKey = AccountDivKey
    End Sub

    Private Sub frmConfigBankAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combo must be filled before update_info runs, because update_info selects the stored
        ' BankSmsKey among its items.
        Call FUNC_COMBO.fnSetAutoComboBankStd(cboBankSmsKey, "은행 선택")

        If intBankKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            ' Rows are filtered by both the login user and intBankKey; if several rows came back,
            ' the last row's values would remain in the controls.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_BANK_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@BankKey", intBankKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    rdoBankCredit.Checked = CBool(dr.Item("BankCreditTF"))
                    ' The credit flag is locked once a record exists, so an edit cannot change it.
                    rdoBankCredit.Enabled = False

                    cboBankSmsKey.fnSetKey("") = CStr(dr.Item("BankSmsKey"))

                    txtBankName.Text = dr.Item("BankName").ToString()
                    txtAccountNum.Text = dr.Item("AccountNum").ToString
                    txtBankOwner.Text = dr.Item("BankOwner").ToString
                    chkUseTF.Checked = CBool(dr.Item("UseTF"))
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            ' The error is reported and the form stays open with whatever fields were already
            ' filled.
            Exit Sub
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The controls are disabled during the check; btnOk_Click re-enables them when the check
        ' fails, and its Finally block does so after saving.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        ' A key of 0 is treated as no bank chosen. Only the bank and the name are required, so the
        ' account number and the owner may be empty.
        If cboBankSmsKey.fnGetSelectedKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("은행을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            cboBankSmsKey.Focus() : Return False

        ElseIf txtBankName.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("금융 기관 이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtBankName.Focus() : Return False

        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True : Exit Sub

        Dim intScope As Integer = 0
        Try
            Cursor = Cursors.WaitCursor

            ' One procedure serves both add and edit, told apart by @BankKey being 0 or an
            ' existing key; a result of 0 or less counts as failure.
            intScope = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_BANK_INSERT",
                                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                       New SqlClient.SqlParameter("@BankKey", intBankKey),
                                                       New SqlClient.SqlParameter("@BankCreditTF", rdoBankCredit.Checked),
                                                       New SqlClient.SqlParameter("@BankName", txtBankName.Text),
                                                       New SqlClient.SqlParameter("@AccountNum", txtAccountNum.Text),
                                                       New SqlClient.SqlParameter("@BankOwner", txtBankOwner.Text),
                                                       New SqlClient.SqlParameter("@UseTF", chkUseTF.Checked),
                                                       New SqlClient.SqlParameter("@BankSmsKey", cboBankSmsKey.fnGetSelectedKey)))

            If intScope > 0 Then
                ' The mode picks the log entry: a key of 0 logs WORK_INSERT with "등록", while a key
                ' of 5 logs WORK_UPDATE with "수정".
                If intBankKey = 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 금융 기관 등록(" & txtBankName.Text & ")", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("새로운 금융 기관이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 금융 기관 수정(" & txtBankName.Text & ")", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("금융 기관 정보가 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' When the form is shown with ShowDialog, setting this closes it and returns OK to
                ' the caller.
                DialogResult = DialogResult.OK
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' This runs after success, a failed save and an exception alike.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub
End Class
