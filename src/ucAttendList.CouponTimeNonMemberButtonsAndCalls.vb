' Runs the coupon-deduction, time-pass-deduction and non-member entry tabs of the attendance list,
' plus the phone-call buttons on every list. Date pickers, keyword Enter, search and refresh
' buttons and the member toggle all call update_list to reload. The SelectedIndexChanged handlers
' copy keys from the selected row into the fields intMemberKey and intMemberDataKey. The popup,
' SMS, modify, remove and call actions read those fields later, so they act on the row selected
' most recently. Call buttons read a mobile number from the selected item's Tag, and sbKtCall
' strips its separators and hands it to the host through the MemberPhoneCall event.
Imports RiverControl.RcCode
Imports RiverControl

Partial Public Class ucAttendList
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' Signature of the MemberPhoneCall event raised by sbKtCall: the current intMemberKey and a
    ''' phone number with dots, underscores, hyphens and spaces already removed.
    ''' </summary>
    Public Delegate Sub MemberPhoneCallEventHandler(ByVal intMemberKey As Integer, ByVal strPhoneNumber As String)


#Region " Event - 쿠폰내역 "

    ''' <summary>
    ''' update_list takes no arguments, so every filter change here, in any tab, just triggers a
    ''' full reload.
    ''' </summary>
    Private Sub dtpCouponDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCouponDate.DateValueChanged

        Call Me.update_list()
    End Sub

    Private Sub txtCouponSearch_KeyEnter(sender As Object, e As EventArgs) Handles txtCouponSearch.KeyEnter

        Call Me.update_list()
    End Sub

    Private Sub btnCouponSearch_Click(sender As Object, e As EventArgs) Handles btnCouponSearch.Click

        Call Me.update_list()
    End Sub

    ''' <summary>
    ''' Shared by the coupon and time tabs, with the button's Tag as toggle state: 0 means no member
    ''' is chosen. Under late binding a Tag of Nothing also equals 0, so an untouched button counts
    ''' as unselected. A first click opens the member search. On OK it stores the member key in Tag
    ''' and shows the name in braces. A second click resets the button to the gray "no member" look.
    ''' </summary>
    Private Sub btnCouponSearchMember_Click(sender As Object, e As EventArgs) Handles btnCouponSearchMember.Click, btnTimeSearchMember.Click

        Try
            If sender.Tag = 0 Then
                Dim f As New frmMemberSearch("")

                ' If the dialog is cancelled, the button keeps its unselected state.
                If f.ShowDialog() = DialogResult.OK Then
                    sender.Tag = f.fnGetMemberKey
                    sender.Text = "{" & f.fnGetMemberName() & "}"
                    sender.ForeColor = Color.SteelBlue
                    sender.Image = My.Resources.user_suit
                End If
            Else
                sender.Tag = 0
                sender.Text = "회원선택"
                sender.ForeColor = Color.Silver
                sender.Image = My.Resources.user_gray
            End If

            ' The list reloads after every click, even when the search dialog was cancelled and
            ' nothing changed.
            Call Me.update_list()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCouponMemberPopup_Click(sender As Object, e As EventArgs) Handles btnCouponMemberPopup.Click

        ' Acts on intMemberKey as the coupon selection handler last left it.
        Call FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnCouponSms_Click(sender As Object, e As EventArgs) Handles btnCouponSms.Click

        ' Passes the coupon list view, so the SMS send can work from that list.
        Call FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, Me.lvAttendCoupon, False)
    End Sub

    Private Sub btnCouponExcel_Click(sender As Object, e As EventArgs) Handles btnCouponExcel.Click

        ' The export uses the code page from settings. The work-log entry is written right after
        ' the export call returns.
        Call RcExcel.fnExcelOutput(Me.lvAttendCoupon, "쿠폰차감내역", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "쿠폰차감내역 엑셀 변환")
    End Sub

#End Region

#Region " Event - 시간권내역 "

    Private Sub btnTimeRefresh_Click(sender As Object, e As EventArgs) Handles btnTimeRefresh.Click

        Call Me.update_list()
    End Sub

    Private Sub dtpTimeDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpTimeDate.DateValueChanged

        Call Me.update_list()
    End Sub

    Private Sub txtTimeKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtTimeKeyword.KeyEnter

        Call Me.update_list()
    End Sub

    Private Sub btnTimeSearch_Click(sender As Object, e As EventArgs) Handles btnTimeSearch.Click

        Call Me.update_list()
    End Sub

    Private Sub btnTimeMemberPopup_Click(sender As Object, e As EventArgs) Handles btnTimeMemberPopup.Click

        Call FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnTimeSms_Click(sender As Object, e As EventArgs) Handles btnTimeSms.Click

        ' Same as the coupon SMS, but bound to the time-deduction list.
        Call FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, Me.lvAttendTime, False)
    End Sub

    Private Sub btnTimeExcel_Click(sender As Object, e As EventArgs) Handles btnTimeExcel.Click

        Call RcExcel.fnExcelOutput(Me.lvAttendTime, "시간차감내역", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "시간차감내역 엑셀 변환")
    End Sub

#End Region

#Region " Event - 비회원출입 "

    Private Sub btnNonMemberRefresh_Click(sender As Object, e As EventArgs) Handles btnNonMemberRefresh.Click

        Call Me.update_list()
    End Sub

    Private Sub dtpNonMemberDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpNonMemberDate.DateValueChanged

        Call Me.update_list()
    End Sub
    Private Sub txtNonMemberKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtNonMemberKeyword.KeyEnter

        Call Me.update_list()
    End Sub
    Private Sub btnNonMemberKeyword_Click(sender As Object, e As EventArgs) Handles btnNonMemberKeyword.Click

        Call Me.update_list()
    End Sub

    ''' <summary>
    ''' Editing runs through the same routine as a double-click on the list.
    ''' </summary>
    Private Sub btnNonMemberModify_Click(sender As Object, e As EventArgs) Handles btnNonMemberModify.Click

        Call Me.sbAttendModify()
    End Sub

    Private Sub lvAttendNonMember_DoubleClick(sender As Object, e As EventArgs) Handles lvAttendNonMember.DoubleClick

        Call Me.sbAttendModify()
    End Sub

    ''' <summary>
    ''' intMemberDataKey is the attendance key stored by lvAttendNonMember_SelectedIndexChanged; 0
    ''' means no row is selected. The existing key is passed to fnNonMemberAttendAdd, and the list
    ''' reloads only when that call returns True.
    ''' </summary>
    Private Sub sbAttendModify()

        If intMemberDataKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("수정할 출입 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If FUNC_ATTEND.fnNonMemberAttendAdd(Me.ParentForm, intMemberDataKey) Then
            Call Me.update_list()
        End If
    End Sub

    ''' <summary>
    ''' Needs a selected non-member row, then a Yes on the confirmation, before it deletes anything.
    ''' </summary>
    Private Sub btnNonMemberRemove_Click(sender As Object, e As EventArgs) Handles btnNonMemberRemove.Click

        If intMemberDataKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("삭제할 출입 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If


        ' With YesNo only Yes or No can come back, so anything but No goes on to delete.
        If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" & ControlChars.NewLine &
                               "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

        If FUNC_ATTEND.fnNonMemberAttendRemove(intMemberDataKey) Then
            ' Clearing the key right after the delete stops a second Remove or Modify click from
            ' targeting the deleted record until a new row is chosen.
            intMemberDataKey = 0
            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "비회원 출입 삭제")
            Call Me.update_list()
        End If
    End Sub

    Private Sub btnNonMemberExcel_Click(sender As Object, e As EventArgs) Handles btnNonMemberExcel.Click

        Call RcExcel.fnExcelOutput(Me.lvAttendNonMember, "비회원출입현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "비회원 출입 현황 엑셀 변환")
    End Sub

    Private Sub btnNonMemberPrint_Click(sender As Object, e As EventArgs) Handles btnNonMemberPrint.Click

        Dim strWhere As String = ""

        '검색조건 텍스트
        strWhere = strWhere.Trim.TrimEnd("/")

        ' strWhere starts empty, so after the trim the criteria text passed to the printout is
        ' empty. The header shows the date picker's print date and the row count with the "명"
        ' suffix.
        Dim ui As New RcPrintV2(Me.lvAttendNonMember, "비회원출입현황", Me.dtpNonMemberDate.fnGetPrintDate, strWhere,
                                "", lvAttendNonMember.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)

        Call ui.sbPrintDocument()
    End Sub


#End Region

#Region " Event - 전화걸기 "

    ''' <summary>
    ''' Needs a selected row. Any masking flag above zero blocks calling, because the stored number
    ''' may be masked. The number comes from the "Mobile1" code in the row's Tag.
    ''' </summary>
    Private Sub btnAttendDayCall_Click(sender As Object, e As EventArgs) Handles btnAttendDayCall.Click
        If Me.lvAttendDay.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("출입 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            Call FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sbKtCall(fnCtype(Me.lvAttendDay.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Rejects an empty number before any work. Then it removes formatting characters, so "010-1234
    ''' 5678" becomes "01012345678". It raises MemberPhoneCall with whatever intMemberKey currently
    ''' holds, and the subscriber places the call.
    ''' </summary>
    Private Sub sbKtCall(strPhoneNumber As String)
        If strPhoneNumber.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("전화번호가 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            strPhoneNumber = strPhoneNumber.Replace(".", "")
            strPhoneNumber = strPhoneNumber.Replace("_", "")
            strPhoneNumber = strPhoneNumber.Replace("-", "")
            strPhoneNumber = strPhoneNumber.Replace(" ", "")

            ' For non-member rows intMemberKey is whatever was stored before, because that list's
            ' selection handler only sets it to 0 when nothing is selected.
            RaiseEvent MemberPhoneCall(intMemberKey, strPhoneNumber)
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same guards and number source as the day-list call, applied to lvAttendList.
    ''' </summary>
    Private Sub btnAttendListCall_Click(sender As Object, e As EventArgs) Handles btnAttendListCall.Click

        If Me.lvAttendList.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("출입 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            Call FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sbKtCall(fnCtype(Me.lvAttendList.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Same guards as the other call buttons; the number is the board row's "Mobile1" code.
    ''' </summary>
    Private Sub btnAttendBoardCall_Click(sender As Object, e As EventArgs) Handles btnAttendBoardCall.Click

        If Me.lvAttendBoard.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("출입 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            Call FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sbKtCall(fnCtype(Me.lvAttendBoard.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    Private Sub btnCouponCall_Click(sender As Object, e As EventArgs) Handles btnCouponCall.Click

        If Me.lvAttendCoupon.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("출입 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            Call FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sbKtCall(fnCtype(Me.lvAttendCoupon.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    Private Sub btnTimeCall_Click(sender As Object, e As EventArgs) Handles btnTimeCall.Click

        If Me.lvAttendTime.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("출입 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            Call FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sbKtCall(fnCtype(Me.lvAttendTime.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Non-member rows keep their number under "NonMemberMobile" rather than "Mobile1".
    ''' </summary>
    Private Sub btnNonMemberCall_Click(sender As Object, e As EventArgs) Handles btnNonMemberCall.Click
        If Me.lvAttendNonMember.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("출입 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
            Call FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sbKtCall(fnCtype(Me.lvAttendNonMember.SelectedItems(0).Tag).fnCode("NonMemberMobile"))
    End Sub

#End Region

#Region " Event - 출입변경 "
    ''' <summary>
    ''' Reads member, attendance and table-year keys through fnSelectKey rather than the item Tag.
    ''' This is the only handler here that sets intTableYear.
    ''' </summary>
    Private Sub lvAttendList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAttendList.SelectedIndexChanged
        intMemberKey = lvAttendList.fnSelectKey("MemberKey")
        intMemberDataKey = lvAttendList.fnSelectKey("AttendKey")
        intTableYear = lvAttendList.fnSelectKey("TableYear")
    End Sub
#End Region

#Region " Event - 출입변경 "
    ''' <summary>
    ''' An empty selection sets intMemberKey to 0. Otherwise MemberKey is read without an existence
    ''' check, and any failure goes to the error report instead of escaping the event.
    ''' </summary>
    Private Sub lvAttendDay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAttendDay.SelectedIndexChanged

        If Me.lvAttendDay.SelectedItems.Count = 0 Then
            intMemberKey = 0
            Exit Sub
        End If

        Try
            intMemberKey = fnCtype(Me.lvAttendDay.SelectedItems(0).Tag).fnCodeRow("MemberKey")

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

#Region " Event - 출입변경 "
    Private Sub lvAttendBoard_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAttendBoard.SelectedIndexChanged

        If Me.lvAttendBoard.SelectedItems.Count = 0 Then
            intMemberKey = 0
            Exit Sub
        End If

        Try
            ' Rows without a MemberKey code clear intMemberKey, so popup and SMS act on no
            ' member.
            If fnCtype(Me.lvAttendBoard.SelectedItems(0).Tag).fnCodeExists("MemberKey") Then
                intMemberKey = fnCtype(Me.lvAttendBoard.SelectedItems(0).Tag).fnCodeRow("MemberKey")
            Else
                intMemberKey = 0
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

#Region " Event - 출입변경 "
    ''' <summary>
    ''' If the row has no MemberKey code, intMemberKey keeps its previous value. Only an empty
    ''' selection resets it to 0, which differs from the board handler.
    ''' </summary>
    Private Sub lvCoupon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAttendCoupon.SelectedIndexChanged

        If Me.lvAttendCoupon.SelectedItems.Count = 0 Then
            intMemberKey = 0
            Exit Sub
        End If

        Try
            If fnCtype(Me.lvAttendCoupon.SelectedItems(0).Tag).fnCodeExists("MemberKey") Then
                intMemberKey = fnCtype(Me.lvAttendCoupon.SelectedItems(0).Tag).fnCodeRow("MemberKey")
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region

#Region " Event - 출입변경 "
    ''' <summary>
    ''' Same rules as the coupon list: the key is updated only when the code exists, and it is
    ''' cleared only when nothing is selected.
    ''' </summary>
    Private Sub lvTime_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAttendTime.SelectedIndexChanged
        If Me.lvAttendTime.SelectedItems.Count = 0 Then
            intMemberKey = 0
            Exit Sub
        End If

        Try
            If fnCtype(Me.lvAttendTime.SelectedItems(0).Tag).fnCodeExists("MemberKey") Then
                intMemberKey = fnCtype(Me.lvAttendTime.SelectedItems(0).Tag).fnCodeRow("MemberKey")
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

#Region " Event - 출입변경 "
    ''' <summary>
    ''' An empty selection clears both keys, so Modify and Remove then show their "select first"
    ''' messages. A selection sets only intMemberDataKey, from the row's AttendKey.
    ''' </summary>
    Private Sub lvAttendNonMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAttendNonMember.SelectedIndexChanged
        If Me.lvAttendNonMember.SelectedItems.Count = 0 Then
            intMemberKey = 0
            intMemberDataKey = 0
            Exit Sub
        End If

        Try
            intMemberDataKey = fnCtype(Me.lvAttendNonMember.SelectedItems(0).Tag).fnCodeRow("AttendKey")
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

End Class
