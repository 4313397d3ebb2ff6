' Reorders account categories and adds, edits, deletes and reorders financial institutions on the
' settings dialog. Selecting a row in lvBank stores its BankKey in the shared intKey field, which
' every bank action reads as its target, with 0 meaning nothing is selected. Add and edit open
' frmConfigBankAdd (key 0 for a new entry, otherwise the selected key) and reload the list only
' when that dialog returns OK. Reordering swaps the selected row's position with its neighbour's
' through a stored procedure, then reloads the list with update_accountdiv or update_bank so the
' shown order comes from the database.
Imports System.Data.SqlClient

Partial Public Class frmConfigBasic
    Inherits frm00ShowDialog

#Region "계정구분"

    Private Sub btnAccountOrderDown_Click(sender As Object, e As EventArgs) Handles btnAccountOrderDown.Click
        ' The row index is needed to find the neighbour, so a stored key alone is not enough; a
        ' selected row is required too.
        If intKey = 0 Or lvAccountDiv.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 계정을 먼저 선택하여 주세요.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim intNextKey As Integer = 0
            ' On the last row there is no next item, so nothing is swapped and no message is
            ' shown; with 5 rows, index 4 fails 4 < 4.
            If lvAccountDiv.SelectedItems(0).Index < lvAccountDiv.Items.Count - 1 Then
                ' Each row's Tag holds its data row, and the neighbour's key is read from its
                ' AccountDivKey column.
                intNextKey = RiverControl.RcCode.fnCtype(lvAccountDiv.Items(lvAccountDiv.SelectedItems(0).Index + 1).Tag).fnCodeRow("AccountDivKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_ACCOUNTDIV_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@Key1", intKey), New SqlParameter("@Key2", intNextKey))

                ' Reloads the list so row positions match the swapped order.
                update_accountdiv()
            End If
        Catch exp As Exception
            fnErrorReport(Me.Text, exp)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "금융기관"

    Private Sub lvBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvBank.SelectedIndexChanged
        ' Keeps intKey in step with the list selection; every bank action below reads it.
        intKey = lvBank.fnSelectKey("BankKey")
    End Sub

    Private Sub btnBankAdd_Click(sender As Object, e As EventArgs) Handles btnBankAdd.Click
        ' The test is for exactly 100 rows, so the add dialog opens only while fewer than 100 are
        ' listed.
        If lvBank.Items.Count = 100 Then
            ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' Key 0 opens the dialog for a new entry rather than an existing one.
            Dim frmX = New frmConfigBankAdd(0)
            If frmX.ShowDialog = DialogResult.OK Then
                update_bank()
            End If
        Catch exp As Exception
            fnErrorReport(Me.Text, exp)
        End Try

    End Sub

    Private Sub btnBankModify_Click(sender As Object, e As EventArgs) Handles btnBankModify.Click
        sbBankModify()
    End Sub

    Private Sub lvBank_DoubleClick(sender As Object, e As EventArgs) Handles lvBank.DoubleClick
        sbBankModify()
    End Sub

    ''' <summary>
    ''' The button and the double-click both call this, so both go through the same selection check.
    ''' </summary>
    Private Sub sbBankModify()
        If intKey = 0 Then
            ShowMsg("수정할 금융 기관을 먼저 선택하여 주세요.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim frmX = New frmConfigBankAdd(intKey)
            If frmX.ShowDialog = DialogResult.OK Then
                update_bank()
            End If
        Catch exp As Exception
            fnErrorReport(Me.Text, exp)
        End Try
    End Sub

    Private Sub btnBankRemove_Click(sender As Object, e As EventArgs) Handles btnBankRemove.Click
        If intKey = 0 Then
            ShowMsg("삭제할 금융 기관을 먼저 선택하여 주세요.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Return
        End If

        If ShowMsg("선택한 금융 기관을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.No Then Return

        Try
            Cursor = Cursors.WaitCursor
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_BANK_DELETE", _
                                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                       New SqlParameter("@BankKey", intKey))
            ' Cleared before the reload so later actions do not target the deleted key.
            intKey = 0
            ' Records the deletion in the work log.
            fnAddWorking(WORK_DELETE, "[설정] 금융 기관 삭제", 0, 0, 0, 0, False)
            ShowMsg("선택한 금융 기관이 삭제되었습니다.", MsgBoxStyle.Information)

            update_bank()
        Catch exp As Exception
            fnErrorReport(Me.Text, exp)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnBankOrderUp_Click(sender As Object, e As EventArgs) Handles btnBankOrderUp.Click
        If intKey = 0 Or lvBank.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 계정을 먼저 선택하여 주세요.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim intNextKey As Integer = 0
            ' Index 0 has no row above, so the first item stays in place without a message.
            If lvBank.SelectedItems(0).Index > 0 Then
                intNextKey = RiverControl.RcCode.fnCtype(lvBank.Items(lvBank.SelectedItems(0).Index - 1).Tag).fnCodeRow("BankKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_BANK_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@Key1", intKey), New SqlParameter("@Key2", intNextKey))

                update_bank()
            End If
        Catch exp As Exception
            fnErrorReport(Me.Text, exp)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnBankOrderDown_Click(sender As Object, e As EventArgs) Handles btnBankOrderDown.Click
        If intKey = 0 Or lvBank.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 계정을 먼저 선택하여 주세요.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            Dim intNextKey As Integer = 0
            If lvBank.SelectedItems(0).Index < lvBank.Items.Count - 1 Then
                ' Mirrors the up case with Index + 1; the last row is left where it is.
                intNextKey = RiverControl.RcCode.fnCtype(lvBank.Items(lvBank.SelectedItems(0).Index + 1).Tag).fnCodeRow("BankKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_BANK_UPDATE_SWAP", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@Key1", intKey), New SqlParameter("@Key2", intNextKey))

                update_bank()
            End If
        Catch exp As Exception
            fnErrorReport(Me.Text, exp)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

End Class
