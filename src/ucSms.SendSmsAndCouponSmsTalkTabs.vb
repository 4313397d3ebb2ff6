' Sends the composed text or KakaoTalk message to each checked member, and handles the control
' events of the coupon, message-history and KakaoTalk-history tabs. sbSendSms validates, resolves
' one reservation time, and walks the checked members. For each member it picks the mobile
' numbers, builds the personalised text, calls fnSmsSend or fnTalkSend, and tallies the return
' codes. It then prices the successes and shows the tallies in frmSmsSendResult. The event
' handlers mostly reload through update_list or open detail and edit dialogs for the selected
' row's Tag data.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucSms
    Inherits uc00UserControl

    ''' <summary>
    ''' Sends the message to each checked row of lvSmsMember. Rows that succeed are unchecked, so
    ''' running it again retries only the rows still checked.
    ''' </summary>
    Private Sub sbSendSms()

        ' intResult counts positive send returns. The other counters hold the negative return
        ' codes mapped in the Select Case below.
        Dim intResult As Integer = 0 '성공
        Dim intFail10 As Integer = 0 '실패
        Dim intFail9 As Integer = 0 '허용량 초과
        Dim intFail4 As Integer = 0 '스팸
        Dim intFail12 As Integer = 0 '잔액부족
        Dim intFail13 As Integer = 0 '차단번호
        Dim intFail0 As Integer = 0 '성공(KT)

        Dim strMsgKind As String = IIf(UcMsgBox1.fnSetMsgDiv, "문자", "카카오톡")

        Dim dtReserve As DateTime = Now
        Dim intSenderType As Integer = 0
        Dim intValidate As Integer = 0
        Dim intRtn As Integer = 0

        Try

            ' Seconds are zeroed, so the reservation is at minute precision.
            dtReserve = New DateTime(dtpReserveDate.Value.Year, dtpReserveDate.Value.Month, dtpReserveDate.Value.Day, dtpReserveTime.Value.Hour, dtpReserveTime.Value.Minute, 0)
            ' Without a reservation the send time is now. The fishing and spam flags below still
            ' push it back, by 35 minutes when both are set.
            If chkReserveTF.Checked = False Then dtReserve = Now
            If blnFishingTF Then dtReserve = dtReserve.AddMinutes(30)
            If blnSpamDelayTF Then dtReserve = dtReserve.AddMinutes(5)

            '검증
            intValidate = fnCheckSmsValidate(lvSmsMember.CheckedItems.Count, _
                                             UcMsgBox1.fnSetContents, _
                                             RcCode.fnGetComboValue(cboReceiver), _
                                             chkReserveTF.Checked, dtReserve)

            ' A non-zero validation code skips the send loop. After the Try it jumps to sbFinal,
            ' which logs the code instead of showing the result dialog.
            If intValidate <> 0 Then
                GoTo sbRtn
            End If

            intSenderType = RcCode.fnGetComboValue(cboReceiver)

            Dim intSendIdx As Integer = 0
            Dim strMemberName As String = ""
            Dim strMobile1 As String = ""
            Dim strMobile2 As String = ""
            ' The sender number comes from the selected sender combo item's SenderNumber code. It
            ' is also saved to settings before the empty check below.
            Dim strSendNumber As String = fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString()
            Dim strMsgText As String = ""
            Dim strMmsImageFile As String = ""

            ' alNumber holds every number already sent to in this run. A number shared by two
            ' members therefore gets only one message.
            Dim alNumber As New ArrayList

            ' A failure to persist the chosen receiver type, sender number and ad flag is ignored,
            ' so the send still proceeds.
            Try
                My.Settings.SMS_RECEIVER_NUMBER = intSenderType.ToString
                My.Settings.SMS_SENDER_NUMBER = strSendNumber
                My.Settings.SMS_SEND_ADVER_TF = chkAdverTF.Checked
                My.Settings.Save()
            Catch ex As Exception
            End Try


            '번호가 없는 경우 문자발송 불가능
            If strSendNumber.Length = 0 Then GoTo sbRtn

            For Each lvSelectItem As ListViewItem In lvSmsMember.CheckedItems


                intSendIdx = fnCtype(lvSelectItem.Tag).fnCodeRow("MemberKey")
                strMemberName = fnCtype(lvSelectItem.Tag).fnCodeRow("MemberName").ToString()

                strMobile1 = fnCtype(lvSelectItem.Tag).fnCodeRow("Mobile1").ToString().Replace("-", "").Trim()
                strMobile2 = fnCtype(lvSelectItem.Tag).fnCodeRow("Mobile2").ToString().Replace("-", "").Trim()

                ' Two equal numbers on one member collapse to Mobile1, so receiver type 2 cannot
                ' send twice to the same phone.
                If strMobile1 = strMobile2 Then strMobile2 = ""

                ' Types 0, 2 and 3 use Mobile1. It is blanked if already sent, so it is skipped.
                If intSenderType = 0 Or intSenderType = 2 Or intSenderType = 3 Then
                    If alNumber.Contains(strMobile1) Then strMobile1 = ""
                End If
                ' And binds tighter than Or, so this reads as type 1, or type 2, or (type 3 with
                ' Mobile1 empty). Type 3 therefore falls back to Mobile2 only when Mobile1 is
                ' empty or was blanked as a duplicate.
                If (intSenderType = 1 Or intSenderType = 2 Or intSenderType = 3 And strMobile1.Length = 0) And strMobile2.Length > 0 Then
                    If alNumber.Contains(strMobile2) Then strMobile2 = ""
                End If

                '핸드폰번호 둘다없으면 패스
                If strMobile1.Length = 0 And strMobile2.Length = 0 Then GoTo Continue_For


                ' Only the text-message path gets the advertisement wrapping. The KakaoTalk path
                ' passes chkAdverTF.Checked to fnTalkSend instead.
                If UcMsgBox1.fnSetMsgDiv Then

                    If chkAdverTF.Checked Then '광고문구
                        ' "(광고)" is four characters, so the text is prefixed only when it does not
                        ' already start with it. The opt-out line and the formatted 080 number are
                        ' appended in both branches.
                        If UcMsgBox1.fnSetContents.Length > 4 Then
                            If UcMsgBox1.fnSetContents.Substring(0, 4) = "(광고)" Then
                                strMsgText = UcMsgBox1.fnSetContents & vbCrLf & "무료수신거부" & vbCrLf & RcUserLib.fnFormatPhoneNumber(VARS.VARS_ARS_080_NUMBER)
                            Else
                                strMsgText = "(광고)" & UcMsgBox1.fnSetContents & vbCrLf & "무료수신거부" & vbCrLf & RcUserLib.fnFormatPhoneNumber(VARS.VARS_ARS_080_NUMBER)
                            End If
                        Else
                            strMsgText = "(광고)" & UcMsgBox1.fnSetContents & vbCrLf & "무료수신거부" & vbCrLf & RcUserLib.fnFormatPhoneNumber(VARS.VARS_ARS_080_NUMBER)
                        End If
                    Else
                        strMsgText = UcMsgBox1.fnSetContents
                    End If

                Else
                    strMsgText = UcMsgBox1.fnSetContents
                End If
                ' Turning "#{" into "{" lets both placeholder spellings match the column
                ' replacement below.
                strMsgText = strMsgText.Replace("#{", "{")

                '컬럼 내용 체크
                Dim strValidate As String
                ' Each list column except the name column becomes a placeholder, with spaces
                ' removed from the header. A column "Point Total" turns "{PointTotal}" into that
                ' row's cell text.
                For Each clTemp As ColumnHeader In lvSmsMember.Columns
                    If clTemp.Text <> "이름" Then
                        strValidate = "{" & clTemp.Text.Replace(" ", "") & "}"
                        strMsgText = strMsgText.Replace(strValidate, lvSelectItem.SubItems(clTemp.Index).Text)
                    End If
                Next

                '첨부 이미지
                If UcMsgBox1.fnGetSavedImage Then
                    ' A saved image is addressed under a folder equal to the user key mod 10. User
                    ' key 1234 and message key 56 give "4/saved_1234_56.jpg".
                    strMmsImageFile = String.Format("{0}/saved_{1}_{2}.jpg", VARS.VARS_LOGIN_USER_KEY Mod 10, VARS.VARS_LOGIN_USER_KEY, intMessageKey)
                ElseIf UcMsgBox1.fnGetMmsFileName.Length > 0 Then
                    ' A newly attached MMS image is named from the user key and the UUID held by
                    ' UcMsgBox1. With neither image, the value from the previous member, or the
                    ' initial empty string, stays in place.
                    strMmsImageFile = "mms_" & VARS.VARS_LOGIN_USER_KEY & "_" & UcMsgBox1.fnGetMmsUUID & ".jpg"
                End If


                '문자전송 시작
                intRtn = 0
                ' Type 2 can reach both blocks, so intRtn then holds only the Mobile2 result. That
                ' later result alone decides the tally and the unchecking.
                If (intSenderType = 0 Or intSenderType = 2 Or intSenderType = 3) And strMobile1.Length > 0 Then
                    If UcMsgBox1.fnSetMsgDiv Then
                        intRtn = fnSmsSend(strMobile1, strSendNumber, strMsgText, intSendIdx, strMemberName, dtReserve, strMmsImageFile, False)
                    Else
                        intRtn = fnTalkSend(strMobile1, strSendNumber, strMsgText, intSendIdx, strMemberName, dtReserve, _
                                            UcMsgBox1.fnGetKakaoButtonName, UcMsgBox1.fnGetKakaoButtonUrl, UcMsgBox1.fnGetKakaoTempCode, chkAdverTF.Checked, False, UcMsgBox1.fnGetKakaoImageUrl, UcMsgBox1.fnGetKakaoImageLink)
                    End If
                    ' The number is recorded even when the send returned a failure code, so later
                    ' duplicates of it are also skipped.
                    alNumber.Add(strMobile1)
                End If

                If (intSenderType = 1 Or intSenderType = 2 Or intSenderType = 3 And strMobile1.Length = 0) And strMobile2.Length > 0 Then
                    If UcMsgBox1.fnSetMsgDiv Then
                        intRtn = fnSmsSend(strMobile2, strSendNumber, strMsgText, intSendIdx, strMemberName, dtReserve, strMmsImageFile, False)
                    Else
                        intRtn = fnTalkSend(strMobile2, strSendNumber, strMsgText, intSendIdx, strMemberName, dtReserve, _
                                            UcMsgBox1.fnGetKakaoButtonName, UcMsgBox1.fnGetKakaoButtonUrl, UcMsgBox1.fnGetKakaoTempCode, chkAdverTF.Checked, False, UcMsgBox1.fnGetKakaoImageUrl, UcMsgBox1.fnGetKakaoImageLink)
                    End If
                    alNumber.Add(strMobile2)
                End If


                ' intRtn stays 0 when neither block ran. It then matches no Case and counts
                ' nowhere.
                If intRtn > 0 Then
                    lvSelectItem.Checked = False
                    intResult += 1
                Else
                    Select Case intRtn
                        Case -1 : intFail12 += 1 '잔액부족
                        ' Codes -2 and -4 go to the KT success counter, but the row stays checked
                        ' because only positive returns uncheck it.
                        Case -2 : intFail0 += 1 '성공
                        Case -3 : intFail10 += 1 '전송실패
                        Case -4 : intFail0 += 1 '성공
                        Case -5 : intFail4 += 1 '스팸의심
                        Case -6 : intFail9 += 1 '초과
                        Case -7 : intFail13 += 1 '차단
                    End Select
                End If

                ' Delayed sending staggers the batch. With intDelayCount 100 and intDelayMinute
                ' 10, the 101st and later messages are reserved 10 minutes after the first
                ' hundred.
                If chkDelayTF.Checked Then
                    If intRtn > 0 And intResult Mod intDelayCount = 0 Then
                        dtReserve = dtReserve.AddMinutes(intDelayMinute)
                    End If
                End If
' Rows with no usable number jump here, so they count as neither success nor failure.
Continue_For:

            Next

' An empty sender number also lands here. The result dialog then reports zero sends.
sbRtn:

        Catch ex As Exception
            ' After an exception the counts gathered so far are still priced and shown below.
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

        If intValidate <> 0 Then
            GoTo sbFinal
        End If

        ' fnUpdateAdverMsg runs only when the ad flag was set and at least one send returned
        ' positive.
        If chkAdverTF.Checked And intResult > 0 Then
            fnUpdateAdverMsg()
        End If

        ' The total is the success count times the unit price of the message type (strMsgType).
        Dim intTotalPrice As Integer = 0
        ' 가격계산
        Select Case strMsgType
            ' An unmatched strMsgType leaves the total at 0. For example, 12 LMS successes give 12
            ' * intPriceLms.
            Case "SMS"
                intTotalPrice = intResult * intPriceSms
            Case "LMS"
                intTotalPrice = intResult * intPriceLms
            Case "MMS"
                intTotalPrice = intResult * intPriceMms
            Case "TALK"
                intTotalPrice = intResult * intPriceTalk
            Case "TALKF"
                intTotalPrice = intResult * intPriceTalkF
            Case "TALKIMG"
                intTotalPrice = intResult * intPriceTalkImg
        End Select

        ' The failure counters are passed in a different order from their declarations. The
        ' constructor's parameter order decides how each is labelled.
        Dim frmSmsSendResult As New frmSmsSendResult(strMsgKind, intResult, intTotalPrice, intFail10, intFail12, intFail4, intFail9, intFail13, intFail0)
        frmSmsSendResult.ShowDialog()
        Return

' Reached only by the validation GoTo. The code in the log entry lets a failed attempt be traced.
sbFinal:
        fnAddWorking(WORK_RUN, "메시지 전송 불가(코드:" & intValidate & ")", 0, 0, 0, 0, False)
    End Sub

#Region " 쿠폰 Control Events "

    Private Sub btnCouponRefresh_Click(sender As Object, e As EventArgs) Handles btnCouponRefresh.Click
        update_list()
    End Sub

    Private Sub dtpCouponDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCouponDate.DateValueChanged
        update_list()
    End Sub

    Private Sub btnCouponMemberPopup_Click(sender As Object, e As EventArgs) Handles btnCouponMemberPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' fnCouponPub with True and empty arguments issues a new coupon. The list reloads only on a
    ''' positive return.
    ''' </summary>
    Private Sub btnCouponAdd_Click(sender As Object, e As EventArgs) Handles btnCouponAdd.Click
        Dim intResult As Integer

        intResult = fnCouponPub(True, 0, "", "", "")
        If intResult > 0 Then update_list()

    End Sub

    Private Sub btnCouponModify_Click(sender As Object, e As EventArgs) Handles btnCouponModify.Click
        sbCouponModify()
    End Sub

    Private Sub lvCoupon_DoubleClick(sender As Object, e As EventArgs) Handles lvSmsCoupon.DoubleClick
        sbCouponModify()
    End Sub

    ''' <summary>
    ''' Shared by the Modify button and a double-click on the coupon list. intCouponKey 0 means no
    ''' coupon is selected.
    ''' </summary>
    Private Sub sbCouponModify()

        If intCouponKey = 0 Then
            ShowMsg("수정할 쿠폰을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim frmCouponAdd As New frmCouponAdd(intCouponKey)

            ' The list reloads only when the edit dialog returns OK, so a cancelled edit costs no
            ' query.
            If frmCouponAdd.ShowDialog = Windows.Forms.DialogResult.OK Then
                update_list()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The guard checks the coupon-member list selection, but the dialog itself receives only
    ''' intCouponKey.
    ''' </summary>
    Private Sub btnCouponSmsSend_Click(sender As Object, e As EventArgs) Handles btnCouponSmsSend.Click

        If lvSmsCouponMember.SelectedItems.Count = 0 Then
            ShowMsg("쿠폰을 재전송할 회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim frmCouponSmsSend As New frmCouponSmsSend(intCouponKey)
            frmCouponSmsSend.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

#End Region


#Region " 문자/알림톡 Control Events "

    Private Sub btnSmsRefresh_Click(sender As Object, e As EventArgs) Handles btnSmsRefresh.Click
        update_list()
    End Sub

    Private Sub btnSmsMemberPopup_Click(sender As Object, e As EventArgs) Handles btnSmsMemberPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnSmsDetail_Click(sender As Object, e As EventArgs) Handles btnSmsDetail.Click
        sbSmsDetail()
    End Sub

    Private Sub lvSms_DoubleClick(sender As Object, e As EventArgs) Handles lvSmsSmsList.DoubleClick
        sbSmsDetail()
    End Sub

    ''' <summary>
    ''' Shared by the Detail button and a double-click on the message list. The detail reads the
    ''' row's Idx from its Tag.
    ''' </summary>
    Private Sub sbSmsDetail()

        If lvSmsSmsList.SelectedItems.Count = 0 Then
            ShowMsg("문자 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Dim intSendIdx As Integer = fnCtype(lvSmsSmsList.SelectedItems.Item(0).Tag).fnCode("Idx")
        Try
            ' The history table is keyed by the year and month of the search range's start date. A
            ' row from a later month of a multi-month range is therefore looked up in the start
            ' month.
            Dim strTableName As String = CDate(dtpSendDate.fnGetStartDate).ToString("yyyyMM")
            Dim frmDetail As New frmSmsDetail(intSendIdx, strTableName)
            frmDetail.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnMemberModify_Click(sender As Object, e As EventArgs) Handles btnMemberModify.Click

        If lvSmsSmsList.SelectedItems.Count = 0 Then
            ShowMsg("번호를 수정할 문자 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' This local shadows the control's intMemberKey field, so only the member of the selected
        ' history row is edited. A key of 0 marks a send with no member record.
        Dim intMemberKey As Integer = fnCtype(lvSmsSmsList.SelectedItems.Item(0).Tag).fnCode("MemberKey")
        Dim intSendResult As String = fnCtype(lvSmsSmsList.SelectedItems.Item(0).Tag).fnCode("Result")

        If intMemberKey = 0 Then
            ShowMsg("번호를 수정할 수 없는 전송 내역입니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Result is compared as text. The values "6", "06" and "1000" require a Yes before the
        ' member editor opens, and any other result opens it directly.
        If intSendResult = "6" Or intSendResult = "06" Or intSendResult = "1000" Then
            If ShowMsg("전송 실패된 문자 내역의 번호를 수정하는 기능입니다. 회원 정보를 변경하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Return
        End If

        fnMemberModify(Me.ParentForm, intMemberKey)

    End Sub

    ''' <summary>
    ''' Cancels each selected reservation separately through fnSmsCancel. The count covers only the
    ''' rows the server accepted.
    ''' </summary>
    Private Sub btnSmsCancel_Click(sender As Object, e As EventArgs) Handles btnSmsCancel.Click

        Dim intCount As Integer
        Dim idx As Integer

        If lvSmsSmsList.SelectedItems.Count = 0 Then
            ShowMsg("취소할 문자 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If ShowMsg("문자 전송 취소는 아직 발송되지 않은 예약 문자만 취소할 수 있으며, 시스템 상황에 따라 취소가 불가능할 수 있습니다.", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Return

        Try
            intCount = 0
            For Each lvitem As ListViewItem In lvSmsSmsList.SelectedItems
                idx = fnCtype(lvitem.Tag).fnCode("Idx")
                If fnSmsCancel(idx) Then
                    intCount += 1
                End If
            Next

            ' The list is reloaded only when something was cancelled, so the statuses shown
            ' reflect the change.
            If intCount > 0 Then
                ShowMsg(intCount & "건의 예약 문자가 취소되었습니다.", MsgBoxStyle.Information)
                update_list()
            Else
                ShowMsg("취소할 수 있는 문자가 없습니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when CS_SMS_UPDATE_CANCEL returns exactly 1 for this user and message
    ''' index. Any other value, or an exception, gives False after the error is reported.
    ''' </summary>
    Private Function fnSmsCancel(intSmsIdx As Integer) As Boolean
        Dim blnResult As Boolean = False

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intResult As Integer = fnGetExecProcScalar(SV_MAIN, "CS_SMS_UPDATE_CANCEL", {
                                                           New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                           New SqlParameter("@SmsIdx", intSmsIdx)})
            If intResult = 1 Then blnResult = True

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' The wait cursor is reset in Finally, so a failed call during a multi-row cancel does
            ' not leave it stuck.
            Me.Cursor = Cursors.Default
        End Try

        Return blnResult

    End Function

    Private Sub btnMmsImageView_Click(sender As Object, e As EventArgs) Handles btnMmsImageView.Click

        If lvSmsSmsList.SelectedItems.Count = 0 Then
            ShowMsg("첨부 이미지를 확인할 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' Values already starting with "http" are used as is. A bare file name is expanded
            ' into a full URL under the "mms/" path returned by fnFilesUrl. An empty value stays
            ' empty and is refused below.
            Dim strImageFile As String = fnCtype(lvSmsSmsList.SelectedItems.Item(0).Tag).fnCode("file1")
            If strImageFile.Length > 0 AndAlso Not strImageFile.StartsWith("http") Then
                strImageFile = String.Format(fnFilesUrl("http://mms.example/Service/{0}/") & "mms/{1}", "RenriLia", strImageFile)
            End If

            If strImageFile.Length = 0 Then
                ShowMsg("첨부된 이미지가 없습니다.", MsgBoxStyle.Exclamation)
                Return
            End If

            ' The viewer is opened modeless with Show, so several images can stay open next to the
            ' list.
            Dim image As New RiverControl.frmPhotoView(My.Resources.vitamin_icon, strImageFile)
            image.Show()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnSmsCall_Click(sender As Object, e As EventArgs) Handles btnSmsCall.Click

        If lvSmsSmsList.SelectedItems.Count = 0 Then
            ShowMsg("문자 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Any positive masking setting blocks the call, because the shown number would be masked.
        If VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        sbKtCall(CStr(fnCtype(lvSmsSmsList.SelectedItems.Item(0).Tag).fnCode("Phone")))
    End Sub

    Private Sub btnSmsSms_Click(sender As Object, e As EventArgs) Handles btnSmsSms.Click
        If lvSmsSmsList.SelectedItems.Count = 0 Then
            ShowMsg("문자 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Passes the history list itself, together with the control's member key, to the shared
        ' send helper.
        fnMemberSmsSend(Me.ParentForm, intMemberKey, lvSmsSmsList, True)
    End Sub

    ''' <summary>
    ''' Exports the rows currently shown in the list using the configured code page, then records
    ''' the export in the work log.
    ''' </summary>
    Private Sub btnSmsExcel_Click(sender As Object, e As EventArgs) Handles btnSmsExcel.Click

        RcExcel.fnExcelOutput(lvSmsSmsList, "문자현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "문자 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub dtpSendDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpSendDate.DateValueChanged
        update_list()
    End Sub

    Private Sub txtSmsKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSmsKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub btnSmsSearch_Click(sender As Object, e As EventArgs) Handles btnSmsSearch.Click
        update_list()
    End Sub

    ''' <summary>
    ''' Handles both the SMS and the KakaoTalk member buttons. Each button's Tag holds the filter
    ''' member key, and 0 means no filter. Clicking toggles between picking a member and clearing
    ''' the filter.
    ''' </summary>
    Private Sub btnSmsSearchMember_Click(sender As Object, e As EventArgs) Handles btnSmsSearchMember.Click, btnTalkSearchMember.Click

        Try
            If sender.Tag = 0 Then

                Dim frmMemberSearch As New frmMemberSearch("")

                ' A cancelled search leaves Tag at 0, so the filter stays off.
                If frmMemberSearch.ShowDialog = Windows.Forms.DialogResult.OK Then
                    sender.Tag = frmMemberSearch.fnGetMemberKey
                    sender.Text = "{" & frmMemberSearch.fnGetMemberName & "}"
                    sender.ForeColor = Color.SteelBlue
                    sender.Image = My.Resources.user_suit
                End If

            Else
                sender.Tag = 0
                sender.Text = "회원선택"
                sender.ForeColor = Color.Silver
                sender.Image = My.Resources.user_gray

            End If
            ' The list reloads on every click, whether a member was picked, cleared or the search
            ' was cancelled.
            update_list()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

#End Region


#Region " 카톡 Control Events "

    Private Sub btnTalkRefresh_Click(sender As Object, e As EventArgs) Handles btnTalkRefresh.Click
        update_list()
    End Sub

    Private Sub btnTalkMemberPopup_Click(sender As Object, e As EventArgs) Handles btnTalkMemberPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub dtpTalkDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpTalkDate.DateValueChanged
        update_list()
    End Sub

    Private Sub txtTalkKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtTalkKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub btnTalkSearch_Click(sender As Object, e As EventArgs) Handles btnTalkSearch.Click
        update_list()
    End Sub

    Private Sub btnTalkDetail_Click(sender As Object, e As EventArgs) Handles btnTalkDetail.Click
        sbTalkDetail()
    End Sub

    Private Sub lvTalk_DoubleClick(sender As Object, e As EventArgs) Handles lvSmsTalkList.DoubleClick
        sbTalkDetail()
    End Sub

    ''' <summary>
    ''' Mirrors sbSmsDetail for KakaoTalk history. It takes the yyyyMM table key from the KakaoTalk
    ''' tab's start date and passes the row's Idx.
    ''' </summary>
    Private Sub sbTalkDetail()

        If lvSmsTalkList.SelectedItems.Count = 0 Then
            ShowMsg("카카오톡 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Dim intSendIdx As Integer = fnCtype(lvSmsTalkList.SelectedItems.Item(0).Tag).fnCode("Idx")
        Try
            Dim strTableName As String = CDate(dtpTalkDate.fnGetStartDate).ToString("yyyyMM")
            Dim frmDetail As New frmTalkDetail(intSendIdx, strTableName)
            frmDetail.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region

End Class
