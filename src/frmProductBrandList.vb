' Shows the logged-in user's brands in a list view and lets the user add, edit, delete and reorder
' them. Each change runs a stored procedure keyed by the login user key, and UpdateList_Brand then
' reloads the whole list from the server. The field intBrandKey is kept in step by the
' selection-changed handler and carries the chosen brand to the edit, delete and reload steps;
' zero means nothing is selected. Each item's Tag holds an RcCode built from its data row, and the
' move buttons read BrandKey from it.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmProductBrandList
    ''' <summary>
    ''' Key of the selected brand, or zero when none is selected. Edit and delete refuse to run
    ''' while it is zero, and a reload selects the row whose key matches it.
    ''' </summary>
    Dim intBrandKey As Integer = 0
    Private Sub frmProductBrandList_Load(sender As Object, e As EventArgs) Handles Me.Load
        UpdateList_Brand()
    End Sub

    Private Sub UpdateList_Brand()
        Try

            Cursor = Cursors.WaitCursor
            ' Neighbours for the up and down swaps are found by list index, so the row order
            ' returned here is the order the user reorders.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_BRAND_SELECT", _
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            ' EndUpdate sits in Finally so list painting resumes even when the query fails.
            lvBrand.BeginUpdate()
            lvBrand.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each R As DataRow In dt.Rows
                    Dim li As ListViewItem
                    li = lvBrand.Items.Add(R("BrandName").ToString, 0)
                    ' 키가 들어있는 코드클래스를 태그로 사용한다.
                    li.Tag = New RcCode("", R) '콤보박스와 동일, 
                    ' Restores the selection after a reload. For example, after editing brand 7,
                    ' the row with BrandKey 7 is selected again and scrolled into view.
                    If intBrandKey = CInt(R("BrandKey")) Then
                        li.Selected = True '//선택됨.
                        li.EnsureVisible() '//스크롤이 선택된 곳까지 이동됨.
                    End If
                    li = Nothing
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvBrand.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnBrandAdd_Click(sender As Object, e As EventArgs) Handles btnBrandAdd.Click
        '브랜드 등록 화면.
        Try
            ' Without a key the add form creates a new brand. The list reloads only when the
            ' dialog returns OK, so a cancelled dialog leaves it untouched.
            Using frm As New frmProductBrandAdd
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                UpdateList_Brand()
            End If
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnBrandModify_Click(sender As Object, e As EventArgs) Handles btnBrandModify.Click
        '브랜드 수정 화면.
        sbBrandModify()

    End Sub
    Private Sub lvBrand_DoubleClick(sender As Object, e As EventArgs) Handles lvBrand.DoubleClick
        sbBrandModify()
    End Sub
    ''' <summary>
    ''' The modify button and the list double-click share this method. It opens the same form in
    ''' edit mode with the selected key.
    ''' </summary>
    Private Sub sbBrandModify()
        '브랜드 수정 화면.
        If intBrandKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 브랜드를 선택하여 주세요.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        Try
            Using frm As New frmProductBrandAdd(intBrandKey)
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                UpdateList_Brand()
            End If
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnBrandRemove_Click(sender As Object, e As EventArgs) Handles btnBrandRemove.Click
        '//선택된 브랜드 삭제
        If intBrandKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 브랜드를 선택하여 주세요.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        Dim r1 As DialogResult = FUNC_MSGBOX.ShowMsg("선택한 브랜드를 삭제하시겠습니까?" & ControlChars.NewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
        If r1 = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If


        Try
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_BRAND_DELETE", _
                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                New SqlParameter("@BrandKey", intBrandKey) _
                )
            ' Cleared before the reload so that no row is reselected for the deleted brand.
            intBrandKey = 0
            UpdateList_Brand()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnBrandUp_Click(sender As Object, e As EventArgs) Handles btnBrandUp.Click
        '//브랜드 순서 위로
        If lvBrand.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 브랜드를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        Try
            Dim intBrandKey1 As Integer = RcCode.fnCtype(lvBrand.SelectedItems(0).Tag).fnCodeRow("BrandKey")
            Dim intBrandKey2 As Integer = 0
            ' Moving up sends the selected key and the key of the item just above to the swap
            ' procedure. For example, a brand at index 2 swaps with the one at index 1. At index 0
            ' nothing is sent and nothing reloads. intBrandKey still holds the moved brand, so the
            ' reload selects it at its new place.
            If lvBrand.SelectedItems(0).Index > 0 Then
                intBrandKey2 = RcCode.fnCtype(lvBrand.Items(lvBrand.SelectedItems(0).Index - 1).Tag).fnCodeRow("BrandKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_BRAND_UPDATE_SWAP", _
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                    New SqlParameter("@Key1", intBrandKey1), _
                    New SqlParameter("@Key2", intBrandKey2) _
                    )
                UpdateList_Brand()

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnBrandDown_Click(sender As Object, e As EventArgs) Handles btnBrandDown.Click
        '//브랜드 순서 아래로
        If lvBrand.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 브랜드를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        Try
            Dim intBrandKey1 As Integer = RcCode.fnCtype(lvBrand.SelectedItems(0).Tag).fnCodeRow("BrandKey")
            Dim intBrandKey2 As Integer = 0
            ' Mirrors the up case. Only indexes below Count - 1 have a lower neighbour at Index +
            ' 1, so the last item stays put.
            If lvBrand.SelectedItems(0).Index < lvBrand.Items.Count - 1 Then
                intBrandKey2 = RcCode.fnCtype(lvBrand.Items(lvBrand.SelectedItems(0).Index + 1).Tag).fnCodeRow("BrandKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_BRAND_UPDATE_SWAP", _
                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                    New SqlParameter("@Key1", intBrandKey1), _
                    New SqlParameter("@Key2", intBrandKey2) _
                    )
                UpdateList_Brand()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub lvBrand_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvBrand.SelectedIndexChanged
        '//선택된 브랜드 키 설정
        If lvBrand.SelectedItems.Count = 0 Then
            ' An empty selection resets the key to zero, which makes edit and delete show their
            ' selection warning.
            intBrandKey = 0
            Exit Sub
        End If

        Try
            ' The key is taken from the code row stored in Tag, not from the displayed brand name.
            intBrandKey = RcCode.fnCtype(lvBrand.SelectedItems(0).Tag).fnCodeRow("BrandKey")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub
End Class
