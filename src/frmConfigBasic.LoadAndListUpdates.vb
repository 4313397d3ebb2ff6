' Builds the basic-settings screen: on load it fills lvConfig with one entry per settings
' category, each tagged with a one-letter code, but only when the login user key is 0 or the admin
' permit flag is set. Selecting an entry hides all eight panels, shows the one matching the tag
' and calls that category's loader. Each loader runs a select procedure with the current user key
' and refills its list view, one item per row. The source row is kept in the item's Tag, and the
' row whose key equals the form field intKey is selected and scrolled into view. Several loaders
' also replace a shared VARS_COMBO table with the fetched rows.
Partial Public Class frmConfigBasic
    Inherits RenriLia.frm00ShowDialog

#Region "폼로드"
    '/// 설정 폼로드
    Private Sub frmServiceInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The tag letters added here must match the Case labels in
            ' lvConfig_SelectedIndexChanged, or picking that entry shows no panel. If neither
            ' condition holds, the list stays empty.
            If VARS.VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Then
                lvConfig.Items.Add("회원 그룹", 0).Tag = "D"
                lvConfig.Items.Add("회원 연령", 0).Tag = "C"
                lvConfig.Items.Add("회원 태그", 0).Tag = "T"
                lvConfig.Items.Add("등록 목적", 0).Tag = "J"
                lvConfig.Items.Add("유입 경로", 0).Tag = "K"
                lvConfig.Items.Add("할인 쿠폰", 0).Tag = "B"
                lvConfig.Items.Add("판매 계정", 0).Tag = "O"
                lvConfig.Items.Add("금융 기관", 0).Tag = "A"
            End If

        Catch ex As Exception
            ' Errors are reported rather than rethrown, so the form still opens with whatever
            ' entries were added before the failure.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        ' Selecting an item raises SelectedIndexChanged, which shows and loads the matching panel,
        ' so this runs after the list is filled. The count check skips it when the list is empty
        ' or the saved index is past the end, e.g. index 8 with 8 entries.
        If intDisplayIndex < lvConfig.Items.Count Then
            lvConfig.Items(intDisplayIndex).Selected = True
        End If
    End Sub
#End Region

#Region "메인화면 리스트 선택에 연동"
    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged
        ' The event also fires when a selection is cleared, before the new one is set. With
        ' nothing selected there is no tag to read, so the handler leaves the current panel as it
        ' is.
        If lvConfig.SelectedItems.Count = 0 Then Exit Sub

        Try
            strCurrentMenuIndex = lvConfig.SelectedItems(0).Tag.ToString
            ' The loaders select the row whose key equals intKey. Clearing it here means switching
            ' category selects no row unless some row's key is 0.
            intKey = 0

            ' All panels are hidden first so that exactly one panel is visible after the Select
            ' Case.
            pnlGroupList.Visible = False
            pnlAgeRange.Visible = False
            pnlTagList.Visible = False
            pnlRegReasonList.Visible = False
            pnlAdverChannelList.Visible = False
            pnlAutoCoupon.Visible = False
            pnlBankList.Visible = False
            pnlAccountDivList.Visible = False

            Select Case strCurrentMenuIndex
                Case "D" '/// 회원등급
                    pnlGroupList.Visible = True
                    Call update_group()
                Case "C" '/// 연령대
                    pnlAgeRange.Visible = True
                    Call update_agerange()
                Case "T" '/// 회원태그
                    pnlTagList.Visible = True
                    Call update_tag()
                Case "J" '/// 등록목적
                    pnlRegReasonList.Visible = True
                    Call update_regreason()
                Case "K" '/// 유입경로
                    pnlAdverChannelList.Visible = True
                    Call update_adverchannel()
                Case "B" '/// 할인쿠폰
                    pnlAutoCoupon.Visible = True
                    Call update_autocoupon()
                Case "O" '/// 판매계정
                    pnlAccountDivList.Visible = True
                    Call update_accountdiv()
                Case "A" '/// 금융기관
                    pnlBankList.Visible = True
                    Call update_bank()
            End Select
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Selects the first lvConfig entry whose tag equals ItemIndex, which goes through
    ''' SelectedIndexChanged to show and reload that panel. An unknown code leaves the selection
    ''' unchanged.
    ''' </summary>
    Private Sub ViewPnlConfig(ItemIndex As String)
        For Each eachitem As ListViewItem In lvConfig.Items
            If eachitem.Tag.ToString = ItemIndex Then
                eachitem.Selected = True
                Exit For
            End If
        Next
    End Sub
#End Region

#Region "case D 회원그룹"

    '/// 회원그룹 불러오기
    Private Sub update_group()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The fetched table replaces the shared VARS_COMBO.dtMemberGroup, so the shared copy
            ' and the list show the same rows after each reload.
            VARS_COMBO.dtMemberGroup = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_GROUP_SELECT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvGroup.BeginUpdate()
            lvGroup.Items.Clear()

            If VARS_COMBO.dtMemberGroup.Rows.Count > 0 Then
                For Each rowArray As DataRow In VARS_COMBO.dtMemberGroup.Rows
                    With lvGroup.Items.Add("", 0)
                        ' Without this the sub-items would take the item's colours, and the
                        ' per-cell BackColor and ForeColor set below would be ignored.
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", rowArray)
                        .Text = rowArray("GroupName").ToString
                        '/// 그룹컬러
                        .SubItems.Add("").BackColor = Color.FromArgb(CInt(rowArray("GroupBackColor")))
                        '/// 마케팅문자
                        If CInt(rowArray("MarketingSmsCount")) Then
                            .SubItems.Add(rowArray("MarketingSmsCount").ToString & "건").ForeColor = Color.DodgerBlue
                        Else
                            .SubItems.Add("-").ForeColor = Color.Silver
                        End If
                        '/// 스크롤링
                        If intKey = CInt(rowArray("GroupKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate is in Finally so the list repaints even when a row fails to convert and
            ' the loop stops part-way.
            lvGroup.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "case C 연령대지정"
    '/// 고객 연령대데이터 불러오기
    Private Sub update_agerange()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The table is also kept in VARS_COMBO.dtAgeRange, replacing the previous copy.
            VARS_COMBO.dtAgeRange = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_AGERANGE_SELECT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvAgeRange.BeginUpdate()
            lvAgeRange.Items.Clear()

            If VARS_COMBO.dtAgeRange.Rows.Count > 0 Then
                For Each rowArray As DataRow In VARS_COMBO.dtAgeRange.Rows
                    With lvAgeRange.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", rowArray)
                        '/// 연령대
                        .Text = rowArray("AgeRangeName").ToString
                        '/// 스타일
                        .ForeColor = Color.FromArgb(CInt(rowArray("AgeRangeTextColor")))
                        '/// 스크롤링
                        If intKey = CInt(rowArray("AgeRangeKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAgeRange.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "case T 회원태그"
    '/// 고객 태그데이터그리드세팅
    Private Sub update_tag()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' dt is a form-level field. After this assignment it and VARS_COMBO.dtMemberTag refer
            ' to the same table.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_TAG_SELECT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            VARS_COMBO.dtMemberTag = dt

            lvTag.BeginUpdate()
            lvTag.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each rowArray As DataRow In dt.Rows
                    With lvTag.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", rowArray)
                        '/// 태그
                        .Text = rowArray("TagName").ToString
                        '/// 색상
                        If CInt(rowArray("TagBackColor")) Then
                            .SubItems.Add("").BackColor = Color.FromArgb(CInt(rowArray("TagBackColor")))
                        Else
                            .SubItems.Add("")
                        End If
                        '/// 스크롤링
                        If intKey = CInt(rowArray("TagKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvTag.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "case J 등록목적"

    '/// 등록목적 불러오기
    Private Sub update_regreason()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result replaces VARS_COMBO.dtRegReason before the list is rebuilt from it.
            VARS_COMBO.dtRegReason = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_REGREASON_SELECT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvRegReason.BeginUpdate()
            lvRegReason.Items.Clear()

            If VARS_COMBO.dtRegReason.Rows.Count > 0 Then
                For Each rowArray As DataRow In VARS_COMBO.dtRegReason.Rows
                    With lvRegReason.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", rowArray)
                        '/// 등록목적
                        .Text = rowArray("RegReason").ToString
                        '/// 스타일
                        .ForeColor = Color.FromArgb(CInt(rowArray("RegReasonTextColor")))
                        '/// 스크롤링
                        If intKey = CInt(rowArray("RegReasonKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvRegReason.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region "case K 유입경로"

    '/// 유입경로 불러오기
    Private Sub update_adverchannel()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result replaces VARS_COMBO.dtAdverChannel before the list is rebuilt from it.
            VARS_COMBO.dtAdverChannel = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ADVERCHANNEL_SELECT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvAdverChannel.BeginUpdate()
            lvAdverChannel.Items.Clear()

            If VARS_COMBO.dtAdverChannel.Rows.Count > 0 Then
                For Each rowArray As DataRow In VARS_COMBO.dtAdverChannel.Rows
                    With lvAdverChannel.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", rowArray)
                        '/// 유입경로
                        .Text = rowArray("AdverChannel").ToString
                        '/// 스타일
                        .ForeColor = Color.FromArgb(CInt(rowArray("AdverChannelTextColor")))
                        '/// 스크롤링
                        If intKey = CInt(rowArray("AdverChannelKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAdverChannel.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "case B 할인쿠폰관리 AutoCoupon"

    '/// 고객 쿠폰 불러오기
    Private Sub update_autocoupon()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Unlike most of the other loaders, this one keeps the result only in the form field
            ' dt and does not update a VARS_COMBO table.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOCOUPON_SELECT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvAutoCoupon.BeginUpdate()
            lvAutoCoupon.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each rowArray As DataRow In dt.Rows
                    With lvAutoCoupon.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", rowArray)
                        '/// 쿠폰명
                        .Text = rowArray("AutoCouponTitle").ToString
                        '/// 할인판매
                        If rowArray("SaleRate") > 0 Then
                            .SubItems.Add(rowArray("SaleRate") & "% 할인")
                        ElseIf rowArray("SalePrice") > 0 Then
                            .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(rowArray("SalePrice")) & "원 할인")
                        Else
                            .SubItems.Add("")
                        End If
                        '/// 자동발행
                        If CBool(rowArray("AutoPubTF")) Then
                            ' Every row gets exactly three sub-items: discount, a ○/× mark and the
                            ' issue rule. This keeps the columns aligned whether or not auto issue
                            ' is on.
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                            ' AutoPubCaseValue is read as a percentage for case 0 and as a
                            ' purchase amount for case 1. For example, case 1 with 50000 shows the
                            ' formatted amount followed by "원 이상 구매시 발행". Unknown cases show an
                            ' empty rule.
                            Select Case CInt(rowArray("AutoPubCase"))
                                Case 0
                                    .SubItems.Add(rowArray("AutoPubCaseValue") & "% 확률로 무작위 발행")
                                Case 1
                                    .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(rowArray("AutoPubCaseValue")) & "원 이상 구매시 발행")
                                Case 2
                                    .SubItems.Add("무조건 발행")
                                Case Else
                                    .SubItems.Add("")
                            End Select
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                            ' An empty cell is added so disabled coupons have the same column
                            ' count as enabled ones.
                            .SubItems.Add("")
                        End If
                        '/// 스크롤링
                        If intKey = CInt(rowArray("AutoCouponKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAutoCoupon.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "case O 판매계정"
    '/// 수입지출구분데이터 불러오기
    Private Sub update_accountdiv()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ACCOUNTDIV_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvAccountDiv.BeginUpdate()
            lvAccountDiv.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each rowArray As DataRow In dt.Rows
                    With lvAccountDiv.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", rowArray)

                        ' AccountDivType is read as a Boolean: True shows 수입 in orange-red, False
                        ' shows 지출 in blue. The account name goes into the second column.
                        If CBool(rowArray("AccountDivType")) Then
                            .Text = "수입"
                            .ForeColor = Color.OrangeRed
                        Else
                            .Text = "지출"
                            .ForeColor = Color.DodgerBlue
                        End If

                        .SubItems.Add(rowArray("AccountDivName"))

                        ' As in the other loaders, this matches intKey so the row with that key is
                        ' selected and scrolled into view after a reload.
                        If intKey = CInt(rowArray("AccountDivKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAccountDiv.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
