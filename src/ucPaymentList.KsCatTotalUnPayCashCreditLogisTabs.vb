' Wires the controls on the payment list's tabs to their actions: card payment status, member
' sales totals, unpaid payments, billing, deliveries and bulk waybill registration. Most handlers
' do one of four things: reload through update_list, open the member popup or SMS sender for
' intMemberKey, or hand a list view to RcExcel or RcPrintV2. The fields intMemberKey,
' intPaymentKey and intLogisKey are the state the handlers share. The delivery handlers check
' intLogisKey for zero before acting and clear it after a delete. The billing bulk edit calls
' CS_MEMBER_PAYMENT_UPDATE_ALL once per checked row, and the Excel upload validates a
' fifteen-column sheet, drops blank rows and calls CS_MEMBER_LOGIS_INSERT_EXCEL for each usable
' row; both end by calling update_list.
Imports System.Windows.Forms
Imports RiverControl
Imports System.Data.SqlClient
Imports BarcodeLib

Partial Public Class ucPaymentList
    Inherits uc00UserControl

#Region " KSNET 결제 현황 "
    ''' <summary>
    ''' Exports lvKsCat with the configured Excel code page and then records the export in the work
    ''' log. The list is not reloaded first, so the file holds the rows already on screen.
    ''' </summary>
    Private Sub btnKsCatExcel_Click(sender As Object, e As EventArgs) Handles btnKsCatExcel.Click
        RcExcel.fnExcelOutput(lvKsCat, "KSNET결제현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "KSNET 결제 현황 엑셀 변환", 0, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' Nothing is ever added to strDesc in this handler, so the trim leaves it empty and the
    ''' printout carries no filter description, only the date text and the row count as "N건".
    ''' </summary>
    Private Sub btnKsCatPrint_Click(sender As Object, e As EventArgs) Handles btnKsCatPrint.Click
        Dim strDesc As String = ""
        '출력
        strDesc = strDesc.Trim.TrimEnd("/")
        Dim printer As New RcPrintV2(lvKsCat, "KSNET결제현황", dtpKsCatDate.fnGetPrintDate, strDesc, "", lvKsCat.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE)
        printer.sbPrintDocument()

    End Sub

#End Region
#Region " 회원 판매 누계 "
    ''' <summary>
    ''' The date change, refresh button, Enter in the search box and search button all reload the
    ''' same way through update_list.
    ''' </summary>
    Private Sub dtpTotalDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpTotalDate.DateValueChanged
        Call update_list()
    End Sub
    Private Sub btnTotalRefresh_Click(sender As Object, e As EventArgs) Handles btnTotalRefresh.Click
        Call update_list()
    End Sub
    Private Sub txtTotalMemberSearch_KeyEnter(sender As Object, e As EventArgs) Handles txtTotalMemberSearch.KeyEnter
        Call update_list()
    End Sub
    Private Sub btnTotalMemberSearch_Click(sender As Object, e As EventArgs) Handles btnTotalMemberSearch.Click
        Call update_list()
    End Sub
    ''' <summary>
    ''' The popup button and the list double-click both act on intMemberKey rather than reading a
    ''' row from the list themselves.
    ''' </summary>
    Private Sub btnTotalMemberPopup_Click(sender As Object, e As EventArgs) Handles btnTotalMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub

    Private Sub lvMemberTotal_DoubleClick(sender As Object, e As EventArgs) Handles lvPaymentMemberTotal.DoubleClick
        FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub
    ''' <summary>
    ''' Passes the totals list along with intMemberKey so the SMS sender can work from the listed
    ''' members.
    ''' </summary>
    Private Sub btnTotalSms_Click(sender As Object, e As EventArgs) Handles btnTotalSms.Click
        FUNC_MEMBER.fnMemberSmsSend(ParentForm, intMemberKey, lvPaymentMemberTotal)
    End Sub
    ''' <summary>
    ''' Same export-and-log pattern as the other tabs, with "판매누계" as the output title.
    ''' </summary>
    Private Sub btnTotalExcel_Click(sender As Object, e As EventArgs) Handles btnTotalExcel.Click
        RcExcel.fnExcelOutput(lvPaymentMemberTotal, "판매누계", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 판매 누계 엑셀 변환", 0)
    End Sub
    Private Sub btnPrintTotal_Click(sender As Object, e As EventArgs) Handles btnPrintTotal.Click
        ' The filter description joins each non-empty combo's text with " / ", in this order:
        ' group, user name, age range, gender.
        Dim strDesc As String = ""
        ' 출력
        If cboMemberGroupTotal.fnGetSelectedText.Length > 0 Then strDesc &= cboMemberGroupTotal.fnGetSelectedText & " / "
        If cboUserNameTotal.fnGetSelectedText.Length > 0 Then strDesc &= cboUserNameTotal.fnGetSelectedText & " / "
        If cboAgeRangeTotal.fnGetSelectedText.Length > 0 Then strDesc &= cboAgeRangeTotal.fnGetSelectedText & " / "
        If cboGenderTotal.fnGetSelectedText.Length > 0 Then strDesc &= cboGenderTotal.fnGetSelectedText & " / "
        ' Example: with group "VIP" and gender "F" selected, strDesc is "VIP / F / ". Trim makes
        ' it "VIP / F /", and TrimEnd("/") leaves "VIP / F " with a trailing space. With nothing
        ' selected it stays empty.
        strDesc = strDesc.Trim.TrimEnd("/")
        Dim printer As New RcPrintV2(lvPaymentMemberTotal, "판매누계", dtpTotalDate.fnGetPrintDate, strDesc, "", lvPaymentMemberTotal.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE)
        printer.sbPrintDocument()
    End Sub
#End Region
#Region " 회원 결제 미납 현황 "
    ''' <summary>
    ''' The refresh button, Enter in the keyword box and the keyword button all reload the unpaid
    ''' list through update_list.
    ''' </summary>
    Private Sub btnUnPayRefresh_Click(sender As Object, e As EventArgs) Handles btnUnPayRefresh.Click
        Call update_list()
    End Sub
    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
        Call update_list()
    End Sub
    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        Call update_list()
    End Sub
    Private Sub btnUnPayMemberPopup_Click(sender As Object, e As EventArgs) Handles btnUnPayMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' The modify button and double-click both go to sbMemberPaymentModify, and removal goes to
    ''' sbMemberPaymentRemove. The billing tab below reuses the same two methods.
    ''' </summary>
    Private Sub btnUnPayModify_Click(sender As Object, e As EventArgs) Handles btnUnPayModify.Click
        sbMemberPaymentModify()
    End Sub
    Private Sub lvUnPay_DoubleClick(sender As Object, e As EventArgs) Handles lvPaymentUnPay.DoubleClick
        sbMemberPaymentModify()
    End Sub
    Private Sub btnUnPayRemove_Click(sender As Object, e As EventArgs) Handles btnUnPayRemove.Click
        sbMemberPaymentRemove()
    End Sub

    ''' <summary>
    ''' The SMS sender receives the unpaid list together with intMemberKey.
    ''' </summary>
    Private Sub btnUnPaySms_Click(sender As Object, e As EventArgs) Handles btnUnPaySms.Click
        FUNC_MEMBER.fnMemberSmsSend(ParentForm, intMemberKey, lvPaymentUnPay)
    End Sub
    Private Sub btnUnPayExcel_Click(sender As Object, e As EventArgs) Handles btnUnPayExcel.Click
        RcExcel.fnExcelOutput(lvPaymentUnPay, "미납현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 미납 현황 엑셀 변환", 0)
    End Sub
    Private Sub btnUnPayPrint_Click(sender As Object, e As EventArgs) Handles btnUnPayPrint.Click
        ' The description is built from the group and product combos, and an empty date argument
        ' is passed because this print takes no date.
        Dim strDesc As String = ""
        ' 출력
        If cboMemberGroupUnPay.fnGetSelectedText.Length > 0 Then strDesc &= cboMemberGroupUnPay.fnGetSelectedText & " / "
        If cboProductUnPay.fnGetSelectedText.Length > 0 Then strDesc &= cboProductUnPay.fnGetSelectedText & " / "
        strDesc = strDesc.Trim.TrimEnd("/")
        Dim printer As New RcPrintV2(lvPaymentUnPay, "미납현황", "", strDesc, "", lvPaymentUnPay.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE)
        printer.sbPrintDocument()
    End Sub
    ''' <summary>
    ''' Prints lvPaymentUnPayStatus instead of the main list. It uses the same description but empty
    ''' date and count arguments, plus a trailing False that the left-hand print does not pass.
    ''' </summary>
    Private Sub btnUnPayPrintRight_Click(sender As Object, e As EventArgs) Handles btnUnPayPrintRight.Click
        Dim strDesc As String = ""
        ' 출력
        If cboMemberGroupUnPay.fnGetSelectedText.Length > 0 Then strDesc &= cboMemberGroupUnPay.fnGetSelectedText & " / "
        If cboProductUnPay.fnGetSelectedText.Length > 0 Then strDesc &= cboProductUnPay.fnGetSelectedText & " / "
        strDesc = strDesc.Trim.TrimEnd("/")
        Dim printer As New RcPrintV2(lvPaymentUnPayStatus, "미납현황", "", strDesc, "", "", VARS.VARS_LOGIN_COMPANY_TITLE, False)
        printer.sbPrintDocument()
    End Sub
#End Region
#Region " 회원 청구 현황 "
    Private Sub btnCashCreditRefresh_Click(sender As Object, e As EventArgs) Handles btnCashCreditRefresh.Click
        Call update_list()
    End Sub
    Private Sub btnCashCreditMemberPopup_Click(sender As Object, e As EventArgs) Handles btnCashCreditMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub

    Private Sub btnCashCreditPaymentModify_Click(sender As Object, e As EventArgs) Handles btnCashCreditPaymentModify.Click
        sbMemberPaymentModify()
    End Sub
    Private Sub lvCashCredit_DoubleClick(sender As Object, e As EventArgs) Handles lvPaymentCashCredit.DoubleClick
        sbMemberPaymentModify()
    End Sub
    Private Sub btnCashCreditPaymentRemove_Click(sender As Object, e As EventArgs) Handles btnCashCreditPaymentRemove.Click
        sbMemberPaymentRemove()
    End Sub
    Private Sub btnCashCreditModify_Click(sender As Object, e As EventArgs) Handles btnCashCreditModify.Click
        ' A bulk edit needs at least two checked rows. With zero or one it only shows a hint that
        ' a right-click on the list checks every row.
        If lvPaymentCashCredit.CheckedItems.Count < 2 Then
            FUNC_MSGBOX.ShowMsg("일괄 수정 대상 청구 건을 최소 2건 이상 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", MsgBoxStyle.Exclamation)

        Else
            Try
                Dim dlg As New frmCashCreditModify

                ' Nothing is written unless the dialog returns OK. Cancelling leaves both the
                ' checks and the data as they were.
                If dlg.ShowDialog = DialogResult.OK Then
                    Try
                        Dim strPayBank As String = ""
                        Dim intCreditInstall As Integer = 1
                        ' Takes the day from dtpPayDate and the hour and minute from dtpPayTime,
                        ' with zero seconds. For example, a time picker at 14:37:52 gives that day
                        ' at 14:37:00.
                        Dim dtPayDate As Date = New Date(dlg.dtpPayDate.Value.Year, dlg.dtpPayDate.Value.Month, dlg.dtpPayDate.Value.Day, dlg.dtpPayTime.Value.Hour, dlg.dtpPayTime.Value.Minute, 0)

                        ' For "무통장", the bank is fnCode(2) of the selected bank item, used only
                        ' when the bank combo value is above zero; otherwise the bank stays empty.
                        ' For "카드", it is the bank combo's text, and the installment comes from
                        ' cboCreditInstall. Any other method sends an empty bank and the default
                        ' installment of 1.
                        If RcCode.fnGetComboValue(dlg.cboPayMethod) = "무통장" Then
                            If RcCode.fnGetComboValue(dlg.cboBank) > 0 Then strPayBank = RcCode.fnCtype(dlg.cboBank.SelectedItem).fnCode(2)
                        ElseIf RcCode.fnGetComboValue(dlg.cboPayMethod) = "카드" Then
                            strPayBank = RcCode.fnGetComboTextValue(dlg.cboBank)
                            intCreditInstall = dlg.cboCreditInstall.fnGetSelectedKey
                        Else
                            strPayBank = ""
                        End If

                        ' Makes one procedure call per checked row, using that row's MemberKey and
                        ' PaymentKey from its Tag and the same dialog values for every row. Each
                        ' value is sent next to its checkbox flag and is sent even when that flag
                        ' is off.
                        For Each checkItem As ListViewItem In lvPaymentCashCredit.CheckedItems
                            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_UPDATE_ALL", {
                                           New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlParameter("@MemberKey", CInt(RcCode.fnCtype(checkItem.Tag).fnCodeRow("MemberKey"))),
                                           New SqlParameter("@PaymentKey", CInt(RcCode.fnCtype(checkItem.Tag).fnCodeRow("PaymentKey"))),
                                           New SqlParameter("@PayMethodTF", dlg.chkPayMethodTF.Checked),
                                           New SqlParameter("@PayMethod", dlg.cboPayMethod.Text),
                                           New SqlParameter("@PayBank", strPayBank),
                                           New SqlParameter("@CreditInstall", intCreditInstall),
                                           New SqlParameter("@PayDateTF", dlg.chkPayDateTF.Checked),
                                           New SqlParameter("@PayDate", dtPayDate),
                                           New SqlParameter("@ReceiptTF", dlg.chkReceiptTF.Checked),
                                           New SqlParameter("@CashReceiptTF", dlg.chkCashReceiptTF.Checked),
                                           New SqlParameter("@TaxReceiptTF", dlg.chkTaxReceiptTF.Checked),
                                           New SqlParameter("@PayUserNameTF", dlg.chkPayUserNameTF.Checked),
                                           New SqlParameter("@PaymentUserName", RcCode.fnGetComboTextValue(dlg.cboPaymentUserName)),
                                           New SqlParameter("@SendSmsTF", dlg.chkSendSmsTF.Checked)})
                            ' A row is unchecked only after its call returns. If an exception
                            ' stops the loop, the rows already updated are unchecked, while the
                            ' failing row and the rest stay checked.
                            checkItem.Checked = False
                        Next
                    Catch ex As Exception
                        ' This inner Catch reports the error but does not leave the method, so the
                        ' work log entry and the reload below still run after a partial batch.
                        FUNC_COMMON.fnErrorReport(Text, ex)
                    End Try


                    ' One log entry covers the whole batch rather than each row.
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "청구 정보 일괄 수정", 0)
                    update_list()
                End If

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Text, ex)
            End Try

        End If
    End Sub
    ''' <summary>
    ''' The SMS sender receives the billing list with intMemberKey, as on the other tabs.
    ''' </summary>
    Private Sub btnCashCreditSms_Click(sender As Object, e As EventArgs) Handles btnCashCreditSms.Click
        FUNC_MEMBER.fnMemberSmsSend(ParentForm, intMemberKey, lvPaymentCashCredit)
    End Sub
    Private Sub btnCashCreditExcel_Click(sender As Object, e As EventArgs) Handles btnCashCreditExcel.Click
        RcExcel.fnExcelOutput(lvPaymentCashCredit, "청구현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "청구 현황 엑셀 변환", 0)
    End Sub
    Private Sub btnCashCreditPrint_Click(sender As Object, e As EventArgs) Handles btnCashCreditPrint.Click
        ' The billing print lists the user name combo before the group combo, the reverse of the
        ' totals tab's order.
        Dim strDesc As String = ""
        ' 출력
        If cboUserNameCashCredit.fnGetSelectedText.Length > 0 Then strDesc &= cboUserNameCashCredit.fnGetSelectedText & " / "
        If cboMemberGroupCashCredit.fnGetSelectedText.Length > 0 Then strDesc &= cboMemberGroupCashCredit.fnGetSelectedText & " / "
        strDesc = strDesc.Trim.TrimEnd("/")
        Dim printer As New RcPrintV2(lvPaymentCashCredit, "청구현황", "", strDesc, "", lvPaymentCashCredit.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE)
        printer.sbPrintDocument()
    End Sub
    ''' <summary>
    ''' Prints lvPaymentCashCreditStatus with the same description but empty date and count
    ''' arguments and the trailing False, matching the unpaid tab's right-hand print.
    ''' </summary>
    Private Sub btnCashCreditPrintRight_Click(sender As Object, e As EventArgs) Handles btnCashCreditPrintRight.Click
        Dim strDesc As String = ""
        ' 출력
        If cboUserNameCashCredit.fnGetSelectedText.Length > 0 Then strDesc &= cboUserNameCashCredit.fnGetSelectedText & " / "
        If cboMemberGroupCashCredit.fnGetSelectedText.Length > 0 Then strDesc &= cboMemberGroupCashCredit.fnGetSelectedText & " / "
        strDesc = strDesc.Trim.TrimEnd("/")
        Dim printer As New RcPrintV2(lvPaymentCashCreditStatus, "청구현황", "", strDesc, "", "", VARS.VARS_LOGIN_COMPANY_TITLE, False)
        printer.sbPrintDocument()
    End Sub
#End Region
#Region " 회원 배송 내역 "
    ''' <summary>
    ''' The date change, refresh button, Enter in the keyword box and keyword button all reload the
    ''' delivery list.
    ''' </summary>
    Private Sub btnLogisRefresh_Click(sender As Object, e As EventArgs) Handles btnLogisRefresh.Click
        Call update_list()
    End Sub
    Private Sub dtpLogisDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpLogisDate.DateValueChanged
        Call update_list()
    End Sub
    Private Sub txtLogisKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtLogisKeyword.KeyEnter
        Call update_list()
    End Sub
    Private Sub btnLogisKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnLogisKeywordSearch.Click
        Call update_list()
    End Sub
    Private Sub btnLogisMemberPopup_Click(sender As Object, e As EventArgs) Handles btnLogisMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub
    Private Sub btnLogisModify_Click(sender As Object, e As EventArgs) Handles btnLogisModify.Click
        sbMemberLogisModify()
    End Sub
    Private Sub lvLogis_DoubleClick(sender As Object, e As EventArgs) Handles lvPaymentLogis.DoubleClick
        sbMemberLogisModify()
    End Sub
    ''' <summary>
    ''' Editing needs a selected delivery, meaning a non-zero intLogisKey. fnMemberLogisAdd gets the
    ''' existing member, logis and payment keys, and the list reloads only when it returns True.
    ''' </summary>
    Private Sub sbMemberLogisModify()
        If intLogisKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 배송 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If FUNC_LOGIS.fnMemberLogisAdd(intMemberKey, intLogisKey, intPaymentKey) Then
            Call update_list()
        End If
    End Sub
    Private Sub btnLogisRemove_Click(sender As Object, e As EventArgs) Handles btnLogisRemove.Click
        If intLogisKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Deletion needs an explicit Yes. Answering No exits before anything is removed.
        If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then Exit Sub

        If FUNC_LOGIS.fnMemberLogisRemove(intLogisKey) Then
            ' Clearing intLogisKey after a successful delete makes the modify, remove and tracking
            ' handlers refuse to act until a new key is set.
            intLogisKey = 0
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 배송 내역 삭제", intMemberKey, 0, 0, 0)
            Call update_list()
        End If
    End Sub
    Private Sub btnLogisSearch_Click(sender As Object, e As EventArgs) Handles btnLogisSearch.Click
        ' Tracking needs both a key and a selected item, because the carrier name, number and flag
        ' are read from the first selected item's Tag, not looked up by key.
        If intLogisKey = 0 Or lvPaymentLogis.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("배송 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim strLogisName As String = ""
            Dim strLogisNum As String = ""
            Dim blnDeliveryCompTF As Boolean = False
            Dim obj As RcCode = RcCode.fnCtype(lvPaymentLogis.SelectedItems.Item(0).Tag)

            strLogisName = obj.fnCode("LogisName")
            ' Hyphens are stripped from the waybill number, so "1234-5678-9012" becomes
            ' "123456789012".
            strLogisNum = obj.fnCode("LogisNumber").ToString.Replace("-", "")
            blnDeliveryCompTF = obj.fnCode("DeliveryCompTF")

            FUNC_LOGIS.fnMemberLogisTrakking(intLogisKey, strLogisName, strLogisNum, blnDeliveryCompTF)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnLogisSms_Click(sender As Object, e As EventArgs) Handles btnLogisSms.Click
        FUNC_MEMBER.fnMemberSmsSend(ParentForm, intMemberKey, lvPaymentLogis)
    End Sub
    Private Sub btnLogisExcel_Click(sender As Object, e As EventArgs) Handles btnLogisExcel.Click
        ' Exports the delivery list under the title "배송현황" and logs the export.
        RcExcel.fnExcelOutput(lvPaymentLogis, "배송현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "배송 현황 엑셀 변환", 0)
    End Sub
    Private Sub btnPrintLogis_Click(sender As Object, e As EventArgs) Handles btnPrintLogis.Click
        ' As on the card payment tab, strDesc gets no text here, so the printout shows only the
        ' date text and row count.
        Dim strDesc As String = ""
        ' 출력
        strDesc = strDesc.Trim.TrimEnd("/")
        Dim printer As New RcPrintV2(lvPaymentLogis, "배송현황", dtpLogisDate.fnGetPrintDate, strDesc, "", lvPaymentLogis.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE)
        printer.sbPrintDocument()
    End Sub
#End Region
#Region " 운송장 일괄 등록 "
    Private Sub btnLogisExcelRefresh_Click(sender As Object, e As EventArgs) Handles btnLogisExcelRefresh.Click
        Call update_list()
    End Sub
    Private Sub dtpLogisExcelDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpLogisExcelDate.DateValueChanged
        Call update_list()
    End Sub
    Private Sub txtLogisExcelKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtLogisExcelKeyword.KeyEnter
        Call update_list()
    End Sub
    Private Sub btnLogisExcelKeyword_Click(sender As Object, e As EventArgs) Handles btnLogisExcelKeyword.Click
        Call update_list()
    End Sub
    Private Sub btnLogisExcelMemberPopup_Click(sender As Object, e As EventArgs) Handles btnLogisExcelMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
    End Sub
    ''' <summary>
    ''' This export is the layout the upload's error message tells users to download.
    ''' </summary>
    Private Sub btnLogisExcelDown_Click(sender As Object, e As EventArgs) Handles btnLogisExcelDown.Click
        RcExcel.fnExcelOutput(lvLogisExcel, "송장등록", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "송장 등록 엑셀 변환", 0)
    End Sub
    Private Sub btnLogisExcelUp_Click(sender As Object, e As EventArgs) Handles btnLogisExcelUp.Click
        Try
            ' Lists .xls and .xlsx files first, with an all-files choice as a fallback.
            OpenFileDialog1.Filter = "Excel file (*.xls;*.xlsx)|*.xls;*.xlsx|All files (*.*)|*.*"

            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                Dim dsExcel As New DataSet
                ' Only the first table of the returned DataSet is used. If the DataSet has no
                ' tables, the Tables(0) access below throws the "table 0" error handled at the end
                ' of this method.
                dsExcel = RiverControl.RcExcel.fnGetExcelDataSet(OpenFileDialog1.FileName)

                ' This constant is used in two ways. The sheet must have more than 14 columns,
                ' meaning at least 15 (indexes 0–14). The blank-row scan reads columns 0 to 13.
                Const intExcelColumnCount As Integer = 14

                ' The count check comes before the header check, so the name comparisons on
                ' indexes 0–14 do not go out of range.
                If dsExcel.Tables(0).Rows.Count = 0 Then
                    FUNC_MSGBOX.ShowMsg("선택한 엑셀 파일에 입력 가능한 데이터가 없습니다.", MsgBoxStyle.Exclamation)
                    Exit Sub
                ElseIf dsExcel.Tables(0).Columns.Count <= intExcelColumnCount Then
                    FUNC_MSGBOX.ShowMsg("입력 가능한 지정된 엑셀 파일이 아닙니다. 지정된 양식을 이용해주세요." & vbNewLine & _
                                        "(송장 등록 엑셀 다운를 클릭하여, 지정 양식을 다운받을 수 있습니다.)", MsgBoxStyle.Exclamation)
                    Exit Sub
                ElseIf Not (dsExcel.Tables(0).Columns(0).ColumnName = "결제번호" And
                            dsExcel.Tables(0).Columns(1).ColumnName = "회원번호" And
                            dsExcel.Tables(0).Columns(2).ColumnName = "이름" And
                            dsExcel.Tables(0).Columns(3).ColumnName = "휴대폰" And
                            dsExcel.Tables(0).Columns(4).ColumnName = "우편번호" And
                            dsExcel.Tables(0).Columns(5).ColumnName = "주소" And
                            dsExcel.Tables(0).Columns(6).ColumnName.Replace(" ", "") = "판매내역" And
                            dsExcel.Tables(0).Columns(7).ColumnName = "옵션" And
                            dsExcel.Tables(0).Columns(8).ColumnName = "수량" And
                            dsExcel.Tables(0).Columns(9).ColumnName = "금액" And
                            dsExcel.Tables(0).Columns(10).ColumnName = "결제일시" And
                            dsExcel.Tables(0).Columns(11).ColumnName = "메모" And
                            dsExcel.Tables(0).Columns(12).ColumnName = "배송회사" And
                            dsExcel.Tables(0).Columns(13).ColumnName = "운송장번호" And
                            dsExcel.Tables(0).Columns(14).ColumnName.Replace(" ", "") = "배송메모") Then
                    ' The headers must match the fixed fifteen-column layout in order. Columns 6
                    ' and 14 are compared after removing spaces, so a header written with an inner
                    ' space still passes; every other header must match exactly.
                    FUNC_MSGBOX.ShowMsg("입력 가능한 지정된 엑셀 파일이 아닙니다. 지정된 양식을 이용해주세요." & vbNewLine & _
                    "(송장 등록 엑셀 다운를 클릭하여, 지정 양식을 다운받을 수 있습니다.)", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                Dim blnEmptyRowTF As Boolean = False

                ' The scan runs from the last row to the first, so deleting a row never shifts
                ' rows that have not been checked yet.
                For intRowCount As Integer = dsExcel.Tables(0).Rows.Count - 1 To 0 Step -1
                    ' A row counts as blank when every cell in columns 0 to 13 converts to an
                    ' empty string, and a DBNull cell also converts to "". A row holding only a
                    ' delivery memo in column 14 is therefore still deleted.
                    blnEmptyRowTF = True
                    For intColCount As Integer = 0 To intExcelColumnCount - 1
                        If dsExcel.Tables(0).Rows(intRowCount).Item(intColCount).ToString.Length > 0 Then
                            blnEmptyRowTF = False
                        End If
                    Next

                    If blnEmptyRowTF Then dsExcel.Tables(0).Rows(intRowCount).Delete()
                Next


                ' These counters cover only rows that reach the procedure. Skipped rows appear in
                ' neither count.
                Dim successCount As Integer = 0
                Dim errorCount As Integer = 0
                Dim controlKey As String = ""
                Dim cols2 As String = "" ' 배송회사
                Dim cols3 As String = "" ' 운송장번호
                Dim cols5 As String = "" ' 배송메모

                For Each row As DataRow In dsExcel.Tables(0).Rows
                    ' A missing payment number becomes "0", which passes IsNumeric. Such a row is
                    ' still sent with PaymentKey 0 when its carrier and waybill number are filled.
                    If row.Item(0) IsNot DBNull.Value Then
                        controlKey = row.Item(0).ToString
                    Else
                        controlKey = "0"
                    End If

                    If row.Item(12) IsNot DBNull.Value Then
                        cols2 = row.Item(12).ToString
                    Else
                        cols2 = ""
                    End If

                    If row.Item(13) IsNot DBNull.Value Then
                        cols3 = row.Item(13).ToString
                    Else
                        cols3 = ""
                    End If

                    If row.Item(14) IsNot DBNull.Value Then
                        cols5 = row.Item(14).ToString
                    Else
                        cols5 = ""
                    End If

                    ' A row is skipped when its key is not numeric or when the carrier (column 12)
                    ' or waybill number (column 13) is empty; the memo is optional. Example: of 10
                    ' rows left, 1 lacks a waybill number, 8 return a positive result and 1
                    ' returns 0, giving "성공 : 8건" and "실패 : 1건".
                    If IsNumeric(controlKey) Then
                        If cols2.Length > 0 And cols3.Length > 0 Then


                            ' A scalar result above zero counts as success, and zero or below
                            ' counts as failure. IsNumeric also accepts text such as "12.5", which
                            ' CInt rounds to the nearest even integer, 12.
                            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_LOGIS_INSERT_EXCEL", {
                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                    New SqlParameter("@PaymentKey", CInt(controlKey)),
                                    New SqlParameter("@LogisName", cols2),
                                    New SqlParameter("@LogisNumber", cols3),
                                    New SqlParameter("@EtcMemo", cols5)})) > 0 Then

                                successCount += 1
                            Else
                                errorCount += 1
                            End If

                        End If
                    End If

                Next


                ' The summary is shown even when both counts are zero, and the list reloads
                ' afterwards.
                FUNC_MSGBOX.ShowMsg("운송장번호 일괄 등록이 완료되었습니다." & vbNewLine & vbNewLine & _
                                    "*성공 : " & successCount & "건" & vbNewLine & _
                                    "*실패 : " & errorCount & "건" _
                                    , MsgBoxStyle.Exclamation)
                update_list()
            End If


        Catch exAccVio As AccessViolationException
            ' Access violations and unauthorized-access errors both show the exception text with a
            ' pointer to the help button.
            FUNC_MSGBOX.ShowMsg(exAccVio.Message & vbNewLine & _
                                "선택한 파일은 엑세스할 수 없습니다. " & _
                                "[엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)

        Catch exUnAuth As UnauthorizedAccessException
            FUNC_MSGBOX.ShowMsg(exUnAuth.Message & vbNewLine & _
                                "선택한 파일은 엑세스할 수 없습니다. " & _
                                "[엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)

        Catch ex As Exception
            ' Matches the missing-first-table message in both Korean and English, because the
            ' framework message follows the system language.
            If ex.Message = "0 테이블을 찾을 수 없습니다." Or ex.Message = "Cannot find table 0." Then
                FUNC_MSGBOX.ShowMsg(ex.Message & vbNewLine & _
                                    "선택한 파일은 엑세스할 수 없습니다. " & _
                                    "[엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)
            ElseIf (InStr(ex.Message, "process") Or
                   InStr(ex.Message, "프로세스")) _
                   <> 0 Then
                ' InStr returns a position, or 0 when the word is not found. Or-ing the two
                ' results is non-zero when either word appears (12 Or 0 = 12), and the user is
                ' then told to close Excel before choosing the file again.
                FUNC_MSGBOX.ShowMsg(ex.Message & vbNewLine & _
                                    "선택한 파일은 엑세스할 수 없습니다. " & _
                                    "엑셀 파일이 열려있는 경우 엑셀 프로그램을 종료 후에 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Else
                ' Any other exception goes to the general error report under this control's Text.
                FUNC_COMMON.fnErrorReport(Text, ex)
            End If
        End Try

    End Sub


#End Region
End Class
