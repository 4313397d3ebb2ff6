' Shows a bank's recent transactions through a BaroErp object shared by every handler. Load takes
' credentials from VARS_BAROERP, or the login dialog, then runs sbInit and requests the account
' list. Results arrive asynchronously through evTranCompleted, which picks an update routine by
' transaction code. update_bank fills the account combo, and the check button requests
' transactions for the selected account. Those rows then replace the contents of lvTranRecent.
' Handlers must be attached and sbInit called before any fnRun request.
Imports RiverControl

Public Class frmBaroErpTranCheck

	''' <summary>
	''' Start from the stored credentials; the login dialog may replace them for this form only.
	''' </summary>
	Dim strBaroErpId As String = VARS_BAROERP.VAR_BAROERP_ID
	Dim strBaroErpPwd As String = VARS_BAROERP.VAR_BAROERP_PWD
	Dim erp As BaroErp = New BaroErp(DBCONN.ConnectionStringMain, "PJ_RenriLia")
	''' <summary>
	''' Held in a field so the previous hidden browser can be disposed on the next check or on
	''' Closing.
	''' </summary>
	Dim wbOther As System.Windows.Forms.WebBrowser = Nothing

	Private Sub frmBaroErpTranCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		erp.intUserKey = VARS.VARS_LOGIN_USER_KEY
		AddHandler erp.evTranCompleted, New BaroErp.evTranCompletedEventHandler(AddressOf evTranCompleted)
		AddHandler erp.evTranError, New BaroErp.evTranErrorEventHandler(AddressOf evTranError)

		' Without credentials, only the login button stays usable until the account list loads.
		If strBaroErpId.Length = 0 Or strBaroErpPwd.Length = 0 Then
			cboBankingBank.Enabled = False
			btnTranCheck.Enabled = False
			btnBaroErpLogin.Enabled = True
		Else
			btnBaroErpLogin.PerformClick()
		End If

	End Sub

	Private Sub frmBaroErpTranCheck_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
		If erp IsNot Nothing Then
			erp.close()
		End If
		If wbOther IsNot Nothing Then
			wbOther.Dispose()
			wbOther = Nothing
		End If
	End Sub

	Private Sub btnBaroErpLogin_Click(sender As Object, e As EventArgs) Handles btnBaroErpLogin.Click

		' The dialog appears only when a credential is empty; a caught exception leaves both
		' values as they were.
		If strBaroErpId.Length = 0 Or strBaroErpPwd.Length = 0 Then
			Try
				Dim f As frmBaroErpLogin = New frmBaroErpLogin(Me.Icon, strBaroErpId)
				If f.ShowDialog() = Windows.Forms.DialogResult.OK Then
					strBaroErpId = f.fnGetId()
					strBaroErpPwd = f.fnGetPwd()
				Else
					' On cancel, fall back to the stored values, so the check below usually skips
					' sbInit.
					strBaroErpId = VARS_BAROERP.VAR_BAROERP_ID
					strBaroErpPwd = VARS_BAROERP.VAR_BAROERP_PWD
				End If
			Catch ex As Exception
			End Try
		End If

		If strBaroErpId.Length > 0 And strBaroErpPwd.Length > 0 Then
			erp.sbInit(strBaroErpId, strBaroErpPwd)
			' If BaroErpReady is false after sbInit, no account request is made and the controls
			' stay disabled.
			If erp.BaroErpReady Then
				erp.fnRunGetAccountList()
			Else
				FUNC_MSGBOX.ShowMsg("바로ERP 사용을 위한 필수 파일을 설치하지 못하였습니다.", MsgBoxStyle.Exclamation)
				cboBankingBank.Enabled = False
				btnTranCheck.Enabled = False
			End If
		End If

	End Sub

	Private Sub btnTranCheck_Click(sender As Object, e As EventArgs) Handles btnTranCheck.Click

		' An empty combo, or one with no selection, sends no request.
		If cboBankingBank.Items.Count <> 0 Then
			If cboBankingBank.SelectedIndex = -1 Then Exit Sub
			Try
				' The RcCode built in update_bank carries the whole account row, so its fiorgcd
				' and acno feed the request.
				With cboBankingBank.fnGetSelectedRcCode().fnCodeRow
					erp.BankCd = .Item("fiorgcd")
					erp.Acno = .Item("acno")
					' The window runs from this moment one day ago up to now; at 10:00 it starts
					' from 10:00 the day before.
					erp.StartDate = Now.AddDays(-1)
					erp.EndDate = Now
					' Accounts with fiorgcd BK0004 use the direct transaction query, and every
					' other code uses the Other query.
					If .Item("fiorgcd").Equals("BK0004") Then
						erp.fnRunGetAccountTransactionList("2", "3")
					Else
						If FUNC_MSGBOX.ShowMsg("타행 거래 내역을 조회하기 위해서 스타CMS 거래내역 가져오기를 실행하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = Windows.Forms.DialogResult.Yes Then
							Try
								' Only one hidden browser is kept at a time, so the old one is
								' disposed before a new one is made.
								If wbOther IsNot Nothing Then
									wbOther.Dispose()
									wbOther = Nothing
								End If
								' The browser is never added to a form; its script only opens a
								' separate pop-up window.
								Dim wb As System.Windows.Forms.WebBrowser = New System.Windows.Forms.WebBrowser()
								wbOther = wb
								wb.AllowWebBrowserDrop = False
								wb.IsWebBrowserContextMenuEnabled = False
								wb.WebBrowserShortcutsEnabled = False
								wb.ScriptErrorsSuppressed = True
								wb.DocumentText = "<html><head><script>window.open('https://obiz.kbstar.com/quics?page=C066759', '_blank', 'width=480,height=350,resizable=yes,scrollbars=no,toolbar=no,menubar=no,location=no,directories=no,status=no');</script></head></html>"
							Catch ex As Exception
							End Try
						End If
						' This runs whether the user answered Yes or No; the prompt only decides
						' whether the pop-up opens.
						erp.fnRunGetAccountTransactionListOther(1, "2", "3")
					End If
				End With
			Catch ex As Exception
				FUNC_COMMON.fnErrorReport(Me.Text, ex)
			End Try
		End If

	End Sub

	Private Sub evTranCompleted(strTranCd As String, strResult As String)
		If strTranCd.Equals("CA0001LSELS28") Then '계좌 정보 수신
			update_bank()
		ElseIf strTranCd.Equals("KFK124A141") Then '거래 내역 조회
			update_bank_transaction()
		ElseIf strTranCd.Equals("CA0001LSELS43") Then '거래 내역 조회(타행)
			update_bank_transaction_other()
		End If
	End Sub

	Private Sub update_bank()
		Try
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

			Dim dt As DataTable = erp.getResultTable()
			Dim strTitle As String = ""

			' The list is rebuilt in full each time the account list arrives.
			cboBankingBank.Items.Clear()

			If dt.Rows.Count > 0 Then
				For Each dr As DataRow In dt.Rows
					' Lists only accounts whose name contains 예금. The RcCode
					' keeps the whole row so btnTranCheck_Click can read fiorgcd and acno.
					If dr("acnname").ToString().IndexOf("예금") >= 0 Then
						strTitle = BaroErp.fnGetBankName(dr("fiorgcd")) & " [" & dr("acno") & "]"
						Dim fc As RiverControl.RcCode = New RiverControl.RcCode(strTitle, dr)
						If dr.Item("fiorgcd").ToString.Equals("BK0004") Then
							fc.fnForeColor = Color.DodgerBlue
						End If
						cboBankingBank.Items.Add(fc)
					End If
				Next
			End If

		Catch ex As Exception
			FUNC_COMMON.fnErrorReport(Me.Text, ex)
		Finally
			' In both outcomes the login button is turned off. When accounts exist, the first one
			' is preselected so a check can run at once.
			If cboBankingBank.Items.Count > 0 Then
				cboBankingBank.SelectedIndex = 0
				cboBankingBank.Enabled = True
				btnTranCheck.Enabled = True
				btnBaroErpLogin.Enabled = False
			Else
				cboBankingBank.Enabled = False
				btnTranCheck.Enabled = False
				btnBaroErpLogin.Enabled = False
				FUNC_MSGBOX.ShowMsg("유효한 계좌 정보가 없습니다.", MsgBoxStyle.Exclamation)
			End If
			Me.Cursor = System.Windows.Forms.Cursors.Default
		End Try
	End Sub

	Private Sub update_bank_transaction()
		Try
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

			Dim dt As DataTable = erp.getResultTable()

			' BeginUpdate and EndUpdate surround the rebuild, and Finally ends the update even if
			' a row fails.
			lvTranRecent.BeginUpdate()
			lvTranRecent.Items.Clear()
			If dt.Rows.Count > 0 Then
				For Each dr As DataRow In dt.Rows
					Dim lvItem As ListViewItem = lvTranRecent.Items.Add("", 0)

					lvItem.UseItemStyleForSubItems = False
					' Each item keeps its source row in Tag.
					lvItem.Tag = New RcCode("",dr)
					lvItem.Text = dr.Item("tran_ymd").ToString()
					lvItem.SubItems.Add(dr.Item("tran_ttm").ToString())
					lvItem.SubItems.Add(dr.Item("sumry_nm").ToString())
					lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr.Item("mrv_amt").ToString()))
					lvItem.SubItems.Add(dr.Item("rqstr").ToString())

				Next
			End If

		Catch ex As Exception
			FUNC_COMMON.fnErrorReport(Me.Text, ex)
		Finally
			lvTranRecent.EndUpdate()
			Me.Cursor = System.Windows.Forms.Cursors.Default
		End Try
	End Sub

	Private Sub update_bank_transaction_other()
		Try
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

			Dim dt As DataTable = erp.getResultTable()

			lvTranRecent.BeginUpdate()
			lvTranRecent.Items.Clear()
			If dt.Rows.Count > 0 Then
				For Each dr As DataRow In dt.Rows
					Dim lvItem As ListViewItem = lvTranRecent.Items.Add("", 0)

					lvItem.UseItemStyleForSubItems = False
					lvItem.Tag = New RcCode("", dr)
					' This reply uses different column names and raw date and time values, so both
					' are formatted before display.
					lvItem.Text = RiverControl.RcUserLib.fnFormatDate(dr.Item("tranymd"))
					lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatTime(dr.Item("tranhms").ToString()))
					lvItem.SubItems.Add(dr.Item("trandsticname").ToString())
					lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr.Item("mrvamt").ToString()))
					lvItem.SubItems.Add(dr.Item("sumry").ToString())

				Next
			End If

		Catch ex As Exception
			FUNC_COMMON.fnErrorReport(Me.Text, ex)
		Finally
			lvTranRecent.EndUpdate()
			Me.Cursor = System.Windows.Forms.Cursors.Default
		End Try
	End Sub

	''' <summary>
	''' The message from the error event is shown as is, and the form's state stays unchanged.
	''' </summary>
	Private Sub evTranError(strCode As String, strErrMsg As String)
		FUNC_MSGBOX.ShowMsg(strErrMsg, MsgBoxStyle.Exclamation)
	End Sub

End Class
