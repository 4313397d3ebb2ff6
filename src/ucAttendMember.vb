''' <summary>
''' Shows two panels of member tiles, one for members currently attending and one for members who
''' have already left, each filled from its own stored procedure using the logged-in user's keys and
''' permission flags. All tiles share one context menu. Selecting a tile copies its data row into
''' the menu captions and into intMemberKey, and the menu actions then work on that key. Direct
''' attendance writes a record and reloads both lists, as do load, refresh and UpdateListMember.
''' Hiding and member-info viewing are passed to the host through events.
''' </summary>
Public Class ucAttendMember
    ''' <summary>
    ''' Holds whichever result set was loaded last, because both list loaders overwrite it.
    ''' </summary>
    Private dt As New DataTable
    Private dtMenu As New DataTable

    ''' <summary>
    ''' Key of the member whose tile last raised MemberChange; the menu actions use it, and it stays
    ''' 0 until a tile is selected.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private intMemberSubjectIdx As Integer = 0

    ''' <summary>
    ''' Indices run 0 to 800, but the loader stops after 800 tiles, so index 800 stays Nothing and
    ''' the disposal loop that reaches it does nothing there.
    ''' </summary>
    Private miMember(800) As ucMemberItem
    ''' <summary>
    ''' Number of tiles created by the last attend load, which tells the next load how far to
    ''' dispose.
    ''' </summary>
    Private intMemberCount As Integer = 0

    ''' <summary>
    ''' Same layout as miMember, for the left-members panel.
    ''' </summary>
    Private miHome(800) As ucMemberItem
    Private intHomeCount As Integer = 0

    Private FormLoadCompleteTF As Boolean = False

    Event MemberInfoView(ByVal intMemberKey As Integer)
    Event AttendMemberHide()

    Private Sub ucAttendMember_Load(sender As Object, e As EventArgs) Handles Me.Load
        'SetStyle : flickering 잡는 방법 : 순서대로 기존 컨트롤을 지우면서 다시 그리는 현상(깜박임) 해결
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.EnableNotifyMessage, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        Me.UpdateStyles() 'updates immediately

        FormLoadCompleteTF = True

        ' The caption is built once at load from the configured attendance label.
        mnuAttendDirect.Text = "바로 " + VARS_ATTEND.VARS_ATTEND_OUT_NAME

        sbUpdateList_AttendMember()
        sbUpdateList_HomeMember()
    End Sub

    ''' <summary>
    ''' Lets the host reload both panels, with the same effect as the refresh button.
    ''' </summary>
    Public Sub UpdateListMember()
        sbUpdateList_AttendMember()
        sbUpdateList_HomeMember()
    End Sub

    ''' <summary>
    ''' 출석회원 목록
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub sbUpdateList_AttendMember()
        Dim i As Integer

        Try
            Me.Cursor = Cursors.WaitCursor
            ' If this call throws, the catch reports it, and the old tiles and count stay as they
            ' were.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_NOWING",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY)
                                            )

            '회원 목록 삭제
            i = 0
            ' Disposing each old tile clears FlowLayoutPanel1 before new tiles are added; the loop
            ' runs to intMemberCount inclusive, and the null check covers that unfilled last slot.
            If intMemberCount > 0 Then
                For i = 0 To intMemberCount
                    If Not miMember(i) Is Nothing Then
                        miMember(i).Dispose()
                    End If
                Next
            End If

            '회원 가져오기
            i = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows()
                    ' The display name comes from fnGetName, while the Tag keeps the whole DataRow
                    ' so sbMemberSelect can later read columns the tile does not show.
                    miMember(i) = New ucMemberItem(CInt(dr("MemberKey")), FUNC_MEMBER.fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName"))), CBool(dr("PhotoTF")))
                    With miMember(i)
                        .Parent = FlowLayoutPanel1
                        ' All tiles share ContextMenuStrip1, so its captions show whichever member
                        ' was selected last.
                        .ContextMenuStrip = ContextMenuStrip1
                        .Tag = New RiverControl.RcCode(dr("MemberName").ToString, dr)
                        AddHandler .Click, AddressOf sbMemberClick
                        AddHandler .MemberChange, AddressOf sbMemberSelect
                    End With

                    i += 1
                    ' The count is updated inside the loop so that if a row fails to convert, the
                    ' tiles already made are still counted and get disposed on the next load.
                    intMemberCount = i
                    ' Example: with 950 rows the loop stops after index 799, leaving the count and
                    ' caption at 800.
                    If i = 800 Then Exit For
                Next
            End If
            ' With no rows the loop never runs, and this resets the count to 0.
            intMemberCount = i

            FolderAttendMember.Text = "    출석(" & intMemberCount & "명)"

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 다녀간 회원목록
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub sbUpdateList_HomeMember()
        Dim i As Integer

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Takes the same parameters as the attend query, but a different procedure fills the
            ' second panel.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_HOMEGO",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY)
                                            )

            '회원 목록 삭제
            i = 0
            ' Uses the same dispose-then-rebuild order as the attend list, with miHome and
            ' intHomeCount.
            If intHomeCount > 0 Then
                For i = 0 To intHomeCount
                    If Not miHome(i) Is Nothing Then
                        miHome(i).Dispose()
                    End If
                Next
            End If

            '회원 가져오기
            i = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows()
                    miHome(i) = New ucMemberItem(CInt(dr("MemberKey")), FUNC_MEMBER.fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName"))), CBool(dr("PhotoTF")))
                    With miHome(i)
                        ' Home tiles share the menu and handlers, so menu actions behave the same
                        ' from either panel.
                        .Parent = FlowLayoutPanel2
                        .ContextMenuStrip = ContextMenuStrip1
                        .Tag = New RiverControl.RcCode(dr("MemberName").ToString, dr)
                        AddHandler .Click, AddressOf sbMemberClick
                        AddHandler .MemberChange, AddressOf sbMemberSelect
                    End With

                    i += 1
                    intHomeCount = i
                    If i = 800 Then Exit For
                Next
            End If
            intHomeCount = i

            FolderHomeMember.Text = "    다녀감(" & intHomeCount & "명)"

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        sbUpdateList_AttendMember()
        sbUpdateList_HomeMember()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Only raises the event; the host decides how to hide the control.
        If FUNC_MSGBOX.ShowMsg("출입 회원 목록을 숨기겠습니까? 환경설정 - 시스템설정에서 다시 표시할 수 있습니다.", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.Yes Then
            RaiseEvent AttendMemberHide()
        End If
    End Sub

    Private Sub sbMemberSelect(sender As Object, e As EventArgs)
        Try
            Dim frc As RiverControl.RcCode
            ' The Tag holds the RcCode built in the loaders, and its row supplies every caption
            ' below.
            frc = RiverControl.RcCode.fnCtype(DirectCast(sender, ucMemberItem).Tag)

            intMemberKey = CInt(frc.fnCodeRow("MemberKey"))
            mnuMemberNo.Text = frc.fnCodeRow("MemberNo").ToString
            mnuMemberName.Text = frc.fnCodeRow("MemberName").ToString
            mnuNickName.Text = frc.fnCodeRow("NickName").ToString
            mnuMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(frc.fnCodeRow("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF)
            ' If AttendDate cannot be converted, the catch reports it, and intMemberKey and the
            ' captions set before this line keep their new values.
            mnuAttendDate.Text = RiverControl.RcUserLib.fnFormatDateTime(CDate(frc.fnCodeRow("AttendDate")), "HH:mm")

            frc = Nothing
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub sbMemberClick(sender As Object, e As EventArgs)
        Try
            With DirectCast(sender, ucMemberItem)
                ' Shows the shared menu at the mouse position on a plain click.
                .ContextMenuStrip.Show(MousePosition)
            End With
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuMemberInfo_Click(sender As Object, e As EventArgs) Handles mnuMemberInfo.Click
        ' The event is raised first, then the popup opens for the same key with the parent form as
        ' owner.
        RaiseEvent MemberInfoView(intMemberKey)
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub mnuAttendDirect_Click(sender As Object, e As EventArgs) Handles mnuAttendDirect.Click
        Try
            ' Inserts an attendance record for the selected member, stamped with the local clock
            ' and method "PC"; the returned scalar is ignored.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_INSERT",
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                       New SqlClient.SqlParameter("@AttendType", 1),
                                       New SqlClient.SqlParameter("@AttendResult", ""),
                                       New SqlClient.SqlParameter("@AttendMethod", "PC"),
                                       New SqlClient.SqlParameter("@AttendDate", Now)
                                       )

            ' Both panels reload so the new record shows in whichever list the procedures now
            ' return the member.
            sbUpdateList_AttendMember()
            sbUpdateList_HomeMember()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class
