''' <summary>
''' Shows a filtered list of members and lets the user check which of them should receive a discount
''' coupon. On load it relabels the columns and fills every filter combo, then runs the first query;
''' the search button runs the same query again with the current filter values. Each list row keeps
''' its source data row in its Tag. Checking or unchecking rows keeps a head count up to date. OK
''' closes the dialog with DialogResult.OK only when at least one row is checked.
''' </summary>
Public Class frmCouponMemberAdd


#Region "Form Event"
    Private Sub frmCouponMemberAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Column headers are relabelled only when custom names are enabled. Otherwise the
        ' designer's header texts stay.
        sbInitCustomName()

        Call FUNC_COMBO.fnSetAutoComboMemberStatus(cboMemberStatus, True, False)
        Call FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroup, VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 선택")
        Call FUNC_COMBO.fnSetAutoComboTag(cboMemberTag, "태그 선택")
        Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", False)
        Call FUNC_COMBO.fnSetAutoComboAgeRange(cboAgeRange, VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE & " 선택")

        Call FUNC_COMBO.fnSetAutoComboGender(cboGender, "성별 선택")
        Call RiverControl.RcCombo.fnSetComboMonth(cboEventMonth, VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH & " 선택")

        ' Selects key 0 in the birth-month combo, so the first query sends 0 as @BirthDateMonth.
        cboEventMonth.fnSetKey = 0

        Call FUNC_COMBO.fnSetAutoComboRegReason(cboRegReasonAll, VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON & " 선택")
        Call FUNC_COMBO.fnSetAutoComboAdverChannel(cboAdverChannelAll, VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL & " 선택")

        ' Runs last because every query parameter is read from the combos filled above.
        UpdateList_MemberList()
    End Sub

    Private Sub sbInitCustomName()
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True Then
            chMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chAgeRange.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            chMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            chUserName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chMemberPoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT
        End If

    End Sub

    Private Sub UpdateList_MemberList()

        Try
            Cursor = Cursors.WaitCursor

            ' The stored procedure does all filtering. It receives the login and permission flags
            ' plus one value per filter combo. The result goes into the shared dt field, which is
            ' replaced on every search.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_DETAIL", _
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                           New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), _
                                           New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), _
                                           New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                            New SqlClient.SqlParameter("@MemberStatus", cboMemberStatus.fnGetSelectedKey), _
                                           New SqlClient.SqlParameter("@MemberGroupKey", RiverControl.RcCode.fnGetComboValue(cboMemberGroup)), _
                                            New SqlClient.SqlParameter("@MemberTagKey", cboMemberTag.fnGetSelectedKey), _
                                           New SqlClient.SqlParameter("@UserName", RiverControl.RcCode.fnGetComboTextValue(cboUserName)), _
                                               New SqlClient.SqlParameter("@AgeRange", RiverControl.RcCode.fnGetComboValue(cboAgeRange)), _
                                               New SqlClient.SqlParameter("@Gender", RiverControl.RcCode.fnGetComboValue(cboGender)), _
                                              New SqlClient.SqlParameter("@BirthDateMonth", cboEventMonth.fnGetSelectedKey), _
                                                New SqlClient.SqlParameter("@RegReasonKey", RiverControl.RcCode.fnGetComboValue(cboRegReasonAll)), _
                                                          New SqlClient.SqlParameter("@AdverChannelKey", RiverControl.RcCode.fnGetComboValue(cboAdverChannelAll)))

            ' BeginUpdate is paired with EndUpdate in Finally, so the list redraws and the cursor
            ' resets even when the query or row formatting throws.
            lvMember.BeginUpdate()
            lvMember.Items.Clear()

            If dt.Rows.Count > 0 Then
                ' An empty filter string keeps every row; Select is used only to reorder the rows
                ' by VARS_DEFAULT_SORT.
                For Each dr As DataRow In dt.Select("", VARS.VARS_DEFAULT_SORT)
                    ' The image index follows Gender: 1 gives image 10, 0 gives image 9, and any
                    ' other value gives image 0.
                    With lvMember.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        ' Wrapping the whole row in RcCode lets code that reads the checked items
                        ' reach any column of the member, not just the displayed texts.
                        .Tag = New RiverControl.RcCode("", dr)
                        .Text = dr("MemberNo").ToString
                        ' A present name is shown in light gray when MemberKey is -1 and in black
                        ' otherwise. An empty name shows the placeholder "(모름)" in light gray.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("NickName").ToString)
                        ' GroupBackColor is read as an ARGB integer and tints only this cell. That
                        ' works because UseItemStyleForSubItems was turned off above.
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))

                        ' Uses the same mapping as the icon. For example, Gender 0 shows "여" in
                        ' orange-red, and 2 shows "모름" in silver.
                        Select Case CType(dr("Gender"), Int32)
                            Case 0
                                .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case 1
                                .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case Else
                                .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select

                        .SubItems.Add(dr("AgeRangeName").ToString).ForeColor = Color.FromArgb(dr("AgeRangeTextColor"))
                        .SubItems.Add(dr("UserName").ToString)
                        ' Whether the mobile number is masked in the list depends on
                        ' VARS_MOBILE_MASK_LIST_TF.
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("MemberPoint")))
                        .SubItems.Add(dr("EtcMemo").ToString)
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatBirthday(dr("BirthYear"), dr("BirthMonth"), dr("BirthDay"), dr("LunarTF")))

                        .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr("RegDate")))
                    End With
                Next
            End If

        Catch ex As Exception
            ' On failure the error is reported under the form's title. The list stays cleared or
            ' only partly filled.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMember.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "List"

    Private Sub btnMemberSearch_Click(sender As Object, e As EventArgs) Handles btnMemberSearch.Click
        Call UpdateList_MemberList()
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        lvMember.fnSelectAll()
    End Sub

    Private Sub btnDeSelectAll_Click(sender As Object, e As EventArgs) Handles btnDeSelectAll.Click
        lvMember.fnSelectAllCancel()
    End Sub

    Private Sub btnSelectReverse_Click(sender As Object, e As EventArgs) Handles btnSelectReverse.Click
        lvMember.fnSelectInvert()
    End Sub


#End Region

#Region "Form Action"

    ''' <summary>
    ''' Disables the panel and both buttons before checking. The caller must re-enable them whatever
    ''' the result, as btnOk_Click does. Returns False, after showing a message, when no row is
    ''' checked.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False


        If lvMember.CheckedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("할인쿠폰 발행 대상을 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", MsgBoxStyle.Exclamation)
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If
        pnlMain.Enabled = True
        btnOk.Enabled = True
        btnCancel.Enabled = True

        ' Setting DialogResult closes a form shown modally. The caller can then read the checked
        ' rows.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub


    Private Sub lvMember_CheckedCountChange(CheckedCount As Integer) Handles lvMember.CheckedCountChange
        ' Shows the count passed by the list control's own event, for example 3 becomes "3명".
        txtMemberCount.Text = CheckedCount & "명"
    End Sub


    Private Sub lvMember_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvMember.ItemChecked

        ' Recounts from CheckedItems on every single check change, so the text matches the list
        ' even when only this event fires.
        txtMemberCount.Text = lvMember.CheckedItems.Count & "명"
    End Sub
#End Region

End Class
