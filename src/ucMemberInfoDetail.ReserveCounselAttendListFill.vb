' Fills the member-detail reservation and counsel list views and loads attendance data, each from
' a stored procedure scoped to the logged-in user, the menu-access flags and intMemberKey. Every
' method returns at once until FORM_LOAD_COMPLETE_TF is set. The reservation and counsel methods
' both store their result in the shared dtData field, so it holds whichever list was filled last.
' Each list is rebuilt from scratch, one row per item, with a status tally written to its status
' strip. The attendance method stores its rows in dtAttend and hands display to
' UpdateList_Member_Attend_View.
Imports System.Net.Mail
Imports RiverControl
Imports RiverSchedule
Imports BarcodeLib
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports System.Net.Http
Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    Private Sub UpdateList_Member_Reserve()
        ' Calls made before the form has finished loading leave the list and status strip
        ' unchanged.
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor
            ' When the date checkbox is off, the start date is sent as DBNull while the end date
            ' is always sent. IIf still evaluates fnGetStartDate either way.
            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT", _
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), _
                                                New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), _
                                                New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                                New SqlParameter("@MemberKey", intMemberKey), _
                                                New SqlParameter("@StartDate", IIf(chkMemberInfoReserve.Checked, dtpMemberInfoReserve.fnGetStartDate, DBNull.Value)), _
                                                New SqlParameter("@EndDate", dtpMemberInfoReserve.fnGetEndDate))

            ' BeginUpdate suspends redrawing while the list is cleared and refilled. The matching
            ' EndUpdate is in Finally.
            lvMemberInfoReserve.BeginUpdate()
            lvMemberInfoReserve.Items.Clear()

            ' These counters feed the status strip. A row with a status outside the handled cases
            ' adds to none of them.
            Dim intReserve As Integer = 0
            Dim intComplete As Integer = 0
            Dim intCancel As Integer = 0
            Dim intBad As Integer = 0

            '예약정보조회
            If dtData.Rows.Count > 0 Then

                ' Select with an empty filter takes every row and sorts it newest first here,
                ' whatever order the procedure returns.
                For Each rowData As DataRow In dtData.Select("", "ReserveDate DESC")

                    Dim lvItem As ListViewItem

                    ' The item starts with empty text and image index 0. Its Text is set to the
                    ' formatted date just below.
                    lvItem = lvMemberInfoReserve.Items.Add("", 0)
                    ' Turning this off lets each subitem keep its own fore and back colour instead
                    ' of the item's style.
                    lvItem.UseItemStyleForSubItems = False
                    ' Attaches an RcCode built from the row as the item's Tag.
                    lvItem.Tag = New RcCode("", rowData)

                    lvItem.Text = RcUserLib.fnFormatDate(rowData("ReserveDate"))
                    lvItem.SubItems.Add(RcUserLib.fnFormatWeekday(rowData("ReserveDate"))).ForeColor = RcUserLib.fnFormatWeekdayColor(rowData("ReserveDate"), False)

                    ' A start~end range is shown only when the end-time option is on and the end
                    ' differs from the start. Otherwise only the start time appears.
                    If VARS_RESERVE.VARS_RESERVE_END_TIME_TF And rowData("ReserveDate") <> rowData("ReserveEnd") Then
                        lvItem.SubItems.Add(RcUserLib.fnFormatDateTime(rowData("ReserveDate"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) + "~" + RcUserLib.fnFormatDateTime(rowData("ReserveEnd"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT))
                    Else
                        lvItem.SubItems.Add(RcUserLib.fnFormatDateTime(rowData("ReserveDate"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT))
                    End If

                    '지점
                    If blnShopShowTF = True Then
                        ' 지점 표시
                        lvItem.SubItems.Add(VARS_COMBO.fnGetShopName(rowData("ShopKey").ToString))
                    End If

                    '예약분류
                    lvItem.SubItems.Add(rowData("ReserveTypeName").ToString).BackColor = Color.FromArgb(rowData("ReserveTypeBackColor"))

                    '예약상태 점/취 구분
                    Select Case rowData("ReserveStatus").ToString
                        ' Open or requested reservations whose start time has passed are shown as
                        ' completed in gray and counted as complete. Only future ones count as
                        ' reserved.
                        Case "예약중", "요청"
                            '예약일자 < 현재
                            If rowData("ReserveDate") < Now() Then
                                lvItem.SubItems.Add("완료").ForeColor = Color.Gray
                                intComplete += 1
                            Else
                                lvItem.SubItems.Add(rowData("ReserveStatus").ToString).ForeColor = Color.MediumSeaGreen
                                intReserve += 1
                            End If
                        Case "부도"
                            ' This overload sets gold background, black text and the item's font
                            ' in one call.
                            lvItem.SubItems.Add("부도", Color.Gold, Color.Black, lvItem.Font)
                            intBad += 1
                        Case "취소"
                            lvItem.SubItems.Add("취소").ForeColor = Color.OrangeRed
                            intCancel += 1
                        Case Else
                            ' An unrecognised status is shown as-is with no colour and no count,
                            ' so it appears only in the total.
                            lvItem.SubItems.Add(rowData("ReserveStatus").ToString)
                    End Select

                    '예약룸명
                    lvItem.SubItems.Add(rowData("ReserveRoomName").ToString)

                    '예약상품
                    If rowData("ReserveProduct").ToString.Length > 0 Then _
                       lvItem.SubItems.Add(rowData("ReserveProduct").ToString) Else _
                       lvItem.SubItems.Add(rowData("ProductName").ToString)

                    '가격
                    lvItem.SubItems.Add(RcUserLib.fnFormatComma(rowData("ReserveProductPrice").ToString))

                    '게스트수
                    lvItem.SubItems.Add(rowData("GuestCount").ToString + "명")

                    '실결제금액
                    lvItem.SubItems.Add(RcUserLib.fnFormatComma(rowData("ReserveMoney").ToString))

                    '전달사항
                    lvItem.SubItems.Add(rowData("RequestMent").ToString)

                    '메모
                    lvItem.SubItems.Add(rowData("EtcMemo").ToString)

                    '예약담당
                    lvItem.SubItems.Add(rowData("ReserveUserName").ToString)

                    '취소사유
                    lvItem.SubItems.Add(rowData("CancelReasonText").ToString)

                    '예약등록
                    If CBool(rowData("OutTF")) = True Then
                        ' OutTF is tested before MobileTF, so a row with both flags set gets this
                        ' label.
                        lvItem.SubItems.Add("비타홈 접수").ForeColor = Color.OrangeRed
                    ElseIf CBool(rowData("MobileTF")) = True Then
                        lvItem.SubItems.Add("모바일 등록").ForeColor = Color.DodgerBlue
                    Else
                        lvItem.SubItems.Add("관리자 등록").ForeColor = Color.MediumSeaGreen
                    End If

                    ' Each branch above adds exactly one subitem per column, keeping columns
                    ' aligned. The shop column is the only one that depends on a setting,
                    ' blnShopShowTF.
                    lvItem = Nothing

                Next

            End If

            ' The first field is the raw row count, so it can exceed the sum of the four tallies
            ' when rows have unhandled statuses.
            stMemberInfoReserve.fnClear()
            stMemberInfoReserve.fnSetText1(dtData.Rows.Count & "건")
            stMemberInfoReserve.fnSetText2("예약 " & RcUserLib.fnFormatComma(intReserve.ToString) & "건")
            stMemberInfoReserve.fnSetText3("완료 " & RcUserLib.fnFormatComma(intComplete.ToString) & "건")
            stMemberInfoReserve.fnSetText4("취소 " & RcUserLib.fnFormatComma(intCancel.ToString) & "건")
            stMemberInfoReserve.fnSetText5("부도 " & RcUserLib.fnFormatComma(intBad.ToString) & "건")

        Catch ex As Exception
            ' Errors are reported instead of rethrown, so the list may be left partly filled.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs even after an exception, so the list redraws and the cursor is restored.
            lvMemberInfoReserve.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub UpdateList_Member_Counsel()

        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Uses the same parameters as the reservation query but reads the counsel checkbox and
            ' date picker. The result also replaces dtData.
            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT", _
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), _
                                                New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), _
                                                New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                                New SqlParameter("@MemberKey", intMemberKey), _
                                                New SqlParameter("@StartDate", IIf(chkMemberInfoCounsel.Checked, dtpMemberInfoCounsel.fnGetStartDate, DBNull.Value)), _
                                                New SqlParameter("@EndDate", dtpMemberInfoCounsel.fnGetEndDate))

            lvMemberInfoCounsel.BeginUpdate()
            lvMemberInfoCounsel.Items.Clear()

            Dim intReserve As Integer = 0
            Dim intWorking As Integer = 0
            Dim intComplete As Integer = 0
            Dim intCancel As Integer = 0

            '상담정보조회
            If dtData.Rows.Count > 0 Then

                ' Counsel rows are ordered by registration date, newest first.
                For Each rowData As DataRow In dtData.Select("", "RegDate DESC")

                    Dim lvItem As ListViewItem

                    lvItem = lvMemberInfoCounsel.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False
                    lvItem.Tag = New RcCode("", rowData)

                    ' The status becomes the item's main text and colour. Both receipt statuses
                    ' show the same short label. Requests are coloured but counted nowhere. An
                    ' unlisted status leaves the text blank in the default colour.
                    Select Case rowData("CounselStatus").ToString
                        Case "요청"
                            lvItem.Text = "요청"
                            lvItem.ForeColor = Color.DodgerBlue
                        Case "접수", "접수완료"
                            lvItem.Text = "접수"
                            lvItem.ForeColor = Color.OrangeRed
                            intReserve += 1
                        Case "처리중"
                            lvItem.Text = "처리중"
                            lvItem.ForeColor = Color.MediumSeaGreen
                            intWorking += 1
                        Case "처리완료"
                            lvItem.Text = "처리완료"
                            lvItem.ForeColor = Color.Gray
                            intComplete += 1
                        Case "취소"
                            lvItem.Text = "취소"
                            lvItem.ForeColor = Color.Gray
                            intCancel += 1
                    End Select

                    '상담구분
                    lvItem.SubItems.Add(rowData("CounselDivName").ToString)

                    '상담매체
                    lvItem.SubItems.Add(rowData("CounselMethod").ToString)

                    '상담자
                    lvItem.SubItems.Add(rowData("CounselUserName").ToString)

                    '상담내용
                    lvItem.SubItems.Add(rowData("CounselContents").ToString)

                    '접수일자
                    lvItem.SubItems.Add(RcUserLib.fnFormatDate(CDate(rowData("RegDate"))))

                    '상담소요시간
                    If CInt(rowData("CounselMinute")) = 0 Then
                        lvItem.SubItems.Add("")
                    Else
                        lvItem.SubItems.Add(rowData("CounselMinute").ToString & "분")
                    End If

                    ' CompDate is read only for completed rows, so other rows never pass their
                    ' completion value to CDate.
                    If rowData("CounselStatus").ToString = "처리완료" Then
                        lvItem.SubItems.Add(RcUserLib.fnFormatDate(CDate(rowData("CompDate"))))
                    Else
                        lvItem.SubItems.Add("")
                    End If

                    ' A non-empty AttachImage value is shown as an "@" marker.
                    If rowData("AttachImage").ToString.Length > 0 Then
                        lvItem.SubItems.Add("@").ForeColor = Color.MediumSeaGreen
                    Else
                        lvItem.SubItems.Add("")
                    End If

                    ' Every branch from here adds one subitem, blank when not applicable, so the
                    ' trailing columns stay aligned.
                    If CBool(rowData("ImportantTF")) = True Then
                        lvItem.SubItems.Add("중요").ForeColor = Color.OrangeRed
                    Else
                        lvItem.SubItems.Add("")
                    End If

                    lvItem = Nothing

                Next

            End If

            ' Same summary layout as the reservation strip: the total first, then the four status
            ' tallies.
            stMemberInfoCounsel.fnClear()
            stMemberInfoCounsel.fnSetText1(dtData.Rows.Count & "건")
            stMemberInfoCounsel.fnSetText2("접수 " & RcUserLib.fnFormatComma(intReserve.ToString) & "건")
            stMemberInfoCounsel.fnSetText3("처리 " & RcUserLib.fnFormatComma(intWorking.ToString) & "건")
            stMemberInfoCounsel.fnSetText4("완료 " & RcUserLib.fnFormatComma(intComplete.ToString) & "건")
            stMemberInfoCounsel.fnSetText5("취소 " & RcUserLib.fnFormatComma(intCancel.ToString) & "건")

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMemberInfoCounsel.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub UpdateList_Member_Attend()
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor
            ' With the attendance checkbox off, year and month are both sent as 0. When on, the
            ' year comes from the picker's start date and the month from its end date.
            dtAttend = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT", _
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), _
                                                New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), _
                                                New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                                New SqlParameter("@MemberKey", intMemberKey), _
                                                New SqlParameter("@AttendYear", IIf(chkAttendTF.Checked, CDate(dtpAttendDate.fnGetStartDate).Year, 0)), _
                                                New SqlParameter("@AttendMonth", IIf(chkAttendTF.Checked, CDate(dtpAttendDate.fnGetEndDate).Month, 0)))

            '출석정보조회
            UpdateList_Member_Attend_View()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
