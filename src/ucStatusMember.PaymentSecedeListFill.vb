' Loads one month's payments of withdrawn members from the main database and shows them in the
' payment-secede list view, one row per payment, then writes the distinct member count and price
' total into the status strip. The stored procedure gets the login keys, the all-member and
' all-group menu flags, and the year and month of the date picker's start date. The method shares
' the form's dt table, the intWork/intWorkRate progress counters, BackgroundWorker1 and
' intMemberKey with the rest of the partial class.
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucStatusMember
    Inherits uc00UserControl

#Region " 회원 - 탈퇴회원 "
    ''' <summary>
    ''' Rebuilds the list from scratch on every call, and any exception is passed to fnErrorReport
    ''' instead of being rethrown.
    ''' </summary>
    Private Sub UpdateList_PaymentSecede()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result table goes into the shared dt field, so the distinct-member count further
            ' down reads this same table.
            dt = DBCONN.fnGetExecProcSelect(
                DBCONN.SV_MAIN,
                "CS_MEMBER_SELECT_LIST_SECEDE4",
                {
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                    New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                    New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                    New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                    New SqlParameter("@EndDateYear", CDate(dtpPaymentSecedeDate.fnGetStartDate).Year),
                    New SqlParameter("@EndDateMonth", CDate(dtpPaymentSecedeDate.fnGetStartDate).Month)
                    }
                )

            ' BeginUpdate here is matched by EndUpdate in Finally, so the list repaints once at
            ' the end and still recovers after an error.
            lvStatusPaymentSecede.BeginUpdate()
            lvStatusPaymentSecede.Items.Clear()

            Dim strDeleteTF As String = ""
            Dim clDeleteColor As Color = Color.Black
            ' The total counts only the prices that are actually shown; rows whose price column is
            ' blanked by menu permissions add nothing.
            Dim TotalPrice As Long = 0

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1
                    intWorkRate = intWork / dt.Rows.Count * 100
                    ' A progress report is sent only on the last row or when the whole-number
                    ' percentage no longer matches the bar, so rows that leave the percentage
                    ' unchanged send no report.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' The image index comes from Gender: 1 gives image 10, 0 gives image 9, and
                    ' any other value gives image 0.
                    With lvStatusPaymentSecede.Items.Add("",
                                        IIf(dr("Gender") = 1, 10,
                                            IIf(dr("Gender") = 0, 9, 0)))
                        ' Turned off so the per-column fore and back colours set below are used
                        ' instead of the row's style.
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        .Text = dr("MemberNo").ToString()
                        ' Both branches add exactly one name column, so the following columns keep
                        ' their positions; a MemberKey of -1 draws the name in light gray.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor =
                                                            IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))

                        Select Case CInt(dr("Gender"))
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select
                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                        Select Case CInt(dr("ProductType"))
                            Case 0
                                .SubItems.Add("판매").ForeColor = Color.MediumSeaGreen
                            Case 1
                                .SubItems.Add("기간").ForeColor = Color.DodgerBlue
                            Case 2
                                .SubItems.Add("쿠폰").ForeColor = Color.OrangeRed
                            Case 3
                                .SubItems.Add("시간").ForeColor = Color.MediumOrchid
                            Case 4
                                .SubItems.Add("대여").ForeColor = Color.DarkOrange
                        End Select

                        ' The prefix and colour are reset for every row so that a status from the
                        ' previous row never carries over.
                        strDeleteTF = ""
                        clDeleteColor = Color.Black
                        Select Case CInt(dr("ProductType"))
                            Case 1  '기간권
                                ' Today's date is round-tripped through "yyyy-MM-dd" to drop the
                                ' time of day, so a limit date of today is not yet expired, while
                                ' yesterday's is.
                                If CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                                    strDeleteTF = "[만기] "
                                    clDeleteColor = Color.DarkGray
                                End If
                            Case 2  '시간횟수권
                                ' Count-based passes also count as expired once RemainCount
                                ' reaches 0, even when the limit date is still in the future.
                                If (CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd"))) _
                                    Or (dr("RemainCount") = 0) Then
                                    strDeleteTF = "[만기] "
                                    clDeleteColor = Color.DarkGray
                                End If
                            Case 3  '시간권
                                If (CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd"))) _
                                    Or (dr("RemainTime") = 0) Then
                                    strDeleteTF = "[만기] "
                                    clDeleteColor = Color.DarkGray
                                End If
                            Case 4  '대여권
                                ' For rentals a return wins over lateness: a returned item shows
                                ' [반납] even when it is past its limit date, and only unreturned
                                ' items past the date show [연체].
                                If dr("ReturnTF") = 1 Then
                                    strDeleteTF = "[반납] "
                                    clDeleteColor = Color.DarkGray
                                ElseIf (CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd"))) _
                                        And (dr("ReturnTF") = 0) Then
                                    strDeleteTF = "[연체] "
                                    clDeleteColor = Color.OrangeRed
                                End If
                            Case Else
                        End Select

                        ' With no product name, a payment method of "포인트" is labelled as a point
                        ' payment; every other case is marked as deleted product information.
                        If dr("ProductName").ToString.Length > 0 Then
                            .SubItems.Add(strDeleteTF + dr("ProductName").ToString).ForeColor = clDeleteColor
                        Else
                            If dr("PayMethod").ToString = "포인트" Then
                                .SubItems.Add("포인트 결제").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("상품 정보 삭제됨").ForeColor = Color.OrangeRed
                            End If
                        End If

                        ' The price column is blank if either the member-payment or the payment
                        ' menu flag is 0, but the column is still added so that later columns line
                        ' up.
                        If VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF = 0 _
                                    Or VARS_MENUUSE.VARS_MENU_PAYMENT_TF = 0 Then
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString))
                            TotalPrice += dr("PayPrice")
                        End If

                        ' Sale products (type 0) have no limit or balance, so all three
                        ' limit-date, remaining-count and remaining-time columns are left empty.
                        If CInt(dr("ProductType")) = 0 Then
                            .SubItems.Add("")
                            .SubItems.Add("")
                            .SubItems.Add("")
                        Else
                            ' A past limit date is drawn in orange-red, using the same comparison
                            ' against today's date as the expiry prefix above.
                            If CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                                .SubItems.Add(RcUserLib.fnFormatDate(CDate(dr("LimitDate")))).ForeColor = Color.OrangeRed
                            Else
                                .SubItems.Add(RcUserLib.fnFormatDate(CDate(dr("LimitDate"))))
                            End If

                            ' Type 2 fills only the count column and type 3 only the time column;
                            ' every other type leaves both empty, so there are always two columns
                            ' here.
                            If CInt(dr("ProductType")) = 2 Then
                                .SubItems.Add(dr("RemainCount").ToString + "회")
                                .SubItems.Add("")
                            ElseIf CInt(dr("ProductType")) = 3 Then
                                .SubItems.Add("")
                                ' LimitMinuteTF decides the unit: RemainTime 90 is shown as "90분"
                                ' when it is set and "90시간" when it is not.
                                If dr("LimitMinuteTF") Then
                                    .SubItems.Add(dr("RemainTime").ToString + "분")
                                Else
                                    .SubItems.Add(dr("RemainTime").ToString + "시간")
                                End If

                            Else
                                .SubItems.Add("")
                                .SubItems.Add("")
                            End If
                        End If

                        .SubItems.Add(dr("UserName").ToString)
                        .SubItems.Add(RcUserLib.fnFormatDate(CDate(dr("SellDate"))))
                        ' The pay-date column stays empty when CashCreditTF is true and otherwise
                        ' shows the formatted PayDate.
                        If dr("CashCreditTF") Then
                            .SubItems.Add("")
                        Else
                            .SubItems.Add(RcUserLib.fnFormatDate(dr("PayDate").ToString))
                        End If

                        ' Reselects the row or rows of the member held in intMemberKey, so that
                        ' member stays highlighted after the refresh.
                        If intMemberKey = CInt(dr("MemberKey")) Then .Selected = True
                    End With
                Next
            End If

            stStatusPaymentSecede.fnClear()
            ' The count is the number of distinct members among the returned rows.
            stStatusPaymentSecede.fnSetText1("회원 " + RcUserLib.fnFormatComma(dt.DefaultView.ToTable(True, "MemberKey").Rows.Count) + "명")
            ' The total uses the sum built in the loop, so with permissions off the label reads 0원
            ' even when rows are listed.
            stStatusPaymentSecede.fnSetText2("합계 " + RcUserLib.fnFormatComma(TotalPrice) + "원")

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs whether or not loading failed, ending the batch update and restoring the cursor
            ' set at the start.
            lvStatusPaymentSecede.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
