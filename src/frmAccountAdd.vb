' A single dialog for adding or editing one income or expense entry (an "account"), backed by
' stored procedures on the main server. The constructor chosen decides the mode: no argument or a
' Boolean means a new entry, with the Boolean choosing income (True) or expense; an Integer key
' loads an existing entry for editing. Load fills the pay-method, installment, account-type and
' agent combos first, and only then reads the stored row into them, because selecting saved values
' needs the lists to exist. The OK button validates, sends one insert-or-update call, logs the
' work and closes the dialog with OK on success.
Imports System.Data.SqlClient

Public Class frmAccountAdd
    Inherits frm00ShowDialog
    ''' <summary>
    ''' Key of the entry being edited; 0 means a new entry, and it is passed as-is to the save
    ''' procedure.
    ''' </summary>
    Dim intAccountKey As Integer = 0
    ''' <summary>
    ''' Initial state of the income/expense radio button; True (income) unless the Boolean
    ''' constructor overrides it.
    ''' </summary>
    Dim blnSeedAccountDiv As Boolean = True

    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub
    Public Sub New(inSeedAccountDiv As Boolean)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        blnSeedAccountDiv = inSeedAccountDiv
    End Sub
    Public Sub New(inAccountKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intAccountKey = inAccountKey
    End Sub
    Private Sub frmAccountAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting Checked to a value that differs from the designer state raises CheckedChanged,
        ' which reloads the account-type and agent combos; the explicit update_combo call below
        ' loads them in either case.
        rdoAccountType.Checked = blnSeedAccountDiv

        Call FUNC_COMBO.fnSetAutoComboPayMethod(cboPayMethod, "")
        Call FUNC_COMBO.fnSetAutoComboPayCreditInstall(cboCreditInstall, "")
        Call update_combo()

        ' Runs after update_combo so that the stored agent and account-type keys can be matched
        ' against filled lists.
        If intAccountKey > 0 Then Call update_info()

    End Sub
    ''' <summary>
    ''' Reloads both filter combos for the current income/expense state, each starting with a
    ''' placeholder whose code is "0", and selects that placeholder, so any earlier selection is
    ''' lost.
    ''' </summary>
    Private Sub update_combo()
        Try
            Me.Cursor = Cursors.WaitCursor

            'account div
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ACCOUNTDIV_SELECT",
                                            {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                             New SqlClient.SqlParameter("@AccountDivType", rdoAccountType.Checked)})

            cboAccountDiv.Items.Clear()
            cboAccountDiv.Items.Add(New RiverControl.RcCode("계정 선택", New Object() {"0"}))
            If dt.Rows.Count > 0 Then
                For Each sdr As DataRow In dt.Rows
                    cboAccountDiv.Items.Add(New RiverControl.RcCode(sdr("AccountDivName").ToString, New Object() {sdr("AccountDivKey").ToString}))
                Next
            End If
            cboAccountDiv.SelectedIndex = 0

            'agent
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AGENT_SELECT",
                                            {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                             New SqlClient.SqlParameter("@AgentType", rdoAccountType.Checked)})

            cboAgentDiv.Items.Clear()
            cboAgentDiv.Items.Add(New RiverControl.RcCode("거래처 선택", New Object() {"0"}))
            If dt.Rows.Count > 0 Then
                For Each sdr As DataRow In dt.Rows
                    cboAgentDiv.Items.Add(New RiverControl.RcCode(sdr("AgentTitle").ToString, New Object() {sdr("AgentKey").ToString}))
                Next
            End If
            cboAgentDiv.SelectedIndex = 0
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_ACCOUNT_SELECT",
                                            {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                             New SqlClient.SqlParameter("@AccountKey", intAccountKey)})

            If dt.Rows.Count > 0 Then
                For Each sdr As DataRow In dt.Rows
                    ' Assigning the radio button first matters: if the stored type differs,
                    ' CheckedChanged rebuilds both combos and resets them to the placeholder, and
                    ' the next two lines then select the saved keys in the rebuilt lists.
                    rdoAccountType.Checked = sdr("AccountDiv")
                    RiverControl.RcCode.fnSetComboValue(cboAgentDiv, CInt(sdr("AgentKey")))
                    RiverControl.RcCode.fnSetComboValue(cboAccountDiv, CInt(sdr("AccountDivKey")))
                    txtAccountDetail.Text = sdr("AccountDetail").ToString
                    txtPrice.SetMoneyValue = sdr("Price").ToString
                    ' The stored AccountDate holds both date and time; the same value goes into
                    ' both pickers, and btnOk_Click later rebuilds it from the date part of one
                    ' and the time part of the other.
                    dtpAccountDate.Value = CDate(sdr("AccountDate"))
                    dtpAccountTime.Value = CDate(sdr("AccountDate"))

                    chkPayTF.Checked = sdr("PayTF")
                    ' Setting the pay method text can change the selection and rebuild cboBank
                    ' through cboPayMethod_SelectedIndexChanged, so the bank text is assigned
                    ' after it.
                    cboPayMethod.Text = sdr("PayMethod").ToString

                    cboBank.Text = sdr("PayBank").ToString
                    cboCreditInstall.fnSetKey = sdr("CreditInstall")

                    dtpPayDate.Value = CDate(sdr("PayDate"))
                    dtpPayTime.Value = CDate(sdr("PayDate"))
                    chkCashTF.Checked = sdr("CashTF")
                    chkTaxTF.Checked = sdr("TaxTF")
                    chkStateTF.Checked = sdr("StateTF")

                    txtEtcMemo.Text = sdr("EtcMemo").ToString
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Locks the panel and both buttons before checking. On failure the caller unlocks them; on
    ''' success the Finally block in btnOk_Click does. An empty detail text, or an empty or zero
    ''' price, fails.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtAccountDetail.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("세부 내역을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAccountDetail.Focus()
            Return False
        ElseIf txtPrice.Text.Length = 0 Or CInt(txtPrice.GetMoneyValue) = 0 Then
            Call FUNC_MSGBOX.ShowMsg("거래 금액을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtPrice.Focus()
            Return False
        Else
            Return True
        End If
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

            ' The installment count defaults to 1 and is replaced only for card payments.
            Dim strPayBank As String = "", intCreditInstall As Integer = 1
            ' For "무통장" the bank is stored only when a real bank is chosen (code above 0), using
            ' the third code element of the selected item; for "카드" the card's display text is
            ' stored along with the chosen installment key; any other method stores an empty bank.
            If RiverControl.RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                If RiverControl.RcCode.fnGetComboValue(cboBank) > 0 Then
                    strPayBank = RiverControl.RcCode.fnCtype(cboBank.SelectedItem).fnCode(2)
                End If
            ElseIf RiverControl.RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                strPayBank = RiverControl.RcCode.fnGetComboTextValue(cboBank)
                intCreditInstall = cboCreditInstall.fnGetSelectedKey()
            Else
                strPayBank = ""
            End If

            ' Seconds are dropped: a date picker day with a time picker value of 14:37:52 becomes
            ' that day at 14:37:00.
            Dim dtAccountDate As New Date(dtpAccountDate.Value.Year, dtpAccountDate.Value.Month, dtpAccountDate.Value.Day,
                                         dtpAccountTime.Value.Hour, dtpAccountTime.Value.Minute, 0)

            Dim dtPayDate As New Date(dtpPayDate.Value.Year, dtpPayDate.Value.Month, dtpPayDate.Value.Day,
                                     dtpPayTime.Value.Hour, dtpPayTime.Value.Minute, 0)

            ' The same procedure both inserts and updates: AccountKey 0 creates a new entry, any
            ' other key updates that entry. A scalar result above 0 is treated as success; 0 or
            ' less shows the generic error message.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_ACCOUNT_INSERT",
                                                   {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                    New SqlClient.SqlParameter("@AccountKey", intAccountKey),
                                                    New SqlClient.SqlParameter("@AccountDiv", rdoAccountType.Checked),
                                                    New SqlClient.SqlParameter("@AgentKey", RiverControl.RcCode.fnGetComboValue(cboAgentDiv)),
                                                    New SqlClient.SqlParameter("@AccountDivKey", RiverControl.RcCode.fnGetComboValue(cboAccountDiv)),
                                                    New SqlClient.SqlParameter("@AccountDetail", txtAccountDetail.Text),
                                                    New SqlClient.SqlParameter("@Price", txtPrice.GetMoneyValue),
                                                    New SqlClient.SqlParameter("@AccountDate", dtAccountDate),
                                                    New SqlClient.SqlParameter("@PayTF", chkPayTF.Checked),
                                                    New SqlClient.SqlParameter("@PayMethod", cboPayMethod.Text),
                                                    New SqlClient.SqlParameter("@PayBank", strPayBank),
                                                    New SqlClient.SqlParameter("@CreditInstall", intCreditInstall),
                                                    New SqlClient.SqlParameter("@PayDate", dtPayDate),
                                                    New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text),
                                                    New SqlClient.SqlParameter("@CashTF", chkCashTF.Checked),
                                                    New SqlClient.SqlParameter("@TaxTF", chkTaxTF.Checked),
                                                    New SqlClient.SqlParameter("@StateTF", chkStateTF.Checked)})) > 0 Then
                ' The work log and message depend on the mode: a new entry is logged as income or
                ' expense registration by the radio state, and an edit is logged as an update.
                If intAccountKey = 0 Then
                    If rdoAccountType.Checked Then
                        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "수입 등록", 0, 0, 0, 0)
                        Call FUNC_MSGBOX.ShowMsg("수입 등록이 완료되었습니다.", MsgBoxStyle.Information)
                    Else
                        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "지출 등록", 0, 0, 0, 0)
                        Call FUNC_MSGBOX.ShowMsg("지출 등록이 완료되었습니다.", MsgBoxStyle.Information)
                    End If
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "수입/지출 내역 수정", 0, 0, 0, 0)
                    Call FUNC_MSGBOX.ShowMsg("거래 정보가 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult on a modal form closes it and tells the caller the save
                ' succeeded.
                DialogResult = DialogResult.OK
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnAgentSearch_Click(sender As Object, e As EventArgs) Handles btnAgentSearch.Click
        Try
            ' In VB a True Boolean converts to -1, so multiplying by -1 gives 1 for income and 0
            ' for expense as the search form's argument.
            Dim f As New frmAgentSearch(rdoAccountType.Checked * -1)
            If f.ShowDialog = DialogResult.OK Then
                cboAgentDiv.fnSetKey = f.fnGetAgentKey
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Switching between income and expense reloads both combos, so the agent and account-type
    ''' choices go back to their placeholders.
    ''' </summary>
    Private Sub rdoAccountType1_CheckedChanged() Handles rdoAccountType.CheckedChanged
        update_combo()
    End Sub

    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMethod.SelectedIndexChanged
        ' Skips the event while the pay method list is still empty, for example during filling.
        If cboPayMethod.Items.Count = 0 Then Exit Sub
        Try
            ' cboBank is reused for two lists: banks for "무통장" and cards for "카드", each rebuilt
            ' with its own placeholder. The installment combo is enabled only for cards. Other
            ' methods just disable both and keep the old items.
            If RiverControl.RcCode.fnGetComboValue(cboPayMethod) = "무통장" Then
                cboBank.Items.Clear()
                Call FUNC_COMBO.fnSetAutoComboBank(cboBank, "은행 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
            ElseIf RiverControl.RcCode.fnGetComboValue(cboPayMethod) = "카드" Then
                cboBank.Items.Clear()
                Call FUNC_COMBO.fnSetAutoComboCredit(cboBank, "카드 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = True
            Else
                cboBank.Enabled = False
                cboCreditInstall.Enabled = False
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' The bank combo is enabled only when the entry is marked paid and the method uses it. The
    ''' installment combo's enabled state is set only by the pay method handler, not here.
    ''' </summary>
    Private Sub chkPayTF_CheckedChanged() Handles chkPayTF.CheckedChanged
        cboPayMethod.Enabled = chkPayTF.Checked
        cboBank.Enabled = chkPayTF.Checked And (RiverControl.RcCode.fnGetComboValue(cboPayMethod) = "무통장" Or
                                                RiverControl.RcCode.fnGetComboValue(cboPayMethod) = "카드")

        ' Pay date pickers are editable only when paid and not tied to the account date.
        dtpPayDate.Enabled = chkPayTF.Checked And Not chkSameAccountDateTF.Checked
        dtpPayTime.Enabled = chkPayTF.Checked And Not chkSameAccountDateTF.Checked
    End Sub


    ''' <summary>
    ''' When the pay date is tied to the account date, the account values are copied in right away;
    ''' sbSameAccountDate keeps them in step after that.
    ''' </summary>
    Private Sub chkSameAccountDateTF_CheckedChanged() Handles chkSameAccountDateTF.CheckedChanged
        dtpPayDate.Enabled = chkPayTF.Checked And Not chkSameAccountDateTF.Checked
        dtpPayTime.Enabled = chkPayTF.Checked And Not chkSameAccountDateTF.Checked
        If chkSameAccountDateTF.Checked Then
            dtpPayDate.Value = dtpAccountDate.Value
            dtpPayTime.Value = dtpAccountTime.Value
        End If
    End Sub
    Private Sub dtpAccountDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpAccountDate.ValueChanged
        Call sbSameAccountDate()
    End Sub

    Private Sub dtpAccountTime_ValueChanged(sender As Object, e As EventArgs) Handles dtpAccountTime.ValueChanged
        Call sbSameAccountDate()
    End Sub
    ''' <summary>
    ''' Called from both account date and time handlers, so while the tie box is checked any change
    ''' to the account date or time is copied to the pay pickers.
    ''' </summary>
    Private Sub sbSameAccountDate()
        If chkSameAccountDateTF.Checked Then
            dtpPayDate.Value = dtpAccountDate.Value
            dtpPayTime.Value = dtpAccountTime.Value
        End If
    End Sub
End Class
