' Handles saving and the button actions of the reservation add/edit dialog. sbSave is the shared
' save path: it resolves or registers the member, builds the start and end times, and writes the
' reservation through one stored procedure, then writes each selected product row. Outside loop
' mode it also sends push notifications and writes work-log entries. The status, date and guest
' buttons only set form state (strReserveStatus, dtpReserveDate, txtGuestCount), which sbSave
' reads when it runs. The print button saves in loop mode before printing, and the product
' picker's dialog instance fProduct is read again at save time.
Imports RiverControl

Partial Public Class frmMemberReserveAdd
    Inherits RenriLia.frm00ShowDialog




    ''' <summary>
    ''' Returns True only when the main insert or update returns a positive reservation key.
    ''' blnMsgTF = False turns the SMS flag off. blnLoopTF = True skips the push notifications and
    ''' work logs, and keeps the new key. intGroupModifyType is passed unchanged to both stored
    ''' procedures.
    ''' </summary>
    Private Function sbSave(ByVal blnMsgTF As Boolean, ByVal blnLoopTF As Boolean, Optional ByVal intGroupModifyType As Integer = 0) As Boolean
        sbSave = False
        Dim intReserveKey As Integer = 0
        Dim dtpStart As DateTime
        Dim dtpEnd As DateTime
        Dim blnSendSmsTF As Boolean
        Try
            Cursor = Cursors.WaitCursor

            ' When no member is set yet and the new-member panel is showing, the member is
            ' registered first, and the key it returns replaces intMemberKey.
            If intMemberKey = 0 Then
                If UcMemberAdd1.Visible = True Then
                    intMemberKey = UcMemberAdd1.fnMemberRegister(RcCode.fnGetComboTextValue(cboReserveUserName))
                End If
            End If

            ' Only -1 or a positive key goes on. Any other result, such as 0 when registration is
            ' skipped or fails, leaves sbSave False with nothing written.
            If intMemberKey = -1 Or intMemberKey > 0 Then

                ' The date part comes from the date picker and the hour and minute come from field
                ' 0 of the selected list items, with seconds at 0. For example, the 5th with 14
                ' and 30 selected gives 14:30:00 on that day.
                dtpStart = New DateTime(dtpReserveDate.Value.Year, dtpReserveDate.Value.Month, dtpReserveDate.Value.Day, RcCode.fnCtype(lbReserveTimeHour.SelectedItem).fnCode(0), RcCode.fnCtype(lbReserveTimeMinute.SelectedItem).fnCode(0), 0)
                ' When end times are not in use, the end is the same as the start, so the
                ' procedure receives equal start and end values.
                dtpEnd = dtpStart
                If VARS_RESERVE.VARS_RESERVE_END_TIME_TF = True Then
                    dtpEnd = New DateTime(dtpReserveDate.Value.Year, dtpReserveDate.Value.Month, dtpReserveDate.Value.Day, RcCode.fnCtype(lbReserveEndHour.SelectedItem).fnCode(0), RcCode.fnCtype(lbReserveEndMinute.SelectedItem).fnCode(0), 0)
                End If

                ' Blank guest and deposit boxes are filled with "0" before their values are read
                ' for the parameters.
                If txtGuestCount.Text.Length = 0 Then txtGuestCount.Text = "0"
                If txtReserveMoney.Text.Length = 0 Then txtReserveMoney.Text = "0"

                blnSendSmsTF = True

                ' A new booking takes its SMS choice from the new-member panel and an existing one
                ' from the side info panel. Both are ANDed with blnMsgTF, so the print path
                ' (False) never asks for an SMS.
                If intMemberReserveKey = 0 Then
                    blnSendSmsTF = UcMemberAdd1.fnGetSmsSendTF() And blnMsgTF
                Else
                    blnSendSmsTF = UcSideMemberInfo1.fnGetSmsSendTF() And blnMsgTF
                End If

                ' One procedure serves both insert and update. @ReserveKey is 0 for a new booking
                ' or the existing key, and the scalar it returns is taken as the saved reservation
                ' key.
                intReserveKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_INSERT", New SqlClient.SqlParameter() {
                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlClient.SqlParameter("@ReserveKey", intMemberReserveKey),
                    New SqlClient.SqlParameter("@ReserveGroupKey", intReserveGroupKey),
                    New SqlClient.SqlParameter("@ShopKey", cboShopKey.fnGetSelectedKey),
                    New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                    New SqlClient.SqlParameter("@ReserveStatus", strReserveStatus),
                    New SqlClient.SqlParameter("@ReserveTypeKey", cboReserveType.fnGetSelectedKey),
                    New SqlClient.SqlParameter("@ReserveDate", dtpStart),
                    New SqlClient.SqlParameter("@ReserveEnd", dtpEnd),
                    New SqlClient.SqlParameter("@ReserveRoomKey", cboReserveRoom.fnGetSelectedKey),
                    New SqlClient.SqlParameter("@ReserveProduct", txtReserveProduct.Text),
                    New SqlClient.SqlParameter("@ReserveProductPrice", RcUserLib.fnFormatComma(CInt(txtReserveProduct.Tag))),
                    New SqlClient.SqlParameter("@GuestCount", txtGuestCount.GetMoneyValue),
                    New SqlClient.SqlParameter("@ReserveMoney", txtReserveMoney.GetMoneyValue),
                    New SqlClient.SqlParameter("@RequestMent", txtRequestMent.Text),
                    New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text),
                    New SqlClient.SqlParameter("@ReserveUserKey", cboReserveUserName.fnGetSelectedKey),
                    New SqlClient.SqlParameter("@ReserveUserName", RcCode.fnGetComboTextValue(cboReserveUserName)),
                    New SqlClient.SqlParameter("@SmsNotifyTF", chkSmsNotifyTF.Checked),
                    New SqlClient.SqlParameter("@SendSmsTF", blnSendSmsTF),
                    New SqlClient.SqlParameter("@GroupModifyType", intGroupModifyType)
                    })


                If intReserveKey > 0 Then

                    '상품리스트
                    If fProduct.fnGetProductCount > 0 Then
                        Try
                            For Each row As ListViewItem In fProduct.fnGetProductList.Items
                                ' Only list rows whose Tag type name contains "RCCODE"
                                ' (case-insensitive) are saved. Fields 0, 6, 2, 3 and 4 of the tag
                                ' go to the product key, option name, count, price and sale price.
                                If InStr(row.Tag.GetType.ToString.ToUpper, "RCCODE") > 0 Then
                                    Dim dtr As RcCode = RcCode.fnCtype(row.Tag)
                                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_PRODUCT_INSERT", New SqlClient.SqlParameter() {
                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlClient.SqlParameter("@ReserveKey", intReserveKey),
                                        New SqlClient.SqlParameter("@ReserveGroupKey", intReserveGroupKey),
                                        New SqlClient.SqlParameter("@ProductKey", dtr.fnCode(0)),
                                        New SqlClient.SqlParameter("@OptionName", dtr.fnCode(6)),
                                        New SqlClient.SqlParameter("@PayCount", dtr.fnCode(2)),
                                        New SqlClient.SqlParameter("@ProductPrice", dtr.fnCode(3)),
                                        New SqlClient.SqlParameter("@SalePrice", dtr.fnCode(4)),
                                        New SqlClient.SqlParameter("@GroupModifyType", intGroupModifyType)
                                        })
                                    dtr = Nothing
                                End If
                            Next
                        Catch ex As Exception
                            ' A failure while writing product rows is reported here, and the outer
                            ' flow goes on, so sbSave can still return True.
                            FUNC_COMMON.fnErrorReport(Me.Text, ex)
                        End Try
                    End If


                    If blnLoopTF = False Then
                        'PUSH API 연동
                        If dtpStart.Date = Now.Date Then
                            ' These refresh checks run only when the booking starts today.
                            ' Bookings on other days skip them.
                            FUNC_RESERVE.sbCheckNewReserve()
                            FUNC_COUNSEL.sbCheckNewCounsel()
                        End If

                        ' In test mode no push message is built or sent.
                        If VARS.VARS_LOGIN_TEST_MODE_TF = False Then
                            Dim strMsg As String = ""
                            Dim strRegId As String = ""
                            ' The selected staff item's GcmRegId is read only when an item is
                            ' selected and that key exists. Otherwise strRegId stays empty and the
                            ' staff push is skipped.
                            If cboReserveUserName.SelectedIndex > -1 AndAlso RcCode.fnCtype(cboReserveUserName.SelectedItem).fnCodeExists("GcmRegId") = True Then
                                strRegId = RcCode.fnCtype(cboReserveUserName.SelectedItem).fnCode("GcmRegId").ToString
                            End If


                            ' Key -1 takes the branch whose message carries no member name. The
                            ' text differs only by whether intMemberReserveKey is 0 (new) or not
                            ' (changed).
                            If intMemberKey = -1 Then
                                If intMemberReserveKey = 0 Then
                                    strMsg = "비회원님의 " & dtpStart.ToString("MM월 dd일") & " 예약 정보가 등록되었습니다."
                                Else
                                    strMsg = "비회원님의 " & dtpStart.ToString("MM월 dd일") & " 예약 정보가 변경되었습니다."
                                End If

                            Else
                                If UcMemberAdd1.Visible Then
                                    ' The member name is used, or the mobile number when the name
                                    ' is empty. The panel that is visible decides which source is
                                    ' read.
                                    strMsg = IIf(UcMemberAdd1.fnGetMemberName.Length > 0, UcMemberAdd1.fnGetMemberName, UcMemberAdd1.fnGetMemberMobile)
                                Else
                                    strMsg = IIf(UcSideMemberInfo1.fnGetMemberName.Length > 0, UcSideMemberInfo1.fnGetMemberName, UcSideMemberInfo1.fnGetMemberMobile)
                                End If


                                If intMemberReserveKey = 0 Then
                                    strMsg = strMsg & "님의 " & dtpStart.ToString("MM월 dd일") & " 예약 정보가 등록되었습니다."
                                Else
                                    strMsg = strMsg & "님의 " & dtpStart.ToString("MM월 dd일") & " 예약 정보가 변경되었습니다."
                                End If
                            End If
                            Try
                                Dim fcm As New RiverControl.rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                                ' PUSH_NEWRESERVE_TF 1 sends to the admin only, 2 to the staff
                                ' only, and 3 to both. For example, with 3, admin ID "A" and staff
                                ' ID "B", two messages go out. If the staff ID equals "A", the
                                ' check at the next step stops the duplicate, so one message goes
                                ' out.
                                If VARS.VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (VARS_AUTOSMS.PUSH_NEWRESERVE_TF = 1 Or VARS_AUTOSMS.PUSH_NEWRESERVE_TF = 3) Then
                                    fcm.SendNotify(VARS.VARS_LOGIN_USER_REGID_ADMIN, "예약 등록", strMsg, Nothing)
                                End If

                                If strRegId.Length > 0 And VARS.VARS_LOGIN_USER_REGID_ADMIN <> strRegId And (VARS_AUTOSMS.PUSH_NEWRESERVE_TF = 2 Or VARS_AUTOSMS.PUSH_NEWRESERVE_TF = 3) Then
                                    fcm.SendNotify(strRegId, "예약 등록", strMsg, Nothing)
                                End If
                            Catch ex As Exception
                                ' A push failure is reported but does not change the save result.
                                FUNC_COMMON.fnErrorReport(Me.Text, ex)
                            End Try

                        End If

                        ' A new booking logs one insert entry under the key just returned. An edit
                        ' logs an update entry, then one extra entry for each field that differs
                        ' from the intModify/strModify/dtpModify values held on the form.
                        If intMemberReserveKey = 0 Then
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "예약 등록", intMemberKey, 0, intReserveKey, 0, False)
                        Else
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "예약 수정", intMemberKey, 0, intMemberReserveKey, 0, False)
                            ' A shop change is logged only while the shop combo is visible. The
                            ' old name comes from VARS_COMBO and the new one from the combo text.
                            If cboShopKey.Visible = True And intModifyShopKey <> cboShopKey.fnGetSelectedKey Then
                                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "예약매장 수정(" & VARS_COMBO.fnGetShopName(intModifyShopKey) & "→" & cboShopKey.Text & ")", intMemberKey, 0, intMemberReserveKey, 0, False)
                            End If


                            ' The status comparison uses the text values set by the status buttons
                            ' below.
                            If strModifyReserveStatus <> strReserveStatus Then
                                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "예약상태 수정(" & strModifyReserveStatus & "→" & strReserveStatus & ")", intMemberKey, 0, intMemberReserveKey, 0, False)
                            End If

                            If dtpModifyReserveDate <> dtpStart Then
                                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "예약시간 수정(" & dtpModifyReserveDate.ToString("yy-MM-dd HH:mm") & "→" & dtpStart.ToString("yy-MM-dd HH:mm") & ")", intMemberKey, 0, intMemberReserveKey, 0, False)
                            End If


                            ' The end-time change is checked only when end times are in use.
                            ' Otherwise dtpEnd is just a copy of the start.
                            If VARS_RESERVE.VARS_RESERVE_END_TIME_TF = True Then
                                If dtpModifyReserveEnd <> dtpEnd Then
                                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "종료시간 수정(" & dtpModifyReserveEnd.ToString("yy-MM-dd HH:mm") & "→" & dtpEnd.ToString("yy-MM-dd HH:mm") & ")", intMemberKey, 0, intMemberReserveKey, 0, False)
                                End If

                            End If


                            If intModifyGuestCount <> txtGuestCount.GetMoneyValue Then
                                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "예약인원 수정(" & intModifyGuestCount & "→" & txtGuestCount.GetMoneyValue & ")", intMemberKey, 0, intMemberReserveKey, 0, False)
                            End If


                            If intModifyReserveMoney <> txtReserveMoney.GetMoneyValue Then
                                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "예약금 수정(" & intModifyReserveMoney & "→" & txtReserveMoney.GetMoneyValue & ")", intMemberKey, 0, intMemberReserveKey, 0, False)
                            End If


                            If strModifyReserveUserName <> RcCode.fnGetComboTextValue(cboReserveUserName) Then
                                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "예약담당자 수정(" & strModifyReserveUserName & "→" & RcCode.fnGetComboTextValue(cboReserveUserName) & ")", intMemberKey, 0, intMemberReserveKey, 0, False)
                            End If

                        End If
                    End If

                    ' Only the print and loop paths keep the new key (the loop clears it again), so a
                    ' second print edits the booking; OK and save-continue still see 0 for a new one.
                    If blnLoopTF AndAlso intMemberReserveKey = 0 Then intMemberReserveKey = intReserveKey
                    sbSave = True

                End If

            End If
        Catch ex As Exception
            ' Any error in the flow is reported, and sbSave keeps the False set on entry. The
            ' Finally block restores the cursor either way.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            Cursor = Cursors.Default
        End Try
    End Function


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The four status buttons work as a radio group: each click sets strReserveStatus to its own
    ''' value and turns only its own button on. sbSave saves that value and compares it for the work
    ''' log.
    ''' </summary>
    Private Sub btnReserveStatus1_Click(sender As Object, e As EventArgs) Handles btnReserveStatus1.Click
        strReserveStatus = "요청"
        btnReserveStatus1.SetOnOff = True
        btnReserveStatus2.SetOnOff = False
        btnReserveStatus4.SetOnOff = False
        btnReserveStatus5.SetOnOff = False
    End Sub
    Private Sub btnReserveStatus2_Click(sender As Object, e As EventArgs) Handles btnReserveStatus2.Click
        strReserveStatus = "예약중"
        btnReserveStatus1.SetOnOff = False
        btnReserveStatus2.SetOnOff = True
        btnReserveStatus4.SetOnOff = False
        btnReserveStatus5.SetOnOff = False
    End Sub
    Private Sub btnReserveStatus4_Click(sender As Object, e As EventArgs) Handles btnReserveStatus4.Click
        strReserveStatus = "취소"
        btnReserveStatus1.SetOnOff = False
        btnReserveStatus2.SetOnOff = False
        btnReserveStatus4.SetOnOff = True
        btnReserveStatus5.SetOnOff = False
    End Sub
    Private Sub btnReserveStatus5_Click(sender As Object, e As EventArgs) Handles btnReserveStatus5.Click
        strReserveStatus = "부도"
        btnReserveStatus1.SetOnOff = False
        btnReserveStatus2.SetOnOff = False
        btnReserveStatus4.SetOnOff = False
        btnReserveStatus5.SetOnOff = True
    End Sub

    ''' <summary>
    ''' Opens the work log for this reservation, starting from the registration date. An error here
    ''' is caught with no report.
    ''' </summary>
    Private Sub btnWorkLog_Click(sender As Object, e As EventArgs) Handles btnWorkLog.Click
        Try
            Dim frm As New frmUserWorkLog
            frm.intReserveKey = intMemberReserveKey
            frm.dtpStartDate = dtpRegDate
            frm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnShowAgreement_Click(sender As Object, e As EventArgs) Handles btnShowAgreement.Click
        Try
            ' The button's Tag holds the agreement key. Nothing is queried unless it is positive.
            Dim intReserveAgreeKey As Integer = btnShowAgreement.Tag
            If intReserveAgreeKey > 0 Then
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_AGREEMENT_SELECT", New SqlClient.SqlParameter() {
                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@ReserveAgreeKey", intReserveAgreeKey)
                        })
                If dt.Rows.Count > 0 Then

                    ' Each returned row opens its agreement text in its own dialog, one after
                    ' another.
                    For Each dtr As DataRow In dt.Rows
                        Dim fText As New frmReserveText(dtr("ReserveAgreement").ToString, True)
                        fText.ShowDialog()
                    Next
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        End Try
    End Sub

    Private Sub btnPrintForm_Click(sender As Object, e As EventArgs) Handles btnPrintForm.Click
        ' Saves with SMS off and in loop mode, so no push or work log is sent. The kept key lets
        ' the print use intMemberReserveKey, and a second print updates that same booking.
        ' Printing happens only when the save succeeds.
        If sbSave(False, True) = True Then
            ' Member name, mobile and fax come from the side info panel, whichever panel was used
            ' to pick the member.
            FUNC_MEMBER.fnMemberFormPrint(Me.ParentForm, intMemberKey, UcSideMemberInfo1.fnGetMemberName, UcSideMemberInfo1.fnGetMemberMobile, UcSideMemberInfo1.fnGetMemberFax, 0, 0, intMemberReserveKey)
        End If
    End Sub

    ''' <summary>
    ''' Previous and next move one day from the date already in the picker. The quick buttons below
    ''' count from the current time instead.
    ''' </summary>
    Private Sub btnDatePrev_Click(sender As Object, e As EventArgs) Handles btnDatePrev.Click
        dtpReserveDate.Value = dtpReserveDate.Value.AddDays(-1)
    End Sub

    Private Sub btnDateNext_Click(sender As Object, e As EventArgs) Handles btnDateNext.Click
        dtpReserveDate.Value = dtpReserveDate.Value.AddDays(1)
    End Sub

    Private Sub btnDateToday_Click(sender As Object, e As EventArgs) Handles btnDateToday.Click
        dtpReserveDate.Value = Now
    End Sub

    Private Sub btnDateTommorrow_Click(sender As Object, e As EventArgs) Handles btnDateTommorrow.Click
        dtpReserveDate.Value = Now.AddDays(1)
    End Sub

    ''' <summary>
    ''' Despite the button's name, this sets the date two days after today.
    ''' </summary>
    Private Sub btnDate3_Click(sender As Object, e As EventArgs) Handles btnDate3.Click
        dtpReserveDate.Value = Now.AddDays(2)
    End Sub

    Private Sub btnAdultPlus_Click(sender As Object, e As EventArgs) Handles btnAdultPlus.Click
        ' The plus and minus buttons keep the guest count within 0 to 100. Plus acts only below
        ' 100 and minus only above 0.
        If txtGuestCount.GetMoneyValue < 100 Then
            txtGuestCount.SetMoneyValue = txtGuestCount.GetMoneyValue + 1
        End If
    End Sub

    Private Sub btnAdultMinus_Click(sender As Object, e As EventArgs) Handles btnAdultMinus.Click
        If txtGuestCount.GetMoneyValue > 0 Then
            txtGuestCount.SetMoneyValue = txtGuestCount.GetMoneyValue - 1
        End If
    End Sub

    ''' <summary>
    ''' The preset buttons set the guest count directly, without the range check.
    ''' </summary>
    Private Sub btnAdult2_Click(sender As Object, e As EventArgs) Handles btnAdult2.Click
        txtGuestCount.SetMoneyValue = 2
    End Sub

    Private Sub btnAdult3_Click(sender As Object, e As EventArgs) Handles btnAdult3.Click
        txtGuestCount.SetMoneyValue = 3
    End Sub

    Private Sub btnAdult4_Click(sender As Object, e As EventArgs) Handles btnAdult4.Click
        txtGuestCount.SetMoneyValue = 4
    End Sub

    ''' <summary>
    ''' The duplicate check needs a staff name and all four time lists, start and end, before it
    ''' queries. The first missing one gets a warning and the focus.
    ''' </summary>
    Private Sub btnDupliCheck_Click(sender As Object, e As EventArgs) Handles btnDupliCheck.Click
        If RcCode.fnGetComboTextValue(cboReserveUserName).Length = 0 Then
            FUNC_MSGBOX.ShowMsg(VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & "을(를) 선택하여 주세요.", vbExclamation)
            Me.cboReserveUserName.Focus()
            Exit Sub
        End If

        If Me.lbReserveTimeHour.SelectedIndex = -1 Then
            FUNC_MSGBOX.ShowMsg("예약 시간을 선택하여 주세요.", vbExclamation)
            Me.lbReserveTimeHour.Focus()
            Exit Sub
        End If
        If Me.lbReserveTimeMinute.SelectedIndex = -1 Then
            FUNC_MSGBOX.ShowMsg("예약 시간을 선택하여 주세요.", vbExclamation)
            Me.lbReserveTimeMinute.Focus()
            Exit Sub
        End If
        If Me.lbReserveEndHour.SelectedIndex = -1 Then
            FUNC_MSGBOX.ShowMsg("예약 시간을 선택하여 주세요.", vbExclamation)
            Me.lbReserveEndHour.Focus()
            Exit Sub
        End If
        If Me.lbReserveEndMinute.SelectedIndex = -1 Then
            FUNC_MSGBOX.ShowMsg("예약 시간을 선택하여 주세요.", vbExclamation)
            Me.lbReserveEndMinute.Focus()
            Exit Sub
        End If


        Try
            Cursor = Cursors.WaitCursor
            Dim dtpValue As Date
            Dim dtpEnd As Date
            dtpValue = New DateTime(Me.dtpReserveDate.Value.Year, Me.dtpReserveDate.Value.Month, Me.dtpReserveDate.Value.Day, RcCode.fnCtype(lbReserveTimeHour.SelectedItem).fnCode(0), RcCode.fnCtype(lbReserveTimeMinute.SelectedItem).fnCode(0), 0)
            ' Unlike sbSave, the end here is always taken from the end lists.
            dtpEnd = New DateTime(Me.dtpReserveDate.Value.Year, Me.dtpReserveDate.Value.Month, Me.dtpReserveDate.Value.Day, RcCode.fnCtype(lbReserveEndHour.SelectedItem).fnCode(0), RcCode.fnCtype(lbReserveEndMinute.SelectedItem).fnCode(0), 0)

            ' The search covers the chosen time span, room and staff name, plus the login's member
            ' and group access flags.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT_DUPLICHECK", New SqlClient.SqlParameter() {
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@ReserveDate", dtpValue),
                                            New SqlClient.SqlParameter("@ReserveEnd", dtpEnd),
                                            New SqlClient.SqlParameter("@ReserveRoomKey", cboReserveRoom.fnGetSelectedKey),
                                            New SqlClient.SqlParameter("@ReserveUserName", RcCode.fnGetComboTextValue(cboReserveUserName))
                                        })
            If dt.Rows.Count > 0 Then

                ' The row count is shown in the question. Yes opens the duplicate list with the
                ' same time, room and staff criteria.
                If FUNC_MSGBOX.ShowMsg(dt.Rows.Count & "건의 중복 예약이 있습니다. 지금 예약 내역을 확인하시겠습니까?", vbYesNo Or vbQuestion) = DialogResult.Yes Then

                    Try
                        Dim fDupli As New frmMemberReserveDupliCheck(dtpValue, dtpEnd, cboReserveRoom.fnGetSelectedKey, RcCode.fnGetComboTextValue(cboReserveUserName))
                        fDupli.ShowDialog()
                    Catch ex As Exception
                        FUNC_COMMON.fnErrorReport(Me.Text, ex, "")
                    End Try

                End If

            Else
                FUNC_MSGBOX.ShowMsg("중복된 예약건이 없습니다.", vbInformation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "CS_MEMBER_RESERVE_SELECT_DUPLICHECK")
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnProductSelect_Click(sender As Object, e As EventArgs) Handles btnProductSelect.Click
        Try
            ' fProduct is the same dialog instance that sbSave reads. Confirming here replaces the
            ' product text and the Tag total, and sbSave later converts that Tag to the product
            ' price. Cancel leaves the text and Tag as they were.
            If fProduct.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If fProduct.fnGetProductCount > 0 Then
                    txtReserveProduct.Text = fProduct.fnGetProductText
                    txtReserveProduct.Tag = fProduct.fnGetProductPrice
                Else
                    ' Confirming with no products clears the text and resets the price Tag to 0.
                    txtReserveProduct.Text = ""
                    txtReserveProduct.Tag = 0
                End If

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnTransactionDetail_Click(sender As Object, e As EventArgs) Handles btnTransactionDetail.Click
        Try
            ' Opens the transaction detail for this member and the form's intTransactionKey.
            Dim f As New frmMemberTransactionDetail
            f.intMemberKey = intMemberKey
            f.intTransactionKey = intTransactionKey
            f.ShowDialog()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub


End Class
