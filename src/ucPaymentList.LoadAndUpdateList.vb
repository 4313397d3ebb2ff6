' Sets up a payment-list user control and fills whichever of its tabs is selected. On load it
' relabels column headers from custom names, fills the filter combos and date ranges, and enables,
' disables or disposes tabs and buttons by menu and permission flags. Only then does it set
' FORM_LOAD_COMPLETE_TF, which update_list checks before it does anything. update_list runs
' BackgroundWorker1, whose DoWork passes onto the UI thread and picks one UpdateList_ method by
' the selected tab's name, while a progress panel covers the lists. A tab change clears the
' selected keys, saves the tab name and reloads; a reload asked for mid-run waits in
' blnReloadPending.
Imports System.ComponentModel
Imports BarcodeLib.Barcode
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ProgressBar
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.TextBox
Imports System.Windows.Forms.DataVisualization.Charting
Imports RiverControl.RcCode

Partial Public Class ucPaymentList
	Inherits uc00UserControl

	Public WithEvents btnLogisLogisAdd As RiverControl.RiverButtonTop

	''' <summary>
	''' Set when update_list is called while the worker is busy. RunWorkerCompleted clears it and
	''' starts one more load, so several calls during one run become a single reload.
	''' </summary>
	Private blnReloadPending As Boolean = False

	''' <summary>
	''' Headers, combos and permissions must be ready before FORM_LOAD_COMPLETE_TF is set, because
	''' update_list returns at once while that flag is False. The one update_list call then loads
	''' the tab that sbInitPermit selected.
	''' </summary>
	Private Sub ucPaymentList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		sbInitCustomName()
		sbInitCombo()
		sbInitPermit()

		FORM_LOAD_COMPLETE_TF = True

		update_list()
	End Sub

	Private Sub sbInitPermit()
		' Skipped in the designer, so no runtime flags or saved settings are read there.
		If Me.DesignMode = False Then
			If VARS.VARS_ADMIN_TF = True Then
			End If

			'기본 탭
			If My.Settings.DEFAULT_TAB_PAYMENT.Length > 0 Then
				' The saved name is checked first because a page that is gone cannot be selected.
				' SelectTab raises SelectedIndexChanged, which saves the name again and calls
				' update_list; here that happens before the load flag is set by
				' ucPaymentList_Load.
				If TabControl1.TabPages.ContainsKey(My.Settings.DEFAULT_TAB_PAYMENT) = True Then
					TabControl1.SelectTab(My.Settings.DEFAULT_TAB_PAYMENT)
				End If
			End If

			'입금
			If VARS_MENUUSE.VARS_USE_PAYMENT_TF = False Or
				VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF = False Then
				' If either flag is off, the payment view is turned off and the checkbox is
				' locked. Otherwise the user's saved choice is restored.
				chkViewPaymentTF.Checked = False
				chkViewPaymentTF.Enabled = False
			Else
				chkViewPaymentTF.Checked = My.Settings.OPTION_PAYMENTLIST_VIEWPAYTF
			End If

			If VARS.VARS_PAYMENT_RENT_COUNT = False Then
			End If

			If VARS.VARS_PAYMENT_SERVICE_COUNT = False Then
			End If

			If VARS_MENUUSE.VARS_USE_POINT_TF = False Or
				VARS_MENUUSE.VARS_MENU_POINT_TF = False Then
				' Disposing a TabPage removes it from TabControl1, so neither its tab nor the
				' tabPoint branch in DoWork can be reached.
				tabPoint.Dispose()
			End If

			'물류
			If VARS_MENUUSE.VARS_USE_LOGIS_TF = False Or
				VARS_MENUUSE.VARS_MENU_LOGIS_TF = False Then
				' A width of zero hides the logistics columns in lists that stay visible, while
				' the two logistics tabs are removed outright.
				chLogisName.Width = 0
				chLogisNumber.Width = 0

				tabLogis.Dispose()
				tabLogisExcel.Dispose()
			End If

			' Add-type actions (receipt, refund, logistics add and Excel, card cancel) follow the
			' add permit; the removal buttons below follow the remove permit.
			btneReceiptPublish.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
			btnPaymentRefund.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
			btnLogisAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
			btnKsCatCancel.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
			btnLogisExcelDown.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
			btnLogisExcelUp.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

			btnPaymentRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
			btnPaymentRemoveAll.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
			btnUnPayRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
			btnCashCreditPaymentRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
			btnLogisRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

			'SMS
			btnPaymentSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And (VARS_MENUUSE.VARS_SMS_TF)
			' Like btnPaymentSms, each SMS button needs both the message feature and SMS to be on.
			btnTotalSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And (VARS_MENUUSE.VARS_SMS_TF)
			btnInnoPaySms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And (VARS_MENUUSE.VARS_SMS_TF)
			btnKsCatSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And (VARS_MENUUSE.VARS_SMS_TF)
			btnUnPaySms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And (VARS_MENUUSE.VARS_SMS_TF)
			btnCashCreditSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And (VARS_MENUUSE.VARS_SMS_TF)
			btnLogisSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And (VARS_MENUUSE.VARS_SMS_TF)
			btnPointSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And (VARS_MENUUSE.VARS_SMS_TF)

			'엑셀
			btnAccountExcel.Enabled = (VARS_MENUUSE.VARS_EXCEL_TF)
			btnPaymentExcel.Enabled = (VARS_MENUUSE.VARS_EXCEL_TF)
			btnBankingExcel.Enabled = (VARS_MENUUSE.VARS_EXCEL_TF)
			btnInnoPayExcel.Enabled = (VARS_MENUUSE.VARS_EXCEL_TF)
			btnKsCatExcel.Enabled = (VARS_MENUUSE.VARS_EXCEL_TF)
			btnTotalExcel.Enabled = (VARS_MENUUSE.VARS_EXCEL_TF)
			btnUnPayExcel.Enabled = (VARS_MENUUSE.VARS_EXCEL_TF)
			btnCashCreditExcel.Enabled = (VARS_MENUUSE.VARS_EXCEL_TF)
			btnLogisExcel.Enabled = (VARS_MENUUSE.VARS_EXCEL_TF)
			btnPointExcel.Enabled = (VARS_MENUUSE.VARS_EXCEL_TF)

			'영수증 출력
			btnPrintAccount.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnPrintAccountRight.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnPrintPayment.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnPrintPaymentRight.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnBankingPrint.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnBankingPrintRight.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnPrintTotal.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnInnoPayPrint.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnKsCatPrint.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnUnPayPrint.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnUnPayPrintRight.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnCashCreditPrint.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnCashCreditPrintRight.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnPrintLogis.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnPrintPoint.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)
			btnPrintPointRight.Enabled = (VARS_MENUUSE.VARS_PRINT_TF)

			Dim tempboolean As Boolean = VARS_MENUUSE.VARS_USE_AGENT_TF And (VARS_MENUUSE.VARS_MENU_AGENT_TF)
			' The Boolean goes through its string form ("True" or "False"), and CType turns it
			' back into the same value.
			btnAgentDetail.Enabled = CType(tempboolean.ToString, Boolean)

			' The stock view depends only on the account menu flag; when that flag is on, the
			' saved option is restored.
			If VARS_MENUUSE.VARS_MENU_ACCOUNT_TF = False Then
				chkViewStockTF.Checked = False
				chkViewStockTF.Enabled = False
			Else
				chkViewStockTF.Checked = My.Settings.OPTION_PAYMENTLIST_VIEWSTOCKTF
			End If

			If VARS_KSNET.VAR_KSNET_VALID_TF = False Then
				tabKsNet.Dispose()
			End If
			' The InnoPay tab is kept only when a merchant ID is present; an empty ID removes it.
			If VARS_KSNET.VAR_INNOPAY_MID.Length = 0 Then
				tabInnoPay.Dispose()
			End If

			If VARS_CID.VAR_CID_OPEN = False Then
			End If

			btnPaymentCall.Enabled = True
			btnInnoPayCall.Enabled = True
			btnKsCatCall.Enabled = True
			btnTotalCall.Enabled = True
			btnUnPayCall.Enabled = True
			btnCashCreditCall.Enabled = True
			btnLogisCall.Enabled = True
			btnPointCall.Enabled = True

			If VARS.VARS_KAKAO_SENDER_KEY.Length = 0 Then
			End If

			If VARS.VARS_LOGIN_TEST_MODE_TF = True Then
			End If
		End If
	End Sub

	''' <summary>
	''' Fills the filter combos, each with a first caption item, copies shared lists into other
	''' tabs' combos, and sets the starting date ranges.
	''' </summary>
	Private Sub sbInitCombo()
		FUNC_COMBO.fnSetAutoComboAccountDiv(cboAccountDiv, "거래 선택")
		FUNC_COMBO.fnSetAutoComboAccountDivName(cboAccountDivName, "계정 선택")
		FUNC_COMBO.fnSetAutoComboAgent(cboAgentDiv, "거래처 선택")

		FUNC_COMBO.fnSetAutoComboBank(cboBankingBank, "은행 선택")
		FUNC_COMBO.fnSetAutoComboBankAccountDiv(cboBankingAccountDiv, "거래 선택")
		FUNC_COMBO.fnSetAutoComboAccountDivName(cboBankingAccountDivName, "계정 선택")

		FUNC_COMBO.fnSetAutoComboLoginUserName(cboUserName, "수납자 선택", False)
		' The copy reads cboUserName, so it has to stay below the call that fills it.
		RiverControl.RcCode.fnSetComboCopy(cboUserName, cboUserNameCashCredit)

		FUNC_COMBO.fnSetAutoComboLoginUserName(cboUserNameTotal, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME + " 선택", False)
		FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroup, VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP + " 선택")
		' Every copy below reads cboMemberGroup, so all of them come after it is filled.
		RiverControl.RcCode.fnSetComboCopy(cboMemberGroup, cboMemberGroupKsCat)
		RiverControl.RcCode.fnSetComboCopy(cboMemberGroup, cboMemberGroupUnPay)
		RiverControl.RcCode.fnSetComboCopy(cboMemberGroup, cboMemberGroupPoint)
		RiverControl.RcCode.fnSetComboCopy(cboMemberGroup, cboMemberGroupTotal)
		RiverControl.RcCode.fnSetComboCopy(cboMemberGroup, cboMemberGroupCashCredit)

		FUNC_COMBO.fnSetAutoComboProduct(cboProduct, "상품 선택")
		RiverControl.RcCode.fnSetComboCopy(cboProduct, cboProductUnPay)

		FUNC_COMBO.fnSetAutoComboPayMethod(cboPayMethod, "납부 방법")

		FUNC_COMBO.fnSetAutoComboAgeRange(cboAgeRangeTotal, VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE + " 선택")
		FUNC_COMBO.fnSetAutoComboGender(cboGenderTotal, "성별 선택")

		FUNC_COMBO.fnSetAutoComboReserveRoom(cboInstallRoomKey, "호실 선택")

		' Fixed combos hold RcCode(text, value) items; the first item is the caption and has the
		' value 0.
		cboResultDiv.Items.Add(New RiverControl.RcCode("결과 구분", 0))
		cboResultDiv.Items.Add(New RiverControl.RcCode("성공건", 1))
		cboResultDiv.Items.Add(New RiverControl.RcCode("실패건", 2))
		' Starts on the item with the value 1, not on the caption.
		cboResultDiv.SelectedIndex = 1

		cboKsCodeDiv.Items.Add(New RiverControl.RcCode("거래 구분", 0))
		cboKsCodeDiv.Items.Add(New RiverControl.RcCode("신용거래", 1))
		' Values 2–3 and 5–6 are the dash-prefixed sub-items under the group items with values 1
		' and 4.
		cboKsCodeDiv.Items.Add(New RiverControl.RcCode("-신용승인", 2))
		cboKsCodeDiv.Items.Add(New RiverControl.RcCode("-신용취소", 3))
		cboKsCodeDiv.Items.Add(New RiverControl.RcCode("현금거래", 4))
		cboKsCodeDiv.Items.Add(New RiverControl.RcCode("-현금승인", 5))
		cboKsCodeDiv.Items.Add(New RiverControl.RcCode("-현금취소", 6))
		cboKsCodeDiv.SelectedIndex = 0

		cboPointDiv.Items.Add(New RiverControl.RcCode("적립 구분", 0))
		cboPointDiv.Items.Add(New RiverControl.RcCode("적립", 1))
		' The second item carries 1 and the third -1, so the value works as a sign, while 0 stays
		' the caption.
		cboPointDiv.Items.Add(New RiverControl.RcCode("차감", -1))
		cboPointDiv.SelectedIndex = 0

		dtpAccountDate.fnSetDateThisMonth()
		dtpPaymentDate.fnSetDateThisMonth()
		dtpBankingDate.fnSetDateThisMonth()
		dtpInstallDate.fnSetDateThisMonth()

		' These two gateway tabs start seven days before now instead of at the start of the month.
		' Opened on the 20th, for example, the range starts on the 13th.
		dtpInnoPayDate.fnSetStartDate = Now.AddDays(-7)
		dtpKsCatDate.fnSetStartDate = Now.AddDays(-7)

		dtpLogisDate.fnSetDateThisMonth()
		dtpPointDate.fnSetDateThisMonth()
	End Sub

	Private Sub sbInitCustomName()
		' Headers are relabelled only when custom names are set; otherwise the designer texts
		' stay.
		If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True Then
			chMemberNoPayment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
			chMemberNamePayment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
			chNickNamePayment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
			chMobile1Payment.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

			chMemberNoTotal.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
			chMemberNameTotal.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
			chNickNameTotal.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
			chMemberGroupTotal.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
			chAgeRangeTotal.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
			chMobile1Total.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

			chMemberNoUnPay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
			chMemberNameUnPay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
			chNickNameUnPay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
			chMobile1UnPay.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

			chMemberNoCashCredit.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
			chMemberNameCashCredit.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
			chNickNameCashCredit.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
			chMobile1CashCredit.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
			chUserNameCashCredit.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME

			chMemberNoLogis.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
			chMemberNameLogis.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
			chNickNameLogis.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
			chMobile1Logis.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

			tabPoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & " 현황"
			chMemberNoPoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
			chMemberNamePoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
			chNickNamePoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
			chMobile1Point.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
			chMemberPointPoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT
			chMemberPointPointStatus.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT
		End If
	End Sub

	''' <summary>
	''' Entry point for a host to reload the current tab. It goes through update_list, so the load
	''' flag and busy rules still apply.
	''' </summary>
	Public Sub fnCallRefresh()
		update_list()
	End Sub

	Public Sub fnCallMemberInfoPopup()
		' A key of 0 means no member is selected; a tab change resets it, so no popup opens until
		' a row is chosen again.
		If intMemberKey > 0 Then
			FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
		End If
	End Sub

	Private Sub update_list()
		If FORM_LOAD_COMPLETE_TF = True Then
			' A call while the worker is running asks it to cancel and returns. Another load then
			' starts when that run completes, so the newly chosen tab is loaded.
			If BackgroundWorker1.IsBusy = True Then
				blnReloadPending = True
				BackgroundWorker1.CancelAsync()
			Else
				' Counters and the rate text are reset before each run, so every load counts from
				' 0.
				intWork = 0
				intWorkRate = 0
				txtRate.Text = "0"
				pnlProgress.Visible = True
				' Keeps the panel above the lists until RunWorkerCompleted hides it.
				pnlProgress.BringToFront()

				BackgroundWorker1.RunWorkerAsync()
			End If
		End If
	End Sub

	''' <summary>
	''' The whole body runs through Invoke, so the worker thread waits while the UI thread fills the
	''' list. The selected tab's name picks the loader, and a name with no Case loads nothing.
	''' </summary>
	Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
		' The lists are filled on the UI thread: Mono does not survive controls filled from the worker's own.
		Invoke(New MethodInvoker(Sub()
		Try
			Select Case TabControl1.SelectedTab.Name
				Case tabAccount.Name
					UpdateList_Account()
				Case tabPayment.Name
					UpdateList_List()
				Case tabBanking.Name
					UpdateList_Banking()
				Case tabInstallSale.Name
					UpdateList_InstallSale()
				Case tabInnoPay.Name
					UpdateList_InnoPay()
				Case tabKsNet.Name
					UpdateList_KsCat()
				Case tabPayTotal.Name
					UpdateList_Total()
				Case tabUnPay.Name
					UpdateList_UnPay()
				Case tabCashCredit.Name
					UpdateList_CashCredit()
				Case tabPoint.Name
					UpdateList_Point()
				Case tabLogis.Name
					UpdateList_Logis()
				Case tabLogisExcel.Name
					UpdateList_LogisExcel()
			End Select

		Catch ex As Exception
			' The error is reported and not rethrown, so the worker completes normally and
			' RunWorkerCompleted still hides the panel.
			FUNC_COMMON.fnErrorReport(Me.Text, ex)
		End Try
		                         End Sub))
	End Sub

	Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
		' ProgressPercentage is assigned directly, so each value reported must lie between the
		' bar's Minimum and Maximum, or the assignment throws.
		ProgressBar1.Value = e.ProgressPercentage

		txtRate.Text = ProgressBar1.Value.ToString
	End Sub

	Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
		' Runs after every run, whether it finished, was cancelled or failed.
		pnlProgress.Visible = False

		If blnReloadPending = True Then
			' Cleared before the restart, so the new run causes another reload only if a fresh
			' request arrives during it.
			blnReloadPending = False
			update_list()
		End If
	End Sub

	Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
		' These keys point into the previous tab's list, so they return to 0 before the new tab
		' loads.
		intMemberKey = 0
		intPaymentKey = 0
		intAccountKey = 0
		intLogisKey = 0

		' The saved name is what sbInitPermit selects the next time the control loads.
		My.Settings.DEFAULT_TAB_PAYMENT = TabControl1.SelectedTab.Name

		update_list()
	End Sub
End Class
