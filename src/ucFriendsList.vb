' Shows one member's friend relations as a panel of ucFriendItem tiles, loaded by the stored
' procedure CS_MEMBER_FRIENDS_SELECT. fnSetMemberKey must be called first: it stores the member
' key and rebuilds the panel. Selecting a tile records its FriendMemberKey, and the context menu's
' info, modify and remove commands act on that key. After a successful modify dialog, add dialog
' or delete, update_friends rebuilds the list from the database.
Imports System.Data.SqlClient
Imports RenriLia.FUNC_COMMON
Imports RenriLia.VARS_MENUUSE
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_MEMBER
Imports RiverControl

Public Class ucFriendsList

    ''' <summary>
    ''' Holds the most recent result set; each reload replaces it.
    ''' </summary>
    Dim dt As New DataTable
    ''' <summary>
    ''' Zero means no member has been chosen, and the modify, remove and add actions refuse to run
    ''' while it is zero.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    ''' <summary>
    ''' Only sbMemberSelect sets this value, so it stays 0 until a tile is selected. Neither
    ''' update_friends nor fnSetMemberKey clears it.
    ''' </summary>
    Dim intFriendMemberKey As Integer = 0
    Private Sub ucFriendsList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Double buffering reduces flicker while the panel's tiles are torn down and rebuilt.
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.EnableNotifyMessage, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        UpdateStyles()

        ' The add permission flag also decides whether update_friends appends the add tile.
        mnuFriendModify.Enabled = VARS_PERMIT_INFO_ADD_TF
        mnuFriendRemove.Enabled = VARS_PERMIT_INFO_REMOVE_TF

    End Sub

    Public Sub fnSetMemberKey(MemberKey As Integer)
        intMemberKey = MemberKey
        update_friends()
    End Sub

    Private Sub update_friends()
        Try
            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_FRIENDS_SELECT", {
                New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New System.Data.SqlClient.SqlParameter("@MemberKey", intMemberKey)})

            ' The controls are copied into an array before Clear so they can still be disposed
            ' afterwards. Clear only detaches controls and does not release them. With 3 tiles the
            ' array has bounds 0 to 2; with none, the upper bound is -1 and the array is empty.
            Dim oldItems(pnlMemberFriends.Controls.Count - 1) As Control
            pnlMemberFriends.Controls.CopyTo(oldItems, 0)
            pnlMemberFriends.Controls.Clear()
            For Each oldItem As Control In oldItems
                oldItem.Dispose()
            Next

            Dim intRowCount As Integer = 0
            ' When the result is empty, the loop is skipped and at most the add tile appears.
            If dt.Rows.Count > 0 Then

                For Each r As DataRow In dt.Rows
                    Dim item = New ucFriendItem(
                        CInt(r("FriendMemberKey")),
                        CStr(r("MemberName")),
                        CStr(r("RelationName")),
                        CBool(r("PhotoTF")))

                    item.Parent = pnlMemberFriends
                    item.ContextMenuStrip = ContextMenuStrip1
                    ' The Tag holds an RcCode that wraps the whole row, and sbMemberSelect reads
                    ' FriendMemberKey back from it.
                    item.Tag = New RcCode(r("MemberName").ToString, r)
                    ' A click opens this tile's context menu at the mouse position, and
                    ' MemberChange records which friend the menu will act on.
                    AddHandler item.Click, AddressOf sbMemberClick
                    AddHandler item.MemberChange, AddressOf sbMemberSelect
                    pnlMemberFriends.Controls.Add(item)
                    intRowCount += 1
                Next
            End If

            ' Member Friend Add Component Add


            If VARS_PERMIT_INFO_ADD_TF = True Then
                ' The add tile uses key 0 with empty texts and no context menu. Setting Parent
                ' alone places it in the panel.
                Dim item = New ucFriendItem(0, "", "", False)
                item.Parent = pnlMemberFriends
                AddHandler item.Click, AddressOf sbMemberFriendAdd
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' The Finally block restores the cursor whether the load succeeds or fails.
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub sbMemberSelect(sender As Object, e As EventArgs)
        Try
            Dim rc As RcCode = RcCode.fnCtype(CType(sender, ucFriendItem).Tag)
            intFriendMemberKey = rc.fnCodeRow("FriendMemberKey")
            rc = Nothing
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub sbMemberClick(sender As Object, e As EventArgs)
        Try
            CType(sender, ucFriendItem).ContextMenuStrip.Show(MousePosition)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuMemberInfo_Click(sender As Object, e As EventArgs) Handles mnuMemberInfo.Click
        ' Opens the popup for the last selected friend key, which can still be 0 if no tile was
        ' selected.
        fnMemberPopup(ParentForm, intFriendMemberKey)
    End Sub

    Private Sub mnuFriendModify_Click(sender As Object, e As EventArgs) Handles mnuFriendModify.Click

        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If intFriendMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("대상 관계 회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Passing the friend key opens the dialog on an existing relation. sbMemberFriendAdd
            ' passes 0 instead.
            Dim frm = New frmMemberFriendAdd(intMemberKey, intFriendMemberKey)

            If frm.ShowDialog() = DialogResult.OK Then
                update_friends()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub
    Private Sub mnuFriendRemove_Click(sender As Object, e As EventArgs) Handles mnuFriendRemove.Click

        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If intFriendMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("대상 관계 회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Only a No answer cancels; any other result goes on to delete.
        If FUNC_MSGBOX.ShowMsg("선택한 내역을 삭제하시겠습니까?" + vbCrLf + "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then Exit Sub

        Try
            Dim param() As SqlParameter = {
                New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New System.Data.SqlClient.SqlParameter("@MemberKey", intMemberKey),
                New System.Data.SqlClient.SqlParameter("@FriendMemberKey", intFriendMemberKey)
            }

            ' The scalar result is ignored, and the list is reloaded so the removed tile
            ' disappears.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_FRIENDS_DELETE", param)
            update_friends()

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub sbMemberFriendAdd()
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' A friend key of 0 opens the dialog for a new relation.
            Dim frm = New frmMemberFriendAdd(intMemberKey, 0)

            If frm.ShowDialog() = DialogResult.OK Then
                update_friends()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
