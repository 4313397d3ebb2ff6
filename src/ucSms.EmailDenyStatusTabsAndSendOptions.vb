' Drives the fax, email, deny-list, message-history and call-statistics tabs of the SMS control,
' plus its send-option controls. List refresh buttons, Enter in keyword boxes, date changes and
' view toggles all reload through update_list, and Excel buttons export a list and log the action
' with fnAddWorking. Every list's SelectedIndexChanged stores the chosen row's member key in the
' shared intMemberKey field, which the popup, modify and SMS buttons later read, so the most
' recently selected list decides which member they act on. Call buttons instead read Mobile1 from
' the selected row's Tag. Message-type changes and checked-member changes both feed
' sbContentsPriceCal, which recomputes the send cost and compares it with intSmsMoney.
Imports FluentFTP
Imports RiverControl
Partial Public Class ucSms
    Inherits uc00UserControl

    ''' <summary>
    ''' Callback shape pairing a member key with the phone number to dial for that member.
    ''' </summary>
    Public Delegate Sub MemberPhoneCallEventHandler(intMemberKey As Integer, strPhoneNumber As String)

#Region "FAX 전송"

    ''' <summary>
    ''' Cancels each selected fax row separately and counts only the ones the server accepted.
    ''' </summary>
    Private Sub btnFaxCancel_Click(sender As Object, e As EventArgs) Handles btnFaxCancel.Click

        If lvSmsFaxList.SelectedItems.Count = 0 Then
            ShowMsg("취소할 팩스 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Answering No stops here before any server call; any other answer proceeds.
        If ShowMsg("팩스 전송 취소는 아직 발송되지 않은 예약 팩스만 취소할 수 있으며, 시스템 상황에따라 취소가 불가능할 수 있습니다.", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Return
        Try
            Dim intMsgCount As Integer = 0
            For Each rvItem As ListViewItem In lvSmsFaxList.SelectedItems
                ' The FaxIdx value from each row's Tag is what the cancel procedure receives.
                If fnFaxCancel(RcCode.fnCtype(rvItem.Tag).fnCode("FaxIdx")) = True Then intMsgCount += 1
            Next
            ' With three rows selected and two accepted, the message reports 2 and the list
            ' reloads; with none accepted, nothing reloads.
            If intMsgCount > 0 Then
                ShowMsg(intMsgCount & "건의 예약 팩스가 취소되었습니다.", MsgBoxStyle.Information)
                update_list()
            Else
                ShowMsg("취소할 수 있는 팩스가 없습니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the cancel procedure returns a positive count; a zero or negative
    ''' result is shown to the user as a raw number and yields False, and an exception is reported
    ''' and also yields False.
    ''' </summary>
    Private Function fnFaxCancel(intFaxIdx As Integer) As Boolean
        fnFaxCancel = False
        ' The wait cursor is restored in Finally, so it resets even when the call throws.
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intFaxReceiveCount As Integer = fnGetExecProcScalar(SV_MAIN, "CS_SMS_FAX_UPDATE_CANCEL",
                                                                    New SqlClient.SqlParameter("@UserKey",
                                                                                               VARS_LOGIN_USER_KEY),
                                                                    New SqlClient.SqlParameter("@FaxIdx",
                                                                                               intFaxIdx))

            If intFaxReceiveCount > 0 Then
                fnFaxCancel = True
            Else
                ShowMsg(intFaxReceiveCount.ToString, MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    Private Sub btnFaxExcel_Click(sender As Object, e As EventArgs) Handles btnFaxExcel.Click
        ' Exports the list as shown, using the configured code page, and then records the export
        ' in the work log.
        RcExcel.fnExcelOutput(lvSmsFaxList, "팩스현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "팩스 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub
#End Region
#Region "이메일 전송 이벤트"
    Private Sub btnEmailRefresh_Click(sender As Object, e As EventArgs) Handles btnEmailRefresh.Click
        update_list()
    End Sub
    Private Sub dtpEmailDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpEmailDate.DateValueChanged
        update_list()
    End Sub
    Private Sub txtEmailKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtEmailKeyword.KeyEnter
        update_list()
    End Sub
    Private Sub btnEmailKeyword_Click(sender As Object, e As EventArgs) Handles btnEmailKeyword.Click
        update_list()
    End Sub
    Private Sub btnEmailMemberPopup_Click(sender As Object, e As EventArgs) Handles btnEmailMemberPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub
    Private Sub btnEmailDetail_Click(sender As Object, e As EventArgs) Handles btnEmailDetail.Click
        Call sbEmailDetail()
    End Sub
    Private Sub lvSmsEmailList_DoubleClick(sender As Object, e As EventArgs) Handles lvSmsEmailList.DoubleClick
        Call sbEmailDetail()
    End Sub
    ''' <summary>
    ''' Opens a modal detail dialog for the first selected email only, even when several rows are
    ''' selected.
    ''' </summary>
    Private Sub sbEmailDetail()
        If lvSmsEmailList.SelectedItems.Count = 0 Then
            ShowMsg("이메일 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        ' EmailKey comes from the row's Tag and is the only value passed to the detail form.
        Dim intEmailKey As Integer = RcCode.fnCtype(lvSmsEmailList.SelectedItems(0).Tag).fnCode("EmailKey")

        Try
            Dim frm As New frmEmailDetail(intEmailKey)
            frm.ShowDialog()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnEmailCall_Click(sender As Object, e As EventArgs) Handles btnEmailCall.Click
        If lvSmsEmailList.SelectedItems.Count = 0 Then
            ShowMsg("이메일 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        ' Any positive masking flag blocks dialing, since the listed numbers are masked.
        If VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Return
        End If
        ' Dials the Mobile1 value stored in the first selected row's Tag.
        sbKtCall(RcCode.fnCtype(lvSmsEmailList.SelectedItems(0).Tag).fnCode("Mobile1"))

    End Sub

    Private Sub btnEmailSms_Click(sender As Object, e As EventArgs) Handles btnEmailSms.Click
        If lvSmsEmailList.SelectedItems.Count = 0 Then
            ShowMsg("이메일 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        ' Sends to intMemberKey, which holds the key of whichever list row was selected most
        ' recently.
        fnMemberSmsSend(Me.ParentForm, intMemberKey, lvSmsEmailList, True)
    End Sub

    Private Sub btnEmailExcel_Click(sender As Object, e As EventArgs) Handles btnEmailExcel.Click
        RcExcel.fnExcelOutput(lvSmsEmailList, "이메일전송현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "이메일 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

#End Region

#Region "수신 거부 처리"
    Private Sub btnDenyRefresh_Click(sender As Object, e As EventArgs) Handles btnDenyRefresh.Click
        update_list()
    End Sub
    Private Sub txtDenyKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtDenyKeyword.KeyEnter
        update_list()
    End Sub
    Private Sub btnDenyKeyword_Click(sender As Object, e As EventArgs) Handles btnDenyKeyword.Click
        update_list()
    End Sub
    Private Sub btnDenyMemberPopup_Click(sender As Object, e As EventArgs) Handles btnDenyMemberPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub
    Private Sub btnDenyMemberModify_Click(sender As Object, e As EventArgs) Handles btnDenyMemberModify.Click
        fnMemberModify(Me.ParentForm, intMemberKey)
    End Sub
    Private Sub lvDenyList_DoubleClick(sender As Object, e As EventArgs) Handles lvDenyList.DoubleClick
        ' VARS_DOUBLE_POPUP picks the double-click action: 1 opens the modify form, 2 opens the
        ' popup, and any other value does nothing.
        If VARS_DOUBLE_POPUP = 1 Then
            fnMemberModify(Me.ParentForm, intMemberKey)
        ElseIf VARS_DOUBLE_POPUP = 2 Then
            fnMemberPopup(Me.ParentForm, intMemberKey)
        End If
    End Sub
    ''' <summary>
    ''' Uses the same selection and masking checks as the email call button before dialing the first
    ''' selected row.
    ''' </summary>
    Private Sub btnDenyCall_Click(sender As Object, e As EventArgs) Handles btnDenyCall.Click
        If lvDenyList.SelectedItems.Count = 0 Then
            ShowMsg("수신 거부 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        If VARS_MOBILE_MASK_INFO_TF > 0 Then
            ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        sbKtCall(RcCode.fnCtype(lvDenyList.SelectedItems(0).Tag).fnCode("Mobile1"))

    End Sub
    Private Sub btnDenySms_Click(sender As Object, e As EventArgs) Handles btnDenySms.Click
        If lvDenyList.SelectedItems.Count = 0 Then
            ShowMsg("수신 거부 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        fnMemberSmsSend(Me.ParentForm, intMemberKey, lvDenyList, True)
    End Sub
    Private Sub btnDenyExcel_Click(sender As Object, e As EventArgs) Handles btnDenyExcel.Click
        RcExcel.fnExcelOutput(lvDenyList, "수신거부현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "수신거부 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

#End Region
#Region "메시지 이력"

    Private Sub btnMsgStatusRefresh_Click(sender As Object, e As EventArgs) Handles btnMsgStatusRefresh.Click
        update_list()
    End Sub

    Private Sub dtpMsgStatusDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpMsgStatusDate.DateValueChanged
        update_list()
    End Sub

    Private Sub btnMsgStatusExcel_Click(sender As Object, e As EventArgs) Handles btnMsgStatusExcel.Click
        RcExcel.fnExcelOutput(lvSmsMsgStatus, "메시지통계", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "메시지 통계 엑셀 변환", 0, 0, 0, 0, False)
    End Sub
#End Region
#Region "통화 통계"

    Private Sub btnCallStatusRefresh_Click(sender As Object, e As EventArgs) Handles btnCallStatusRefresh.Click
        update_list()
    End Sub

    Private Sub dtpCallStatusDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCallStatusDate.DateValueChanged
        update_list()
    End Sub

    Private Sub btnCallStatusExcel_Click(sender As Object, e As EventArgs) Handles btnCallStatusExcel.Click
        RcExcel.fnExcelOutput(lvSmsCallStatus, "통화통계", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "통화 통계 엑셀 변환", 0, 0, 0, 0, False)
    End Sub


#End Region

    Private Sub rsShowDivTF_CheckedChanged() Handles rsShowDivTF.CheckedChanged
        ' Checked switches the send-date search to month view; unchecked returns it to day view.
        If rsShowDivTF.Checked Then
            dtpSendDate.fnSetViewMode = rcDateTermSearch.ViewMode.Month
        Else
            dtpSendDate.fnSetViewMode = rcDateTermSearch.ViewMode.Day
        End If
    End Sub

    Private Sub chkAdverTF_CheckedChanged() Handles chkAdverTF.CheckedChanged
        ' The warning is skipped until the form has finished loading, so restoring the checkbox at
        ' startup does not raise a message box.
        If FORM_LOAD_COMPLETE_TF = True Then
            ' Only plain SMS is warned, because the ad text and deny number may push it past the
            ' SMS limit into LMS.
            If chkAdverTF.Checked = True And strMsgType = "SMS" Then
                ShowMsg("광고 문자로 전송시 광고 문구 및 수신거부번호가 추가되어 LMS로 전송될 수 있습니다.", MsgBoxStyle.Exclamation)
            End If
        End If
        ' The flag is forwarded to the message box on every change, whether or not the warning was
        ' shown.
        UcMsgBox1.fnSetAdverTF = chkAdverTF.Checked
    End Sub

    Private Sub UcMsgBox1_AdverEnabledChange(AdverEnableTF As Boolean) Handles UcMsgBox1.AdverEnabledChange
        If AdverEnableTF = True Then
            chkAdverTF.Enabled = True
        Else
            ' Unchecking before disabling re-enters chkAdverTF_CheckedChanged, which pushes False
            ' back into UcMsgBox1.
            chkAdverTF.Checked = False
            chkAdverTF.Enabled = False
        End If
    End Sub

    Private Sub UcMsgBox1_MsgTypeChange(MsgType As String) Handles UcMsgBox1.MsgTypeChange
        ' strMsgType must be stored before recalculating, because sbContentsPriceCal chooses the
        ' unit price from it.
        strMsgType = MsgType
        Call sbContentsPriceCal()
    End Sub

    Private Sub lvSmsMember_CheckedCountChange(CheckedCount As Integer) Handles lvSmsMember.CheckedCountChange
        Call sbContentsPriceCal()
    End Sub

    ''' <summary>
    ''' Price is the checked-member count times the unit price for the current message type; an
    ''' unrecognised type leaves the price at 0.
    ''' </summary>
    Private Sub sbContentsPriceCal()
        Try
            Dim intMemberCount As Integer = lvSmsMember.CheckedItems.Count
            Dim intPrice As Integer = 0
            Dim strComment As String = ""

            Select Case strMsgType
                Case "SMS"
                    ' For example, 120 checked members at an SMS unit price of 20 give 2,400.
                    intPrice = intMemberCount * intPriceSms
                Case "LMS"
                    intPrice = intMemberCount * intPriceLms
                Case "MMS"
                    intPrice = intMemberCount * intPriceMms
                Case "TALK"
                    intPrice = intMemberCount * intPriceTalk
                Case "TALKF"
                    intPrice = intMemberCount * intPriceTalkF
                Case "TALKIMG"
                    intPrice = intMemberCount * intPriceTalkImg
            End Select

            ' The saved-message button is disabled only for TALK and enabled for every other type.
            If strMsgType.Equals("TALK") Then
                btnSavedMessage.Enabled = False
            Else
                btnSavedMessage.Enabled = True
            End If

            ' The label reads count and cost with comma grouping, e.g. "1,200명 (비용 24,000원)".
            strComment = RcUserLib.fnFormatComma(intMemberCount) & "명 (비용 " & RcUserLib.fnFormatComma(intPrice) & "원)"
            txtMemberCount.Text = strComment

            ' The comparison is strict, so a balance exactly equal to the cost is shown in orange
            ' and reveals the insufficient-funds indicator.
            If intSmsMoney > intPrice Then
                txtMemberCount.ForeColor = Color.SteelBlue
                clNoMoney.Visible = False
            Else
                txtMemberCount.ForeColor = Color.OrangeRed
                clNoMoney.Visible = True
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub chkReserveTF_CheckedChanged() Handles chkReserveTF.CheckedChanged
        ' Reservation date and time can be edited only while reserved sending is checked.
        dtpReserveDate.Enabled = chkReserveTF.Checked
        dtpReserveTime.Enabled = chkReserveTF.Checked
    End Sub

    Private Sub chkDelayTF_CheckedChanged() Handles chkDelayTF.CheckedChanged
        ' Checking opens the delay dialog, and only OK stores the count and minute values it
        ' returns.
        If chkDelayTF.Checked Then
            Try
                Dim frm As New frmSmsDelaySet
                Dim objDialog As DialogResult = frm.ShowDialog()
                If objDialog = Windows.Forms.DialogResult.OK Then
                    intDelayCount = frm.fnGetDelayCount()
                    intDelayMinute = frm.fnGetDelayMinute()

                Else
                    ' Cancelling unchecks the box, which re-enters this handler and resets the
                    ' text and both delay values to zero.
                    chkDelayTF.Checked = False

                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try

        Else
            chkDelayTF.Text = "지연 전송"
            intDelayCount = 0
            intDelayMinute = 0

        End If
    End Sub

    Private Sub chkMemberMatchTF_CheckedChanged() Handles chkMemberMatchTF.CheckedChanged
        If chkMemberMatchTF.Checked Then
            ' Turning matching on asks for confirmation first, because matching phone numbers to
            ' members can be slow.
            If ShowMsg("전화번호를 기반으로 회원정보를 찾아서 보여줍니다." & ControlChars.CrLf &
                       "녹취 내역 및 회원이 많을 경우 속도가 느려질 수 있습니다.", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                ' Members load only when dtMember is empty, so later toggles reuse the loaded
                ' table.
                If dtMember.Rows.Count = 0 Then
                    UpdateList_MemberMatch()
                End If
            Else
                ' Declining unchecks the box; turning the option off needs no confirmation.
                chkMemberMatchTF.Checked = False
            End If
        End If
    End Sub

    Private Sub lvCoupon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSmsCoupon.SelectedIndexChanged
        ' With no coupon selected the key resets to 0 and the coupon-member list is not reloaded.
        If lvSmsCoupon.SelectedItems.Count = 0 Then
            intCouponKey = 0
            Return
        End If

        Try
            ' CouponKey is read from the row Tag through fnCodeRow, and it must be set before
            ' UpdateList_CouponMember runs.
            intCouponKey = RcCode.fnCtype(lvSmsCoupon.SelectedItems(0).Tag).fnCodeRow("CouponKey")

            UpdateList_CouponMember()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub chkSendingViewTF_CheckedChanged() Handles chkSendingViewTF.CheckedChanged
        update_list()
    End Sub

    Private Sub chkTalkSendingViewTF_CheckedChanged() Handles chkTalkSendingViewTF.CheckedChanged
        update_list()
    End Sub


    ''' <summary>
    ''' Each list's selection handler overwrites the same intMemberKey, so the popup, modify and SMS
    ''' buttons act on the last list touched.
    ''' </summary>
    Private Sub lvMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSmsMember.SelectedIndexChanged
        intMemberKey = lvSmsMember.fnSelectKey("MemberKey")
    End Sub

    Private Sub lvCouponMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSmsCouponMember.SelectedIndexChanged
        intMemberKey = lvSmsCouponMember.fnSelectKey("MemberKey")
    End Sub

    Private Sub lvSmsSmsList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSmsSmsList.SelectedIndexChanged
        intMemberKey = lvSmsSmsList.fnSelectKey("MemberKey")
    End Sub

    Private Sub lvSmsTalkList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSmsTalkList.SelectedIndexChanged
        intMemberKey = lvSmsTalkList.fnSelectKey("MemberKey")
    End Sub

    Private Sub lvSmsCallList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSmsCallList.SelectedIndexChanged
        intMemberKey = lvSmsCallList.fnSelectKey("MemberKey")
    End Sub

    Private Sub lvRecordOn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvRecordOn.SelectedIndexChanged
        intMemberKey = lvRecordOn.fnSelectKey("MemberKey")
    End Sub

    Private Sub lvFax_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSmsFaxList.SelectedIndexChanged
        ' Selecting a fax row also updates the shared member key used by the member buttons.
        intMemberKey = lvSmsFaxList.fnSelectKey("MemberKey")
    End Sub

    Private Sub lvSmsEmailList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvSmsEmailList.SelectedIndexChanged
        intMemberKey = lvSmsEmailList.fnSelectKey("MemberKey")
    End Sub

    Private Sub lvDenyList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvDenyList.SelectedIndexChanged
        ' The deny tab's popup, modify and SMS buttons read the key stored here.
        intMemberKey = lvDenyList.fnSelectKey("MemberKey")
    End Sub

    Private Sub rsTalkShowDivTF_CheckedChanged() Handles rsTalkShowDivTF.CheckedChanged
        ' Works like the send-date toggle, but for the talk-history date search.
        If rsTalkShowDivTF.Checked Then
            dtpTalkDate.fnSetViewMode = rcDateTermSearch.ViewMode.Month
        Else
            dtpTalkDate.fnSetViewMode = rcDateTermSearch.ViewMode.Day
        End If
    End Sub

    ''' <summary>
    ''' FtpProgress.Progress is a percentage double, so it is clamped to 0..100 before being
    ''' assigned, because ProgressBar.Value rejects values outside its range.
    ''' </summary>
    Private Sub pbUpload_Progress(p As FtpProgress)
        If p.Progress = 100 Then
            pbUpload.Value = 100
            pbUpload.Invalidate()
        Else
            ' CInt rounds the value, so 57.6 shows as 58, and a negative value such as -1 shows as
            ' 0.
            pbUpload.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
            pbUpload.Invalidate()
        End If
    End Sub
End Class
