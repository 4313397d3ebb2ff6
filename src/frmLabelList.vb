' Shows the signed-in user's labels in a list view and opens add, edit or delete actions on them.
' The list is loaded by a stored procedure, and each item's Tag keeps its source row. Selecting an
' item stores its LabelKey in intLabelKey. The add, modify and remove handlers read that key and
' reload the list after a successful dialog or delete.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmLabelList
    ''' <summary>
    ''' LabelKey of the selected item, or 0 when nothing is selected; modify and remove refuse to
    ''' act while it is 0.
    ''' </summary>
    Private intLabelKey As Integer = 0

    Private Sub frmLabelList_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        upatelist_label()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the database and reselects the item whose LabelKey equals
    ''' intLabelKey, so a selection can survive a reload.
    ''' </summary>
    Private Sub upatelist_label()
        Try

            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LABEL_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            ' BeginUpdate holds off redrawing while items are rebuilt; the Finally block pairs it
            ' with EndUpdate even when the query throws.
            lvLabel.BeginUpdate()
            lvLabel.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    With lvLabel.Items.Add("", 0)
                        .UseItemStyleForSubItems = False

                        ' The whole DataRow is wrapped and stored in Tag so later handlers can
                        ' read LabelKey back from the item.
                        .Tag = New RcCode("", dr)
                        .Text = dr("LabelName").ToString
                        ' Shows the counts as "X × Y", e.g. CountX 3 and CountY 8 give "3 × 8".
                        .SubItems.Add(dr("CountX").ToString & " × " & dr("CountY").ToString)
                        .SubItems.Add(dr("LabelWidth").ToString() & " × " & dr("LabelHeight").ToString)

                        If intLabelKey = CInt(dr("LabelKey")) Then .Selected = True
                    End With
                Next
            End If

        Catch exp As Exception
            fnErrorReport(Me.Text, exp)
        Finally
            lvLabel.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnLabelAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLabelAdd.Click

        Try
            ' Key 0 opens the dialog for a new label, while sbLabelModify passes the selected key.
            Dim frmADD As New frmLabelAdd(0)
            If frmADD.ShowDialog = DialogResult.OK Then upatelist_label()
        Catch exp As Exception
            fnErrorReport(Me.Text, exp)
        End Try
    End Sub

    Private Sub btnLabelModify_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLabelModify.Click
        sbLabelModify()
    End Sub

    Private Sub lvLabel_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles lvLabel.DoubleClick
        sbLabelModify()
    End Sub

    Private Sub sbLabelModify()
        If intLabelKey = 0 Then
            ShowMsg("수정할 라벨을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        End If

        Try
            Dim frmADD As New frmLabelAdd(intLabelKey)
            If frmADD.ShowDialog = DialogResult.OK Then upatelist_label()
        Catch exp As Exception
            fnErrorReport(Me.Text, exp)
        End Try
    End Sub

    Private Sub btnLabelRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLabelRemove.Click
        If intLabelKey = 0 Then
            ShowMsg("삭제할 라벨을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
        End If

        Dim MsgYN As DialogResult = ShowMsg("선택한 메시지를 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)",
                                            MsgBoxStyle.Question Or MsgBoxStyle.YesNo)

        ' Any answer except No goes ahead with the delete.
        If MsgYN <> System.Windows.Forms.DialogResult.No Then

            Try
                Dim ii As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_LABEL_DELETE",
                                                                    New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                    New SqlParameter("@LabelKey", CInt(RcCode.fnCtype(lvLabel.SelectedItems(0).Tag).fnCodeRow("LabelKey")))))

                ' The list is reloaded only when the procedure returns a value greater than 0.
                If ii > 0 Then upatelist_label()
            Catch exp As Exception
                fnErrorReport(Me.Text, exp)
            End Try

        End If
    End Sub

    Private Sub lvLabel_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lvLabel.SelectedIndexChanged
        ' Clearing the selection resets the key, so modify and remove are blocked until another
        ' item is chosen.
        If lvLabel.SelectedItems.Count = 0 Then intLabelKey = 0 : Exit Sub

        Try
            intLabelKey = CInt(RcCode.fnCtype(lvLabel.SelectedItems(0).Tag).fnCodeRow("LabelKey"))
        Catch exp As Exception
            fnErrorReport(Me.Text, exp)
        End Try
    End Sub

End Class
