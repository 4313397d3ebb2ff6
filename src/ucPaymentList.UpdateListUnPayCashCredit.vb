' Fills the unpaid-balance tab and the cash/card payment tab of ucPaymentList from stored
' procedures. Each tab has a detail ListView and a per-product summary ListView. Both methods take
' the same path: they read the filter controls and the login and menu settings, run a detail query
' into the shared dt field, and rebuild the detail list row by row while reporting progress
' through BackgroundWorker1. They then run a second query with the same filters into dt and
' rebuild the summary list with a bold header row, one row per product and a total row. Each list
' is wrapped in BeginUpdate/EndUpdate, with EndUpdate and the cursor reset in Finally so they also
' run after an error, which goes to fnErrorReport.
Imports RiverControl

Partial Public Class ucPaymentList
    Inherits RenriLia.uc00UserControl

#Region "미수금"

#Region "미수금 리스트 업데이트"
    ''' <summary>
    ''' Rebuilds the unpaid list and its per-product summary from the product/group combo, the
    ''' member-group combo and the search box. Both queries get identical parameters, so the two
    ''' lists are filtered alike on this side.
    ''' </summary>
    Private Sub UpdateList_UnPay()
        Try
            ' The wait cursor is restored in Finally, so an exception cannot leave it showing.
            Cursor = Cursors.WaitCursor

            Dim intGroupKey As Integer = 0                                  '그룹 키
            Dim intProductKey As Integer = 0                                '품목 키
            ' The selected combo item carries a PType code: "P" sends its key as a product filter
            ' and "G" sends it as a group filter, leaving the other key 0. For any other PType
            ' both keys stay 0. Example: a group item with key 7 gives @GroupKey 7 and @ProductKey
            ' 0.
            If cboProductUnPay.fnGetSelectedRcCode.fnCode("PType") = "P" Then                'PType => P:품목, G: 그룹
                intGroupKey = 0
                intProductKey = cboProductUnPay.fnGetSelectedKey
            ElseIf cboProductUnPay.fnGetSelectedRcCode.fnCode("PType") = "G" Then
                intGroupKey = cboProductUnPay.fnGetSelectedKey
                intProductKey = 0
            End If

            ' The result replaces the class-level dt, and the summary query below replaces it
            ' again, so after this method returns dt holds the summary rows, not these.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_UNPAY",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),                                       '사업자키
                                                New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),                                               '로그인 유저 키
                                                New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupUnPay)),                    '회원그룹키
                                                New SqlClient.SqlParameter("@GroupKey", intGroupKey),                                                   '그룹키
                                                New SqlClient.SqlParameter("@ProductKey", intProductKey),                                               '품목 키
                                                New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text))                                    '검색필드

            ' BeginUpdate suppresses repainting while items are cleared and re-added. The matching
            ' EndUpdate is in Finally, so the list repaints even if filling fails halfway.
            lvPaymentUnPay.BeginUpdate()                                                                                                                '리스트 업데이트 시작
            lvPaymentUnPay.Items.Clear()                                                                                                               '리스트 초기화

            ' With no rows the list stays empty and no progress is reported.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' intWork is a class field that this method increments but does not reset, so
                    ' the percentage assumes it was 0 before the call. Example: with 200 rows, row
                    ' 1 gives 0.5, whose floor 0 matches a bar value of 0, so nothing is sent. Row
                    ' 2 gives 2 / 200 * 100 = 1, which differs, so 1 is reported.
                    intWork += 1                                                                                '백그라운드 프로그레스 바
                    intWorkRate = intWork / dt.Rows.Count * 100
                    ' A report is sent only when the whole-number percent differs from the bar's
                    ' current value, or on the final row. This avoids one report per row on large
                    ' results while still reporting the last row.
                    If intWork = dt.Rows.Count Or Not (Math.Floor(intWorkRate) = ProgressBar1.Value) Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If
                    ' Each row becomes an item with image index 0, and sub-items are appended in
                    ' column order. Every branch below adds exactly one sub-item per column, which
                    ' keeps later values under the right headers.
                    With lvPaymentUnPay.Items.Add("", 0)
                        ' Turning off UseItemStyleForSubItems is what lets the per-sub-item
                        ' ForeColor settings below take effect.
                        .UseItemStyleForSubItems = False                                                        '서브 아이템 포맷 변경
                        ' The Tag is an RcCode built from the entire DataRow, not just the
                        ' displayed columns.
                        .Tag = New RcCode("", dr)                                                               '전체 열 태그에 저장
                        .Text = dr("MemberNo").ToString                                                         '회원번호

                        ' The two branches cover every length, so exactly one name sub-item is
                        ' added. A non-empty name goes through FUNC_MEMBER.fnGetName with the
                        ' member key and is drawn light gray when MemberKey is -1, black
                        ' otherwise. An empty name shows "(unknown)" in gray.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)                                                      '회원명
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("NickName").ToString)                                                  '닉네임
                        ' Mobile1 is shown when present, otherwise Mobile2, both formatted with
                        ' the list masking setting. If both are empty, the empty Mobile2 is still
                        ' formatted and added, keeping the column count.
                        If dr("Mobile1").ToString.Length > 0 Then                                               '전화번호1
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        Else
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))        '전화번호2
                        End If

                        ' Types 1 to 3 map to period, coupon and time labels, 4 maps to rental or
                        ' returned by ReturnTF, and 0 or 99 map to a sale label. For any other
                        ' value no sub-item is added, so every later value in that row appears one
                        ' column to the left.
                        Select Case CInt(dr("ProductType"))                                                       '상품 타입
                            Case 1                                                                              '기간
                                .SubItems.Add("기간").ForeColor = Color.DodgerBlue
                            Case 2                                                                              '쿠폰
                                .SubItems.Add("쿠폰").ForeColor = Color.OrangeRed
                            Case 3                                                                              '시간
                                .SubItems.Add("시간").ForeColor = Color.MediumOrchid
                            Case 4                                                                              '대여
                                ' ReturnTF is compared late-bound with 1. Any other number shows
                                ' the item as still rented.
                                If dr("ReturnTF") = 1 Then                                                      '반납된 상품이면
                                    .SubItems.Add("반납").ForeColor = Color.DarkOrange
                                Else
                                    .SubItems.Add("대여").ForeColor = Color.DarkOrange
                                End If
                            Case 0, 99                                                                          '변동금
                                .SubItems.Add("판매").ForeColor = Color.MediumSeaGreen
                        End Select

                        ' The product column is decided in order. A non-empty ProductName is shown
                        ' as is, in orchid when ProductKey is not positive. An empty name with
                        ' PayMethod "포인트" shows a point-payment label whatever the key. An empty
                        ' name with a positive key shows "product info deleted". Anything else
                        ' shows "simple sale registration". Example: an empty name, card payment
                        ' and key 12 give the deleted label.
                        If dr("ProductName").ToString.Length > 0 Then                                           '품목 정보 있으면
                            If dr("ProductKey") > 0 Then                                                        '품목 키가 있으면
                                .SubItems.Add(dr("ProductName").ToString)                                       '품목명
                            Else
                                .SubItems.Add(dr("ProductName").ToString).ForeColor = Color.MediumOrchid
                            End If
                        ElseIf dr("PayMethod").ToString = "포인트" Then                                         '포인트 결제 이면
                            .SubItems.Add("포인트 결제").ForeColor = Color.MediumSeaGreen
                        ElseIf dr("ProductKey") > 0 Then                                                        '품목 정보가 없으면
                            .SubItems.Add("상품 정보 삭제됨").ForeColor = Color.OrangeRed
                        Else
                            .SubItems.Add("단순 매출 등록").ForeColor = Color.MediumOrchid
                        End If
                        ' The count and the three amounts are passed to fnFormatComma as text.
                        ' Sale is green and unpaid is blue, while the paid amount keeps the
                        ' default color in this list.
                        .SubItems.Add(dr("PayCount").ToString)                                                  '횟수
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("SalePrice").ToString)).ForeColor = Color.MediumSeaGreen           '판매금액
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("UnPayPrice").ToString)).ForeColor = Color.DodgerBlue              '미납금액
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString))                         '납부금액
                        ' Only this list has a payment-method column. Cash, card and bank transfer
                        ' get fixed colors, and any other method text is shown as returned, in
                        ' violet.
                        Select Case dr("PayMethod").ToString
                            Case "현금"
                                .SubItems.Add("현금").ForeColor = Color.MediumSeaGreen
                            Case "카드"
                                .SubItems.Add("카드").ForeColor = Color.OrangeRed
                            Case "무통장"
                                .SubItems.Add("무통장").ForeColor = Color.DodgerBlue
                            Case Else
                                .SubItems.Add(dr("PayMethod").ToString).ForeColor = Color.Violet
                        End Select
                        ' The row ends with sale date and memo. The cash/card list orders its last
                        ' columns differently, so code reading sub-items by index must match the
                        ' specific list.
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("SellDate")))                                   '판매일
                        .SubItems.Add(dr("EtcMemo").ToString)                                                   '메모

                    End With

                Next
            End If

            ' The summary query takes the same eight parameters as the detail query. It replaces
            ' dt with rows carrying ProductName, PayCount and UnPayPrice, one item each below.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_UNPAY_PRODUCT",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),                                       '사업자키
                                                New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),                                               '로그인 유저 키
                                                New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupUnPay)),                    '회원그룹키
                                                New SqlClient.SqlParameter("@GroupKey", intGroupKey),                                         '그룹키
                                                New SqlClient.SqlParameter("@ProductKey", intProductKey),                                               '품목 키
                                                New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text))                                    '검색필드


            ' The summary list is cleared and rebuilt under its own BeginUpdate, and its EndUpdate
            ' is also in Finally.
            lvPaymentUnPayStatus.BeginUpdate()                                                                                                          '리스트 업데이트 시작
            lvPaymentUnPayStatus.Items.Clear()                                                                                                         '리스트 초기화

            ' The header row uses image index 3 and gets two empty yellow sub-items, so the
            ' highlight covers the same three columns the data rows fill. Unlike the data and
            ' total rows, it is given no Tag.
            With lvPaymentUnPayStatus.Items.Add("", 3)
                .UseItemStyleForSubItems = False                                                                                                        '서브 아이템 포맷 변경
                .Text = "상품별 통계"                                                                                                                '통계 라벨
                .BackColor = Color.LightYellow                                                                                                          '배경색 변경
                ' A new Font is built from the item's current name and size because a Font's style
                ' cannot be changed in place.
                .Font = New Font(.Font.Name, .Font.Size, FontStyle.Bold)                                                                                '폰트 굵게
                .SubItems.Add("").BackColor = Color.LightYellow                                                                                         '배경색 변경
                .SubItems.Add("").BackColor = Color.LightYellow                                                                                         '배경색 변경
            End With

            ' The count total is an Integer and the amount total a Long, so summed amounts have
            ' more room than a 32-bit total. Example: product rows (3, 50000) and (2, 20000) give
            ' a total row of 5 and 70000 before comma formatting.
            Dim intCntWork As Integer = 0
            Dim lngPriceWork As Long = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvPaymentUnPayStatus.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        .Text = dr("ProductName").ToString
                        .SubItems.Add(dr("PayCount").ToString)
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("UnPayPrice").ToString))
                        ' These sums feed only the total row; each product row shows its own
                        ' values unchanged.
                        intCntWork += dr("PayCount")
                        lngPriceWork += dr("UnPayPrice")
                    End With
                Next
                ' The total row is added only when the summary returned rows, so an empty result
                ' leaves the header row alone. Its Tag is an RcCode built without a row.
                With lvPaymentUnPayStatus.Items.Add("", 0)
                    .UseItemStyleForSubItems = False
                    .Tag = New RcCode("")
                    .Text = "합계"
                    .SubItems.Add(RcUserLib.fnFormatComma(intCntWork.ToString))
                    .SubItems.Add(RcUserLib.fnFormatComma(lngPriceWork.ToString))
                End With
            End If

        Catch ex As Exception
            ' An exception from either query or from reading a column stops filling at that point,
            ' leaving the lists partly built. It is passed to fnErrorReport with the control's
            ' Text.
            fnErrorReport(Text, ex)
        Finally
            ' Both lists are ended and the cursor restored whether the method finished or failed.
            lvPaymentUnPayStatus.EndUpdate()                                                                                                                '리스트 업데이트 종료
            lvPaymentUnPay.EndUpdate()                                                                                                                '리스트 업데이트 종료
            Cursor = Cursors.Default
        End Try
    End Sub
#End Region


#End Region

#Region "카드/현금 납부 내역 리스트 업데이트"
    Private Sub UpdateList_CashCredit()
        Try
            Cursor = Cursors.WaitCursor

            ' The result replaces the shared dt, which the summary query below replaces again.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),                                       '사업자키
                                                New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),                                               '로그인 유저 키
                                                New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameCashCredit)),
                                                New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupCashCredit)),                    '회원그룹키
                                                New SqlClient.SqlParameter("@CashCreditTF", 1))


            ' Repainting is suppressed until the EndUpdate in Finally, as in the unpaid list.
            lvPaymentCashCredit.BeginUpdate()                                                                                                                '리스트 업데이트 시작
            lvPaymentCashCredit.Items.Clear()                                                                                                               '리스트 초기화

            ' Progress reporting follows the same rule as the unpaid list and uses the same
            ' intWork and intWorkRate fields, which this method also does not reset.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1                                                                                '백그라운드 프로그레스 바
                    intWorkRate = intWork / dt.Rows.Count * 100
                    If intWork = dt.Rows.Count Or Not (Math.Floor(intWorkRate) = ProgressBar1.Value) Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If
                    ' Each row becomes one item with image index 0 and its sub-items appended in
                    ' column order.
                    With lvPaymentCashCredit.Items.Add("", 0)
                        .UseItemStyleForSubItems = False                                                        '서브 아이템 포맷 변경
                        .Tag = New RcCode("", dr)                                                               '전체 열 태그에 저장
                        .Text = dr("MemberNo").ToString                                                         '회원번호

                        ' The member name, nickname and phone columns follow the same rules as the
                        ' unpaid list, including the gray "(unknown)" for an empty name and the
                        ' Mobile2 fallback.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)                                                      '회원명
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("NickName").ToString)                                                  '닉네임
                        If dr("Mobile1").ToString.Length > 0 Then                                               '전화번호1
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        Else
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))        '전화번호2
                        End If

                        ' ProductType maps to labels exactly as in the unpaid list. An unlisted
                        ' type adds no sub-item and shifts the rest of the row one column left.
                        Select Case CInt(dr("ProductType"))                                                       '상품 타입
                            Case 1                                                                              '기간
                                .SubItems.Add("기간").ForeColor = Color.DodgerBlue
                            Case 2                                                                              '쿠폰
                                .SubItems.Add("쿠폰").ForeColor = Color.OrangeRed
                            Case 3                                                                              '시간
                                .SubItems.Add("시간").ForeColor = Color.MediumOrchid
                            Case 4                                                                              '대여
                                If dr("ReturnTF") = 1 Then                                                      '반납된 상품이면
                                    .SubItems.Add("반납").ForeColor = Color.DarkOrange
                                Else
                                    .SubItems.Add("대여").ForeColor = Color.DarkOrange
                                End If
                            Case 0, 99                                                                          '변동금
                                .SubItems.Add("판매").ForeColor = Color.MediumSeaGreen
                        End Select

                        ' The product column uses the same four-way decision: the name, then the
                        ' point-payment label, then the deleted label for a positive key, then the
                        ' simple-sale label.
                        If dr("ProductName").ToString.Length > 0 Then                                           '품목 정보 있으면
                            If dr("ProductKey") > 0 Then                                                        '품목 키가 있으면
                                .SubItems.Add(dr("ProductName").ToString)                                       '품목명
                            Else
                                .SubItems.Add(dr("ProductName").ToString).ForeColor = Color.MediumOrchid
                            End If
                        ElseIf dr("PayMethod").ToString = "포인트" Then                                         '포인트 결제 이면
                            .SubItems.Add("포인트 결제").ForeColor = Color.MediumSeaGreen
                        ElseIf dr("ProductKey") > 0 Then                                                        '품목 정보가 없으면
                            .SubItems.Add("상품 정보 삭제됨").ForeColor = Color.OrangeRed
                        Else
                            .SubItems.Add("단순 매출 등록").ForeColor = Color.MediumOrchid
                        End If
                        .SubItems.Add(dr("PayCount").ToString)                                                  '횟수
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("SalePrice").ToString)).ForeColor = Color.MediumSeaGreen           '판매금액
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("UnPayPrice").ToString)).ForeColor = Color.DodgerBlue              '미납금액
                        ' Here the paid amount is drawn in orange-red and there is no
                        ' payment-method column. After date and memo comes PaymentUserName, the
                        ' user who processed the payment.
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString)).ForeColor = Color.OrangeRed                 '납부금액
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("SellDate")))                                   '판매일
                        .SubItems.Add(dr("EtcMemo").ToString)                                                   '메모
                        .SubItems.Add(dr("PaymentUserName").ToString)                                           '결제 처리자

                    End With

                Next
            End If

            ' This summary sums PayPrice, not UnPayPrice, and takes the same filters as the list
            ' above.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_PRODUCT",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),                                       '사업자키
                                                New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),                                               '로그인 유저 키
                                                New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameCashCredit)),
                                                New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupCashCredit)),                    '회원그룹키
                                                New SqlClient.SqlParameter("@CashCreditTF", 1))

            ' The summary list is cleared and rebuilt under BeginUpdate, ended in Finally together
            ' with the detail list.
            lvPaymentCashCreditStatus.BeginUpdate()                                                                                                          '리스트 업데이트 시작
            lvPaymentCashCreditStatus.Items.Clear()                                                                                                         '리스트 초기화

            ' The header row matches the unpaid summary's: image index 3, bold, two empty yellow
            ' sub-items and no Tag.
            With lvPaymentCashCreditStatus.Items.Add("", 3)
                .UseItemStyleForSubItems = False                                                                                                        '서브 아이템 포맷 변경
                .Text = "상품별 통계"                                                                                                                '통계 라벨
                .BackColor = Color.LightYellow                                                                                                          '배경색 변경
                .Font = New Font(.Font.Name, .Font.Size, FontStyle.Bold)                                                                                '폰트 굵게
                .SubItems.Add("").BackColor = Color.LightYellow                                                                                         '배경색 변경
                .SubItems.Add("").BackColor = Color.LightYellow                                                                                         '배경색 변경
            End With

            ' The count total is an Integer and the amount total a Long. Example: product rows
            ' with PayCount 4 and 1 and PayPrice 120000 and 30000 give a total row of 5 and
            ' 150000.
            Dim intCntWork As Integer = 0
            Dim lngPriceWork As Long = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvPaymentCashCreditStatus.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        .Text = dr("ProductName").ToString
                        .SubItems.Add(dr("PayCount").ToString)
                        .SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString))
                        intCntWork += dr("PayCount")
                        lngPriceWork += dr("PayPrice")
                    End With
                Next
                ' The total row appears only when the summary returned at least one row. Its Tag
                ' is an RcCode built without a row.
                With lvPaymentCashCreditStatus.Items.Add("", 0)
                    .UseItemStyleForSubItems = False
                    .Tag = New RcCode("")
                    .Text = "합계"
                    .SubItems.Add(RcUserLib.fnFormatComma(intCntWork.ToString))
                    .SubItems.Add(RcUserLib.fnFormatComma(lngPriceWork.ToString))
                End With
            End If

        Catch ex As Exception
            ' Me.Text and the bare Text in the unpaid method refer to the same property, so both
            ' report errors under the control's caption.
            fnErrorReport(Me.Text, ex)
        Finally
            ' Both lists are ended and the cursor reset on success and failure alike.
            lvPaymentCashCredit.EndUpdate()                                                                                                                '리스트 업데이트 종료
            lvPaymentCashCreditStatus.EndUpdate()                                                                                                                '리스트 업데이트 종료
            Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
