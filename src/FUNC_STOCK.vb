''' <summary>
''' Entry points for stock movements and stock counts. The add, edit and count functions check the
''' key, open a modal form and return True only when that form closes with OK, while the two delete
''' functions call a stored procedure directly. Every function returns False without opening a form
''' or calling the database when a required key is 0, and any exception is passed to fnErrorReport
''' and also yields False. The deletes write an audit entry through fnAddWorking only after the
''' procedure returns a positive value, and otherwise show a generic error message.
''' </summary>
Module FUNC_STOCK
	''' <summary>
	''' 품목 입/출고
	''' </summary>
	''' <param name="intProductKey">거래할 품목</param>
	''' <param name="blnStockDiv">입/출고 구분(true:입고,false:출고)</param>
	Public Function fnProductStockAdd(intProductKey As Integer, blnStockDiv As Boolean) As Boolean
		Dim blnReturn As Boolean = False

		If intProductKey = 0 Then
			ShowMsg("거래할 품목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
			Return False
		ElseIf intProductKey = -2 Then
			ShowMsg("삭제된 품목은 거래를 할 수 없습니다.", MsgBoxStyle.Exclamation)
			Return False
		End If

		Try
			Dim frmProductStockAdd As frmProductStockAdd = New frmProductStockAdd(intProductKey, blnStockDiv)

			' Only an OK result counts as success, so Cancel or closing the window leaves
			' blnReturn False.
			If frmProductStockAdd.ShowDialog() = DialogResult.OK Then
				blnReturn = True
			End If

		Catch ex As Exception
			fnErrorReport("FUNC_STOCK:fnProductStockAdd", ex)
		End Try

		Return blnReturn
	End Function

	''' <summary>
	''' 품목 입/출고 수정
	''' </summary>
	''' <param name="intStockKey">거래 키</param>
	Public Function fnAccountStockModify(intStockKey As Integer) As Boolean
		Dim blnReturn As Boolean = False

		If intStockKey = 0 Then
			ShowMsg("수정할 거래를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
			Return False
		End If

		Try
			' Passes 0 where fnProductStockAdd passes the product key, and passes the transaction
			' key in the second slot where that function passes the in/out flag.
			Dim frmProductStockAdd As frmProductStockAdd = New frmProductStockAdd(0, intStockKey)

			If frmProductStockAdd.ShowDialog() = DialogResult.OK Then
				blnReturn = True
			End If

		Catch ex As Exception
			fnErrorReport("FUNC_STOCK:fnAccountStockModify", ex)
		End Try

		Return blnReturn
	End Function

	''' <summary>
	''' 품목 입/출고 내역 삭제
	''' </summary>
	''' <param name="intStockKey">입/출고 키</param>
	Public Function fnAccountStockRemove(intStockKey As Integer, Optional blnMsgTF As Boolean = True) As Boolean
		Dim blnReturn As Boolean = False
		Dim blnRestoreTF As Boolean = False

		If intStockKey = 0 Then
			ShowMsg("삭제할 거래를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
			Return False
		End If

		' With blnMsgTF False, both prompts are skipped and stock is always restored. With it
		' True, No on the first prompt aborts and the second prompt decides the restore: for
		' example, Yes then No sends @RestoreTF False.
		If blnMsgTF Then
			If ShowMsg("선택한 내역을 삭제하시겠습니까? 삭제된 데이터는 복구할 수 없습니다." & vbNewLine &
					   "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
				Return False
			End If

			If ShowMsg("현재고를 거래전으로 변경하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
				blnRestoreTF = True
			End If
		Else
			blnRestoreTF = True
		End If

		Try
			' The scalar result is read as a success count: any value above 0 counts as deleted,
			' and 0 or less falls through to the error message.
			Dim ExecNonInteger As Integer = fnGetExecProcScalar(SV_MAIN, "CS_ACCOUNT_STOCK_DELETE",
									New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
									New SqlClient.SqlParameter("@StockKey", intStockKey),
									New SqlClient.SqlParameter("@RestoreTF", blnRestoreTF))

			If ExecNonInteger > 0 Then
				' The audit entry is written only after a confirmed delete, and it carries no
				' member key.
				fnAddWorking(WORK_DELETE, "품목 거래 내역 삭제", 0)
				blnReturn = True
			Else
				ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
			End If

		Catch ex As Exception
			fnErrorReport("FUNC_STOCK:fnAccountStockRemove", ex)
		End Try

		Return blnReturn
	End Function

	''' <summary>
	''' 품목 실사 추가
	''' </summary>
	''' <param name="intProductKey">실사할 품목 선택</param>
	Public Function fnProductRealStockAdd(intProductKey As Integer) As Boolean
		Dim blnReturn As Boolean = False

		If intProductKey = 0 Then
			ShowMsg("실사할 품목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
			Return False
		End If

		Try
			' A second argument of 0 means there is no existing count record, unlike
			' fnProductRealStockModify, which passes a real key.
			Dim frmProductRealStockAdd As frmProductRealStockAdd = New frmProductRealStockAdd(intProductKey, 0)

			If frmProductRealStockAdd.ShowDialog() = DialogResult.OK Then
				blnReturn = True
			End If

		Catch ex As Exception
			fnErrorReport("FUNC_STOCK:fnProductRealStockAdd", ex)
		End Try

		Return blnReturn
	End Function

	''' <summary>
	''' 품목 실사 수정
	''' </summary>
	''' <param name="intProductKey">실사할 품목 선택</param>
	''' <param name="intRealStockKey">실사 키</param>
	Public Function fnProductRealStockModify(intProductKey As Integer, intRealStockKey As Integer) As Boolean
		Dim blnReturn As Boolean = False

		' Both the product key and the count key must be non-zero before the edit form opens.
		If intProductKey = 0 Then
			ShowMsg("실사할 품목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
			Return False
		End If

		If intRealStockKey = 0 Then
			ShowMsg("수정할 실사 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
			Return False
		End If

		Try
			Dim frmProductRealStockAdd As frmProductRealStockAdd = New frmProductRealStockAdd(intProductKey, intRealStockKey)

			If frmProductRealStockAdd.ShowDialog() = DialogResult.OK Then
				blnReturn = True
			End If

		Catch ex As Exception
			fnErrorReport("FUNC_STOCK:fnProductRealStockModify", ex)
		End Try

		Return blnReturn
	End Function

	''' <summary>
	''' 품목 실사 삭제
	''' </summary>
	''' <param name="intRealStockKey">실사 키</param>
	Public Function fnProductRealStockRemove(intRealStockKey As Integer) As Boolean
		Dim blnReturn As Boolean = False

		If intRealStockKey = 0 Then
			ShowMsg("삭제할 실사 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
			Return False
		End If

		Try
			' Unlike fnAccountStockRemove, this delete asks for no confirmation and offers no
			' stock restore.
			Dim ExecNonInteger As Integer = fnGetExecProcScalar(SV_MAIN, "CS_ACCOUNT_REALSTOCK_DELETE",
														New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
														New SqlClient.SqlParameter("@RealStockKey", intRealStockKey))

			If ExecNonInteger > 0 Then
				fnAddWorking(WORK_DELETE, "재고 실사 내역 삭제", 0)
				blnReturn = True
			Else
				ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
			End If

		Catch ex As Exception
			fnErrorReport("FUNC_STOCK:fnProductRealStockRemove", ex)
		End Try

		Return blnReturn
	End Function

End Module
