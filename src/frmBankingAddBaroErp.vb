' Signs in to BaroErp, lists the accounts it returns, fetches one account's transactions for a
' date range and inserts them as banking records in the main database. Requests are started
' through run methods on the shared erp object, and their results come back through
' evTranCompleted, which routes on the transaction code to one of three update methods. The two
' transaction handlers keep the fetched table in dtResult and set the strColumn fields to that
' table's column names, so btnOk_Click reads either layout with the same code. Selecting another
' account empties dtResult, so each selection needs a new fetch before registering.
Imports RiverControl
Public Class frmBankingAddBaroErp

    ''' <summary>
    ''' Credentials start from the shared VARS_BAROERP values; when either is empty the login button
    ''' asks for them, and the answer is kept only in this form instance.
    ''' </summary>
    Private strBaroErpId As String = VARS_BAROERP.VAR_BAROERP_ID
    Private strBaroErpPwd As String = VARS_BAROERP.VAR_BAROERP_PWD

    ''' <summary>
    ''' A single erp instance serves the whole form: handlers are attached in Load and it is closed
    ''' when the form closes.
    ''' </summary>
    Private erp As New BaroErp(DBCONN.ConnectionStringMain, "PJ_RenriLia")

    Private dtResult As DataTable
    ''' <summary>
    ''' Empty until a transaction fetch completes; update_bank_transaction or
    ''' update_bank_transaction_other then sets these to the column names of the table just
    ''' returned.
    ''' </summary>
    Private strColumnDate As String = ""
    Private strColumnTime As String = ""
    Private strColumnDetail As String = ""
    Private strColumnAmountIn As String = ""
    Private strColumnAmountOut As String = ""
    Private strColumnName As String = ""
    Private strColumnBalance As String = ""

    Private Sub frmBankingAddBaroErp_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The processing panel covers the form until the account list arrives, when update_bank
        ' hides it.
        pnlProcessing.Dock = DockStyle.Fill
        pnlProcessing.Visible = True

        FUNC_COMBO.fnSetAutoComboBank(cboBankingBankIn, "은행 선택")

        ' The user key and both handlers must be in place before the login click below, because
        ' that click can start an account-list request whose completion is raised through
        ' evTranCompleted.
        erp.intUserKey = VARS.VARS_LOGIN_USER_KEY
        AddHandler erp.evTranCompleted, AddressOf evTranCompleted
        AddHandler erp.evTranError, AddressOf evTranError

        '바로ERP 로그인인 경우에는 강제로 다시 로그인 할 수 있도록 설정
        If (strBaroErpId.Length = 0 Or strBaroErpPwd.Length = 0) Then
            lvBankingBank.Enabled = False
            btnTranCheck.Enabled = False
            btnBaroErpLogin.Enabled = True
        Else
            ' With stored credentials the click skips the login dialog and goes straight to the
            ' account-list request.
            btnBaroErpLogin.PerformClick()
        End If

    End Sub

    Private Sub frmBaroErpTranCheck_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If erp IsNot Nothing Then
            erp.close()
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' Checks run in this order: a fetch must have happened, it must have returned rows, and a
        ' bank must be chosen; a combo key of 0 is treated as no selection.
        If dtResult Is Nothing Then
            FUNC_MSGBOX.ShowMsg("거래내역 가져오기를 실행해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If dtResult.Rows.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("등록할 거래내역이 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If cboBankingBankIn.fnGetSelectedKey() = 0 Then
            FUNC_MSGBOX.ShowMsg("은행을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            cboBankingBankIn.Focus()
            Exit Sub
        End If

        ' The message only informs and offers no cancel, so insertion starts once it is dismissed.
        FUNC_MSGBOX.ShowMsg(dtResult.Rows.Count & "건의 거래내역을 등록합니다. (이미 등록된 내역은 자동으로 제거됩니다.)", MsgBoxStyle.Information)

        Try
            Cursor = Cursors.WaitCursor

            Dim LastDate As DateTime = Now
            Dim intReturn As Integer = 0
            Dim cntSuccess As Integer = 0
            Dim cntDupulicated As Integer = 0
            Dim cntFailed As Integer = 0

            For Each item As DataRow In dtResult.Rows

                ' Date and time are formatted separately, joined by a space and converted to
                ' DateTime on assignment; a string that does not convert throws, so the loop
                ' stops, rows already inserted stay inserted, and no summary is shown.
                LastDate = RcUserLib.fnFormatDate(item(strColumnDate)) & " " & RcUserLib.fnFormatTime(item(strColumnTime).ToString)

                ' Each row goes through CS_BANKING_INSERT with BankingKey 0, the bank chosen in
                ' the combo and the BaroErp flag set; amounts pass through fnFormatInteger, and
                ' the scalar returned decides the tally below.
                intReturn = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BANKING_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                New SqlClient.SqlParameter("@BankingKey", 0),
                                                                New SqlClient.SqlParameter("@AccountDivKey", 0),
                                                                New SqlClient.SqlParameter("@BankKey", cboBankingBankIn.fnGetSelectedKey()),
                                                                New SqlClient.SqlParameter("@BankingDate", LastDate),
                                                                New SqlClient.SqlParameter("@BankingDetail", item(strColumnDetail)),
                                                                New SqlClient.SqlParameter("@BankingUserName", item(strColumnName)),
                                                                New SqlClient.SqlParameter("@PriceIn", RcUserLib.fnFormatInteger(item(strColumnAmountIn))),
                                                                New SqlClient.SqlParameter("@PriceOut", RcUserLib.fnFormatInteger(item(strColumnAmountOut))),
                                                                New SqlClient.SqlParameter("@PriceBalance", RcUserLib.fnFormatInteger(item(strColumnBalance))),
                                                                New SqlClient.SqlParameter("@BankingShop", ""),
                                                                New SqlClient.SqlParameter("@BankingMemo", ""),
                                                                New SqlClient.SqlParameter("@EtcMemo", ""),
                                                                New SqlClient.SqlParameter("@ByBaroErpTF", True))
                ' Positive counts as success, -2 as a duplicate, and anything else, including 0,
                ' as a failure; for example returns of 15, -2 and 0 give one success, one
                ' duplicate and one failure.
                If intReturn > 0 Then
                    cntSuccess += 1
                ElseIf intReturn = -2 Then
                    cntDupulicated += 1
                Else
                    cntFailed += 1
                End If
            Next

            ' Each non-zero tally writes its own work-log entry, so one run adds between zero and
            ' three entries.
            If cntSuccess > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "바로ERP 거래등록 - " & cntSuccess & "건", 0, 0, 0, 0, False)
            End If
            If cntDupulicated > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "바로ERP 중복거래 - " & cntDupulicated & "건", 0, 0, 0, 0, False)
            End If
            If cntFailed > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "바로ERP 등록오류 - " & cntFailed & "건", 0, 0, 0, 0, False)
            End If

            FUNC_MSGBOX.ShowMsg("거래내역을 등록하였습니다." & vbCrLf &
                                "성공: " & cntSuccess & "건" & vbCrLf &
                                "중복: " & cntDupulicated & "건" & vbCrLf &
                                "실패: " & cntFailed & "건", MsgBoxStyle.Information)

            ' Setting DialogResult closes the form when it is shown modally and reports OK to the
            ' caller.
            DialogResult = DialogResult.OK

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnBaroErpLogin_Click(sender As Object, e As EventArgs) Handles btnBaroErpLogin.Click

        ' The dialog opens only when a credential is missing and is given the current ID;
        ' cancelling restores the shared values, which may still be empty, in which case nothing
        ' further happens.
        If strBaroErpId.Length = 0 Or strBaroErpPwd.Length = 0 Then
            Try
                Dim frmLogin As New RiverControl.frmBaroErpLogin(Me.Icon, strBaroErpId)
                If frmLogin.ShowDialog() = DialogResult.OK Then
                    strBaroErpId = frmLogin.fnGetId
                    strBaroErpPwd = frmLogin.fnGetPwd
                Else
                    strBaroErpId = VARS_BAROERP.VAR_BAROERP_ID
                    strBaroErpPwd = VARS_BAROERP.VAR_BAROERP_PWD
                End If
            Catch ex As Exception

            End Try

        End If

        If strBaroErpId.Length > 0 And strBaroErpPwd.Length > 0 Then
            ' sbInit must leave BaroErpReady true before any request; the account list is later
            ' shown by update_bank, reached through evTranCompleted.
            erp.sbInit(strBaroErpId, strBaroErpPwd)
            If erp.BaroErpReady Then
                erp.fnRunGetAccountList()
            Else
                ' 실패
                FUNC_MSGBOX.ShowMsg("바로ERP 사용을 위한 필수 파일을 설치하지 못하였습니다.", MsgBoxStyle.Exclamation)
                lvBankingBank.Enabled = False
                btnTranCheck.Enabled = False
            End If

        End If

    End Sub

    Private Sub btnTranCheck_Click(sender As Object, e As EventArgs) Handles btnTranCheck.Click

        ' An empty list returns silently, while a list with no selection gets a prompt.
        If lvBankingBank.Items.Count = 0 Then Exit Sub
        If lvBankingBank.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("계좌를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Tag holds the RcCode built from the account row in update_bank, so fiorgcd and acno
            ' are the same fields that row supplied.
            Dim infoCms As RcCode = RcCode.fnCtype(lvBankingBank.SelectedItems(0).Tag)

            ' Bank code, account number and date range are set on erp before the run call that
            ' uses them.
            erp.BankCd = infoCms.fnCode("fiorgcd")
            erp.Acno = infoCms.fnCode("acno")
            erp.StartDate = dtpAccountDate.fnGetStartDate
            erp.EndDate = dtpAccountDate.fnGetEndDate

            ' Accounts with code BK0004 use fnRunGetAccountTransactionList and all others use
            ' fnRunGetAccountTransactionListOther; the two results arrive under different
            ' transaction codes with different column layouts.
            If infoCms.fnCode("fiorgcd").Equals("BK0004") Then

                erp.fnRunGetAccountTransactionList("2", "2")

            Else

                ' For other banks the user may first open an external page in a popup; the fetch
                ' below runs whether the answer is Yes or No.
                If FUNC_MSGBOX.ShowMsg("타행 거래 내역을 조회하기 위해서 스타CMS 거래내역 가져오기를 실행하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                    Try
                        Dim webBrowser As New System.Windows.Forms.WebBrowser
                        webBrowser.AllowWebBrowserDrop = False
                        webBrowser.IsWebBrowserContextMenuEnabled = False
                        webBrowser.WebBrowserShortcutsEnabled = False
                        webBrowser.ScriptErrorsSuppressed = True
                        ' Disposal is queued with BeginInvoke instead of being called inside
                        ' DocumentCompleted, so the control is not disposed while it is still
                        ' raising its own event.
                        AddHandler webBrowser.DocumentCompleted, Sub(s, ev) BeginInvoke(New MethodInvoker(AddressOf DirectCast(s, System.Windows.Forms.WebBrowser).Dispose))
                        webBrowser.DocumentText = "<html><head><script>window.open('https://obiz.kbstar.com/quics?page=C066759', '_blank', 'width=480,height=350,resizable=yes,scrollbars=no,toolbar=no,menubar=no,location=no,directories=no,status=no');</script></head></html>"
                    Catch ex As Exception
                    End Try
                End If

                erp.fnRunGetAccountTransactionListOther(1, "2", "2")
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Unknown codes are ignored, and strResult goes unused because each handler reads
    ''' erp.getResultTable itself.
    ''' </summary>
    Private Sub evTranCompleted(ByVal strTranCd As String, ByVal strResult As String)

        If strTranCd.Equals("CA0001LSELS28") Then
            update_bank()
        ElseIf strTranCd.Equals("KFK124A141") Then
            update_bank_transaction()
        ElseIf strTranCd.Equals("CA0001LSELS43") Then
            update_bank_transaction_other()
        End If

    End Sub

    Private Sub update_bank()
        Try
            Cursor = Cursors.WaitCursor
            ' Each account row becomes one list item with the bank name as its text and account
            ' name and number as subitems; the whole row is kept in Tag, and BK0004 accounts are
            ' drawn in DodgerBlue.
            Dim dtView As DataTable = erp.getResultTable

            lvBankingBank.BeginUpdate()
            lvBankingBank.Items.Clear()

            If dtView.Rows.Count > 0 Then
                For Each item As DataRow In dtView.Rows
                    With lvBankingBank.Items.Add(BaroErp.fnGetBankName(item("fiorgcd")), 0)
                        ' With item styling off for subitems, the ForeColor set below colours only
                        ' the bank-name column.
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", item)

                        If item("fiorgcd").ToString.Equals("BK0004") Then
                            .ForeColor = Color.DodgerBlue
                        Else
                            .ForeColor = Color.Black
                        End If

                        .SubItems.Add(item("acnname").ToString)
                        .SubItems.Add(item("acno").ToString)

                    End With
                Next

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' This runs even after an error: the panel is hidden and the login button is disabled
            ' in both outcomes, and with no accounts the list and fetch button stay disabled as
            ' well.
            pnlProcessing.Visible = False

            If lvBankingBank.Items.Count > 0 Then
                lvBankingBank.Enabled = True
                btnTranCheck.Enabled = True
                btnBaroErpLogin.Enabled = False
            Else
                lvBankingBank.Enabled = False
                btnTranCheck.Enabled = False
                btnBaroErpLogin.Enabled = False
                FUNC_MSGBOX.ShowMsg("유효한 계좌 정보가 없습니다.", MsgBoxStyle.Exclamation)
            End If

            lvBankingBank.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_bank_transaction()
        Try
            Cursor = Cursors.WaitCursor
            ' dtResult is replaced with the new table, and the column names set below must match
            ' it because btnOk_Click reads rows by these names.
            dtResult = erp.getResultTable

            If dtResult.Rows.Count > 0 Then
                txtResultMessage.Text = dtResult.Rows.Count & "건의 거래 내역을 찾았습니다."
                txtResultMessage.ForeColor = Color.MediumSeaGreen
                btnOk.Enabled = True
            Else
                txtResultMessage.Text = "검색한 기간의 거래 내역이 없습니다."
                txtResultMessage.ForeColor = Color.OrangeRed
                btnOk.Enabled = False
            End If

            ' Names for this handler's layout: for example tran_ymd and tran_ttm supply the date
            ' and time that btnOk_Click joins into BankingDate.
            strColumnDate = "tran_ymd"
            strColumnTime = "tran_ttm"
            strColumnDetail = "sumry_nm"
            strColumnAmountIn = "mrv_amt"
            strColumnAmountOut = "drwot_amt"
            strColumnName = "rqstr"
            strColumnBalance = "bal"

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub update_bank_transaction_other()
        Try
            Cursor = Cursors.WaitCursor
            ' Same flow as update_bank_transaction; only the column names assigned below differ.
            dtResult = erp.getResultTable

            If dtResult.Rows.Count > 0 Then
                txtResultMessage.Text = dtResult.Rows.Count & "건의 거래 내역을 찾았습니다."
                txtResultMessage.ForeColor = Color.MediumSeaGreen
                btnOk.Enabled = True
            Else
                txtResultMessage.Text = "검색한 기간의 거래 내역이 없습니다."
                txtResultMessage.ForeColor = Color.OrangeRed
                btnOk.Enabled = False
            End If

            ' In this layout the depositor name comes from sumry, the detail from trandsticname
            ' and the balance from tranafbal.
            strColumnDate = "tranymd"
            strColumnTime = "tranhms"
            strColumnDetail = "trandsticname"
            strColumnAmountIn = "mrvamt"
            strColumnAmountOut = "drwotamt"
            strColumnName = "sumry"
            strColumnBalance = "tranafbal"

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Errors from any erp request are only shown, and no control state is changed here.
    ''' </summary>
    Private Sub evTranError(ByVal strCode As String, ByVal strErrMsg As String)
        FUNC_MSGBOX.ShowMsg(strErrMsg, MsgBoxStyle.Exclamation)
    End Sub
    ''' <summary>
    ''' SelectedIndexChanged also fires when the selection is cleared, which is why the else branch
    ''' asks for an account.
    ''' </summary>
    Private Sub lvBankingBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvBankingBank.SelectedIndexChanged

        If lvBankingBank.SelectedItems.Count > 0 Then
            Dim info As RcCode = RcCode.fnCtype(lvBankingBank.SelectedItems(0).Tag)
            txtAccountMessage.Text = BaroErp.fnGetBankName(info.fnCode("fiorgcd")) & " [" & info.fnCode("acno") & "]"
            txtAccountMessage.ForeColor = Color.MediumSeaGreen
        Else
            txtAccountMessage.Text = "계좌를 선택하여 주세요."
            txtAccountMessage.ForeColor = Color.OrangeRed
        End If
        ' dtResult is emptied rather than set to Nothing, so btnOk_Click then reports that there
        ' is nothing to register until a new fetch completes.
        If dtResult IsNot Nothing Then
            dtResult.Rows.Clear()
        End If
        txtResultMessage.Text = "거래 내역 가져오기를 실행해 주세요."
        txtResultMessage.ForeColor = Color.OrangeRed
        btnOk.Enabled = False

    End Sub


End Class
