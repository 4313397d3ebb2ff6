' Lists the logged-in user's blacklisted numbers, filtered by the keyword box, and lets the user
' add, edit or delete entries. update_black reloads the list from a stored procedure when the form
' loads, on a search, and after each add, edit or delete that succeeds. Selecting a row stores its
' BlackKey in intBlackKey, which the edit and delete paths both read. Zero means no row is
' selected and blocks both paths.
Imports RiverControl

Public Class frmBlackList
    Inherits RenriLia.frm00ShowDialog

    ''' <summary>
    ''' Key of the selected row, kept by lvBlacklist_SelectedIndexChanged; 0 when nothing is
    ''' selected.
    ''' </summary>
    Dim intBlackKey As Integer = 0

    Private Sub frmBlackList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Me.update_black()
    End Sub

    Private Sub update_black()

        Try
            Me.Cursor = Cursors.WaitCursor
            ' The result goes into the inherited dt field. The keyword text is passed as typed, so
            ' an empty box sends an empty string.
            Me.dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BLACKLIST_SELECT", _
                                               New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                               New SqlClient.SqlParameter("@SearchKeyword", Me.txtKeyword.Text))

            ' EndUpdate sits in Finally, so redrawing resumes even when the query or a row throws.
            Me.lvBlacklist.BeginUpdate()
            Me.lvBlacklist.Items.Clear()

            If dt.Rows.Count > 0 Then

                Dim item As ListViewItem

                For Each dr As DataRow In dt.Rows
                    item = Me.lvBlacklist.Items.Add("", 0)
                    item.UseItemStyleForSubItems = False
                    ' Tag keeps the whole row so the selection handler can read BlackKey later
                    ' without another query.
                    item.Tag = New RiverControl.RcCode("", dr)

                    item.Text = RcUserLib.fnFormatPhoneNumber(dr("BlackNumber").ToString())

                    item.SubItems.Add(dr("RegReason").ToString())
                    ' Subitem order must match the columns: number in the item text, then reason,
                    ' then date.
                    item.SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))
                Next
                
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.lvBlacklist.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub txtKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtKeyword.KeyEnter
        Call update_black()
    End Sub
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Call update_black()
    End Sub

    Private Sub btnBlackAdd_Click(sender As Object, e As EventArgs) Handles btnBlackAdd.Click
        Try
            ' Key 0 opens frmBlackAdd for a new entry; sbBlackModify passes the selected key
            ' instead.
            Dim frm As New frmBlackAdd(0)
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_black()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnBlackModify_Click(sender As Object, e As EventArgs) Handles btnBlackModify.Click
        Call sbBlackModify()
    End Sub

    Private Sub lvBlacklist_DoubleClick(sender As Object, e As EventArgs) Handles lvBlacklist.DoubleClick
        Call sbBlackModify()
    End Sub

    Private Sub sbBlackModify()
        ' Shared by the Modify button and double-click; it warns and stops when no row is
        ' selected.
        If Me.intBlackKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("등록번호를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmBlackAdd(Me.intBlackKey)
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call update_black()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnBlackRemove_Click(sender As Object, e As EventArgs) Handles btnBlackRemove.Click
        If Me.intBlackKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("등록번호를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Only an explicit No cancels; any other answer goes on to the delete.
        If (FUNC_MSGBOX.ShowMsg("선택한 등록번호를 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try
            Dim iRet As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BLACKLIST_DELETE", _
                                                         New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                         New SqlClient.SqlParameter("@BlackKey", Me.intBlackKey)))
            ' The list reloads only when the procedure returns 1; any other value leaves it
            ' unchanged and shows no message.
            If iRet = 1 Then
                Call update_black()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub lvBlacklist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvBlacklist.SelectedIndexChanged
        If Me.lvBlacklist.SelectedItems.Count = 0 Then
            ' A cleared or changed selection raises this with no selected item, so the key resets
            ' and edit and delete are blocked.
            Me.intBlackKey = 0
            Exit Sub
        End If

        Try
            Me.intBlackKey = CInt(RcCode.fnCtype(Me.lvBlacklist.SelectedItems(0).Tag).fnCodeRow("BlackKey"))

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

End Class
