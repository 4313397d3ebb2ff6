' Loads payment records for the date range chosen in dtpPaymentReDate through the
' CS_MEMBER_SELECT_LIST_WITHPAYRE procedure and fills lvStatusPaymentRe with one item per returned
' row. While it loops, it reports progress through BackgroundWorker1 and adds up the paid amounts.
' It then writes the number of distinct members and the payment total to stStatusPaymentRe. The
' shared fields dt, intWork, intWorkRate and intMemberKey carry state between this method and the
' rest of the class.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucStatusMember
    Inherits uc00UserControl

    ''' <summary>
    ''' Rebuilds the whole list on each call. Any exception goes to the error report, and the
    ''' Finally block always restores the cursor and list redrawing.
    ''' </summary>
    Private Sub UpdateList_PaymentRe()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result goes into the class field dt, which the footer count at the end reads
            ' again. The login user, the all-member and all-group flags, and the picker's start
            ' and end dates filter the rows.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_WITHPAYRE", _
                                  New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                  New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), _
                                  New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), _
                                  New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                  New SqlParameter("@SellStartDate", dtpPaymentReDate.fnGetStartDate), _
                                  New SqlParameter("@SellEndDate", dtpPaymentReDate.fnGetEndDate))


            ' BeginUpdate stops redrawing while items are cleared and added, and EndUpdate in the
            ' Finally block turns it back on.
            Me.lvStatusPaymentRe.BeginUpdate()
            Me.lvStatusPaymentRe.Items.Clear()

            Dim strPre As String = ""
            Dim clrPre As Color = Color.Black

            Dim lngTotalPrice As Long = 0

            ' With no rows the loop is skipped, but the footer is still written, showing 0 members
            ' and a total of 0.
            If dt.Rows.Count > 0 Then
                For Each rw As DataRow In dt.Rows
                    ' intWork is incremented here but never zeroed in this method, so the
                    ' percentage is only right if it starts at 0.
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    ' Progress is reported only when the whole percent changes or on the last row.
                    ' For example, row 3 of 8 gives 37.5, which is reported if ProgressBar1.Value
                    ' is not 37.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> Me.ProgressBar1.Value Then BackgroundWorker1.ReportProgress(CInt(intWorkRate))


                    ' The image index is 10 for Gender 1, 9 for Gender 0, and 0 for any other
                    ' value.
                    With Me.lvStatusPaymentRe.Items.Add("", IIf(rw("Gender") = 1, 10, IIf(rw("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False '각컬럼별 색을 사용하기 위해
                        .Tag = New RcCode("", rw)
                        .Text = rw("MemberNo").ToString
                        If rw("MemberName").ToString.Length > 0 Then
                            ' A MemberKey of -1 shows the name in light gray instead of black.
                            .SubItems.Add(FUNC_MEMBER.fnGetName(CInt(rw("MemberKey")), CStr(rw("MemberName")))).ForeColor = IIf(rw("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf rw("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(rw("CallName").ToString)
                        .SubItems.Add(rw("NickName").ToString)
                        .SubItems.Add(rw("GroupName").ToString).BackColor = Color.FromArgb(CInt(rw("GroupBackColor")))
                        Select Case CInt(rw("Gender"))
                            Case 1 : .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case 0 : .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case Else : .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select
                        .SubItems.Add(rw("AgeRangeName").ToString).ForeColor = Color.FromArgb(CInt(rw("AgeRangeTextColor")))
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(rw("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        ' A ProductType outside 0 to 4 adds no cell here, so every later value
                        ' lands one column earlier.
                        Select Case CInt(rw("ProductType"))
                            Case 0 : .SubItems.Add("판매").ForeColor = Color.MediumSeaGreen
                            Case 1 : .SubItems.Add("기간").ForeColor = Color.DodgerBlue
                            Case 2 : .SubItems.Add("쿠폰").ForeColor = Color.OrangeRed
                            Case 3 : .SubItems.Add("시간").ForeColor = Color.MediumOrchid
                            Case 4 : .SubItems.Add("대여").ForeColor = Color.DarkOrange
                        End Select

                        ' The prefix and color are reset for each row so that one row's state does
                        ' not carry over to the next.
                        strPre = ""
                        clrPre = Color.Black
                        Select Case CInt(rw("ProductType"))
                            Case 1
                                ' LimitDate is compared with today at midnight, so a limit equal
                                ' to today still counts as not expired.
                                If CDate(rw("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then strPre = "[만기] " : clrPre = Color.DarkGray
                            Case 2
                                ' A coupon is expired either after its LimitDate or when
                                ' RemainCount reaches 0.
                                If CDate(rw("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Or rw("RemainCount") = 0 Then strPre = "[만기] " : clrPre = Color.DarkGray
                            Case 3 : If CDate(rw("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Or rw("RemainTime") = 0 Then strPre = "[만기] " : clrPre = Color.DarkGray
                            Case 4
                                ' Returned is checked first, so a returned rental is never marked
                                ' overdue.
                                If rw("ReturnTF") = 1 Then
                                    strPre = "[반납] " : clrPre = Color.DarkGray
                                ElseIf CDate(rw("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) And rw("ReturnTF") = 0 Then
                                    strPre = "[연체] " : clrPre = Color.OrangeRed
                                End If
                        End Select
                        ' With no product name, the row is labeled as a point payment when
                        ' PayMethod matches, and otherwise as a deleted product.
                        If rw("ProductName").ToString.Length > 0 Then
                            .SubItems.Add(strPre & rw("ProductName").ToString).ForeColor = clrPre
                        ElseIf rw("PayMethod").ToString = "포인트" Then
                            .SubItems.Add("포인트 결제").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("상품 정보 삭제됨").ForeColor = Color.OrangeRed
                        End If

                        ' Both payment menu flags must be true. Otherwise the price cell is empty
                        ' and lngTotalPrice stays at 0.
                        If VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF = False Or VARS_MENUUSE.VARS_MENU_PAYMENT_TF = False Then
                            .SubItems.Add("") '결제금액 : 권한이 없으면 안담는당.
                        Else
                            .SubItems.Add(RcUserLib.fnFormatComma(rw("PayPrice").ToString)) '결제금액
                            lngTotalPrice += rw("PayPrice")
                        End If

                        ' Empty cells keep the later columns aligned for sale items.
                        If CInt(rw("ProductType")) = 0 Then '판매의 경우엔 기간(만기일), 회수(남은회수)는 의미가 없슴.
                            .SubItems.Add("") '기간 : 만기일
                            .SubItems.Add("") '회수 : 남은 횟수
                            .SubItems.Add("") '시간 : 남은사간
                        Else
                            ' A LimitDate that has passed is drawn in orange-red.
                            If CDate(rw("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                                .SubItems.Add(RcUserLib.fnFormatDate(CDate(rw("LimitDate")))).ForeColor = Color.OrangeRed
                            Else
                                .SubItems.Add(RcUserLib.fnFormatDate(CDate(rw("LimitDate"))))
                            End If

                            If CInt(rw("ProductType")) = 2 Then
                                .SubItems.Add(rw("RemainCount").ToString & "회") '회수 : 남은 횟수
                                .SubItems.Add("") '시간 : 남은사간
                            ElseIf CInt(rw("ProductType")) = 3 Then
                                .SubItems.Add("") '회수 : 남은 횟수 
                                ' LimitMinuteTF chooses whether RemainTime is labeled in minutes
                                ' or in hours.
                                If CBool(rw("LimitMinuteTF")) = True Then
                                    .SubItems.Add(rw("RemainTime").ToString & "분") '시간 : 남은사간
                                Else
                                    .SubItems.Add(rw("RemainTime").ToString & "시간") '시간 : 남은사간
                                End If
                            Else
                                .SubItems.Add("") '회수 : 남은 횟수 
                                .SubItems.Add("") '시간 : 남은사간
                            End If
                        End If

                        .SubItems.Add(rw("UserName").ToString) '결제자
                        .SubItems.Add(RcUserLib.fnFormatDate(CDate(rw("SellDate")))) '결제일
                        ' When CashCreditTF is true the refund-date cell is left blank. Otherwise
                        ' it shows PayDate.
                        If CBool(rw("CashCreditTF")) Then
                            .SubItems.Add("") '회원권 환불
                        Else
                            .SubItems.Add(RcUserLib.fnFormatDate(rw("PayDate").ToString)) '환불일 : 해피콜
                        End If

                        ' Every row whose MemberKey matches intMemberKey is selected, which keeps
                        ' the current member highlighted after a reload.
                        If intMemberKey = CInt(rw("MemberKey")) Then .Selected = True
                    End With
                Next rw
            End If

            ' The footer is cleared before both texts are rewritten. The member count comes from a
            ' distinct-MemberKey copy of dt, so a member with several payments counts once.
            Me.stStatusPaymentRe.fnClear()
            ' The count is the number of distinct members among the returned rows.
            Me.stStatusPaymentRe.fnSetText1("회원 " & RcUserLib.fnFormatComma(CStr(dt.DefaultView.ToTable(True, "MemberKey").Rows.Count)) & "명")
            ' The total is the sum of PayPrice over the rows. For example, two rows of 10000 and
            ' 25000 give 35000.
            Me.stStatusPaymentRe.fnSetText2("합계 " & RcUserLib.fnFormatComma(CStr(lngTotalPrice)) & "원")

        Catch ex As Exception
            ' The control's Text is passed along with the exception so that the report shows where
            ' the error came from.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.lvStatusPaymentRe.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub


End Class
