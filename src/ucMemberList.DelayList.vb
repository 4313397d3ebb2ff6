' Loads the member payment delay and extension records for the keyword and date range in the
' search controls, and shows them in lvMemberDelay with one row per record. The rows come from a
' stored procedure into the shared table field dt. The loop then formats each row's cells and
' colours. It reports progress through BackgroundWorker1 and uses the shared counters intWork,
' intWorkMax and intWorkRate. When a search returns more than 2000 rows, the list can be cut to
' 1000 rows, depending on a user setting or a prompt.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports FluentFTP
Imports System.Security.Cryptography
Imports WMPLib
Imports System.Net.Mail
Imports KTPCBIZLib
Imports System.Runtime.InteropServices
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports RiverControl

Imports System.Net.NetworkInformation
Imports LGUBASEOPENAPILib
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class ucMemberList
    Inherits RenriLia.uc00UserControl

#Region "회원 선택에서 출력"
    ''' <summary>
    ''' 연기 목록
    ''' </summary>
    Private Sub UpdateList_Delay()
        Try
            ' The wait cursor and the list update lock are undone in the Finally block, so they
            ' are reset even when the query or formatting throws.
            Me.Cursor = Cursors.WaitCursor

            Dim sSearchKeyword As String = txtDelayKeyword.Text
            ' The seven parameters fill indices 0 to 6. The procedure filters by login user, by
            ' the all-member and all-group menu flags, by the date picker's start and end dates,
            ' and by the raw keyword text.
            Dim arrPara(6) As SqlClient.SqlParameter
            arrPara(0) = New SqlClient.SqlParameter("@UserKey", (VARS.VARS_LOGIN_USER_KEY))
            arrPara(1) = New SqlClient.SqlParameter("@AllMemberTF", (VARS_MENUUSE.VARS_ALL_MEMBER_TF)) '회원정보 > 조회 상품 전제/내꺼쓰기 설정에 따른 조회 설정
            arrPara(2) = New SqlClient.SqlParameter("@AllGroupTF", (VARS_MENUUSE.VARS_ALL_GROUP_TF)) '회원정보 > 조회 그룹 전체/내꺼쓰기 설정에 따른 조회 설정
            arrPara(3) = New SqlClient.SqlParameter("@LoginUserKey", (VARS.VARS_LOGIN_LOGINUSER_KEY))
            arrPara(4) = New SqlClient.SqlParameter("@StartDate", (dtpDelayDate.fnGetStartDate))
            arrPara(5) = New SqlClient.SqlParameter("@EndDate", (dtpDelayDate.fnGetEndDate))
            arrPara(6) = New SqlClient.SqlParameter("@SearchKeyword", (sSearchKeyword))
            dt = DBCONN.fnGetExecProcSelect(Nothing, "CS_MEMBER_PAYMENT_DELAY_SELECT_LIST", arrPara)

            ' BeginUpdate stops repainting while the whole list is cleared and refilled, and the
            ' matching EndUpdate is in Finally.
            lvMemberDelay.BeginUpdate()
            lvMemberDelay.Items.Clear()

            Dim sDelayName As String = ""
            Dim clrDelayTextColor As Color = Color.Black

            ' With at most 2000 rows every row is shown. With more rows, setting 0 asks the user
            ' whether to show only 1000, setting 1 always shows 1000, and any other value shows
            ' all rows.
            intWorkMax = dt.Rows.Count
            If dt.Rows.Count > 2000 Then
                If My.Settings.CONFIG_HEAVY_RESULT_OPTION = 0 Then
                    If ShowMsg("검색 결과가 너무 많습니다. 모든 데이터를 표시하면 느려질 수 있습니다." + vbCrLf + "일부 검색 결과만 표시할까요?", vbQuestion Or MsgBoxStyle.YesNo) = DialogResult.Yes Then intWorkMax = 1000
                ElseIf My.Settings.CONFIG_HEAVY_RESULT_OPTION = 1 Then
                    intWorkMax = 1000
                End If
            End If

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' The cap is checked before a row is added. For example, with 2500 rows and a
                    ' cap of 1000, rows 1 to 1000 are added, and then the 1001st pass shows the
                    ' notice and leaves the loop. This assumes intWork starts at zero, because it
                    ' is only counted up here.
                    If intWork = intWorkMax Then
                        If intWorkMax < dt.Rows.Count Then
                            Call ShowMsg("검색 결과가 너무 많아 1,000건만 표시하였습니다.", vbInformation)
                        End If
                        Exit For
                    End If

                    intWork += 1
                    ' The percentage is measured against the smaller of the cap and the row count,
                    ' so 250 of a 1000-row cap gives 25. A report is sent only when the
                    ' whole-number percent differs from the progress bar, or on the last row.
                    intWorkRate = intWork / Math.Min(intWorkMax, dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count() Or Not (Math.Floor(intWorkRate) = ProgressBar1.Value) Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' The item's image index depends on Gender: 1 and 0 get their own icons, and
                    ' any other value gets index 0.
                    With lvMemberDelay.Items.Add("", IIf(r.Item("Gender") = 1, 10, IIf(r.Item("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        ' The full DataRow is kept in the item's Tag, so later handlers can read
                        ' fields that have no visible column.
                        .Tag = New RcCode("", r)
                        .Text = r.Item("MemberNo").ToString '회원번호
                        If r.Item("MemberName").ToString.Length > 0 Then
                            ' A MemberKey of -1 shows the name in light gray. An empty MemberName
                            ' shows a gray placeholder instead.
                            .SubItems.Add(fnGetName(r.Item("MemberKey"), r.Item("MemberName"))).ForeColor = IIf(r.Item("MemberKey") = -1, Color.LightGray, Color.Black) '회원이름
                        ElseIf r.Item("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(r.Item("CallName").ToString) '호칭
                        .SubItems.Add(r.Item("NickName").ToString) '닉네임
                        ' GroupBackColor is read as a packed ARGB integer for the cell background.
                        .SubItems.Add(r.Item("GroupName").ToString).BackColor = Color.FromArgb(r.Item("GroupBackColor")) '그룹
                        Select Case r.Item("Gender") '성별
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select
                        .SubItems.Add(r.Item("AgeRangeName").ToString).ForeColor = Color.FromArgb(r.Item("AgeRangeTextColor")) '연령대

                        .SubItems.Add(fnFormatPhoneNumber(r.Item("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF)) '핸드폰번호
                        ' Product type codes 0 to 4 each get a coloured label. Any other code adds
                        ' no cell, which shifts the later columns left.
                        Select Case r.Item("ProductType")
                            Case 0
                                .SubItems.Add("판매").ForeColor = Color.MediumSeaGreen '상품이름 앞붙임말
                            Case 1
                                .SubItems.Add("기간").ForeColor = Color.DodgerBlue
                            Case 2
                                .SubItems.Add("쿠폰").ForeColor = Color.OrangeRed
                            Case 3
                                .SubItems.Add("시간").ForeColor = Color.MediumOrchid
                            Case 4
                                .SubItems.Add("대여").ForeColor = Color.DarkOrange
                        End Select
                        ' The prefix and colour are reset for every row, so an expired mark from
                        ' one row does not carry over to the next.
                        sDelayName = ""
                        clrDelayTextColor = Color.Black
                        Select Case r.Item("ProductType") '상품유형
                            Case 1 '기간제 상품 만기 알림 색
                                ' Today is rebuilt from a date-only string, so the time is
                                ' midnight, and a LimitDate equal to today does not count as
                                ' expired.
                                If CDate(r.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                                    sDelayName = "[만기] "
                                    clrDelayTextColor = Color.DarkGray
                                End If
                            Case 2 '쿠폰제 상품 만기 알림 색
                                ' A coupon product also counts as expired once RemainCount reaches
                                ' 0, even before its limit date.
                                If CDate(r.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Or r.Item("RemainCount") = 0 Then
                                    sDelayName = "[만기] "
                                    clrDelayTextColor = Color.DarkGray
                                End If
                            Case 3 '시간제 상품 만기 알림 색
                                If CDate(r.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Or r.Item("RemainTime") = 0 Then
                                    sDelayName = "[만기] "
                                    clrDelayTextColor = Color.DarkGray
                                End If
                        End Select
                        ' The product cell falls back in this order: the product name with any
                        ' expired prefix, then a point-payment label when PayMethod is 포인트, and
                        ' otherwise a deleted-product label.
                        If r.Item("ProductName").ToString.Length > 0 Then
                            .SubItems.Add(sDelayName + r.Item("ProductName").ToString).ForeColor = clrDelayTextColor
                        ElseIf r.Item("PayMethod").ToString = "포인트" Then
                            .SubItems.Add("포인트 결제").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("상품 정보 삭제됨").ForeColor = Color.OrangeRed
                        End If
                        If (CDate(r.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd"))) Then
                            .SubItems.Add(fnFormatDate(r.Item("LimitDate"))).ForeColor = Color.OrangeRed  '연기 전 만기일
                        Else
                            .SubItems.Add(fnFormatDate(r.Item("LimitDate")))
                        End If
                        ' A true DelayDiv marks a postponement, whose period shows the full start
                        ' date and a month-day end. Otherwise it is an extension, and its period
                        ' cell is left empty so the columns stay aligned.
                        If (r.Item("DelayDiv")) Then
                            .SubItems.Add("연기").ForeColor = Color.DodgerBlue '연기/연장 구분
                            .SubItems.Add(r.Item("DelayName").ToString) '연기 사유
                            .SubItems.Add(fnFormatDate(r.Item("DelayStartDate")) + "~" + fnFormatDateTime(r.Item("DelayEndDate"), "MM-dd")) '연기기간
                        Else
                            .SubItems.Add("연장").ForeColor = Color.OrangeRed '연기/연장 구분
                            .SubItems.Add(r.Item("DelayName").ToString)
                            .SubItems.Add("") '연기기간
                        End If
                        .SubItems.Add(r.Item("DelayDays").ToString + "일") '연기일수
                        .SubItems.Add(r.Item("EtcMemo").ToString) '특이사항
                        .SubItems.Add(fnFormatDate(r.Item("RegDate"))) '등록일
                    End With
                Next

            End If
        Catch ex As Exception
            ' Any failure is passed to fnErrorReport with the control's title. Rows already added
            ' stay in the list.
            Call fnErrorReport(Me.Text, ex)
        Finally
            lvMemberDelay.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

End Class
