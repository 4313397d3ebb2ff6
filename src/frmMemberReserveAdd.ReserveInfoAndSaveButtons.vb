' Loads an existing reservation into the form's editing controls, shows its linked payment, checks
' the input and saves it through three buttons: continue, repeat and OK. update_reserve fills the
' shared fields intMemberKey, intTransactionKey and intReserveGroupKey. update_transaction and the
' save handlers read those fields later, so update_reserve has to run before them.
' fnFormValidCheck disables the main panel and the OK and Cancel buttons before it checks
' anything. Each click handler turns them back on, whether the check fails or the save finishes.
' Saving is delegated to sbSave, and each button passes its own argument combination.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class frmMemberReserveAdd
    Inherits frm00ShowDialog

#Region " [#] Member Variables "

#End Region

#Region " [#] Form Control "

#Region " * 예약 수정 "
    ''' <summary>
    ''' Queries the reservation identified by intMemberReserveKey into the shared dt and copies each
    ''' column into controls and fields. The loop runs once per returned row, so if several rows
    ''' come back, the last one decides what the form shows.
    ''' </summary>
    Private Sub update_reserve()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect( _
                                            1, "CS_MEMBER_RESERVE_SELECT", _
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), _
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), _
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                            New SqlParameter("@ReserveKey", intMemberReserveKey) _
                                           )

            ' One index variable is reused for every list search below; each loop sets it again
            ' from zero.
            Dim DCDR As Integer = 0
            If dt.Rows.Count > 0 Then
                For Each ROW As DataRow In dt.Rows
                    ' These keys stay in fields after the load: update_transaction reads
                    ' intTransactionKey, btnOk_Click reads intReserveGroupKey, and
                    ' fnFormValidCheck reads intMemberKey.
                    intMemberKey = ROW("MemberKey")
                    intTransactionKey = ROW("TransactionKey")
                    intReserveGroupKey = ROW("ReserveGroupKey")

                    '예약 정보 백업
                    intModifyShopKey = ROW("ShopKey")
                    strModifyReserveStatus = ROW("ReserveStatus")
                    dtpModifyReserveDate = ROW("ReserveDate")
                    dtpModifyReserveEnd = ROW("ReserveEnd")
                    intModifyGuestCount = ROW("GuestCount")
                    intModifyReserveMoney = ROW("ReserveMoney")
                    strModifyReserveUserName = ROW("ReserveUserName")

                    '예약 상태
                    strReserveStatus = ROW("ReserveStatus").ToString
                    ' The matching status button is clicked in code so that its Click handler does
                    ' the selection work. A status text outside these four cases leaves the status
                    ' buttons untouched.
                    Select Case strReserveStatus
                        Case "요청"
                            btnReserveStatus1.PerformClick()
                        Case "예약중"
                            btnReserveStatus2.PerformClick()
                        Case "취소"
                            btnReserveStatus4.PerformClick()
                        Case "부도"
                            btnReserveStatus5.PerformClick()
                    End Select

                    '매장
                    cboShopKey.fnSetKey("") = intModifyShopKey

                    '예약 타입
                    cboReserveType.fnSetKey("") = ROW("ReserveTypeKey")

                    '예약 시작 시간
                    dtpReserveDate.Value = ROW("ReserveDate")
                    ' Each list item is converted with RcCode.fnCtype, and its fnCode is compared
                    ' to the hour; the first match is selected. For example, a start of 14:30
                    ' selects the hour item coded 14 here and the minute item coded 30 below. If
                    ' no item matches, the previous selection stays.
                    For DCDR = 0 To lbReserveTimeHour.Items.Count - 1
                        If RcCode.fnCtype(lbReserveTimeHour.Items(DCDR)).fnCode = CType(ROW("ReserveDate"), Date).Hour Then
                            lbReserveTimeHour.SelectedIndex = DCDR
                            Exit For
                        End If
                    Next

                    For DCDR = 0 To lbReserveTimeMinute.Items.Count - 1
                        If RcCode.fnCtype(lbReserveTimeMinute.Items(DCDR)).fnCode = CType(ROW("ReserveDate"), Date).Minute Then
                            lbReserveTimeMinute.SelectedIndex = DCDR
                            Exit For
                        End If
                    Next

                    ' The end lists are filled the same way, but from ReserveEnd instead of
                    ' ReserveDate.
                    For DCDR = 0 To lbReserveEndHour.Items.Count - 1
                        If RcCode.fnCtype(lbReserveEndHour.Items(DCDR)).fnCode = CType(ROW("ReserveEnd"), Date).Hour Then
                            lbReserveEndHour.SelectedIndex = DCDR
                            Exit For
                        End If
                    Next

                    For DCDR = 0 To lbReserveEndMinute.Items.Count - 1
                        If RcCode.fnCtype(lbReserveEndMinute.Items(DCDR)).fnCode = CType(ROW("ReserveEnd"), Date).Minute Then
                            lbReserveEndMinute.SelectedIndex = DCDR
                            Exit For
                        End If
                    Next

                    '예약 룸
                    cboReserveRoom.fnSetKey("") = ROW("ReserveRoomKey")

                    '인원수
                    txtGuestCount.SetMoneyValue = ROW("GuestCount")

                    '예약 가격
                    txtReserveMoney.SetMoneyValue = ROW("ReserveMoney")

                    '요청사항
                    txtRequestMent.SetMoneyValue = ROW("RequestMent")

                    '예약 기타 메세지
                    txtEtcMemo.SetMoneyValue = ROW("EtcMemo")

                    '예약 상품
                    txtReserveProduct.SetMoneyValue = ROW("ReserveProduct")
                    ' The product price is kept in the text box's Tag, next to the product text
                    ' itself.
                    txtReserveProduct.Tag = ROW("ReserveProductPrice")

                    '직원
                    cboReserveUserName.Text = ROW("ReserveUserName")

                    '문자 발송
                    chkSmsNotifyTF.Checked = ROW("SmsNotifyTF")

                    dtpRegDate = RcUserLib.fnFormatDate(ROW("RegDate"))
                    ' The agreement button is enabled only when the reservation has a positive
                    ' agreement key, and that key is stored in the button's Tag.
                    If ROW("ReserveAgreeKey") > 0 Then
                        btnShowAgreement.Enabled = True
                        btnShowAgreement.Tag = ROW("ReserveAgreeKey")
                    Else
                        btnShowAgreement.Enabled = False
                    End If

                    '버튼형 일정표 처리시
                    If strSeedDate.Length > 0 Then
                        ' When a valid seed date string was given, the start moves to that moment
                        ' while the original duration is kept; an unparsable string leaves the
                        ' loaded times in place.
                        If IsDate(strSeedDate) Then

                            Dim sbSeedDate As Date
                            sbSeedDate = strSeedDate
                            dtpReserveDate.Value = sbSeedDate
                            For DCDR = 0 To lbReserveTimeHour.Items.Count - 1
                                If RcCode.fnCtype(lbReserveTimeHour.Items(DCDR)).fnCode = sbSeedDate.Hour Then
                                    lbReserveTimeHour.SelectedIndex = DCDR
                                    Exit For
                                End If
                            Next

                            For DCDR = 0 To lbReserveTimeMinute.Items.Count - 1
                                If RcCode.fnCtype(lbReserveTimeMinute.Items(DCDR)).fnCode = sbSeedDate.Minute Then
                                    lbReserveTimeMinute.SelectedIndex = DCDR
                                    Exit For
                                End If
                            Next

                            ' The end is the seed plus the stored length in minutes. For example,
                            ' a stored 10:00 to 11:30 booking is 90 minutes, so a seed of 15:00
                            ' gives 16:30, which is then selected in the end lists.
                            sbSeedDate = sbSeedDate.AddMinutes(DateDiff(DateInterval.Minute, ROW("ReserveDate"), ROW("ReserveEnd")))

                            For DCDR = 0 To lbReserveEndHour.Items.Count - 1
                                If RcCode.fnCtype(lbReserveEndHour.Items(DCDR)).fnCode = sbSeedDate.Hour Then
                                    lbReserveEndHour.SelectedIndex = DCDR
                                    Exit For
                                End If
                            Next

                            For DCDR = 0 To lbReserveEndMinute.Items.Count - 1
                                If RcCode.fnCtype(lbReserveEndMinute.Items(DCDR)).fnCode = sbSeedDate.Minute Then
                                    lbReserveEndMinute.SelectedIndex = DCDR
                                    Exit For
                                End If
                            Next

                        End If
                    End If

                    ' A member key of -1 calls sbSetSmsSend with the message alone; any other key
                    ' also passes True.
                    If intMemberKey = -1 Then
                        UcSideMemberInfo1.sbSetSmsSend("예약 수정 알림")
                    Else
                        UcSideMemberInfo1.sbSetSmsSend("예약 수정 알림", True)
                    End If
                Next
            End If

        Catch ex As Exception
            ' Any failure while loading is reported under the form's title, and the Finally block
            ' always restores the cursor.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " * 연결 트랜젝션 "
    ''' <summary>
    ''' Depends on intTransactionKey from update_reserve. A key of zero or less disables the detail
    ''' button without querying. Otherwise the payment date as yyyy-MM-dd and the comma-formatted
    ''' price are joined into one line of text.
    ''' </summary>
    Private Sub update_transaction()
        Try
            Me.Cursor = Cursors.WaitCursor

            If intTransactionKey > 0 Then

                dt = DBCONN.fnGetExecProcSelect( _
                                                0, "CS_TRANSACTION_SELECT", _
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                New SqlParameter("@TransactionKey", intTransactionKey) _
                                               )
                ' If the query returns no rows, the detail button is disabled. If it returns
                ' several rows, the last row's text remains.
                If dt.Rows.Count > 0 Then
                    For Each ROW As DataRow In dt.Rows
                        txtReserveTransaction.Text = CDate(ROW("PayDate")).ToString("yyyy-MM-dd") & " " & RcUserLib.fnFormatComma(ROW("PayPrice")) & "원 결제 완료"
                        btnTransactionDetail.Enabled = True
                    Next
                Else
                    btnTransactionDetail.Enabled = False
                End If

            Else
                btnTransactionDetail.Enabled = False
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#End Region

#Region " [#] Function Control "

    ''' <summary>
    ''' Checks run in order and return at the first failure. Because the controls are disabled
    ''' first, every caller must re-enable them afterwards.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' For a new member (key 0 with the member entry panel visible), the result comes from
        ' UcMemberAdd1.fnGetValidate alone. The time checks and the confirmation prompts below are
        ' skipped.
        If intMemberKey = 0 And UcMemberAdd1.Visible = True Then
            '신규 회원 저장
            Return UcMemberAdd1.fnGetValidate()
        ElseIf lbReserveTimeHour.SelectedIndex = -1 Then
            FUNC_MSGBOX.ShowMsg("예약 시간을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            lbReserveTimeHour.Focus()
            Return False
        ElseIf lbReserveTimeMinute.SelectedIndex = -1 Then
            FUNC_MSGBOX.ShowMsg("예약 시간을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            lbReserveTimeMinute.Focus()
            Return False

        ElseIf VARS_RESERVE.VARS_RESERVE_END_TIME_TF = True AndAlso lbReserveEndHour.SelectedIndex = -1 Then
            FUNC_MSGBOX.ShowMsg("예약 시간을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            lbReserveEndHour.Focus()
            Return False
        ElseIf VARS_RESERVE.VARS_RESERVE_END_TIME_TF = True AndAlso lbReserveEndMinute.SelectedIndex = -1 Then
            FUNC_MSGBOX.ShowMsg("예약 시간을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            lbReserveEndMinute.Focus()
            Return False
        ElseIf VARS_RESERVE.VARS_RESERVE_END_TIME_TF = True AndAlso New Date(dtpReserveDate.Value.Year, dtpReserveDate.Value.Month, dtpReserveDate.Value.Day, RcCode.fnCtype(lbReserveTimeHour.SelectedItem).fnCode, RcCode.fnCtype(lbReserveTimeMinute.SelectedItem).fnCode, 0) > New Date(dtpReserveDate.Value.Year, dtpReserveDate.Value.Month, dtpReserveDate.Value.Day, RcCode.fnCtype(lbReserveEndHour.SelectedItem).fnCode, RcCode.fnCtype(lbReserveEndMinute.SelectedItem).fnCode, 0) Then
            FUNC_MSGBOX.ShowMsg("종료시간이 시작시간보다 빠를 수 없습니다. 시간을 확인하여 주세요.", MsgBoxStyle.Exclamation)
            Return False

        ElseIf fProduct.fnGetProductCount() = 0 AndAlso FUNC_MSGBOX.ShowMsg("예약 상품을 선택하지 않았습니다. 그대로 예약을 접수할까요?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        ElseIf FUNC_MSGBOX.ShowMsg("입력한 내용으로 예약 접수하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        Else
            Return True
        End If

    End Function

#Region " * 계속 등록 Click "
    ''' <summary>
    ''' Saves once with sbSave(True, False, 0) and keeps the form open, moving focus back to the
    ''' date so another reservation can be entered.
    ''' </summary>
    Private Sub btnSaveContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveContinue.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If

        Try
            If sbSave(True, False, 0) Then
                FUNC_MSGBOX.ShowMsg("예약 접수가 완료되었습니다. 계속해서 새로운 예약을 등록합니다.", MsgBoxStyle.Information)
                dtpReserveDate.Focus()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Controls are re-enabled here even when sbSave returns False or throws.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " * 반복 예약 등록 Click "
    ''' <summary>
    ''' Saves the current entry and then one copy per date chosen in frmPlanLoopSet. All of them
    ''' share a new group key fetched from the database before the first save.
    ''' </summary>
    Private Sub btnSaveLoop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLoop.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If

        Try
            Dim fSet As New frmPlanLoopSet
            Dim dtpSeedDates As Date

            ' The loop dialog is seeded with the currently chosen reservation date.
            fSet.dtpSeedDate = dtpReserveDate.Value

            If fSet.ShowDialog() = DialogResult.OK Then

                intReserveGroupKey = DBCONN.fnGetExecProcScalar(
                                                DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT_GROUPKEY",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                               )

                ' The current entry is saved first with the first argument True, and each later
                ' date with False. If any save fails, the remaining dates are skipped, and the
                ' reservations already saved stay.
                If Not sbSave(True, True, 0) Then Exit Sub
                ' The reservation key is reset after each save, so the next sbSave call sees zero.
                ' btnOk_Click treats that same value as a new reservation.
                intMemberReserveKey = 0

                For Each dtpSeedDates In fSet.fnGetDateList()
                    ' Only the date picker changes for each iteration; the time lists and other
                    ' fields keep the values that were checked once before the loop.
                    dtpReserveDate.Value = dtpSeedDates
                    If Not sbSave(False, True, 0) Then Exit Sub
                    intMemberReserveKey = 0
                Next

                ' The work log entry and the success message come once, after every date has been
                ' saved.
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "반복 예약 등록", intMemberKey, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("예약 접수가 완료되었습니다.", MsgBoxStyle.Information)

                '저장 시 계약하기로 이어지지 않도록 수정
                Me.DialogResult = Windows.Forms.DialogResult.OK
                ' For a modal dialog, setting DialogResult closes the form; a non-modal form has
                ' to be closed explicitly.
                If Me.Modal = False Then Me.Close()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region " * 확인 Click "
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If

        Try
            ' The type stays 0 unless a grouped reservation is being edited.
            Dim intType As Integer = 0

            '반복 예약 수정 시
            If intMemberReserveKey > 0 And intReserveGroupKey > 0 Then
                Dim fModify As New frmPlanLoopModifyOption
                If fModify.ShowDialog() = DialogResult.OK Then
                    intType = fModify.intSelectType
                Else
                    ' Cancelling the option dialog saves nothing; the Finally block still
                    ' re-enables the controls.
                    Exit Sub
                End If
            End If

            If sbSave(True, False, intType) Then
                ' The message depends on the reservation key as it stands after sbSave: zero gives
                ' the new-reservation text, anything else the modified text.
                If intMemberReserveKey = 0 Then
                    FUNC_MSGBOX.ShowMsg("예약 접수가 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_MSGBOX.ShowMsg("예약 수정이 완료되었습니다.", MsgBoxStyle.Information)
                End If

                '저장 시 계속하기로 이어지지 않도록 수정
                Me.DialogResult = Windows.Forms.DialogResult.OK
                If Me.Modal = False Then Me.Close()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#End Region

End Class
