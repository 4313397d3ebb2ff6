''' <summary>
''' Transfers SMS money from the logged-in head user to a receiving user whose key must be set in
''' intRcvUserKey before the form loads. On load, update_money reads both users' balances through
''' CS_USER_USEINFO_SELECT, and update_status uses the sender's balance to decide whether OK is
''' enabled. While an amount is typed, sbRcvSmsMoney previews the receiver's balance after the
''' transfer. btnOk_Click checks the amount and calls CS_USER_USEINFO_SMSTRANS_INSERT, closing with
''' DialogResult.OK when it succeeds.
''' </summary>
Public Class frmHeadUserSmsTrans

    ''' <summary>
    ''' The sender's transferable balance, taken from the SmsMoneyPay column; update_status and
    ''' btnOk_Click both compare amounts against it.
    ''' </summary>
    Private intSmsMoney As Integer = 0
    ''' <summary>
    ''' The receiver's current balance, kept so the preview can add the typed amount without
    ''' querying again.
    ''' </summary>
    Private intRcvSmsMoney As Integer = 0
    ''' <summary>
    ''' Zero means no receiver has been chosen, and btnOk_Click rejects the transfer in that case.
    ''' </summary>
    Private _intRcvUserKey As Integer = 0
    Public Property intRcvUserKey As Integer
        Get
            Return _intRcvUserKey
        End Get
        Set(value As Integer)
            _intRcvUserKey = value
        End Set
    End Property

    Private Sub frmPaySmsTransReq_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        update_money()
        update_status()
    End Sub


    Private Sub update_money()

        Try

            Me.Cursor = Cursors.WaitCursor

            ' If no row comes back, intSmsMoney stays 0 and update_status disables OK; if several
            ' rows come back, the last one wins.
            dt = fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT",
                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY))

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows

                    intSmsMoney = row("SmsMoneyPay")
                    txtSmsMoney.Text = RcUserLib.fnFormatComma(intSmsMoney) & "원"

                Next
            End If


            dt = fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT",
                                     New SqlClient.SqlParameter("@UserKey", intRcvUserKey))

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows

                    ' The receiver's side reads SmsMoney, while the sender's side reads
                    ' SmsMoneyPay.
                    intRcvSmsMoney = row("SmsMoney")
                    txtRcvSmsMoney.Text = RcUserLib.fnFormatComma(row("SmsMoney") + txtRcvMoney.GetMoneyValueInt) & "원"

                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_status()

        Dim _enable As Boolean = True
        Dim _msg As String = ""

        ' Zero is tested first so it gets its own message: a balance of 500 hits the next branch,
        ' and 1000 or more is allowed.
        If intSmsMoney = 0 Then
            _enable = False
            _msg = "이전 가능한 잔액이 없습니다."

        ElseIf intSmsMoney < 1000 Then
            _enable = False
            _msg = "1,000원 미만의 잔액은 이전할 수 없습니다."

        Else
            _enable = True

        End If

        If _enable = True Then
            txtRefundStatus.Text = "이전 가능"
            txtRefundStatus.ForeColor = Color.MediumSeaGreen
            btnOk.Enabled = True
        Else
            txtRefundStatus.Text = _msg
            txtRefundStatus.ForeColor = Color.OrangeRed
            btnOk.Enabled = False
        End If

    End Sub


    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click


        ' The checks run in order, so only the first failing one is reported.
        If intRcvUserKey = 0 Then
            ShowMsg("이전 대상을 입력한 후 계정 확인하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtRcvMoney.GetMoneyValueInt = 0 Then
            ShowMsg("이전할 잔액을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtRcvMoney.GetMoneyValueInt < 1000 Then
            ShowMsg("1,000원 미만의 잔액은 이전할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' For example, with a balance of 5000, an entry of 6000 is rejected here.
        If txtRcvMoney.GetMoneyValueInt > intSmsMoney Then
            ShowMsg("이전할 잔액이 현재 잔액보다 클 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim _retval As Integer = fnGetExecProcScalar(0, "CS_USER_USEINFO_SMSTRANS_INSERT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_HEADUSER_KEY),
                                            New SqlClient.SqlParameter("@RcvUserKey", intRcvUserKey),
                                            New SqlClient.SqlParameter("@RcvSmsMoney", txtRcvMoney.GetMoneyValueInt))

            ' Any positive scalar from the procedure counts as success; zero or a negative value
            ' shows the generic error.
            If _retval > 0 Then
                fnAddWorking(WORK_RUN, "잔액 이전 완료", 0, 0, 0, 0, False)

                ShowMsg("잔액 이전이 완료되었습니다. 감사합니다.", MsgBoxStyle.Information)

                ' Setting DialogResult closes the modal form and returns OK to the caller.
                DialogResult = DialogResult.OK
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If


        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnAll_Click(sender As Object, e As EventArgs) Handles btnAll.Click
        ' Fills in the whole balance, then refreshes the preview explicitly.
        txtRcvMoney.SetMoneyValue = intSmsMoney
        sbRcvSmsMoney()
    End Sub

    Private Sub txtRcvMoney_TextChanged(sender As Object, e As EventArgs) Handles txtRcvMoney.TextChanged
        sbRcvSmsMoney()
    End Sub

    Private Sub sbRcvSmsMoney()

        Try

            Me.Cursor = Cursors.WaitCursor

            ' For example, a receiver holding 2000 with 3000 entered shows 5,000 followed by the
            ' currency suffix.
            txtRcvSmsMoney.Text = RcUserLib.fnFormatComma(Me.intRcvSmsMoney + txtRcvMoney.GetMoneyValueInt) & "원"

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
