''' <summary>
''' A data-entry dialog that records or edits one bank-account transaction. A zero key given to the
''' constructor means a new entry, and a positive key loads that entry first. On load it fills the
''' bank and account combos, then loads the existing row when there is one. The deposit/withdrawal
''' radio drives both the account list and which amount box is editable. Saving validates the form,
''' merges the picked date and time, calls one insert procedure for both new and existing keys, and
''' closes with OK when the returned scalar is positive.
''' </summary>
Public Class frmBankingAdd
    ''' <summary>
    ''' Zero means a new record; any positive value is sent to the procedures as the record to load
    ''' and update.
    ''' </summary>
    Private intBankingKey As Integer = 0

    Public Sub New(Optional BankingKey As Integer = 0)
        '화면 초기화
        InitializeComponent()

        '화면로딩시
        intBankingKey = BankingKey

    End Sub

    '화면 로딩
    Private Sub frmBankingAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FUNC_COMBO.fnSetAutoComboBank(cboBankingBank, "은행 선택")
        ' Must run before update_info so that the account list for the current radio state exists
        ' before a saved key is selected in it.
        update_combo()
        If intBankingKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub update_combo()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' dt is not local to this method; update_info also overwrites it.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ACCOUNTDIV_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AccountDivType", rdoAccountType.Checked)
                                            )
            cboAccountDiv.Items.Clear()
            cboAccountDiv.Items.Add(New RiverControl.RcCode("계정 선택", "0"))
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    cboAccountDiv.Items.Add(New RiverControl.RcCode(row.Item("AccountDivName").ToString, row.Item("AccountDivKey").ToString))
                Next
            End If
            cboAccountDiv.SelectedIndex = 0
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 기존 등록된 데이터 로딩
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BANKING_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@BankingKey", intBankingKey)
                                            )
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    rdoAccountType.Checked = (CInt(row.Item("PriceIn")) > 0)
                    cboAccountDiv.fnSetKey("") = CStr(row.Item("AccountDivKey"))
                    cboBankingBank.fnSetKey("") = CStr(row.Item("BankKey"))
                    ' The single stored timestamp feeds both pickers; saving later takes the date
                    ' from one and the hour and minute from the other.
                    dtpBankingDate.Value = CDate(row.Item("BankingDate"))
                    dtpBankingTime.Value = CDate(row.Item("BankingDate"))
                    txtBankingDetail.Text = CStr(row.Item("BankingDetail"))
                    txtBankingUserName.Text = CStr(row.Item("BankingUserName"))
                    txtPriceIn.SetMoneyValue = CStr(row.Item("PriceIn"))
                    txtPriceOut.SetMoneyValue = CStr(row.Item("PriceOut"))
                    txtPriceBalance.SetMoneyValue = CStr(row.Item("PriceBalance"))
                    ' ToString is used for the memo fields, so a DBNull there becomes an empty
                    ' string.
                    txtBankingMemo.Text = row.Item("BankingMemo").ToString
                    txtEtcMemo.Text = row.Item("EtcMemo").ToString
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 등록되기 전 데이터 체크
    ''' </summary>
    ''' <returns></returns>
    Private Function fnFormValidCheck() As Boolean
        ' Input is locked while checking. On False the caller re-enables it, and on True the
        ' Finally block in btnOk_Click does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If (cboBankingBank.fnGetSelectedKey = 0) Then
            ShowMsg("은행을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            cboBankingBank.Focus()
            Return False
        ElseIf txtBankingUserName.Text.Length = 0 Then
            ShowMsg("보낸분/받는분을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtBankingUserName.Focus()
            Return False
        ElseIf (rdoAccountType.Checked AndAlso txtPriceIn.GetMoneyValueInt = 0) OrElse (Not rdoAccountType.Checked AndAlso txtPriceOut.GetMoneyValueInt = 0) Then
            ShowMsg("거래 금액을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            ' Both boxes get Focus, but the disabled one cannot take it, so focus lands on the
            ' editable amount.
            txtPriceIn.Focus()
            txtPriceOut.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' 등록되기전 체크후 데이터 저장
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Dim intResult = 0
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Seconds are dropped. For example, a date-picker day with a time of 14:35 becomes
            ' that day at 14:35:00.
            Dim dateAcTime As Date = New Date(dtpBankingDate.Value.Year, dtpBankingDate.Value.Month, dtpBankingDate.Value.Day, dtpBankingTime.Value.Hour, dtpBankingTime.Value.Minute, 0)
            '입출처리
            intResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BANKING_INSERT",
                                               New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                               New SqlClient.SqlParameter("@BankingKey", intBankingKey),
                                               New SqlClient.SqlParameter("@AccountDivKey", cboAccountDiv.fnGetSelectedKey()),
                                               New SqlClient.SqlParameter("@BankKey", cboBankingBank.fnGetSelectedKey()),
                                               New SqlClient.SqlParameter("@BankingDate", dateAcTime),
                                               New SqlClient.SqlParameter("@BankingDetail", txtBankingDetail.Text),
                                               New SqlClient.SqlParameter("@BankingUserName", txtBankingUserName.Text),
                                               New SqlClient.SqlParameter("@PriceIn", If(rdoAccountType.Checked, txtPriceIn.GetMoneyValueInt, 0)),
                                               New SqlClient.SqlParameter("@PriceOut", If(rdoAccountType.Checked, 0, txtPriceOut.GetMoneyValueInt)),
                                               New SqlClient.SqlParameter("@PriceBalance", txtPriceBalance.GetMoneyValueInt),
                                               New SqlClient.SqlParameter("@BankingShop", ""),
                                               New SqlClient.SqlParameter("@BankingMemo", txtBankingMemo.Text),
                                               New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text)))
            If intResult > 0 Then
                ' The key passed in at construction picks the work-log type and message. The
                ' result value itself is only tested for being positive.
                If intBankingKey = 0 Then
                    fnAddWorking(WORK_INSERT, "통장 내역 등록", 0, 0, 0, 0, False)
                    ShowMsg("통장 내역이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "통장 내역 수정", 0, 0, 0, 0, False)
                    ShowMsg("통장 내역 정보가 변경되었습니다.", MsgBoxStyle.Information)
                End If
                ' Setting DialogResult on a modally shown form closes it and reports OK to the
                ' caller.
                DialogResult = DialogResult.OK
            Else
                ' On a zero or negative result the form stays open with the entered values.
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Re-enabled on every path after validation passes, including exceptions and a failed
            ' save.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    '구분 스위치 클릭시 
    Private Sub rdoAccountType1_CheckedChanged() Handles rdoAccountType.CheckedChanged
        ' Both handlers are attached to the same event. This one rebuilds the account list for the
        ' new direction.
        update_combo()
    End Sub

    '입출금 click 이벤트
    Private Sub rdoAccountType_CheckedChanged() Handles rdoAccountType.CheckedChanged
        ' Checked means deposit: the name label reads as sender and only PriceIn is editable.
        ' Otherwise the label reads as recipient and only PriceOut is editable.
        If rdoAccountType.Checked Then
            lblBankingUserName.Text = "보낸분"
            txtPriceIn.Enabled = True
            txtPriceOut.Enabled = False
        Else
            lblBankingUserName.Text = "받는분"
            txtPriceIn.Enabled = False
            txtPriceOut.Enabled = True
        End If

    End Sub

End Class
