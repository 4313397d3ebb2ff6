' Handles the button, filter and double-click events of a payment list control with tabs for
' sales, bank statements, post-paid sales, InnoPay payments and KSNET message history. Most
' actions treat a zero key as "nothing selected", and many also require a selected ListView row.
' They then open a modal dialog or run a stored procedure, and call update_list only when the
' dialog returns OK or the procedure returns a positive number. Details of the selected row travel
' in the ListViewItem Tag, which RcCode.fnCtype converts so that fields can be read by name.
' Exceptions go to FUNC_COMMON.fnErrorReport with the control's Text, and the print handlers join
' the selected combo texts into an option string for RcPrintV2.
Partial Public Class ucPaymentList
    Inherits uc00UserControl

    Private Sub btnMemberTrans_Click(sender As Object, e As EventArgs) Handles btnMemberTrans.Click
        '회원 매출 변경
        If intPaymentKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("회원을 변경할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The member change takes three steps: a general confirmation, a member pick in
        ' frmMemberSearch, then a second confirmation showing the picked member's name. Answering
        ' No at either prompt, or cancelling the search, changes nothing.
        If FUNC_MSGBOX.ShowMsg("회원 변경은 판매 등록 시 등록된 회원을 변경하는 기능으로 판매 내역 그대로 회원만 변경됩니다. 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
            Exit Sub
        End If

        Try
            Dim ff As New frmMemberSearch("")
            If ff.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If FUNC_MSGBOX.ShowMsg("선택한 판매 내역을 " & ff.fnGetMemberName & " 회원의 판매 내역으로 변경하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                    ' The procedure gets both the old and the new member key along with the
                    ' payment and user keys. Only a result above zero counts as success. Zero or a
                    ' negative value falls through with no message and no reload.
                    If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_UPDATE_MEMBER",
                                              New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                              New SqlClient.SqlParameter("@PaymentKey", intPaymentKey),
                                              New SqlClient.SqlParameter("@OldMemberKey", intMemberKey),
                                              New SqlClient.SqlParameter("@MemberKey", ff.fnGetMemberKey)
                                              )) > 0 Then
                        ' The log text carries the old member key, while the new member key and
                        ' the payment key are passed as separate arguments, so both sides of the
                        ' change are recorded.
                        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, String.Format("판매 회원 변경 ({0})", intMemberKey), ff.fnGetMemberKey, intPaymentKey)
                        Call FUNC_MSGBOX.ShowMsg("판매 내역의 회원이 변경되었습니다.", MsgBoxStyle.Information)
                        Call update_list()
                    End If
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btneReceiptCash_Click(sender As Object, e As EventArgs) Handles btneReceiptCash.Click
        '현금영수증 발행
        If intPaymentKey = 0 Or lvPaymentPaymentList.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("현금영수증을 발급할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Cash receipts are gated on the KSNET flag. The electronic receipt handler below has no
        ' such check.
        If VARS_KSNET.VAR_KSNET_VALID_TF = False Then
            Call FUNC_MSGBOX.ShowMsg("KSNET 가맹점을 위한 기능입니다. 가맹점 등록시 현금영수증 발행이 가능합니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim ff As New frmPayCashReceiptPublish(intMemberKey, intPaymentKey)
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btneReceiptPublish_Click(sender As Object, e As EventArgs) Handles btneReceiptPublish.Click
        '전자영수증발행
        If intPaymentKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("영수증을 발급할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim ff As New frmPayEReceiptPublish(intPaymentKey)
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPaymentRefund_Click(sender As Object, e As EventArgs) Handles btnPaymentRefund.Click
        ' fnMemberPaymentRefund handles the refund and reports success as True. The keys are
        ' cleared before the reload so that no stale selection survives the refunded row.
        If FUNC_MEMBER.fnMemberPaymentRefund(intMemberKey, intPaymentKey) = True Then
            intMemberKey = 0
            intPaymentKey = 0
            Call update_list()
        End If
    End Sub

    Private Sub btnPrintPaymentReceipt_Click(sender As Object, e As EventArgs) Handles btnPrintPaymentReceipt.Click
        '영수증 출력
        If intPaymentKey = 0 Or lvPaymentPaymentList.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("출력할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' The Tag of the first selected row holds the row's fields, so the transaction and
            ' KSNET keys come from that row rather than from class-level state.
            Dim rc As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvPaymentPaymentList.SelectedItems(0).Tag)
            Dim intTransactionKey As Integer = rc.fnCode("TransactionKey")
            Dim intKsCatKey As Integer = rc.fnCode("KsCatKey")
            Call FUNC_PAYMENT.fnMemberPaymentPrintReceipt(Me.ParentForm, intMemberKey, intTransactionKey, intKsCatKey)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btneReceiptView_Click(sender As Object, e As EventArgs) Handles btneReceiptView.Click
        '전자영수증 보기
        If intPaymentKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The key and the row selection are checked separately but give the same message, so
        ' either missing piece stops the action.
        If lvPaymentPaymentList.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim rc As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvPaymentPaymentList.SelectedItems(0).Tag)
            Dim strCode As String = rc.fnCode("eReceiptCode").ToString
            ' An empty eReceiptCode means no electronic receipt was issued for this row, and no
            ' page is opened.
            If strCode.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("전자영수증이 발행되지 않은 거래입니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            ' The receipt page address is a fixed base with the row's receipt code appended.
            Call RiverControl.RcUserLib.fnShowWebPage("https://receipt.example/" & strCode)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try


    End Sub

    ''' <summary>
    ''' The sales ListView itself is handed to fnMemberSmsSend together with the current member key.
    ''' </summary>
    Private Sub btnPaymentSms_Click(sender As Object, e As EventArgs) Handles btnPaymentSms.Click
        'SMS 보냄
        Call FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvPaymentPaymentList)
    End Sub

    ''' <summary>
    ''' The work log entry is written once fnExcelOutput returns, whatever it returned, using the
    ''' configured Excel code page setting.
    ''' </summary>
    Private Sub btnCounselExcel_Click(sender As Object, e As EventArgs) Handles btnPaymentExcel.Click
        Call RiverControl.RcExcel.fnExcelOutput(lvPaymentPaymentList, "판매현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 판매 현황 엑셀 변환")
    End Sub

    Private Sub btnPrintPayment_Click(sender As Object, e As EventArgs) Handles btnPrintPayment.Click
        ' The option string lists each non-empty filter text followed by " / ", in a fixed order:
        ' user, group, product, pay method, bank.
        Dim strOption As String = ""

        If cboUserName.fnGetSelectedText.Length > 0 Then
            strOption += cboUserName.fnGetSelectedText & " / "
        End If

        If cboMemberGroup.fnGetSelectedText.Length > 0 Then
            strOption += cboMemberGroup.fnGetSelectedText & " / "
        End If

        If cboProduct.fnGetSelectedText.Length > 0 Then
            strOption += cboProduct.fnGetSelectedText & " / "
        End If

        If cboPayMethod.fnGetSelectedText.Length > 0 Then
            strOption += cboPayMethod.fnGetSelectedText & " / "
        End If

        If cboPayBank.fnGetSelectedText.Length > 0 Then
            strOption += cboPayBank.fnGetSelectedText & " / "
        End If

        ' Trim removes the final space, and TrimEnd("/") removes the trailing slash. For example,
        ' "A / B / " becomes "A / B /" and then "A / B ". With no filters selected the string
        ' stays empty.
        strOption = strOption.Trim.TrimEnd("/")

        ' The sales list is printed with its row count as "N건" and True as the last argument. The
        ' status print below differs in both.
        Dim fv As New RiverControl.RcPrintV2(lvPaymentPaymentList, "판매현황", dtpPaymentDate.fnGetPrintDate, strOption, "", lvPaymentPaymentList.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        Call fv.sbPrintDocument()
    End Sub

    Private Sub btnPrintPaymentRight_Click(sender As Object, e As EventArgs) Handles btnPrintPaymentRight.Click
        Dim strOption As String = ""

        If cboUserName.fnGetSelectedText.Length > 0 Then
            strOption += cboUserName.fnGetSelectedText & " / "
        End If

        If cboMemberGroup.fnGetSelectedText.Length > 0 Then
            strOption += cboMemberGroup.fnGetSelectedText & " / "
        End If

        If cboProduct.fnGetSelectedText.Length > 0 Then
            strOption += cboProduct.fnGetSelectedText & " / "
        End If

        If cboPayMethod.fnGetSelectedText.Length > 0 Then
            strOption += cboPayMethod.fnGetSelectedText & " / "
        End If

        If cboPayBank.fnGetSelectedText.Length > 0 Then
            strOption += cboPayBank.fnGetSelectedText & " / "
        End If

        strOption = strOption.Trim.TrimEnd("/")

        ' The filter text is built the same way, but this prints lvPaymentPaymentStatus with an
        ' empty count text and False as the last argument.
        Dim fv As New RiverControl.RcPrintV2(lvPaymentPaymentStatus, "판매현황", dtpPaymentDate.fnGetPrintDate, strOption, "", "", VARS.VARS_LOGIN_COMPANY_TITLE, False)
        Call fv.sbPrintDocument()
    End Sub

#Region " 통장 내역 "

    ''' <summary>
    ''' Every date, keyword, search and refresh event in this tab only calls update_list, which is
    ''' the one reload path used throughout this control.
    ''' </summary>
    Private Sub dtpBankingDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpBankingDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub txtBankingKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtBankingKeyword.KeyEnter
        Call update_list()
    End Sub

    Private Sub btnBankingKeyword_Click(sender As Object, e As EventArgs) Handles btnBankingKeyword.Click
        Call update_list()
    End Sub

    Private Sub btnBankingRefresh_Click(sender As Object, e As EventArgs) Handles btnBankingRefresh.Click
        Call update_list()
    End Sub

    Private Sub btnBankingAdd_Click(sender As Object, e As EventArgs) Handles btnBankingAdd.Click
        Try
            ' Key 0 opens frmBankingAdd for a new entry. sbBankingModify opens the same form with
            ' the selected banking key to edit it.
            Dim ff As New frmBankingAdd(0)
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnBankingModify_Click(sender As Object, e As EventArgs) Handles btnBankingModify.Click
        sbBankingModify()
    End Sub

    Private Sub lvPaymentBanking_DoubleClick(sender As Object, e As EventArgs) Handles lvPaymentBanking.DoubleClick
        sbBankingModify()
    End Sub

    ''' <summary>
    ''' Shared by the modify button and the list double-click, so both paths apply the same key and
    ''' selection check.
    ''' </summary>
    Private Sub sbBankingModify()
        If intBankingKey = 0 Or lvPaymentBanking.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("거래 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim ff As New frmBankingAdd(intBankingKey)
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnBankingRemove_Click(sender As Object, e As EventArgs) Handles btnBankingRemove.Click


        ' Only the key is checked here, not the ListView selection as in the modify and category
        ' handlers.
        If intBankingKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("삭제할 통장 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

        Try

            '통장 거래 내역 삭제
            Me.Cursor = Cursors.WaitCursor

            ' The scalar result is converted to Integer. A positive value means the row was
            ' deleted; anything else shows the generic error message and keeps the key.
            Dim intExecSQL As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BANKING_DELETE",
                                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                            New SqlClient.SqlParameter("@BankingKey", intBankingKey))

            If intExecSQL > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "통장 내역 삭제", intMemberKey)
                ' The deleted row's key is cleared before the reload so that later actions do not
                ' target a row that no longer exists.
                intBankingKey = 0
                Call update_list()
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnBankingAccountDivModify_Click(sender As Object, e As EventArgs) Handles btnBankingAccountDivModify.Click
        '분류 변경
        If intBankingKey = 0 Or lvPaymentBanking.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("거래 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Only the account category of the selected entry is edited here. A reload happens
            ' only on OK.
            Dim ff As New frmBankingModifyAccount(intBankingKey)
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnBankingBaroErpAdd_Click(sender As Object, e As EventArgs) Handles btnBankingBaroErpAdd.Click
        Try
            ' frmBankingAddBaroErp and frmBankingAddByExcel below are parameterless import
            ' dialogs. Both reload the list only when they return OK.
            Dim ff As New frmBankingAddBaroErp()
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub evTranCompleted(strTranCd As String, strResult As String)
        If strTranCd.Equals("CA0001LSELS28") Then
        ElseIf strTranCd.Equals("KFK124A141") Then
        ElseIf (strTranCd.Equals("CA0001LSELS43")) Then
        End If
    End Sub

    ''' <summary>
    ''' Any transaction error is shown to the user as received, with the code not used.
    ''' </summary>
    Private Sub evTranError(strCode As String, strErrMsg As String)
        Call FUNC_MSGBOX.ShowMsg(strErrMsg, MsgBoxStyle.Exclamation)
    End Sub

    Private Sub btnBankingExcelAdd_Click(sender As Object, e As EventArgs) Handles btnBankingExcelAdd.Click
        Try
            Dim ff As New frmBankingAddByExcel()
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnBankingExcel_Click(sender As Object, e As EventArgs) Handles btnBankingExcel.Click
        Call RiverControl.RcExcel.fnExcelOutput(lvPaymentBanking, "통장 내역", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "통장 내역 엑셀 변환")
    End Sub

    ''' <summary>
    ''' Same option building as the sales print, from bank, category and category name. Trimming an
    ''' empty string leaves it empty.
    ''' </summary>
    Private Sub btnBankingPrint_Click(sender As Object, e As EventArgs) Handles btnBankingPrint.Click
        Dim strOption As String = ""

        If cboBankingBank.fnGetSelectedText.Length > 0 Then
            strOption += cboBankingBank.fnGetSelectedText & " / "
        End If

        If cboBankingAccountDiv.fnGetSelectedText.Length > 0 Then
            strOption += cboBankingAccountDiv.fnGetSelectedText & " / "
        End If

        If cboBankingAccountDivName.fnGetSelectedText.Length > 0 Then
            strOption += cboBankingAccountDivName.fnGetSelectedText & " / "
        End If

        strOption = strOption.Trim.TrimEnd("/")

        Dim fv As New RiverControl.RcPrintV2(lvPaymentBanking, "통장 내역", dtpBankingDate.fnGetPrintDate, strOption, "", lvPaymentBanking.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        Call fv.sbPrintDocument()
    End Sub

    Private Sub btnBankingPrintRight_Click(sender As Object, e As EventArgs) Handles btnBankingPrintRight.Click
        Dim strOption As String = ""

        If cboBankingBank.fnGetSelectedText.Length > 0 Then
            strOption += cboBankingBank.fnGetSelectedText & " / "
        End If

        If cboBankingAccountDiv.fnGetSelectedText.Length > 0 Then
            strOption += cboBankingAccountDiv.fnGetSelectedText & " / "
        End If

        If cboBankingAccountDivName.fnGetSelectedText.Length > 0 Then
            strOption += cboBankingAccountDivName.fnGetSelectedText & " / "
        End If

        strOption = strOption.Trim.TrimEnd("/")

        ' Prints the status list with no count text and False, mirroring the right-hand sales
        ' print.
        Dim fv As New RiverControl.RcPrintV2(lvPaymentBankingStatus, "통장 내역", dtpBankingDate.fnGetPrintDate, strOption, "", "", VARS.VARS_LOGIN_COMPANY_TITLE, False)
        Call fv.sbPrintDocument()
    End Sub

#End Region

#Region " 후불판매 "

    ''' <summary>
    ''' Every refresh, keyword and date event in this tab reloads through update_list.
    ''' </summary>
    Private Sub btnInstallRefresh_Click(sender As Object, e As EventArgs) Handles btnInstallRefresh.Click
        Call update_list()
    End Sub

    Private Sub txtInstallKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtInstallKeyword.KeyEnter
        Call update_list()
    End Sub

    Private Sub btnInstallKeyword_Click(sender As Object, e As EventArgs) Handles btnInstallKeyword.Click
        Call update_list()
    End Sub

    Private Sub dtpInstallDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpInstallDate.DateValueChanged
        Call update_list()
    End Sub

    ''' <summary>
    ''' The popup opens with whatever member key is currently held, shared with the other tabs'
    ''' popup buttons.
    ''' </summary>
    Private Sub btnInstallMemberPopup_Click(sender As Object, e As EventArgs) Handles btnInstallMemberPopup.Click
        Call FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnInstallSms_Click(sender As Object, e As EventArgs) Handles btnInstallSms.Click
        Call FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvPaymentInstallSale)
    End Sub

    Private Sub btnInstallExcel_Click(sender As Object, e As EventArgs) Handles btnInstallExcel.Click
        Call RiverControl.RcExcel.fnExcelOutput(lvPaymentInstallSale, "후불판매현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "후불 판매 현황 엑셀 변환")
    End Sub

    Private Sub btnInstallPrint_Click(sender As Object, e As EventArgs) Handles btnInstallPrint.Click
        Dim strOption As String = ""

        ' Only the room filter feeds the option text for the post-paid print.
        If cboInstallRoomKey.fnGetSelectedText.Length > 0 Then
            strOption += cboInstallRoomKey.fnGetSelectedText & " / "
        End If

        strOption = strOption.Trim.TrimEnd("/")

        Dim fv As New RiverControl.RcPrintV2(lvPaymentInstallSale, "후불판매현황", dtpInstallDate.fnGetPrintDate, strOption, "", lvPaymentInstallSale.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        Call fv.sbPrintDocument()
    End Sub

#End Region

#Region " 이노페이 결제 "

    Private Sub dtpInnoPayDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpInnoPayDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub btnInnoPaySearch_Click(sender As Object, e As EventArgs) Handles btnInnoPaySearch.Click
        Call update_list()
    End Sub

    Private Sub btnInnoPayRefresh_Click(sender As Object, e As EventArgs) Handles btnInnoPayRefresh.Click
        Call update_list()
    End Sub

    Private Sub btnInnoPayMemberPopup_Click(sender As Object, e As EventArgs) Handles btnInnoPayMemberPopup.Click
        Call FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnInnoPayCancel_Click(sender As Object, e As EventArgs) Handles btnInnoPayCancel.Click
        ' Cancellation needs both a non-zero InnoPay key and a selected row, because the row's Tag
        ' supplies the fields checked below.
        If intInnoPayKey = 0 Or lvInnoPay.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("취소할 거래를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If


        ' InnoPay access is detected by a non-empty merchant ID, unlike KSNET, which uses a
        ' boolean flag.
        If VARS_KSNET.VAR_INNOPAY_MID.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("이노페이 가맹점을 위한 기능입니다. 이노페이 거래 내역을 취소합니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Dim fc As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvInnoPay.SelectedItems(0).Tag)

            ' The status is upper-cased before comparison. Rows with status "85" are refused with
            ' the message that a cancel transaction cannot itself be cancelled.
            Dim strStatusCode As String = fc.fnCode("status").ToString.ToUpper
            If strStatusCode = "85" Then
                Call FUNC_MSGBOX.ShowMsg("취소 거래는 취소를 할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' A CancelTranKey above zero marks the row as already cancelled. A value that CInt
            ' cannot convert throws, and the Catch reports it.
            If CInt(fc.fnCode("CancelTranKey")) > 0 Then
                Call FUNC_MSGBOX.ShowMsg("이미 취소된 거래입니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' An empty transSeq is treated as not normally approved, so only rows carrying a
            ' sequence reach the cancel dialog.
            Dim strSeq As String = fc.fnCode("transSeq").ToString
            If strSeq.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("정상 승인된 거래만 취소 할 수 있습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' The dialog receives the whole RcCode, so it works from the same row data the checks
            ' above used.
            Dim ff As New frmInnoPayCancelReq(intMemberKey, intInnoPayKey, fc)
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnInnoPayLink_Click(sender As Object, e As EventArgs) Handles btnInnoPayLink.Click
        ' The payment link is read from the selected row's payUrl field. An empty value shows a
        ' message instead of opening a page.
        Dim strUrl As String = lvInnoPay.fnSelectKey("payUrl").ToString
        If strUrl.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("결제 링크 정보가 없는 거래 내역입니다.", vbExclamation)
        Else
            Call RiverControl.RcUserLib.fnShowWebPage(strUrl)
        End If
    End Sub

    Private Sub btnInnoPaySms_Click(sender As Object, e As EventArgs) Handles btnInnoPaySms.Click
        Call FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvInnoPay)
    End Sub

    Private Sub btnInnoPayExcel_Click(sender As Object, e As EventArgs) Handles btnInnoPayExcel.Click
        Call RiverControl.RcExcel.fnExcelOutput(lvInnoPay, "이노페이결제현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "이노페이 결제 현황 엑셀 변환")
    End Sub

    Private Sub btnInnoPayPrint_Click(sender As Object, e As EventArgs) Handles btnInnoPayPrint.Click
        Dim strOption As String = ""

        strOption = strOption.Trim.TrimEnd("/")

        ' No filters exist for this tab, so the option text stays empty, and only the date and row
        ' count describe the printout.
        Dim fv As New RiverControl.RcPrintV2(lvInnoPay, "이노페이결제현황", dtpInnoPayDate.fnGetPrintDate, strOption, "", lvInnoPay.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        Call fv.sbPrintDocument()
    End Sub

#End Region

#Region " KSNET 전문 이력 "

    Private Sub dtpKsCatDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpKsCatDate.DateValueChanged
        Call update_list()
    End Sub

    Private Sub txtKsCatKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtKsCatKeyword.KeyEnter
        Call update_list()
    End Sub

    Private Sub btnKsCatKeyword_Click(sender As Object, e As EventArgs) Handles btnKsCatKeyword.Click
        Call update_list()
    End Sub

    Private Sub btnKsCatRefresh_Click(sender As Object, e As EventArgs) Handles btnKsCatRefresh.Click
        Call update_list()
    End Sub

    Private Sub btnKsCatMemberPopup_Click(sender As Object, e As EventArgs) Handles btnKsCatMemberPopup.Click
        Call FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnKsCatCancel_Click(sender As Object, e As EventArgs) Handles btnKsCatCancel.Click
        ' The same three-step guard as the InnoPay cancel applies, but the gate is the KSNET
        ' validity flag.
        If intKsCatKey = 0 Or lvKsCat.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("취소할 거래를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_KSNET.VAR_KSNET_VALID_TF = False Then
            Call FUNC_MSGBOX.ShowMsg("KSNET 가맹점을 위한 기능입니다. KSNET 거래 내역을 취소합니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Dim fc As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvKsCat.SelectedItems(0).Tag)
            Dim strStatusCode As String = fc.fnCode("KsCode").ToString.ToUpper

            ' KsCode "B1" or "D1" is refused with the same cannot-cancel-a-cancel message, after
            ' upper-casing the code.
            If strStatusCode = "B1" Or strStatusCode = "D1" Then
                Call FUNC_MSGBOX.ShowMsg("취소 거래는 취소를 할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' A CancelKsCatKey above zero means the row was already cancelled.
            If CInt(fc.fnCode("CancelKsCatKey")) > 0 Then
                Call FUNC_MSGBOX.ShowMsg("이미 취소된 거래입니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' Any non-empty ResultError marks the original request as not approved, so it is not
            ' offered for cancellation.
            Dim strError As String = fc.fnCode("ResultError").ToString
            If strError.Length > 0 Then
                Call FUNC_MSGBOX.ShowMsg("정상 승인된 거래만 취소 할 수 있습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            ' As with InnoPay, the full row data goes to frmKsNetCancelReq, and only OK triggers a
            ' reload.
            Dim ff As New frmKsNetCancelReq(intMemberKey, intKsCatKey, fc)
            If ff.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_list()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnKsCatPrintReceipt_Click(sender As Object, e As EventArgs) Handles btnKsCatPrintReceipt.Click
        '영수증 출력
        If intKsCatKey = 0 Or lvKsCat.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("출력할 판매 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim rc As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvKsCat.SelectedItems(0).Tag)
            ' The transaction key is passed as zero here, whereas the sales-tab receipt print
            ' reads it from the row.
            Dim intTransactionKey As Integer = 0
            ' This local intKsCatKey hides the same-named key checked above for the rest of the
            ' block, and takes its value from the row's Tag.
            Dim intKsCatKey As Integer = rc.fnCode("KsCatKey")
            Call FUNC_PAYMENT.fnMemberPaymentPrintReceipt(Me.ParentForm, intMemberKey, intTransactionKey, intKsCatKey)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sends SMS with the KSNET list, in the same pattern as the other tabs' SMS buttons.
    ''' </summary>
    Private Sub btnKsCatSms_Click(sender As Object, e As EventArgs) Handles btnKsCatSms.Click
        Call FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvKsCat)
    End Sub

#End Region


End Class
