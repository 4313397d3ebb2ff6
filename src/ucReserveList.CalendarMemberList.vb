' Fills the calendar tab's reservation list for one day, as part of the ucReserveList control. A
' single method runs the CS_MEMBER_RESERVE_SELECT procedure with the login and shop settings, the
' calendar filter combos and the keyword box. It stores the result in the shared dt field and
' rebuilds lvReserveMemberCalendar from it, one row per reservation. It also resets the selected
' member and reservation keys before rebuilding.
Imports RiverControl.RcUserLib
Imports RiverControl.RcClinicManager_S
Imports System.Data
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucReserveList
    Inherits uc00UserControl

    ''' <summary>
    ''' Rebuilds the list for dtpDate. Errors are reported through fnErrorReport rather than thrown,
    ''' so callers see a partial or empty list on failure.
    ''' </summary>
    Private Sub UpdateList_Calendar_Member(dtpDate As Date)
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The range covers the whole calendar day. For any date d it runs from "d 00:00:00" to
            ' "d 23:59:59", and only the date part of dtpDate is used. ReserveStatus is passed
            ' empty, so status filtering happens below in code.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT", {
                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlParameter("@ShopKey", VARS_SHOP_KEY),
                New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                New SqlParameter("@ReserveStatus", ""),
                New SqlParameter("@ReserveTypeKey", cboReserveTypeCalendar.fnGetSelectedKey),
                New SqlParameter("@ReserveRoomKey", cboReserveRoomNameCalendar.fnGetSelectedKey),
                New SqlParameter("@ReserveUserName", RcCode.fnGetComboTextValue(cboReserveUserNameCalendar)),
                New SqlParameter("@StartDate", dtpDate.ToString("yyyy-MM-dd 00:00:00")),
                New SqlParameter("@EndDate", dtpDate.ToString("yyyy-MM-dd 23:59:59")),
                New SqlParameter("@SearchKeyword", txtReserveKeywordCalendar.Text)
            })

            ' Both keys are cleared whenever the list is reloaded, so they no longer hold values
            ' from the previous load.
            intMemberKey = 0
            intReserveKey = 0

            lvReserveMemberCalendar.BeginUpdate()
            lvReserveMemberCalendar.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    ' Rows with status 예약중 or 요청 always show. Once chkReserveCancelCalendar is
                    ' checked, every returned row shows, whatever its status.
                    If dr.Item("ReserveStatus") = "예약중" Or
                    dr.Item("ReserveStatus") = "요청" Or
                    chkReserveCancelCalendar.Checked Then

                        ' The image index comes from Gender: 1 gives 10, 0 gives 9, and any other
                        ' value gives 0.
                        With lvReserveMemberCalendar.Items.Add("",
                        IIf(dr.Item("Gender") = 1, 10,
                        IIf(dr.Item("Gender") = 0, 9, 0)))
                            ' Turned off so that the per-sub-item ForeColor and BackColor set
                            ' below take effect.
                            .UseItemStyleForSubItems = False
                            ' The whole DataRow travels with the item in Tag, wrapped in an
                            ' RcCode.
                            .Tag = New RcCode("", dr)
                            .Text = DateAndTime.Day(dr.Item("ReserveDate")) & "일"
                            .SubItems.Add(fnFormatWeekday(dr.Item("ReserveDate"))).ForeColor = fnFormatWeekdayColor(dr.Item("ReserveDate"), False)

                            ' The time shows as a "start~end" range only when end times are
                            ' enabled and the end differs from the start. Otherwise only the start
                            ' time shows.
                            If VARS_RESERVE_END_TIME_TF And dr.Item("ReserveDate") <> dr.Item("ReserveEnd") Then
                                .SubItems.Add(fnFormatDateTime(dr.Item("ReserveDate"), VARS_RESERVE_24HOUR_FORMAT) & "~" & fnFormatDateTime(dr.Item("ReserveEnd"), VARS_RESERVE_24HOUR_FORMAT))
                            Else
                                .SubItems.Add(fnFormatDateTime(dr.Item("ReserveDate"), VARS_RESERVE_24HOUR_FORMAT))
                            End If

                            ' The type cell is tinted with the ARGB integer stored in
                            ' ReserveTypeBackColor.
                            .SubItems.Add(dr.Item("ReserveTypeName").ToString).BackColor = Color.FromArgb(dr.Item("ReserveTypeBackColor"))

                            Select Case dr.Item("ReserveStatus").ToString

                                Case "예약중", "요청"
                                    ' An active reservation whose start time has already passed is
                                    ' displayed as 완료 in gray. The stored status is not changed.
                                    If dr.Item("ReserveDate") < Now Then
                                        .SubItems.Add("완료").ForeColor = Color.Gray
                                    Else
                                        .SubItems.Add(dr.Item("ReserveStatus").ToString).ForeColor = Color.MediumSeaGreen
                                    End If
                                Case "부도"
                                    .SubItems.Add("부도", Color.Gold, Color.Black, .Font)
                                Case "취소"
                                    .SubItems.Add("취소").ForeColor = Color.OrangeRed
                                Case Else
                                    .SubItems.Add(dr.Item("ReserveStatus").ToString)

                            End Select
                            '[01]환자번호
                            .SubItems.Add(dr.Item("MemberNo").ToString)
                            '[02]환자명
                            If dr.Item("MemberName").ToString.Length > 0 Then
                                ' A MemberKey of -1 is drawn in light gray. Names are otherwise
                                ' shown in black.
                                .SubItems.Add(FUNC_MEMBER.fnGetName(dr.Item("MemberKey"), dr.Item("MemberName"))).ForeColor = IIf(dr.Item("MemberKey") = -1, Color.LightGray, Color.Black)
                            ElseIf dr.Item("MemberName").ToString.Length = 0 Then
                                .SubItems.Add("(모름)").ForeColor = Color.LightGray
                            End If
                            '[03]닉네임
                            .SubItems.Add(dr.Item("NickName").ToString)

                            .SubItems.Add(fnFormatPhoneNumber(dr.Item("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))

                            .SubItems.Add(dr.Item("ReserveRoomName").ToString)
                            ' ReserveProduct takes precedence, and ProductName is used only when
                            ' it is empty.
                            If dr.Item("ReserveProduct").ToString.Length > 0 Then
                                .SubItems.Add(dr.Item("ReserveProduct").ToString)
                            Else
                                .SubItems.Add(dr.Item("ProductName").ToString)
                            End If

                            .SubItems.Add(dr.Item("RequestMent").ToString)
                            .SubItems.Add(dr.Item("EtcMemo").ToString)

                            .SubItems.Add(dr.Item("ReserveUserName").ToString)

                        End With

                    End If
                Next
            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every exit path, so the list leaves update mode and the wait cursor is
            ' restored even after an error.
            lvReserveMemberCalendar.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
