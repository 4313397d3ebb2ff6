''' <summary>
''' A dialog that lists the logged-in user's saved messages and lets them search, add, edit, delete,
''' reorder and pick one. UpdateList_Message loads rows through stored procedures and stores each
''' DataRow in its list item's Tag. Every later handler reads MessageKey and other columns back from
''' that Tag rather than from the displayed text. Changing the selection copies the chosen row's
''' fields into private fields. Confirming the dialog requires a non-empty message, then sets
''' DialogResult to OK so the caller can read the choice through the fnGet functions.
''' </summary>
Public Class frmSavedMessageList
    Private Sub frmSavedMessageList_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call UpdateList_Message()
    End Sub

    ''' <summary>
    ''' Holds the MessageKey of the current selection, with 0 as the cleared value;
    ''' UpdateList_Message compares each loaded row against it to decide which row to select.
    ''' </summary>
    Private intMessageKey As Integer = 0
    Private strMessage As String = ""
    Private strSender As String = ""
    Private blnAdTF As Boolean = False
    Private strMmsImage As String = ""

    ''' <summary>
    ''' These getters return whatever lvMessage_SelectedIndexChanged last stored, so they are meant
    ''' to be read after the dialog closes with OK.
    ''' </summary>
    Public Function fnGetMessageKey() As Integer
        Return intMessageKey
    End Function
    Public Function fnGetMessage() As String
        Return strMessage
    End Function
    Public Function fnGetSender() As String
        Return strSender
    End Function
    Public Function fnGetAdverTF() As Boolean
        Return blnAdTF
    End Function
    Public Function fnGetMmsImage() As String
        Return strMmsImage
    End Function

    Private Sub UpdateList_Message()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Percent signs are stripped from the keyword before it is sent, so typing "50%off"
            ' searches for "50off".
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOSMS_SAVED_SELECT",
                new SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeyword.Text.Replace("%", "")))

            ' BeginUpdate suppresses redrawing while rows are added; the matching EndUpdate sits
            ' in Finally so the list repaints even when loading fails.
            lvMessage.BeginUpdate()
            lvMessage.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' CR becomes a space and LF is dropped, so a CRLF pair collapses to one space,
                    ' e.g. "Hi" CRLF "there" shows as "Hi there" on a single line.
                    Dim li As ListViewItem = lvMessage.Items.Add(dr.Item("MessageText").ToString().Replace(vbCr, " ").Replace(vbLf, ""), 0)
                    ' Without this, the sub-items would take the item's colours and the ForeColor
                    ' set on the marker columns below would not show.
                    li.UseItemStyleForSubItems = False
                    ' The whole DataRow travels with the item, so edit, delete, swap and selection
                    ' handlers can read MessageKey, SenderNumber and other columns not shown in
                    ' the list.
                    li.Tag = New RiverControl.RcCode("", dr)

                    ' The second column shows a blue "@" only when the row has a non-empty
                    ' MmsImage value.
                    If dr.Item("MmsImage").ToString().Length > 0 Then
                        li.SubItems.Add("@").ForeColor = Color.DodgerBlue
                    Else
                        li.SubItems.Add("")
                    End If


                    If CType(dr.Item("AdverTF"), Boolean) = True Then
                        li.SubItems.Add("광고성").ForeColor = Color.OrangeRed
                    Else
                        li.SubItems.Add("정보성").ForeColor = Color.MediumSeaGreen
                    End If

                    ' Reselection happens only when a loaded row's key equals the stored
                    ' intMessageKey; it is also scrolled into view.
                    If intMessageKey = CType(dr.Item("MessageKey"), Integer) Then
                        li.Selected = True
                        li.EnsureVisible()
                    End If

                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMessage.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' KeyEnter is an event of the search box control, and it runs the same reload as the search
    ''' button.
    ''' </summary>
    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter
        Call UpdateList_Message()
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        Call UpdateList_Message()
    End Sub

    Private Sub btnMessageAdd_Click(sender As Object, e As EventArgs) Handles btnMessageAdd.Click
        Try
            Using frmConfigSavedMessageAdd As New frmConfigSavedMessageAdd
                If frmConfigSavedMessageAdd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Call UpdateList_Message()
                End If
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMessageModify_Click(sender As Object, e As EventArgs) Handles btnMessageModify.Click
        sbMessageModify()
    End Sub

    Private Sub sbMessageModify()

        If lvMessage.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 메시지를 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                ' The editor is opened with the selected row's MessageKey, and the list reloads
                ' only if the editor returns OK.
                Using frmConfigSavedMessageAdd As New frmConfigSavedMessageAdd(CInt(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow.Item("MessageKey")))
                    If frmConfigSavedMessageAdd.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Call UpdateList_Message()
                    End If
                End Using
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

        End If

    End Sub

    Private Sub btnMessageRemove_Click(sender As Object, e As EventArgs) Handles btnMessageRemove.Click

        If lvMessage.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 메시지를 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            ' Any answer other than No, not only Yes, goes ahead with the delete.
            If FUNC_MSGBOX.ShowMsg("선택한 메시지를 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) <> Windows.Forms.DialogResult.No Then
                Try
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOSMS_SAVED_DELETE",
                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                    New SqlClient.SqlParameter("@MessageKey", CType(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow.Item("MessageKey"), Integer)))
                    ' The stored key is cleared before reloading, so no row is reselected after
                    ' the delete.
                    intMessageKey = 0
                    Call UpdateList_Message()
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try
            End If

        End If

    End Sub

    Private Sub btnSaveMessageUp_Click(sender As Object, e As EventArgs) Handles btnSaveMessageUp.Click
        If lvMessage.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 메시지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Dim intMessageKeyUp As Integer = 0

            ' Index 0 has no row above it, so the handler does nothing for the top item. For a
            ' selection at index 3, Key1 is that row's key and Key2 is the key at index 2. The
            ' procedure swaps the two keys, and the list is then reloaded.
            If lvMessage.SelectedItems(0).Index > 0 Then
                intMessageKeyUp = CType(RiverControl.RcCode.fnCtype(lvMessage.Items(lvMessage.SelectedItems(0).Index - 1).Tag).fnCodeRow.Item("MessageKey"), Integer)

                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOSMS_SAVED_UPDATE_SWAP",
                        New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@Key1", CType(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow.Item("MessageKey"), Integer)),
                        New SqlClient.SqlParameter("@Key2", intMessageKeyUp))

                Call UpdateList_Message()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSaveMessageDown_Click(sender As Object, e As EventArgs) Handles btnSaveMessageDown.Click
        If lvMessage.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 메시지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Dim intMessageKeyDown As Integer = 0

            ' The last item has no row below it, so it is left in place; otherwise the swap pairs
            ' the selected key with the key one index lower in the list.
            If lvMessage.SelectedItems(0).Index < (lvMessage.Items.Count - 1) Then

                intMessageKeyDown = CType(RiverControl.RcCode.fnCtype(lvMessage.Items(lvMessage.SelectedItems(0).Index + 1).Tag).fnCodeRow.Item("MessageKey"), Integer)

                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOSMS_SAVED_UPDATE_SWAP",
                        New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@Key1", CType(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow.Item("MessageKey"), Integer)),
                        New SqlClient.SqlParameter("@Key2", intMessageKeyDown))

                Call UpdateList_Message()

            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' The panel and the OK and Cancel buttons are disabled here. sbMessageSelect re-enables
        ' them on both the failing and the passing path.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' An empty strMessage means either nothing is selected or the selected row has empty text;
        ' both cases are refused with a warning.
        If strMessage.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("저장 메시지를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        Else
            Return True
        End If

    End Function

    Private Sub lvMessage_DoubleClick(sender As Object, e As EventArgs) Handles lvMessage.DoubleClick
        sbMessageSelect()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Call sbMessageSelect()
    End Sub

    Private Sub sbMessageSelect()
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        pnlMain.Enabled = True
        btnOk.Enabled = True
        btnCancel.Enabled = True
        ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub lvMessage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMessage.SelectedIndexChanged
        ' With no selection, all five fields fall back to their initial defaults, so the getters
        ' never return a stale row.
        If lvMessage.SelectedItems.Count = 0 Then
            intMessageKey = 0
            strMessage = ""
            strSender = ""
            blnAdTF = False
            strMmsImage = ""
        Else
            Try
                ' Key and flag values rely on implicit conversion. If one conversion fails, the
                ' error is reported, and fields already assigned in this pass keep their new
                ' values.
                With RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag)
                    intMessageKey = .fnCode("MessageKey")
                    strMessage = .fnCode("MessageText").ToString
                    strSender = .fnCode("SenderNumber").ToString
                    blnAdTF = .fnCode("AdverTF")
                    strMmsImage = .fnCode("MmsImage").ToString
                End With
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If

    End Sub

    Private Sub txtSearchKeyword_GotFocus(sender As Object, e As EventArgs) Handles txtSearchKeyword.GotFocus
        ' While the search box has focus, Enter triggers the search button; on leaving it, Enter
        ' again confirms the selected message.
        Me.AcceptButton = btnSearch
    End Sub

    Private Sub txtSearchKeyword_Leave(sender As Object, e As EventArgs) Handles txtSearchKeyword.Leave
        Me.AcceptButton = btnOk
    End Sub
End Class
