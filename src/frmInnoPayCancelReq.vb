''' <summary>
''' Dialog that cancels an online payment through the `RiverControl.InnoPay` object and then updates
''' local sales records. The constructor stores the member, transaction and the `RcCode` row
''' describing the payment. Load fills the read-only fields and creates `inno`. The OK handler
''' validates input, maps the row's payMethod to a service code, and sends the cancel. On success it
''' optionally records refunds or deletes sales records, and can print a receipt. Payments whose
''' payMethod is "08" also need a refund bank account, whose holder name must be confirmed first
''' through `btnBankConfirm_Click`.
''' </summary>
Public Class frmInnoPayCancelReq
    Dim intMemberKey As Integer = 0
    Dim intTranKey As Integer = 0
    ''' <summary>
    ''' Row for the payment being cancelled; Load and the OK handler both read its moid, transSeq,
    ''' payMethod and approvalAmt keys.
    ''' </summary>
    Dim code As RiverControl.RcCode
    Dim strMoid As String = ""
    ''' <summary>
    ''' Created in Load and reused by the OK handler, so Load must run before OK can work.
    ''' </summary>
    Dim inno As RiverControl.InnoPay = Nothing
    Public Sub New(ByVal MemberKey As Integer, TranKey As Integer, codeData As RiverControl.RcCode)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
        intTranKey = TranKey
        code = codeData
    End Sub

    Private Sub frmInnoPayCancelReq_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        FUNC_COMBO.fnSetAutoComboLoginUserName(Me.cboPaymentUserName, "미지정", True)
        RiverControl.RcCombo.fnSetComboBank(Me.cboBankName, "은행 선택")

        ' Kept for the refund lookup and receipt print, which run after the cancel call.
        strMoid = code.fnCode("moid").ToString

        txtPayMethodName.Text = code.fnCode("PayMethodName").ToString
        txtAuthDate.Text = code.fnCode("pgAppDate").ToString
        txtAuthNum.Text = code.fnCode("approvalNo").ToString
        txtAmount.Text = RiverControl.RcUserLib.fnFormatComma(code.fnCode("approvalAmt"))

        ' If a cancel password is already saved, it is prefilled and the save option is hidden;
        ' otherwise the user may choose to save the one they type.
        inno = New RiverControl.InnoPay(15, VARS.VARS_LOGIN_USER_KEY)
        If inno.cancelPwd.Length > 0 Then
            Me.txtCancelPassword.Text = inno.cancelPwd
            Me.chkInnoPayPwdSaveTF.Visible = False
        Else
            Me.chkInnoPayPwdSaveTF.Visible = True
        End If

        ' Refund account controls apply only to payMethod "08". They stay disabled otherwise, and
        ' the OK handler checks them only for that method.
        If code.fnCode("payMethod").ToString <> "08" Then
            Me.cboBankName.Enabled = False
            Me.txtAccountNumber.Enabled = False
            Me.btnBankConfirm.Enabled = False
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' The two options exclude each other. Choosing deletion asks to confirm it. Choosing
        ' neither warns that sales records must be handled by hand. Choosing refund skips both
        ' prompts.
        If chkPayRemoveTF.Checked Then
            If FUNC_MSGBOX.ShowMsg("결제시 등록한 판매 내역도 삭제하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
                Exit Sub
            End If
        Else
            If chkPayRefundTF.Checked = False Then
                If FUNC_MSGBOX.ShowMsg("결제시 등록한 판매 내역의 환불 또는 삭제 등의 처리는 별도로 해주셔야 합니다." & vbNewLine & "결제 취소를 진행하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If

        ' Every checked exit above and below returns before any gateway call, so nothing is sent
        ' until all input is present.
        If txtCancelPassword.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("이노페이 취소 비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If code.fnCode("payMethod").ToString = "08" Then

            If cboBankName.fnGetSelectedKey = 0 Then
                FUNC_MSGBOX.ShowMsg("환불 받을 은행을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If txtAccountNumber.Text.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("환불 받을 계좌번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' txtBankOwner is filled only by a successful account check and cleared when bank or
            ' account number changes. A non-empty value therefore means the current account was
            ' confirmed.
            If txtBankOwner.Text.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("예금주를 확인하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

        End If

        Try
            Dim strMsg As String = txtCancelMsg.Text
            ' A blank cancel reason falls back to a fixed message, so the gateway always gets
            ' text.
            If strMsg.Length = 0 Then strMsg = "고객 취소 요청"
            inno.intMemberKey = intMemberKey

            inno.moid = code.fnCode("moid")

            inno.tid = code.fnCode("transSeq")

            ' Maps the stored payMethod to the gateway's svcCd; for example "0108" sends "01" and
            ' "08" sends "03". A payMethod not listed leaves svcCd unchanged.
            Select Case code.fnCode("payMethod").ToString
                Case "01"
                    inno.svcCd = "04"
                Case "02", "03", "04", "05", "0108", "0110", "09"
                    inno.svcCd = "01"
                Case "06"
                    inno.svcCd = "07"
                Case "07"
                    inno.svcCd = "02"
                Case "08"
                    inno.svcCd = "03"
                Case "10", "11", "12", "13", "14"
                    inno.svcCd = "16"
            End Select


            ' The full approved amount is cancelled. A value that cannot convert to Integer
            ' throws, and the outer Catch reports it.
            inno.cancelAmt = CType(code.fnCode("approvalAmt"), Integer)
            inno.cancelPwd = txtCancelPassword.Text
            inno.cancelMsg = strMsg
            If code.fnCode("payMethod").ToString = "08" Then
                ' Uses field 2 of the selected bank row as the refund bank code, while the account
                ' check uses field 1.
                inno.refundBankCd = cboBankName.fnGetSelectedRcCode.fnCode(2)
                inno.refundAcctNo = txtAccountNumber.Text
                inno.refundAcctNm = txtBankOwner.Text
            End If
            ' The checkbox decides whether the password is saved. It is hidden when a saved
            ' password already exists, so its state then has no visible control.
            Dim payReturn As RiverControl.InnoResult = inno.fnInnoPayCancel(chkInnoPayPwdSaveTF.Checked)

            If payReturn.result Then
                ' Only result codes "2001" and "2211" count as a completed cancel. Any other code
                ' shows the gateway's own message and leaves the dialog open for another try.
                If payReturn.resultCode = "2001" Or payReturn.resultCode = "2211" Then

                    ' For payMethod "01" a cancel update is also run on connection 2 for the
                    ' stored TranKey.
                    If code.fnCode("payMethod").ToString = "01" Then
                        DBCONN.fnGetExecProcScalar(2, "CO_PG..CS_TRAN_UPDATE_CANCEL", New SqlClient.SqlParameter("@ProjectKey", 15), New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                New SqlClient.SqlParameter("@TranKey", code.fnCode("TranKey")))
                    End If
                    ' Refund errors are reported but caught here, so the gateway cancel still
                    ' finishes with its log entry, message and OK result.
                    Try
                        If chkPayRefundTF.Checked Then
                            ' Each sale paid under this moid gets a refund row. For example, two
                            ' rows returned means two refund inserts that copy product, price,
                            ' point and payment fields, with points cancelled and service ended.
                            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_INNOPAY_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@Moid", strMoid))

                            If dt.Rows.Count > 0 Then
                                For Each ds As DataRow In dt.Rows
                                    Dim intMPK As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_REFUND_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                        New SqlClient.SqlParameter("@PaymentKey", ds("PaymentKey")),
                                                                                       New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                                                       New SqlClient.SqlParameter("@ProductKey", ds("ProductKey")),
                                                                                       New SqlClient.SqlParameter("@OptionName", ds("OptionName")),
                                                                                       New SqlClient.SqlParameter("@PayCount", ds("PayCount")),
                                                                                       New SqlClient.SqlParameter("@SalePrice", ds("SalePrice")),
                                                                                       New SqlClient.SqlParameter("@PayPoint", ds("PayPoint")),
                                                                                       New SqlClient.SqlParameter("@PayPrice", ds("PayPrice")),
                                                                                       New SqlClient.SqlParameter("@PayMethod", ds("PayMethod")),
                                                                                       New SqlClient.SqlParameter("@PayBank", ds("PayBank")),
                                                                                       New SqlClient.SqlParameter("@EtcMemo", ""),
                                                                                       New SqlClient.SqlParameter("@SellDate", Now),
                                                                                       New SqlClient.SqlParameter("@CashReceiptTF", False),
                                                                                       New SqlClient.SqlParameter("@TaxReceiptTF", False),
                                                                                       New SqlClient.SqlParameter("@PaymentUserName", RiverControl.RcCode.fnGetComboTextValue(cboPaymentUserName)),
                                                                                       New SqlClient.SqlParameter("@PointCancelTF", True),
                                                                                       New SqlClient.SqlParameter("@ServiceEndTF", True),
                                                                                       New SqlClient.SqlParameter("@SendSmsTF", False))

                                Next

                            End If
                        End If
                    Catch ex As Exception
                        FUNC_COMMON.fnErrorReport(Me.Text, ex)
                    End Try

                    If chkPayRemoveTF.Checked Then
                        Dim intReturn As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TRANSACTION_DELETE_INNOPAY", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                           New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                           New SqlClient.SqlParameter("@InnoPayMoid", inno.moid))
                        ' A work log entry is added only when the delete procedure reports a
                        ' positive result.
                        If intReturn > 0 Then
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 판매 내역 삭제", intMemberKey, 0, 0, 0, False)
                        End If

                    End If
                    If chkPrintTF.Checked Then
                        FUNC_PAYMENT.fnMemberPaymentPrintReceipt(Me, intMemberKey, 0, 0, strMoid)
                    End If
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "온라인 거래 취소", intMemberKey, 0, 0, 0, False)

                    FUNC_MSGBOX.ShowMsg("거래 취소가 완료되었습니다.", MsgBoxStyle.Information)
                    ' Setting DialogResult closes the modal dialog and tells the caller the cancel
                    ' succeeded.
                    Me.DialogResult = DialogResult.OK

                Else
                    FUNC_MSGBOX.ShowMsg(payReturn.resultMsg, MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            Else
                ' A false result means the call itself failed, as opposed to a gateway refusal
                ' code, so a generic message is shown.
                FUNC_MSGBOX.ShowMsg("거래를 취소 할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnBankConfirm_Click(sender As Object, e As EventArgs) Handles btnBankConfirm.Click
        If cboBankName.fnGetSelectedKey = 0 Then
            FUNC_MSGBOX.ShowMsg("은행을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If txtAccountNumber.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("계좌번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim strResult As String = ""
        Dim strMessage As String = ""
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Field 1 of the bank row is the code the lookup service accepts; an empty value means
            ' the bank cannot be checked.
            Dim value As String = cboBankName.fnGetSelectedRcCode.fnCode(1)
            If value.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("예금주를 조회할 수 없는 은행입니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The request is signed with an MD5 over a fixed prefix, the bank code and the account
            ' number, in that order.
            Dim hash As String = RiverControl.RcUserLib.fnGetMD5("zensatec" & value & txtAccountNumber.Text)

            ' Parameters are URL-escaped so account text cannot break the query string.
            Dim getvalue As String = RiverControl.RcUserLib.fnHttpWebReq("http://bankcheck.example/kb/getBankingName.aspx?mnrcvBnkCd=" & Uri.EscapeDataString(value) & "&mnrcvAcno=" & Uri.EscapeDataString(txtAccountNumber.Text) & "&hash=" & Uri.EscapeDataString(hash), "", "POST", "UTF-8", "")
            ' The reply carries a two-character status followed by either the holder name or an
            ' error text.
            strResult = getvalue.Substring(0, 2)
            strMessage = getvalue.Substring(2)

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        ' An exception leaves strResult empty, which falls to the warning branch with whatever
        ' message was set.
        If strResult.Equals("OK") Then

            txtBankOwner.Text = strMessage
            FUNC_MSGBOX.ShowMsg("예금주 확인이 완료되었습니다.", MsgBoxStyle.Information)
        Else
            FUNC_MSGBOX.ShowMsg(strMessage, MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Clearing the holder name forces a new account check after any change of bank.
    ''' </summary>
    Private Sub cboBankName_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBankName.SelectedIndexChanged
        txtBankOwner.Text = ""
    End Sub

    ''' <summary>
    ''' Clearing the holder name forces a new account check after any change of account number.
    ''' </summary>
    Private Sub txtAccountNumber_TextChanged(sender As Object, e As EventArgs) Handles txtAccountNumber.TextChanged
        txtBankOwner.Text = ""
    End Sub

    ''' <summary>
    ''' Unchecking the other box raises its handler, which does nothing while unchecked, so there is
    ''' no loop.
    ''' </summary>
    Private Sub chkPayRefundTF_CheckedChanged() Handles chkPayRefundTF.CheckedChanged
        If chkPayRefundTF.Checked Then chkPayRemoveTF.Checked = False
    End Sub

    Private Sub chkPayRemoveTF_CheckedChanged() Handles chkPayRemoveTF.CheckedChanged
        If chkPayRemoveTF.Checked Then chkPayRefundTF.Checked = False
    End Sub

End Class
