Imports RiverControl

''' <summary>
''' Fills ComboBoxes with RcCode items, either from a stored procedure, from a cached DataTable or
''' from fixed values. No routine here clears the list first, so a second call on the same control
''' appends a second copy of every item.
''' </summary>
Module FUNC_COMBO
#Region "COMBO"
    ''' <summary>
    ''' 콤보 자동생성 fnSetAutoCombo("Proc", cboTargetCombo, "헤더 텍스트", MemberKey, ProductKey, SqlParameter...)
    ''' </summary>
    ''' <param name="strProc">실행할 프로세스명</param>
    ''' <param name="cboTarget">대상 콤보박스</param>
    ''' <param name="strHeaderText">생성할 헤더 텍스트 / 기본값 "지정없음" / 생성안할 경우 빈문자열 ""</param>
    ''' <param name="intMemberKey">회원키 값 / 파라메타 필요한 경우에만 사용</param>
    ''' <param name="intProductKey">상품키 값 / 파라메타 필요한 경우에만 사용</param>
    ''' <remarks>
    ''' 리턴 받는 DataTable 칼럼이 하나인 경우 해당 데이터가 Text, Value 모두 설정됨
    ''' 리턴 받는 DataTable 칼럼이 두 개 이상인 경우 1번째 칼럼은 Text, 2번째 칼럼은 Value 설정됨
    ''' 기본적으로 @UserKey 파라메타가 추가됨
    ''' intMemberKey, intProductKey 값의 경우 0 보다 큰 경우에만 추가됨
    ''' 리턴 받는 Datatable에 칼럼 ComboTextColor 가 포함된 경우 아이템의 폰트 색상 설정
    ''' 리턴 받는 Datatable에 칼럼 ComboBackColor 가 포함된 경우 아이템의 배경 색상 설정
    ''' </remarks>
    Public Sub fnSetAutoCombo(strProc As String, cboTarget As ComboBox, strHeaderText As String, Optional ByVal intMemberKey As Integer = 0, Optional ByVal intProductKey As Integer = 0)
        fnSetAutoCombo(strProc, cboTarget, strHeaderText, intMemberKey, intProductKey, Nothing)
    End Sub

    ''' <summary>
    ''' Fills from a DataTable already in memory. strHeaderValue is what the header item carries; it
    ''' defaults to "0". The procedure overload always uses "0" for its header.
    ''' </summary>
    Public Sub fnSetAutoCombo(dt As DataTable, cboTarget As ComboBox, strHeaderText As String, Optional ByVal strHeaderValue As String = "0")
        Try
            ' EndUpdate in the Finally block pairs with this call, so redrawing resumes even when
            ' a row throws.
            cboTarget.BeginUpdate()

            If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {strHeaderValue}))

            Dim blnTextColorTF As Boolean = False
            Dim blnBackColorTF As Boolean = False
            Dim blnBackRemoveTF As Boolean = False

            Dim rcItem As RcCode

            If dt.Rows.Count > 0 Then
                '칼럼 포함 검사 : 텍스트 색상
                If dt.Columns.Contains("ComboTextColor") = True Then blnTextColorTF = True
                If dt.Columns.Contains("ComboBackColor") = True Then blnBackColorTF = True
                ' Rows whose RemoveTF is true are skipped. Only this overload reads that column. A
                ' DBNull here, or in either colour column, makes CBool or CInt throw. The loop
                ' then stops at that row, and the Finally block still sizes and enables the list
                ' with the items added so far.
                If dt.Columns.Contains("RemoveTF") = True Then blnBackRemoveTF = True

                For Each row As DataRow In dt.Rows
                    If blnBackRemoveTF = True Then
                        If CBool(row("RemoveTF")) = True Then Continue For
                    End If

                    ' With one column, column 0 gives the text. With two or more, the text comes
                    ' from column 1, the second column. In both cases the whole DataRow is handed
                    ' to RcCode.
                    If dt.Columns.Count = 1 Then
                        rcItem = New RcCode(row(0).ToString, row)
                    Else
                        rcItem = New RcCode(row(1).ToString, row)
                    End If

                    '텍스트 색상 설정
                    If blnTextColorTF = True AndAlso CInt(row("ComboTextColor")) <> 0 Then
                        rcItem.fnForeColor = Color.FromArgb(CInt(row("ComboTextColor")))
                    End If
                    '배경 색상 설정
                    If blnBackColorTF = True AndAlso CInt(row("ComboBackColor")) <> 0 Then
                        rcItem.fnBackColor = Color.FromArgb(CInt(row("ComboBackColor")))
                    End If

                    ' An empty text, including a DBNull cell, whose ToString gives "", drops the
                    ' row. The item count can therefore be lower than the row count.
                    If rcItem.fnText.Length > 0 Then cboTarget.Items.Add(rcItem)
                Next
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_COMBO:fnSetAutoCombo", ex)
        Finally
            '드롭다운 목록크기 자동조정(수정: 2017.03.07)
            '  A. 최소 20개 이상, 최대 30개 이하로 동작함.
            '  B. 단, 식당의 경우 테이블 수만큼 행의 수가 변경됨. (여기서는 기본테이블 수 X)
            cboTarget.DropDownHeight = Math.Max(320, Math.Min(480, (cboTarget.Items.Count * 19))) '드롭다운 목록의 높이값을 설정함. (카운트 X 행높이)
            ' The height above is count × 19 px, clamped to 320–480 px. For example, 10 items give
            ' 190, which is raised to 320. 20 items give 380. 30 items give 570, which is capped
            ' at 480. Selecting index 0 picks the header whenever one was added.
            If cboTarget.Items.Count > 0 Then cboTarget.SelectedIndex = 0
            ' This runs in the Finally block, so after a failure with nothing added the control is
            ' disabled rather than left empty and clickable.
            If cboTarget.Items.Count = 0 Then
                cboTarget.Enabled = False
            Else
                cboTarget.Enabled = True
            End If
            cboTarget.EndUpdate()
        End Try
    End Sub

    ''' <summary>
    ''' 콤보 자동생성 fnSetAutoCombo("Proc", cboTargetCombo, "헤더 텍스트", MemberKey, ProductKey, SqlParameter...)
    ''' </summary>
    ''' <param name="strProc">실행할 프로세스명</param>
    ''' <param name="cboTarget">대상 콤보박스</param>
    ''' <param name="strHeaderText">생성할 헤더 텍스트 / 기본값 "지정없음" / 생성안할 경우 빈문자열 ""</param>
    ''' <param name="intMemberKey">회원키 값 / 파라메타 필요한 경우에만 사용</param>
    ''' <param name="intProductKey">상품키 값 / 파라메타 필요한 경우에만 사용</param>
    ''' <param name="sqlParam">임의 추가할 Sql 파라메타</param>
    ''' <remarks>
    ''' 리턴 받는 DataTable 칼럼이 하나인 경우 해당 데이터가 Text, Value 모두 설정됨
    ''' 리턴 받는 DataTable 칼럼이 두 개 이상인 경우 1번째 칼럼은 Text, 2번째 칼럼은 Value 설정됨
    ''' 기본적으로 @UserKey 파라메타가 추가됨
    ''' intMemberKey, intProductKey 값의 경우 0 보다 큰 경우에만 추가됨
    ''' sqlParam는 임의로 추가하는 Sql 파라메타로  복수개 필요한 경우 , 로 구분자 추가 (ex. new sqlParameter("","")  , new sqlParameter("",""))
    ''' 리턴 받는 Datatable에 칼럼 ComboTextColor 가 포함된 경우 아이템의 폰트 색상 설정
    ''' 리턴 받는 Datatable에 칼럼 ComboBackColor 가 포함된 경우 아이템의 배경 색상 설정
    ''' </remarks>
    Public Sub fnSetAutoCombo(strProc As String, cboTarget As ComboBox, strHeaderText As String, ByVal intMemberKey As Integer, ByVal intProductKey As Integer, ByVal ParamArray sqlParam() As SqlClient.SqlParameter)
        ' Runs strProc and fills cboTarget from its result. The query runs before BeginUpdate, so
        ' the list is not frozen while the database call is pending.
        Dim dt As New DataTable
        Dim blnBeginUpdateTF As Boolean = False

        Try
            Dim arrSqlParam As New ArrayList
            With arrSqlParam
                .Clear()

                ' @UserKey is always sent and always first. The list is therefore never empty when
                ' it is copied into the array below.
                .Add(New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

                ' A key of zero or less leaves that parameter out of the call entirely; it is not
                ' sent as 0.
                If intMemberKey > 0 Then .Add(New SqlClient.SqlParameter("@MemberKey", intMemberKey))
                If intProductKey > 0 Then .Add(New SqlClient.SqlParameter("@ProductKey", intProductKey))

                ' The five-argument overload passes Nothing, which arrives as a null array, so the
                ' null check is required. Extra parameters are appended after the keys, and their
                ' names are not checked against the ones already added.
                If Not sqlParam Is Nothing AndAlso sqlParam.Length > 0 Then
                    .AddRange(sqlParam)
                End If
            End With

            ' Count is at least 1 here because of @UserKey, so the upper bound is never -1.
            Dim arrParam(arrSqlParam.Count - 1) As SqlClient.SqlParameter

            For nLoop As Integer = 0 To arrSqlParam.Count - 1
                arrParam(nLoop) = CType(arrSqlParam(nLoop), SqlClient.SqlParameter)
            Next

            ' If this call throws, only the Catch and Finally blocks run. The header is never
            ' added, and the combo ends disabled unless it already held items.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, strProc, arrParam)

            cboTarget.BeginUpdate()
            blnBeginUpdateTF = True

            If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {"0"}))

            Dim blnTextColorTF As Boolean = False
            Dim blnBackColorTF As Boolean = False

            Dim rcItem As RcCode

            If dt.Rows.Count > 0 Then
                '칼럼 포함 검사 : 텍스트 색상
                If dt.Columns.Contains("ComboTextColor") = True Then blnTextColorTF = True
                If dt.Columns.Contains("ComboBackColor") = True Then blnBackColorTF = True

                ' Unlike the DataTable overload, this loop has no RemoveTF filtering, so every
                ' returned row with text is shown.
                For Each row As DataRow In dt.Rows
                    If dt.Columns.Count = 1 Then
                        rcItem = New RcCode(row(0).ToString, row)
                    Else
                        rcItem = New RcCode(row(1).ToString, row)
                    End If

                    '텍스트 색상 설정
                    If blnTextColorTF = True AndAlso CInt(row("ComboTextColor")) <> 0 Then rcItem.fnForeColor = Color.FromArgb(CInt(row("ComboTextColor")))
                    '배경 색상 설정
                    If blnBackColorTF = True AndAlso CInt(row("ComboBackColor")) <> 0 Then rcItem.fnBackColor = Color.FromArgb(CInt(row("ComboBackColor")))

                    If rcItem.fnText.Length > 0 Then cboTarget.Items.Add(rcItem)
                Next
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_COMBO:fnSetAutoCombo", ex)
        Finally
            '드롭다운 목록크기 자동조정(수정: 2017.03.07)
            '  A. 최소 20개 이상, 최대 30개 이하로 동작함.
            '  B. 단, 식당의 경우 테이블 수만큼 행의 수가 변경됨. (여기서는 기본테이블 수 X)
            cboTarget.DropDownHeight = Math.Max(320, Math.Min(480, (cboTarget.Items.Count * 19))) '드롭다운 목록의 높이값을 설정함. (카운트 X 행높이)
            If cboTarget.Items.Count > 0 Then cboTarget.SelectedIndex = 0
            If cboTarget.Items.Count = 0 Then
                cboTarget.Enabled = False
            Else
                cboTarget.Enabled = True
            End If
            If blnBeginUpdateTF = True Then cboTarget.EndUpdate()
        End Try
    End Sub

    ''' <summary>직원권한 : CS_USER_USERDIV_SELECT, key=userdivkey, value=userdivname</summary>
    Public Sub fnSetAutoComboUserDiv(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_USERDIV_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>회원상태, key=회원상태 code</summary>
    Public Sub fnSetAutoComboMemberStatus(cboTarget As ComboBox, Optional ByVal blnDetailTF As Boolean = True, Optional ByVal blnMembershipTF As Boolean = False)
        ' There is no header parameter. "전체 회원" and every separator carry -1, so a lookup by the
        ' value -1 cannot tell them apart. This routine does not call BeginUpdate and does not
        ' change Enabled.
        cboTarget.Items.Add(New RcCode("전체 회원", New Object() {"-1"}))
        cboTarget.Items.Add(New RcCode("-----------------", "-1", Color.LightGray))

        If blnMembershipTF = True Then
            cboTarget.Items.Add(New RcCode("회원권 회원", New Object() {"20"}))
        End If

        cboTarget.Items.Add(New RcCode("등록 회원", New Object() {"1"}))
        cboTarget.Items.Add(New RcCode("만기 회원", New Object() {"2"}))

        If blnDetailTF = True Then
            cboTarget.Items.Add(New RcCode("한달내 만기", New Object() {"3"}))
            cboTarget.Items.Add(New RcCode("-----------------", "-1", Color.LightGray))
            cboTarget.Items.Add(New RcCode("최근 한달 등록", New Object() {"4"}))
            cboTarget.Items.Add(New RcCode("최근 한달 수정", New Object() {"5"}))
            cboTarget.Items.Add(New RcCode("최근 한달 만기", New Object() {"6"}))
            cboTarget.Items.Add(New RcCode("최근 한달 판매", New Object() {"7"}))
            cboTarget.Items.Add(New RcCode("최근 한달 예약", New Object() {"11"}))
            cboTarget.Items.Add(New RcCode("최근 한달 상담", New Object() {"15"}))
            cboTarget.Items.Add(New RcCode("-----------------", "-1", Color.LightGray))
            cboTarget.Items.Add(New RcCode("3개월 미판매", New Object() {"8"}))
            cboTarget.Items.Add(New RcCode("6개월 미판매", New Object() {"9"}))
            cboTarget.Items.Add(New RcCode("1년 미판매", New Object() {"10"}))
            cboTarget.Items.Add(New RcCode("-----------------", "-1", Color.LightGray))
            cboTarget.Items.Add(New RcCode("3개월 미예약", New Object() {"12"}))
            cboTarget.Items.Add(New RcCode("6개월 미예약", New Object() {"13"}))
            cboTarget.Items.Add(New RcCode("1년 미예약", New Object() {"14"}))
            cboTarget.Items.Add(New RcCode("-----------------", "-1", Color.LightGray))
            cboTarget.Items.Add(New RcCode("3개월 미상담", New Object() {"16"}))
            cboTarget.Items.Add(New RcCode("6개월 미상담", New Object() {"17"}))
            cboTarget.Items.Add(New RcCode("1년 미상담", New Object() {"18"}))
        End If

        '드롭다운 목록크기 자동조정(수정: 2017.03.07)
        '  A. 최소 6개 이상, 최대 (참고: 장비현황 레인수번호 50개) 30개 이하로 동작함.
        '  B. 단, 식당의 경우 테이블 수만큼 행의 수가 변경됨. (여기서는 기본테이블 수 X)
        cboTarget.DropDownHeight = Math.Max(320, Math.Min(480, (cboTarget.Items.Count * 19))) '드롭다운 목록의 높이값을 설정함. (카운트 X 행높이)

        ' Index 2 is the first status after "전체 회원" and the first separator. That is "회원권 회원" when
        ' blnMembershipTF is true, and "등록 회원" otherwise.
        If blnDetailTF = True Then
            cboTarget.SelectedIndex = 0
        Else
            cboTarget.SelectedIndex = 2
        End If
    End Sub
    ''' <summary>매장명칭, key=shopkey, value=shopname</summary>
    Public Sub fnSetAutoComboShop(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo(VARS_COMBO.dtShop, cboTarget, strHeaderText)
    End Sub
    ''' <summary>회원그룹, key=groupkey, value=groupname</summary>
    Public Sub fnSetAutoComboGroup(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo(VARS_COMBO.dtMemberGroup, cboTarget, strHeaderText)
    End Sub
    ''' <summary>회원태그, key=groupkey, value=groupname</summary>
    Public Sub fnSetAutoComboTag(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo(VARS_COMBO.dtMemberTag, cboTarget, strHeaderText)
    End Sub
    ''' <summary>등록사유, key=regreason, value=regreason</summary>
    Public Sub fnSetAutoComboRegReason(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo(VARS_COMBO.dtRegReason, cboTarget, strHeaderText)
    End Sub
    ''' <summary>모집(광고)경로, key=adverchannel, value=adverchannel</summary>
    Public Sub fnSetAutoComboAdverChannel(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo(VARS_COMBO.dtAdverChannel, cboTarget, strHeaderText)
    End Sub
    ''' <summary>로그인 사용자 (관리자 or 관리자, 직원) 계정소유자 명칭</summary>
    Public Sub fnSetAutoComboLoginUserName(cboTarget As ComboBox, strHeaderText As String, Optional ByVal blnAllUserTF As Boolean = False)
        If blnAllUserTF = True Then
            fnSetAutoCombo(VARS_COMBO.dtUserNameAll, cboTarget, strHeaderText)
        Else
            fnSetAutoCombo(VARS_COMBO.dtUserName, cboTarget, strHeaderText)
        End If
    End Sub
    ''' <summary>연령대, key=agerange, value=agerange</summary>
    Public Sub fnSetAutoComboAgeRange(cboTarget As ComboBox, strHeaderText As String)
        ' The header carries -1 instead of the default "0".
        fnSetAutoCombo(VARS_COMBO.dtAgeRange, cboTarget, strHeaderText, "-1") '연령대 기존 0 -> -1 변경, "빈문자열" -> "연령대 선택"
    End Sub
    ''' <summary>성별 콤보 생성(코드에 의해 직접생성)</summary>
    Public Sub fnSetAutoComboGender(cboTarget As ComboBox, strHeaderText As String)
        ' The header carries -1 so that it stays distinct from "여", whose value is 0.
        If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {"-1"}))

        cboTarget.Items.Add(New RcCode("남", New Object() {"1"}))
        cboTarget.Items.Add(New RcCode("여", New Object() {"0"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>상품유형 콤보 생성(코드에 의해 직접생성)</summary>
    Public Sub fnSetAutoComboProductType(cboTarget As ComboBox, strHeaderText As String)
        If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {"-1"}))

        ' Values do not follow display order: index 1 holds 2 and index 2 holds 1. Read the
        ' selection by value, never by index.
        cboTarget.Items.Add(New RcCode("판매형", New Object() {"0"}))
        cboTarget.Items.Add(New RcCode("쿠폰형", New Object() {"2"}))
        cboTarget.Items.Add(New RcCode("기간제", New Object() {"1"}))
        cboTarget.Items.Add(New RcCode("시간제", New Object() {"3"}))
        cboTarget.Items.Add(New RcCode("대여형", New Object() {"4"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>상품, key=groupkey, value=groupname</summary>
    Public Sub fnSetAutoComboProductOption(cboTarget As ComboBox, strHeaderText As String, intProductKey As Integer)
        ' Member key 0 keeps @MemberKey out, so only @UserKey and, when it is greater than 0,
        ' @ProductKey are sent.
        fnSetAutoCombo("CS_USER_PRODUCT_OPTION_SELECT", cboTarget, strHeaderText, 0, intProductKey)
    End Sub
    Public Sub fnSetAutoComboProductGroup(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo(VARS_COMBO.dtProductGroup, cboTarget, strHeaderText)
    End Sub
    Public Sub fnSetAutoComboProduct(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_PRODUCT_SELECT_COMBO", cboTarget, strHeaderText)
    End Sub
    ''' <summary>수입지출, key=incomediv, value=sdate</summary>
    Public Sub fnSetAutoComboAccountDiv(cboTarget As ComboBox, strHeaderText As String)
        ' The header is -1 so it differs from "지출", whose value is 0. The same pattern holds for
        ' the bank and stock lists below.
        If strHeaderText.Length > 0 Then
            cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {"-1"}))
        End If
        cboTarget.Items.Add(New RcCode("수입", New Object() {"1"}))
        cboTarget.Items.Add(New RcCode("지출", New Object() {"0"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>입출금, key=accountdiv, value=name</summary>
    Public Sub fnSetAutoComboBankAccountDiv(cboTarget As ComboBox, strHeaderText As String)
        If strHeaderText.Length > 0 Then
            cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {"-1"}))
        End If

        cboTarget.Items.Add(New RcCode("입금", New Object() {"1"}))
        cboTarget.Items.Add(New RcCode("출금", New Object() {"0"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>입출고, key=accountdiv, value=name</summary>
    Public Sub fnSetAutoComboStockDiv(cboTarget As ComboBox, strHeaderText As String)
        If strHeaderText.Length > 0 Then
            cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {"-1"}))
        End If

        ' These values are Integer, while the header on this list and the values on the
        ' neighbouring lists are strings.
        cboTarget.Items.Add(New RcCode("입고", New Object() {1}))
        cboTarget.Items.Add(New RcCode("출고", New Object() {0}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>수입지출 분류, key=accountdivkey, value=accountdivname</summary>
    Public Sub fnSetAutoComboAccountDivName(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_ACCOUNTDIV_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>매출처/매입처, key=AgentType, value=seqno</summary>
    Public Sub fnSetAutoComboAgentType(cboTarget As ComboBox, strHeaderText As String)
        If strHeaderText.Length > 0 Then
            ' The header carries an empty string, which keeps it apart from "매입처" at "0".
            cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {""}))
        End If

        cboTarget.Items.Add(New RcCode("매출처", New Object() {"1"}))
        cboTarget.Items.Add(New RcCode("매입처", New Object() {"0"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>매출매입처, key=agentkey, value=agentname</summary>
    Public Sub fnSetAutoComboAgent(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_AGENT_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>규격, key=stdkey, value=stdname</summary>
    Public Sub fnSetAutoComboStd(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_STD_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>단위, key=unitkey, value=unitname</summary>
    Public Sub fnSetAutoComboUnit(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_UNIT_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>브랜드, key=brandkey, value=brandname</summary>
    Public Sub fnSetAutoComboBrand(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_BRAND_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>결제수단, key=paymethod, value=paymethod</summary>
    Public Sub fnSetAutoComboPayMethod(cboTarget As ComboBox, strHeaderText As String)
        ' Each value is the same string as its text, so the stored value is the Korean label
        ' itself. The header's value is an empty string.
        If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {""}))
        cboTarget.Items.Add(New RcCode("현금", New Object() {"현금"}))
        cboTarget.Items.Add(New RcCode("카드", New Object() {"카드"}))
        cboTarget.Items.Add(New RcCode("무통장", New Object() {"무통장"}))
        cboTarget.Items.Add(New RcCode("기타", New Object() {"기타"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>신용카드 할부기간, key=installperiod, value=installperiod</summary>
    Public Sub fnSetAutoComboPayCreditInstall(cboTarget As ComboBox, strHeaderText As String)
        If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {"-1"}))
        ' Values are month counts up to 24, then 60 for the last entry. Because of the jumps to
        ' 20, 24 and 60, index + 1 does not equal the value past the twelfth item.
        cboTarget.Items.Add(New RcCode("일시불", New Object() {"1"}))
        cboTarget.Items.Add(New RcCode("2개월", New Object() {"2"}))
        cboTarget.Items.Add(New RcCode("3개월", New Object() {"3"}))
        cboTarget.Items.Add(New RcCode("4개월", New Object() {"4"}))
        cboTarget.Items.Add(New RcCode("5개월", New Object() {"5"}))
        cboTarget.Items.Add(New RcCode("6개월", New Object() {"6"}))
        cboTarget.Items.Add(New RcCode("7개월", New Object() {"7"}))
        cboTarget.Items.Add(New RcCode("8개월", New Object() {"8"}))
        cboTarget.Items.Add(New RcCode("9개월", New Object() {"9"}))
        cboTarget.Items.Add(New RcCode("10개월", New Object() {"10"}))
        cboTarget.Items.Add(New RcCode("11개월", New Object() {"11"}))
        cboTarget.Items.Add(New RcCode("12개월", New Object() {"12"}))
        cboTarget.Items.Add(New RcCode("20개월", New Object() {"20"}))
        cboTarget.Items.Add(New RcCode("24개월", New Object() {"24"}))
        cboTarget.Items.Add(New RcCode("카드사포인트", New Object() {"60"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>은행, key=bankcode, value=bankname(지점명추가)</summary>
    Public Sub fnSetAutoComboBank(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_BANK_SELECT_BANK", cboTarget, strHeaderText)
    End Sub
    ''' <summary>카드, key=creditcode, value=creditname</summary>
    Public Sub fnSetAutoComboCredit(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_BANK_SELECT_CREDIT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>결제기타, key=payetc, value=seqno</summary>
    Public Sub fnSetAutoComboPayEtc(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_VITAMIN_PAYETC_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>은행거래 분류, key=bank+name, value=seqno</summary>
    Public Sub fnSetAutoComboBankStd(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_VITAMIN_BANKSMS_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>포인트 만료기간 : key = 값, value=텍스트</summary>
    Public Sub fnSetAutoComboPointExpireDate(cboTarget As ComboBox, strHeaderText As String)
        ' Values are months as Integer: 1년 = 12 and 5년 = 60. The header alone carries the string
        ' "0".
        If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {"0"})) '13.07.02, 포인트 만료기간이 없는 경우 과거포인트 만료기간 선택이 가능하여, 해당 부분 추가.
        cboTarget.Items.Add(New RcCode("3개월", New Object() {3}))
        cboTarget.Items.Add(New RcCode("6개월", New Object() {6}))
        cboTarget.Items.Add(New RcCode("1년", New Object() {12}))
        cboTarget.Items.Add(New RcCode("2년", New Object() {24}))
        cboTarget.Items.Add(New RcCode("3년", New Object() {36}))
        cboTarget.Items.Add(New RcCode("4년", New Object() {48}))
        cboTarget.Items.Add(New RcCode("5년", New Object() {60}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>예약분류, key=reservetypekey, value=reservetypename</summary>
    Public Sub fnSetAutoComboReserveType(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo(VARS_COMBO.dtReserveType, cboTarget, strHeaderText)
    End Sub
    ''' <summary>룸, key=roomkey, value=roomname</summary>
    Public Sub fnSetAutoComboReserveRoom(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo(VARS_COMBO.dtReserveRoom, cboTarget, strHeaderText)
    End Sub
    ''' <summary>예약상태, key=reservestatus, value=reservestatus</summary>
    Public Sub fnSetAutoComboReserveStatus(cboTarget As ComboBox, strHeaderText As String)
        ' Like the other fixed text lists below, the values equal the labels, and the header's
        ' empty string keeps it apart from every real status.
        If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {""}))
        cboTarget.Items.Add(New RcCode("예약중", New Object() {"예약중"}))
        cboTarget.Items.Add(New RcCode("요청", New Object() {"요청"}))
        cboTarget.Items.Add(New RcCode("취소", New Object() {"취소"}))
        cboTarget.Items.Add(New RcCode("부도", New Object() {"부도"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>이메일양식, key=tag, value=tagname</summary>
    Public Sub fnSetAutoComboEmailTemplate(cboTarget As ComboBox, strHeaderText As String) '2015.05.20 - 수정(명칭변경)
        If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {0}))
        cboTarget.Items.Add(New RcCode("NOTICE", New Object() {1}))
        cboTarget.Items.Add(New RcCode("HELP", New Object() {2}))
        cboTarget.Items.Add(New RcCode("EVENT", New Object() {3}))
        cboTarget.Items.Add(New RcCode("QNA", New Object() {4}))
        cboTarget.Items.Add(New RcCode("THANKS", New Object() {5}))
        cboTarget.Items.Add(New RcCode("RECEIPT", New Object() {6}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>상담상태, key=reservestatus, value=reservestatus</summary>
    Public Sub fnSetAutoComboCounselStatus(cboTarget As ComboBox, strHeaderText As String)
        If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {""}))
        cboTarget.Items.Add(New RcCode("접수", New Object() {"접수"}))
        cboTarget.Items.Add(New RcCode("처리중", New Object() {"처리중"}))
        cboTarget.Items.Add(New RcCode("처리완료", New Object() {"처리완료"}))
        cboTarget.Items.Add(New RcCode("취소", New Object() {"취소"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>상담분류, key=counseldivseqno, value=counselname</summary>
    Public Sub fnSetAutoComboCounselDiv(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_COUNSELDIV_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>상담질문, key=quessseqno, value=quessname</summary>
    Public Sub fnSetAutoComboCounselQues(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_QUES_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>상담답변, key=quessanswerseqno, value=quessanswername</summary>
    Public Sub fnSetAutoComboCounselQuesAnswer(cboTarget As ComboBox, intQuesKey As Integer, strHeaderText As String)
        ' intQuesKey is passed in the member-key position, so it is sent as @MemberKey, and only
        ' when it is greater than 0.
        fnSetAutoCombo("CS_USER_QUES_ANSWER_SELECT", cboTarget, strHeaderText, intQuesKey)
    End Sub
    ''' <summary>상담방법, key=counselmethod, value=counselmenthod</summary>
    Public Sub fnSetAutoComboCounselMethod(cboTarget As ComboBox, strHeaderText As String)
        If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {""}))
        cboTarget.Items.Add(New RcCode("전화", New Object() {"전화"}))
        cboTarget.Items.Add(New RcCode("방문", New Object() {"방문"}))
        cboTarget.Items.Add(New RcCode("현장", New Object() {"현장"}))
        cboTarget.Items.Add(New RcCode("메신져", New Object() {"메신져"}))
        cboTarget.Items.Add(New RcCode("인터넷", New Object() {"인터넷"}))
        cboTarget.Items.Add(New RcCode("모바일", New Object() {"모바일"}))
        cboTarget.Items.Add(New RcCode("차트앱", New Object() {"차트앱"}))
        cboTarget.Items.Add(New RcCode("기타", New Object() {"기타"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>상담목적, key=visitpurkey, value=visitpurname</summary>
    Public Sub fnSetAutoComboVisitPurpose(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_VISITPURPOSE_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>푸시 수신대상, key = 값, value=텍스트</summary>
    Public Sub fnSetAutoComboPushReceiver(cboTarget As ComboBox, strHeaderText As String, Optional ByVal blnAllUserTF As Boolean = False)
        ' The header carries an empty string so it cannot be confused with "알림 끔" at "0". Value
        ' "4" exists only when blnAllUserTF is true.
        If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {""}))

        cboTarget.Items.Add(New RcCode("알림 끔", New Object() {"0"}))
        cboTarget.Items.Add(New RcCode("관리자만 알림", New Object() {"1"}))
        cboTarget.Items.Add(New RcCode("담당자만 알림", New Object() {"2"}))
        cboTarget.Items.Add(New RcCode("관리자+담당자 알림", New Object() {"3"}))
        If blnAllUserTF = True Then cboTarget.Items.Add(New RcCode("관리자+모든계정 알림", New Object() {"4"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>메세지전송 그룹, key=value값, value=텍스트</summary>
    Public Sub fnSetAutoComboMsgGroup(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_VITAMIN_MSGGROUP_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>메세지수신번호, key=value값, value=텍스트</summary>
    Public Sub fnSetAutoComboSmsReceiver(cboTarget As ComboBox)
        ' There is no header. The first two labels are built from the configured mobile-number
        ' names.
        cboTarget.Items.Add(New RcCode(VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 & " 전송", New Object() {"0"}))
        cboTarget.Items.Add(New RcCode(VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2 & " 전송", New Object() {"1"}))
        cboTarget.Items.Add(New RcCode("1번, 2번 모두 전송", New Object() {"2"}))
        cboTarget.Items.Add(New RcCode("1번 미입력시 2번 전송", New Object() {"3"}))
        cboTarget.SelectedIndex = 0
    End Sub
    ''' <summary>메시지발신번호, key=sendernumkey, value=sendernum</summary>
    Public Sub fnSetAutoComboSmsSender(cboTarget As ComboBox, strHeaderText As String)
        ' The fill has already selected index 0, which may be the header. The lines below then
        ' override that selection from the saved sender number.
        fnSetAutoCombo(VARS_COMBO.dtSenderNum, cboTarget, strHeaderText)

        If My.Settings.SMS_SENDER_NUMBER.Length = 0 Then
            If cboTarget.Items.Count > 0 Then
                cboTarget.SelectedIndex = 0
            End If
        Else
            ' Selects the item whose "SenderNumber" matches the saved setting. If no item matches,
            ' the index stays -1, and the next check falls back to the first item.
            RcCode.fnSetComboValue(cboTarget, My.Settings.SMS_SENDER_NUMBER, "SenderNumber")

            If cboTarget.SelectedIndex = -1 And cboTarget.Items.Count > 0 Then
                cboTarget.SelectedIndex = 0
            End If
        End If
    End Sub
    ''' <summary>관계 콤보 세팅 : key = seqno, value = value : CS_VITAMIN_RELATION_SELECT</summary>
    Public Sub fnSetAutoComboRelation(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_VITAMIN_RELATION_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>카테고리 지원 콤보 세팅</summary>
    Public Sub fnSetAutoComboKsCatId(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_KSCAT_ID_SELECT_COMBO", cboTarget, strHeaderText)
    End Sub
    ''' <summary>게시판 분류 콤보세팅</summary>
    Public Sub fnSetAutoComboBoardCategory(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_BOARD_CATEGORY_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>회원포탈 게시판 분류 콤보세팅</summary>
    Public Sub fnSetAutoComboCustomerBoardCategory(cboTarget As ComboBox, strHeaderText As String)
        ' This routine uses its own connection, built from ConnectionStringCsid instead of the
        ' shared DBCONN call, and runs a procedure in another database.
        Dim cn = New System.Data.SqlClient.SqlConnection(DBCONN.ConnectionStringCsid)
        Dim au = New System.Data.SqlClient.SqlDataAdapter

        Dim dt As DataTable = New DataTable
        Dim blnBeginUpdateTF As Boolean = False

        Try
            Dim selectcommand As New SqlClient.SqlDataAdapter("CO_CALROFEN..CS_BOARD_DIV_SELECT", cn)

            selectcommand.SelectCommand.CommandType = CommandType.StoredProcedure
            ' Only rows for this project code with @UseTF = 1 are requested.
            selectcommand.SelectCommand.Parameters.AddWithValue("@ProjectCode", "RenriLia")
            selectcommand.SelectCommand.Parameters.AddWithValue("@UseTF", 1)

            If DBCONN.ConnectionStringCsid.Length = 0 Then
                ' No SQL Server named (the service answered no server list): the service takes the call, as DBCONN's do.
                dt = DBREQ.fnGetServerReqSelect(selectcommand.SelectCommand.CommandText, selectcommand.SelectCommand.Parameters.Cast(Of SqlClient.SqlParameter)().ToArray())
            Else
                ' Fill opens the closed connection and closes it again afterwards.
                selectcommand.Fill(dt)
            End If

            cboTarget.BeginUpdate()
            blnBeginUpdateTF = True

            ' The header is added only after the query has succeeded, so a failed query leaves no
            ' header.
            If strHeaderText.Length > 0 Then cboTarget.Items.Add(New RcCode(strHeaderText, New Object() {"0"}))
            Dim rcItem As RcCode

            Dim blnTextColorTF As Boolean = False
            Dim blnBackColorTF As Boolean = False

            If dt.Rows.Count > 0 Then
                '칼럼 포함 검사 : 텍스트 색상
                If dt.Columns.Contains("ComboTextColor") = True Then blnTextColorTF = True
                If dt.Columns.Contains("ComboBackColor") = True Then blnBackColorTF = True

                ' As in the procedure overload, there is no RemoveTF filtering here, and with two
                ' or more columns the text comes from column 1.
                For Each row As DataRow In dt.Rows
                    If dt.Columns.Count = 1 Then
                        rcItem = New RcCode(row(0).ToString, row)
                    Else
                        rcItem = New RcCode(row(1).ToString, row)
                    End If

                    '텍스트 색상 설정
                    If blnTextColorTF = True AndAlso CInt(row("ComboTextColor")) <> 0 Then rcItem.fnForeColor = Color.FromArgb(CInt(row("ComboTextColor")))
                    '배경 색상 설정
                    If blnBackColorTF = True AndAlso CInt(row("ComboBackColor")) <> 0 Then rcItem.fnBackColor = Color.FromArgb(CInt(row("ComboBackColor")))

                    If rcItem.fnText.Length > 0 Then cboTarget.Items.Add(rcItem)
                Next
            End If

        Catch ex As Exception
            fnErrorReport("FUNC_COMBO:fnSetAutoCombo", ex)
        Finally
            If blnBeginUpdateTF = True Then cboTarget.EndUpdate()
        End Try

        '드롭다운 목록크기 자동조정(수정: 2017.03.07)
        '  A. 최소 20개 이상, 최대 30개 이하로 동작함.
        '  B. 단, 식당의 경우 테이블 수만큼 행의 수가 변경됨. (여기서는 기본테이블 수 X)
        cboTarget.DropDownHeight = Math.Max(320, Math.Min(480, (cboTarget.Items.Count * 19))) '드롭다운 목록의 높이값을 설정함. (카운트 X 행높이)
        ' Sizing and enabling sit after the Try block, but because the Catch does not rethrow,
        ' they still run after a failure. The height uses the same 320–480 px clamp at 19 px per
        ' item.
        If cboTarget.Items.Count > 0 Then cboTarget.SelectedIndex = 0
        If cboTarget.Items.Count = 0 Then
            cboTarget.Enabled = False
        Else
            cboTarget.Enabled = True
        End If
    End Sub
    ''' <summary>메모장 그룹</summary>
    Public Sub fnSetAutoComboMemoGroup(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_MEMOGROUP_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>라벨</summary>
    Public Sub fnSetAutoComboLabel(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_USER_LABEL_SELECT", cboTarget, strHeaderText)
    End Sub
    ''' <summary>타임벨 종류</summary>
    Public Sub fnSetAutoComboBellType(cboTarget As ComboBox, strHeaderText As String)
        fnSetAutoCombo("CS_TIME_BELLTYPE_SELECT", cboTarget, strHeaderText)
    End Sub
#End Region
End Module
