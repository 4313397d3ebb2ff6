' Fills the outgoing-reservation list view from the CS_MEMBER_RESERVE_SELECT procedure, called
' with @OutTF set to 1 and a date window from one day ago to six months ahead.
' UpdateList_OutReserve runs one pass over the rows. It reports progress through BackgroundWorker1
' as it goes, adds one colour-coded list item per reservation, and counts statuses. It then writes
' those counts to the stOutReserveList status strip. The query result lands in the class-level dt
' field, and the progress counters intWork and intWorkRate are class-level fields too.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports RiverControl

Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports TabOrder

Imports BarcodeLib


Partial Public Class ucReserveList
    Inherits RenriLia.uc00UserControl


#Region " FUNCTION UPDATE "
    Private Sub UpdateList_OutReserve()

        Try
            Me.Cursor = Cursors.WaitCursor
            ' The date window is relative to the current clock, so reservations that started more
            ' than a day ago drop out. The combo text and search keyword are passed through as
            ' typed.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ShopKey", VARS.VARS_SHOP_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@ReserveUserName", RcCode.fnGetComboTextValue(cboOutReserveUserName)),
                                            New SqlParameter("@StartDate", Now.AddDays(-1)),
                                            New SqlParameter("@EndDate", Now.AddMonths(6)),
                                            New SqlParameter("@SearchKeyword", txtOutSearchKeyword.Text),
                                            New SqlParameter("@OutTF", 1))


            ' BeginUpdate is matched by EndUpdate in the Finally block, so the list redraws even
            ' when a row throws.
            lvOutReserveList.BeginUpdate()
            lvOutReserveList.Items.Clear()

            ' These four counters feed the status strip. Rows whose status falls into Case Else
            ' are counted only in the total, so the total can exceed their sum.
            Dim intListItem As Integer = 0
            Dim intListItem_end As Integer = 0
            Dim intListItem_cancel As Integer = 0
            Dim intListItem_no As Integer = 0



            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    ' intWork is incremented per row and not reset in this method. With 200 rows,
                    ' row 3 gives 3 / 200 * 100 = 1.5. That is reported only if its floor, 1,
                    ' differs from ProgressBar1's current value. The last row is always reported.
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If


                    ' The image index comes from Gender: 1 gives 10, 0 gives 9, and any other
                    ' value gives 0.
                    With lvOutReserveList.Items.Add("", IIf(dr.Item("Gender") = 1, 10, IIf(dr.Item("Gender") = 0, 9, 0)))

                        ' Without this, the per-subitem ForeColor and BackColor values set below
                        ' would be ignored.
                        .UseItemStyleForSubItems = False

                        .Tag = New RcCode("", dr)
                        .Text = RcUserLib.fnFormatDate(dr.Item("ReserveDate"))

                        .SubItems.Add(RcUserLib.fnFormatWeekday(CDate(dr.Item("ReserveDate")))).ForeColor = RcUserLib.fnFormatWeekdayColor(CDate(dr.Item("ReserveDate")), False)


                        ' A start~end range is shown only when the end-time setting is on and the
                        ' end differs from the start. Otherwise only the start is shown.
                        If VARS_RESERVE.VARS_RESERVE_END_TIME_TF And dr.Item("ReserveDate") <> dr.Item("ReserveEnd") Then
                            .SubItems.Add(RcUserLib.fnFormatDateTime(CDate(dr.Item("ReserveDate")), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT) & "~" & RcUserLib.fnFormatDateTime(dr.Item("ReserveEnd"), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT))
                        Else
                            .SubItems.Add(RcUserLib.fnFormatDateTime(CDate(dr.Item("ReserveDate")), VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT))
                        End If

                        ' ReserveTypeBackColor is stored as an ARGB integer and converted back to
                        ' a colour.
                        .SubItems.Add(dr.Item("ReserveTypeName").ToString).BackColor = System.Drawing.Color.FromArgb(CInt(dr.Item("ReserveTypeBackColor")))
                        ' Pending statuses "예약중" and "요청" are split by time. A reservation dated
                        ' before now is displayed as "완료" in gray and counted in intListItem_end.
                        ' A future one keeps its text in green and counts in intListItem.
                        Select Case dr.Item("ReserveStatus").ToString
                            Case "예약중", "요청" '진행중
                                If dr.Item("ReserveDate") < Now Then
                                    .SubItems.Add("완료").ForeColor = System.Drawing.Color.Gray
                                    intListItem_end += 1
                                Else
                                    .SubItems.Add(dr.Item("ReserveStatus").ToString).ForeColor = System.Drawing.Color.MediumSeaGreen
                                    intListItem += 1
                                End If
                            Case "부도"
                                .SubItems.Add("부도", System.Drawing.Color.Gold, System.Drawing.Color.Black, .Font)
                                intListItem_no += 1
                            Case "취소"
                                .SubItems.Add("취소").ForeColor = System.Drawing.Color.OrangeRed
                                intListItem_cancel += 1
                            Case Else
                                .SubItems.Add(dr.Item("ReserveStatus").ToString)
                        End Select

                        .SubItems.Add(dr.Item("MemberNo").ToString)

                        ' A non-empty name goes through fnGetName and is grayed when MemberKey is
                        ' -1. An empty name shows "(모름)" in gray.
                        If dr.Item("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr.Item("MemberKey"), dr.Item("MemberName"))).ForeColor = IIf(dr.Item("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr.Item("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If

                        .SubItems.Add(dr.Item("NickName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr.Item("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                        .SubItems.Add(dr.Item("ReserveRoomName").ToString)
                        ' A reservation-specific product text takes precedence over the catalogue
                        ' ProductName when it is non-empty.
                        If dr.Item("ReserveProduct").ToString.Length > 0 Then
                            .SubItems.Add(dr.Item("ReserveProduct").ToString)
                        Else
                            .SubItems.Add(dr.Item("ProductName").ToString)
                        End If


                        .SubItems.Add(RcUserLib.fnFormatComma(dr.Item("ReserveProductPrice").ToString))


                        .SubItems.Add(RcUserLib.fnFormatComma(dr.Item("ReservePayPrice").ToString)).ForeColor = System.Drawing.Color.OrangeRed
                        .SubItems.Add(dr.Item("GuestCount").ToString)
                        .SubItems.Add(dr.Item("RequestMent").ToString)
                        .SubItems.Add(dr.Item("ReserveUserName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDateTime(dr.Item("RegDate"), "MM-dd HH:mm"))


                    End With



                Next
            End If

            ' The strip is cleared first, so leftover text from a previous load does not remain.
            ' The five slots hold the total and the four status counts.
            stOutReserveList.fnClear()
            stOutReserveList.fnSetText1(CStr(dt.Rows.Count) & "건")
            stOutReserveList.fnSetText2("예약 " & RcUserLib.fnFormatComma(intListItem.ToString) & "건")
            stOutReserveList.fnSetText3("완료 " & RcUserLib.fnFormatComma(intListItem_end.ToString) & "건")
            stOutReserveList.fnSetText4("취소 " & RcUserLib.fnFormatComma(intListItem_cancel.ToString) & "건")
            stOutReserveList.fnSetText5("부도 " & RcUserLib.fnFormatComma(intListItem_no.ToString) & "건")


        Catch ex As Exception
            ' Errors are reported but not rethrown, so a failed load leaves whatever items were
            ' added before the failure.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvOutReserveList.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub
#End Region

End Class
