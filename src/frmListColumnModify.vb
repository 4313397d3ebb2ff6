' Lets the logged-in user arrange their own list columns: reorder them, toggle whether each is
' shown, and change each one's width. Every action calls a stored procedure keyed by
' VARS.VARS_LOGIN_USER_KEY and then rebuilds the whole list through UpdateList_ListColumn. The
' selection handler keeps the selected row's Idx in intIdx, and the action buttons use it as their
' target. Each item's Tag holds its DataRow wrapped in an RcCode, so handlers can read Idx and
' DefaultTF back without another query.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmListColumnModify
    ''' <summary>
    ''' Idx of the selected row, or 0 when nothing is selected; every action guard treats 0 as no
    ''' selection.
    ''' </summary>
    Private intIdx As Integer = 0

    Private Sub frmListColumnModify_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call UpdateList_ListColumn()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the per-user settings procedure. Each item gets three sub-items in
    ''' this order: a width label, a visible mark, and a note that the row cannot be changed.
    ''' </summary>
    Private Sub UpdateList_ListColumn()
        Try
            Me.Cursor = Windows.Forms.Cursors.WaitCursor

            '-- 리스트 항목 출력
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_VITAMIN_LISTCOLUMN_USERSET_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)}) '버튼목록

            ' BeginUpdate is paired with EndUpdate in Finally, so the list redraws once and is
            ' never left frozen if a row fails to convert.
            lvListColumn.BeginUpdate()
            lvListColumn.Items.Clear()

            Dim LabelFind As String = ""
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    LabelFind = dr("ColumnText").ToString()
                    ' Rows labelled 기타정보1 or 기타정보2 show the user-defined custom name when one is
                    ' set; an empty custom name keeps the stock label.
                    If LabelFind = "기타정보1" AndAlso VARS_CUSTOMNAME.CUSTOM_NAME_ETC1.Length > 0 Then LabelFind = VARS_CUSTOMNAME.CUSTOM_NAME_ETC1
                    If LabelFind = "기타정보2" AndAlso VARS_CUSTOMNAME.CUSTOM_NAME_ETC2.Length > 0 Then LabelFind = VARS_CUSTOMNAME.CUSTOM_NAME_ETC2

                    Dim lvCol As ListViewItem = lvListColumn.Items.Add(LabelFind, 0)
                    lvCol.UseItemStyleForSubItems = False
                    ' Handlers read this RcCode back through fnCtype(...).fnCodeRow(column).
                    lvCol.Tag = New RcCode("", dr)
                    '너비
                    Select Case CInt(dr("ColumnWidth"))
                        Case 60 : lvCol.SubItems.Add("더좁게")
                        Case 80 : lvCol.SubItems.Add("좁게")
                        Case 100 : lvCol.SubItems.Add("보통")
                        Case 120 : lvCol.SubItems.Add("넓게")
                        Case 140 : lvCol.SubItems.Add("더넓게")
                    End Select

                    '표시
                    If CBool(dr("ViewTF")) Then
                        lvCol.SubItems.Add("○").ForeColor = Color.Green
                    Else
                        lvCol.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If

                    '기본설정
                    If CBool(dr("DefaultTF")) Then
                        lvCol.SubItems.Add("변경할 수 없음").ForeColor = Color.OrangeRed
                    Else
                        lvCol.SubItems.Add("")
                    End If
                    ' Reselecting the row whose Idx matches intIdx keeps the same record
                    ' highlighted after a reload. For example, moving Idx 7 up leaves Idx 7
                    ' selected at its new position.
                    If intIdx = CInt(dr("Idx")) Then
                        lvCol.Selected = True '포커스 설정
                        lvCol.EnsureVisible()   '선택항목 보이게
                    End If
                    lvCol = Nothing
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvListColumn.EndUpdate()
            Me.Cursor = Windows.Forms.Cursors.Default
        End Try
    End Sub


    '-- up클릭
    Private Sub btnOrderUp_Click(sender As Object, e As EventArgs) Handles btnOrderUp.Click
        ' `Or` evaluates both tests, which is harmless here because neither test can throw.
        If intIdx = 0 Or lvListColumn.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 항목을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim intTarIdx As Integer = 0
        ' The first row has no row above it, so the click does nothing; otherwise the row above
        ' supplies the Idx to swap with.
        If lvListColumn.SelectedItems(0).Index > 0 Then
            intTarIdx = CInt(RcCode.fnCtype(lvListColumn.Items(lvListColumn.SelectedItems(0).Index - 1).Tag).fnCodeRow("Idx"))
            ' The list is reloaded only when the order procedure raised no exception.
            If sbOrderSwap(intIdx, intTarIdx) = True Then UpdateList_ListColumn()
        End If
    End Sub

    '-- down클릭
    Private Sub btnOrderDown_Click(sender As Object, e As EventArgs) Handles btnOrderDown.Click
        If intIdx = 0 Or lvListColumn.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 항목을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim intTarIdx As Integer = 0
        ' On the last row the click does nothing; otherwise the row below supplies the swap
        ' target.
        If lvListColumn.SelectedItems(0).Index < lvListColumn.Items.Count - 1 Then
            intTarIdx = CInt(RcCode.fnCtype(lvListColumn.Items(lvListColumn.SelectedItems(0).Index + 1).Tag).fnCodeRow("Idx"))
            If sbOrderSwap(intIdx, intTarIdx) = True Then UpdateList_ListColumn()
        End If
    End Sub

    '-- 순서 변경
    Private Function sbOrderSwap(ByVal Idx As Integer, ByVal TargetIdx As Integer) As Boolean
        ' Stays False unless the procedure call returns without throwing. Errors are reported, and
        ' the caller then skips the reload.
        Dim rtnValue As Boolean = False

        Try
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            '-- 리스트 항목 순서 변경
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_VITAMIN_LISTCOLUMN_USERSET_UPDATE_ORDER", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@Idx", Idx), New SqlParameter("@TargetIdx", TargetIdx)})
            rtnValue = True
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Windows.Forms.Cursors.Default
        End Try

        Return rtnValue
    End Function

    '-- 보이기 설정 변경
    Private Sub btnVisibleChange_Click(sender As Object, e As EventArgs) Handles btnVisibleChange.Click
        Call sbVisibleChange()
    End Sub

    '-- 항목 더블클릭
    Private Sub lvListColumn_DoubleClick(sender As Object, e As EventArgs) Handles lvListColumn.DoubleClick
        Call sbVisibleChange()
    End Sub

    '-- 보이기 설정 변경
    Private Sub sbVisibleChange()
        If intIdx = 0 Or lvListColumn.SelectedItems.Count = 0 Then
            ShowMsg("표시를 변경할 항목을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' DefaultTF is read from the row cached at load time, so default rows are refused before
        ' any database call.
        If CBool(RcCode.fnCtype(lvListColumn.SelectedItems(0).Tag).fnCodeRow("DefaultTF")) = True Then
            ShowMsg("시스템 기본값은 변경을 할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' No new value is sent, only the Idx, so the procedure decides the resulting
            ' visibility from its stored state.
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            '-- 리스트 항목 변경
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_VITAMIN_LISTCOLUMN_USERSET_UPDATE", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@Idx", intIdx)})

            '-- 리로드
            Call UpdateList_ListColumn()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Windows.Forms.Cursors.Default
        End Try
    End Sub

    '-- 너비 변경
    Private Sub btnWidthChange_Click(sender As Object, e As EventArgs) Handles btnWidthChange.Click
        ' Unlike the visibility change, this path does not refuse default rows.
        If intIdx = 0 Or lvListColumn.SelectedItems.Count = 0 Then
            ShowMsg("너비를 변경할 항목을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        '-- 너비 변경
        Try
            ' Only the Idx is sent, so the procedure picks the new width; the reload then shows it
            ' using the five labels above.
            Me.Cursor = Windows.Forms.Cursors.WaitCursor
            '-- 리스트 항목 변경
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_VITAMIN_LISTCOLUMN_USERSET_UPDATE_WIDTH", New SqlParameter() {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@Idx", intIdx)})

            '-- 리로드
            Call UpdateList_ListColumn()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Windows.Forms.Cursors.Default
        End Try
    End Sub

    '-- 닫기
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes the modal dialog with OK. Each action has already saved its
        ' change, so nothing is left to commit here.
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    '-- idx 확인
    Private Sub lvListColumn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvListColumn.SelectedIndexChanged
        ' Resetting to 0 on deselection is what makes the action guards refuse to run.
        If lvListColumn.SelectedItems.Count = 0 Then
            intIdx = 0
            Exit Sub
        End If
        Try
            ' If the conversion fails, the error is reported and intIdx keeps its previous value.
            intIdx = CType(RcCode.fnCtype(lvListColumn.SelectedItems(0).Tag).fnCodeRow("Idx"), Integer)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
