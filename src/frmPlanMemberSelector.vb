''' <summary>
''' Lets the user add members to, and remove them from, the attendee list of one plan, identified by
''' intPlanKey. lvMember shows candidate members and lvMemberJoin shows current attendees. On load
''' the filter combos are filled, then UpdateList_Join runs before UpdateList_Member, because the
''' candidate list skips any member whose MemberKey is already in dtJoin. Adding or removing calls
''' an insert or delete procedure for each selected row, then reloads both lists in that same order.
''' strPlanMember keeps a short summary of the attendees, which callers read through
''' fnGetPlanMember.
''' </summary>
Public Class frmPlanMemberSelector

    Private intPlanKey As Integer = 0
    ''' <summary>
    ''' Attendee rows from the last UpdateList_Join. UpdateList_Member filters against this table,
    ''' so it must be refreshed first.
    ''' </summary>
    Private dtJoin As New DataTable
    ''' <summary>
    ''' Attendee summary rebuilt on each UpdateList_Join. It stays empty when the plan has no
    ''' attendees.
    ''' </summary>
    Private strPlanMember As String = ""

    Sub New(Optional ByVal PlanKey As Integer = 0)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intPlanKey = PlanKey
    End Sub

    Private Sub frmPlanMemberSelector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Headers are renamed before the lists are filled. Both lists get the same names, so their
        ' columns line up.
        sbInitCustomName()
        FUNC_COMBO.fnSetAutoComboMemberStatus(cboMemberStatus, True, False)
        FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroup, VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 선택")
        FUNC_COMBO.fnSetAutoComboTag(cboMemberTag, "태그 선택")
        FUNC_COMBO.fnSetAutoComboLoginUserName(Me.cboUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", False)
        ' The join list must load first, because the member list is filtered against dtJoin.
        UpdateList_Join()
        UpdateList_Member()
    End Sub

    Sub fnSetPlanKey(ByVal PlanKey As Integer)
        intPlanKey = PlanKey
    End Sub
    ''' <summary>
    ''' Returns the summary as of the most recent attendee reload.
    ''' </summary>
    Function fnGetPlanMember() As String
        Return strPlanMember
    End Function

    Private Sub sbInitCustomName()
        ' When no custom names are set, the headers from the designer are kept.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            chMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            chUserName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chMemberPoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT

            chMemberNoJoin.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameJoin.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickNameJoin.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroupJoin.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1Join.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            chUserNameJoin.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chMemberPointJoin.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT
        End If
    End Sub

    Private Sub UpdateList_Member()
        Try
            Cursor = Cursors.WaitCursor

            ' The results depend on the login user, the menu permission flags and the filter
            ' combos. Percent signs are removed from the keyword, so a typed '%' never reaches the
            ' procedure.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_SIMPLE_ALL", _
                                            {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                             New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF), _
                                             New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF), _
                                             New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                             New SqlClient.SqlParameter("@MemberStatus", cboMemberStatus.fnGetSelectedKey), _
                                             New SqlClient.SqlParameter("@UserName", RiverControl.RcCode.fnGetComboTextValue(cboUserName)), _
                                             New SqlClient.SqlParameter("@MemberGroupKey", RiverControl.RcCode.fnGetComboValue(cboMemberGroup)), _
                                             New SqlClient.SqlParameter("@MemberTagKey", RiverControl.RcCode.fnGetComboValue(cboMemberTag)), _
                                             New SqlClient.SqlParameter("@SearchKeywordAll", txtSearchKeywordAll.Text.Replace("%", ""))})
            lvMember.BeginUpdate()
            lvMember.Items.Clear()

            If dt.Rows.Count > 0 Then
                ' Rows are ordered by VARS_DEFAULT_SORT, not by the order the procedure returns
                ' them.
                For Each r In dt.Select("", VARS.VARS_DEFAULT_SORT)
                    ' Members already attending are skipped. For example, if dtJoin holds
                    ' MemberKey 15, that member appears only in lvMemberJoin, so no member is
                    ' shown in both lists.
                    If dtJoin.Select("MemberKey = " & r.Item("MemberKey")).Count = 0 Then

                        ' The image index comes from Gender: 1 gives image 10, 0 gives image 9,
                        ' and any other value gives image 0.
                        With lvMember.Items.Add("", IIf(r.Item("Gender") = 1, 10, IIf(r.Item("Gender") = 0, 9, 0)))
                            ' Without this, the ForeColor and BackColor set on each sub-item below
                            ' would be ignored.
                            .UseItemStyleForSubItems = False
                            ' The Tag wraps the whole row, and sbMemberJoin reads MemberKey back
                            ' from it.
                            .Tag = New RiverControl.RcCode("", r)
                            .Text = r.Item("MemberNo").ToString
                            ' The name is grey when MemberKey is -1 and black otherwise.
                            .SubItems.Add(FUNC_MEMBER.fnGetName(r.Item("MemberKey"), r.Item("MemberName"))).ForeColor = IIf(r.Item("MemberKey") = -1, Color.LightGray, Color.Black)
                            .SubItems.Add(r.Item("NickName").ToString)
                            ' The group cell is painted with the ARGB integer stored in
                            ' GroupBackColor.
                            .SubItems.Add(r.Item("GroupName").ToString).BackColor = Color.FromArgb(r.Item("GroupBackColor"))
                            .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(r.Item("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            .SubItems.Add(r.Item("UserName").ToString)
                            .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(r.Item("MemberPoint").ToString))
                            .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(r.Item("RegDate")))
                        End With
                    End If
                Next
            End If
        Catch ex As Exception
            ' On any error the report is shown, and Finally still ends the update and restores the
            ' cursor.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMember.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub


    Private Sub UpdateList_Join()
        Try
            Cursor = Cursors.WaitCursor
            dtJoin = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PLAN_MEMBER_SELECT", _
                                                {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                 New SqlClient.SqlParameter("@PlanKey", intPlanKey)})
            lvMemberJoin.BeginUpdate()
            lvMemberJoin.Items.Clear()
            ' Cleared so the summary is rebuilt from the first sorted row only.
            strPlanMember = ""
            If dtJoin.Rows.Count > 0 Then
                For Each r In dtJoin.Select("", VARS.VARS_DEFAULT_SORT)
                    With lvMemberJoin.Items.Add("", IIf(r.Item("Gender") = 1, 10, IIf(r.Item("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", r)
                        .Text = r.Item("MemberNo").ToString
                        .SubItems.Add(FUNC_MEMBER.fnGetName(r.Item("MemberKey"), r.Item("MemberName"))).ForeColor = IIf(r.Item("MemberKey") = -1, Color.LightGray, Color.Black)
                        .SubItems.Add(r.Item("NickName").ToString)
                        .SubItems.Add(r.Item("GroupName").ToString).BackColor = Color.FromArgb(r.Item("GroupBackColor"))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(r.Item("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(r.Item("UserName").ToString)
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(r.Item("MemberPoint").ToString))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(r.Item("RegDate")))

                        ' Only the first row in sort order sets the summary. With one row it is
                        ' just that name; with three rows whose first name is A, it is "A 외 2명".
                        If strPlanMember.Length = 0 Then
                            If dtJoin.Rows.Count = 1 Then
                                strPlanMember = r.Item("MemberName").ToString
                            Else
                                strPlanMember = r.Item("MemberName").ToString & " 외 " & (dtJoin.Rows.Count - 1) & "명"
                            End If
                        End If
                    End With
                Next
            End If
            ' The count is shown even when it is zero, as "0명".
            txtMemberCount.Text = dtJoin.Rows.Count & "명"
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMemberJoin.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub txtSearchKeywordAll_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeywordAll.KeyEnter
        UpdateList_Member()
    End Sub

    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        UpdateList_Member()
    End Sub
    Private Sub btnMemberJoin_Click(sender As Object, e As EventArgs) Handles btnMemberJoin.Click
        sbMemberJoin()
    End Sub

    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvMember.DoubleClick
        sbMemberJoin()
    End Sub
    Private Sub sbMemberJoin()
        ' Nothing is sent when no candidate is selected; a warning is shown instead.
        If lvMember.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("참석자에 추가할 회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor
            ' Each selected member gets its own insert call. If one call throws, control jumps to
            ' Catch, so later items are not sent and neither list is reloaded.
            For Each item As ListViewItem In lvMember.SelectedItems
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PLAN_MEMBER_INSERT", _
                                           {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlClient.SqlParameter("@PlanKey", intPlanKey), _
                                            New SqlClient.SqlParameter("@MemberKey", RiverControl.RcCode.fnCtype(item.Tag).fnCode("MemberKey"))})
            Next

            ' Attendees reload first, so the member list below already excludes the members just
            ' added.
            UpdateList_Join()
            UpdateList_Member()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMemberExcept_Click(sender As Object, e As EventArgs) Handles btnMemberExcept.Click
        sbMemberExcept()
    End Sub
    Private Sub lvMemberJoin_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberJoin.DoubleClick
        sbMemberExcept()
    End Sub
    Private Sub sbMemberExcept()
        ' Nothing is sent when no attendee is selected; a warning is shown instead.
        If lvMemberJoin.SelectedItems.Count = 0 Then
            Call FUNC_MSGBOX.ShowMsg("참석자에서 제외할 회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor
            ' Each selected attendee gets its own delete call, using the MemberKey stored in the
            ' item's Tag. An exception stops the loop before the reload.
            For Each item As ListViewItem In lvMemberJoin.SelectedItems
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PLAN_MEMBER_DELETE", _
                                           {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlClient.SqlParameter("@PlanKey", intPlanKey), _
                                            New SqlClient.SqlParameter("@MemberKey", RiverControl.RcCode.fnCtype(item.Tag).fnCode("MemberKey"))})
            Next
            ' The same reload order as in sbMemberJoin: once dtJoin no longer holds the removed
            ' members, they show up again as candidates.
            UpdateList_Join()
            UpdateList_Member()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
End Class
