' Dialog that creates or edits a member group's name and background color, and manages the
' marketing SMS entries tied to that group. On load, a positive intGroupKey makes it read the
' group row and its SMS list through stored procedures; otherwise it starts blank with a white
' color. Saving goes through fnSave, which validates, calls the insert procedure and returns the
' group key, 0, or a negative code. intMarketingSmsKey is set by list selection and shared by the
' modify, remove and refresh code. SMS entries need a group key, so adding one to an unsaved group
' saves the group first.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmConfigGroupAdd

    ''' <summary>
    ''' 0 means a new group. After a successful save it holds the key the server returned, so the
    ''' caller can read it back.
    ''' </summary>
    Public Property intGroupKey As Integer = 0
    ''' <summary>
    ''' Passed unchanged to the insert procedure; nothing in this form assigns it.
    ''' </summary>
    Public Property intInsertKey As Integer = 0

    ''' <summary>
    ''' Key of the selected SMS row; 0 means nothing is selected, and the modify and remove paths
    ''' refuse to act on 0.
    ''' </summary>
    Dim intMarketingSmsKey As Integer = 0


    Private Sub frmConfigGroupAdd_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Set before loading so a new group defaults to white; update_info overwrites it when
        ' editing.
        btnColorPicker.fnSetColor(Color.White.ToArgb)

        If intGroupKey > 0 Then
            update_info()
            update_marketing_sms()
        End If

    End Sub

#Region " DISPLAY "

    Private Sub update_info()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Reads the group for the logged-in user; if several rows come back, the loop leaves
            ' the last row's values in the controls.
            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_USER_GROUP_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@GroupKey", intGroupKey))

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows

                    txtGroupName.Text = row("GroupName").ToString

                    ' The column is read as an ARGB integer, the same form fnSetColor takes for
                    ' white above.
                    btnColorPicker.fnSetColor(CInt(row("GroupBackColor")))

                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_marketing_sms()

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(SV_MAIN, "CS_USER_GROUP_MARKETING_SMS_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@GroupKey", intGroupKey))


            ' BeginUpdate suppresses redraw while the list is rebuilt; the matching EndUpdate sits
            ' in Finally so the list repaints even if the query or a conversion throws.
            Me.lvMarketingSms.BeginUpdate()
            Me.lvMarketingSms.Items.Clear()

            If dt.Rows.Count > 0 Then

                For Each row As DataRow In dt.Rows

                    Dim lvi As ListViewItem = Me.lvMarketingSms.Items.Add("", 0)
                    ' Needed so the status subitem's own ForeColor shows instead of the item's
                    ' color.
                    lvi.UseItemStyleForSubItems = False
                    ' The whole row is kept in Tag so the selection handler can read MarketingKey
                    ' from it.
                    lvi.Tag = New RcCode("", row)

                    ' SendType true means a fixed day each month (orange-red); false means days
                    ' after a reference point, e.g. GroupDday 5 shows as D+5 (blue).
                    If CBool(row("SendType")) Then
                        lvi.Text = "매월 " + row("GroupDday").ToString + "일"
                        lvi.ForeColor = Color.OrangeRed
                    Else
                        lvi.Text = "D+" + row("GroupDday").ToString + "일"
                        lvi.ForeColor = Color.DodgerBlue
                    End If

                    lvi.SubItems.Add(row("SendTime").ToString + "시")
                    lvi.SubItems.Add(row("SmsMessage").ToString)
                    lvi.SubItems.Add(RcUserLib.fnFormatPhoneNumber(row("Sender").ToString))

                    If CBool(row("UseTF")) Then
                        lvi.SubItems.Add("사용").ForeColor = Color.MediumSeaGreen
                    Else
                        lvi.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If

                    ' Reselects the entry that was selected before the refresh, so an edit keeps
                    ' its row highlighted and scrolled into view.
                    If intMarketingSmsKey = CInt(row("MarketingKey")) Then
                        lvi.Selected = True
                        lvi.EnsureVisible()
                    End If

                    lvi = Nothing
                Next

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.lvMarketingSms.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#Region " EVENT LIST "

    ''' <summary>
    ''' Disables the panel and buttons before checking; every caller must re-enable them, which
    ''' fnSave does on both its failure and normal paths.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        ' Only an empty name is rejected; a name of spaces passes.
        If txtGroupName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("그룹명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtGroupName.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' Result is the group key (>0) on success, 0 when validation fails or an exception was
        ' reported, -1 for a duplicate name, and any other value is treated as a generic error.
        Dim intReturn As Integer = fnSave()

        If intReturn > 0 Then
            ' intGroupKey still holds its old value here, which decides the insert or update log;
            ' this check must stay before it is overwritten below.
            If intGroupKey = 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 회원 그룹 등록(" + txtGroupName.Text + ")")
                FUNC_MSGBOX.ShowMsg("새로운 그룹이 등록되었습니다.", MsgBoxStyle.Information)
            Else
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 회원 그룹 수정(" + txtGroupName.Text + ")")
                FUNC_MSGBOX.ShowMsg("그룹명이 변경되었습니다.", MsgBoxStyle.Information)
            End If


            intGroupKey = intReturn
            ' Setting DialogResult closes the modal dialog.
            Me.DialogResult = DialogResult.OK
        Else

            Select Case intReturn
                ' Nothing to show: validation or the error report has already told the user.
                Case 0
                Case -1
                    FUNC_MSGBOX.ShowMsg("이미 등록된 그룹명입니다.", MsgBoxStyle.Exclamation)
                    txtGroupName.Text = ""
                    txtGroupName.Focus()
                Case Else
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End Select
        End If

    End Sub

    Private Function fnSave() As Integer

        ' Validation Check Routine
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return 0
        End If

        Dim intTransactionCheck As Integer = 0

        Try
            Me.Cursor = Cursors.WaitCursor

            ' One procedure serves both cases: it receives 0 as GroupKey for a new group and the
            ' existing key for an edit. A result CInt cannot convert throws, is reported, and
            ' leaves the return value at 0.
            intTransactionCheck = CInt(DBCONN.fnGetExecProcScalar(SV_MAIN, "CS_USER_GROUP_INSERT",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@GroupKey", intGroupKey),
                                                New SqlParameter("@GroupName", txtGroupName.Text),
                                                New SqlParameter("@GroupBackColor", btnColorPicker.fnGetColor),
                                                New SqlParameter("@InsertKey", intInsertKey)
                                                ))

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Restores the controls fnFormValidCheck disabled, whether the call succeeded or
            ' threw.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

        Return intTransactionCheck

    End Function

    Private Sub lvMarketingSms_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMarketingSms.SelectedIndexChanged

        If Me.lvMarketingSms.SelectedItems.Count = 0 Then
            ' Clearing the selection resets the key so modify and remove refuse to run.
            intMarketingSmsKey = 0
        Else
            Try
                intMarketingSmsKey = CInt(RcCode.fnCtype(Me.lvMarketingSms.SelectedItems(0).Tag).fnCodeRow("MarketingKey"))

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If

    End Sub

#End Region

#Region " 마케팅 문자 관리 "


    Private Sub btnMarketingSmsAdd_Click(sender As Object, e As EventArgs) Handles btnMarketingSmsAdd.Click
        '마케팅 등록
        If Me.intGroupKey = 0 Then
            ' An unsaved group is saved first to obtain a key. Unlike btnOk, success shows no
            ' message and leaves the dialog open.
            Dim intReturn As Integer = fnSave()

            If intReturn > 0 Then
                If intGroupKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 회원 그룹 등록")
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 회원 그룹 수정")
                End If

                intGroupKey = intReturn

            Else

                Select Case intReturn
                    Case 0
                    Case -1
                        FUNC_MSGBOX.ShowMsg("이미 등록된 그룹명입니다.", MsgBoxStyle.Exclamation)
                        txtGroupName.Text = ""
                        txtGroupName.Focus()
                    Case Else
                        FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End Select
            End If
        End If

        ' Still 0 if the save above failed, so the SMS dialog is never opened without a group key.
        If Me.intGroupKey = 0 Then
            FUNC_MSGBOX.ShowMsg("마케팅 문자 등록은 그룹 정보 등록 후 진행이 가능합니다. 확인을 눌러 그룹을 먼저 등록하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' A second argument of 0 opens the SMS dialog for a new entry; the list reloads only
            ' when it returns OK.
            Using frm As New frmConfigGroupMarketingSmsAdd(Me.intGroupKey, 0)
                If frm.ShowDialog() = DialogResult.OK Then
                    update_marketing_sms()
                End If
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnMarketingSmsModify_Click(sender As Object, e As EventArgs) Handles btnMarketingSmsModify.Click
        '마케팅 수정
        sbMarketingSmsModify()
    End Sub

    Private Sub lvMarketingSms_DoubleClick(sender As Object, e As EventArgs) Handles lvMarketingSms.DoubleClick
        '마케팅 수정
        sbMarketingSmsModify()
    End Sub

    ''' <summary>
    ''' Shared by the modify button and a double-click on the list.
    ''' </summary>
    Private Sub sbMarketingSmsModify()

        If intMarketingSmsKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 문자 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try

                Using frm As New frmConfigGroupMarketingSmsAdd(intGroupKey, intMarketingSmsKey)
                    If frm.ShowDialog() = DialogResult.OK Then
                        update_marketing_sms()
                    End If
                End Using
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Requires both a stored key and a visible selection; Or evaluates both sides, which is
    ''' harmless here.
    ''' </summary>
    Private Sub btnMarketingSmsRemove_Click(sender As Object, e As EventArgs) Handles btnMarketingSmsRemove.Click
        '마케팅 삭제

        If intMarketingSmsKey = 0 Or lvMarketingSms.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 문자 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Only an explicit No cancels; any other answer proceeds with the delete.
        If FUNC_MSGBOX.ShowMsg("마케팅 문자 항목을 삭제하시겠습니까?" + vbCrLf + "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            Return
        End If

        Try
            Dim intReturn As Integer = CInt(DBCONN.fnGetExecProcScalar(SV_MAIN, "CS_USER_GROUP_MARKETING_SMS_DELETE",
                                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                        New SqlParameter("@GroupKey", intGroupKey),
                                                        New SqlParameter("@MarketingKey", intMarketingSmsKey)
                                                        ))

            ' Only 1 counts as deleted. After the reload, no row matches the deleted key, so
            ' nothing is reselected.
            If intReturn = 1 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 마케팅 문자 삭제")
                FUNC_MSGBOX.ShowMsg("마케팅 문자가 삭제되었습니다.", MsgBoxStyle.Information)

                update_marketing_sms()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try


    End Sub

#End Region

End Class
