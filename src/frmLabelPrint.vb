' Lets the user set up which fields go on a label print and how each is formatted, then choose a
' label sheet and a starting slot. Output items are held as rows in dtItem, and each ListView
' entry carries its row in its Tag so that edits, removals and reordering work on dtItem before
' updatelist_items rebuilds the list from it. intMaxKey hands out new keys, and intItemKey
' remembers the selected key so a rebuild can restore the selection. After the dialog returns OK,
' the caller reads the results through fnGetItem and fnGetLabel.
Imports RiverControl

Public Class frmLabelPrint

    ''' <summary>
    ''' Columns are added without a type, so every value is stored as a string and read back through
    ''' CInt or CBool.
    ''' </summary>
    Private dtItem As DataTable
    Private intItemKey As Integer = 0
    ''' <summary>
    ''' Highest key assigned so far. It only grows, so a removed item's key is never reused.
    ''' </summary>
    Private intMaxKey As Integer = 0
    Private Sub frmLabelPrint_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            dtItem = New DataTable
            dtItem.Columns.Add("ItemKey")
            dtItem.Columns.Add("ItemTitle")
            dtItem.Columns.Add("ItemName")
            dtItem.Columns.Add("ItemAlign")
            dtItem.Columns.Add("FontName")
            dtItem.Columns.Add("FontSize")
            dtItem.Columns.Add("FontBold")
            dtItem.Columns.Add("OrderNumber")

            ' Seeds three default items with keys and order numbers 1 to 3. The second item is
            ' right-aligned (2) in bold size 14, and the others are left-aligned (0) in size 12.
            Dim arrName() As String = {"주소", "이름", "우편번호"}
            Dim arrColumn() As String = {"MemberAddr", "MemberName", "MemberZip"}
            For i As Integer = 0 To arrName.Count - 1
                Dim dr As DataRow = dtItem.NewRow
                dr("ItemKey") = i + 1
                dr("ItemTitle") = arrName(i)
                dr("ItemName") = arrColumn(i)
                If i = 1 Then
                    dr("ItemAlign") = 2
                    dr("FontName") = "돋움"
                    dr("FontSize") = "14"
                    dr("FontBold") = True
                Else
                    dr("ItemAlign") = 0
                    dr("FontName") = "돋움"
                    dr("FontSize") = "12"
                    dr("FontBold") = False
                End If
                dr("OrderNumber") = i + 1
                dtItem.Rows.Add(dr)
                intMaxKey = i + 1
            Next

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

        FUNC_COMBO.fnSetAutoComboLabel(cboLabel, "라벨 선택")

        '출력 항목 설정
        updatelist_items()
    End Sub
    ''' <summary>
    ''' Returns the live table, including rows marked deleted by btnItemRemove.
    ''' </summary>
    Public Function fnGetItem() As DataTable
        Return dtItem
    End Function
    Public Function fnGetLabel() As DataRow
        ' Reads the selected label's code row. In fnFormValidCheck this row supplies the CountX
        ' and CountY values.
        Return cboLabel.fnGetSelectedRcCode.fnCodeRow
    End Function
    Private Sub updatelist_items()
        Try
            Me.Cursor = Cursors.WaitCursor
            lvItems.BeginUpdate()
            lvItems.Items.Clear()
            If dtItem.Rows.Count > 0 Then
                ' Select sorts OrderNumber as text, which puts "10" before "2". The Array.Sort
                ' that follows reorders the rows numerically, so the list order matches the
                ' OrderNumber values that the up and down buttons swap.
                Dim arrRTN As DataRow() = dtItem.Select("", "OrderNumber")
                Array.Sort(arrRTN, Function(a As DataRow, b As DataRow) CInt(a("OrderNumber")).CompareTo(CInt(b("OrderNumber"))))
                For Each dtRow As DataRow In arrRTN
                    Dim liList As ListViewItem = lvItems.Items.Add("", 0)

                    ' Without this, the per-sub-item ForeColor used for the bold mark would be
                    ' ignored.
                    liList.UseItemStyleForSubItems = False
                    liList.Tag = New RiverControl.RcCode("", dtRow)
                    liList.Text = dtRow("ItemTitle").ToString
                    liList.SubItems.Add(dtRow("FontName").ToString)
                    ' Only sizes 8, 10, 12 and 14 produce a size caption.
                    Select Case CInt(dtRow("FontSize"))
                        Case 8 : liList.SubItems.Add("작게")
                        Case 10 : liList.SubItems.Add("보통")
                        Case 12 : liList.SubItems.Add("크게")
                        Case 14 : liList.SubItems.Add("아주 크게")
                    End Select
                    If CBool(dtRow("FontBold")) Then
                        liList.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                    Else
                        liList.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If

                    Select Case CInt(dtRow("ItemAlign"))
                        Case 0 : liList.SubItems.Add("좌측")
                        Case 1 : liList.SubItems.Add("가운데")
                        Case 2 : liList.SubItems.Add("우측")
                    End Select

                    ' Restores the selection saved in intItemKey, since Clear dropped it.
                    If intItemKey = CInt(dtRow("ItemKey")) Then liList.Selected = True

                    liList = Nothing

                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvItems.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    ''' <summary>
    ''' Checks run in order, and the first failure shows its message and returns False. The controls
    ''' are disabled first, and btnOk_Click re-enables them whatever the result.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        Me.pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If lvItems.Items.Count = 0 Then
            ShowMsg("출력 항목을 추가하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf cboLabel.fnGetSelectedKey = 0 Then
            ShowMsg("라벨을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf txtStartPosition.GetMoneyValue > cboLabel.fnGetSelectedRcCode.fnCodeRow("CountX") * cboLabel.fnGetSelectedRcCode.fnCodeRow("CountY") Then
            ShowMsg("시작 위차가 라벨 갯수보다 클 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If
        Return True

    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            Me.pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        Else
            Me.pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
        End If

        ' Setting DialogResult closes the modal form, and the caller then reads fnGetItem and
        ' fnGetLabel.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnItemAdd_Click(sender As Object, e As EventArgs) Handles btnItemAdd.Click
        Try
            Dim frmNew As New frmLabelPrintItemAdd(Nothing)
            If frmNew.ShowDialog() = DialogResult.OK Then
                Dim dr As DataRow = dtItem.NewRow
                ' A new item takes the next key as both its ItemKey and its OrderNumber, so it
                ' sorts after every existing item.
                intMaxKey += 1
                dr("ItemKey") = intMaxKey
                dr("ItemTitle") = frmNew.fnGetItemTitle()
                dr("ItemName") = frmNew.fnGetItemName()
                dr("ItemAlign") = frmNew.fnGetItemAlign()
                dr("FontName") = frmNew.fnGetFontName()
                dr("FontSize") = frmNew.fnGetFontSize()
                dr("FontBold") = frmNew.fnGetFontBoldTF()
                dr("OrderNumber") = intMaxKey
                dtItem.Rows.Add(dr)
                updatelist_items()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnItemModify_Click(sender As Object, e As EventArgs) Handles btnItemModify.Click
        Call sbItemModify()
    End Sub
    Private Sub lvItems_DoubleClick(sender As Object, e As EventArgs) Handles lvItems.DoubleClick
        Call sbItemModify()
    End Sub

    Private Sub sbItemModify()
        If lvItems.SelectedItems.Count = 0 Then
            ShowMsg("수정할 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' The current row is passed in so the edit dialog starts from its values. On OK, the
            ' same row reached through the Tag is overwritten, and its key and order are left
            ' unchanged.
            Dim frmNew As New frmLabelPrintItemAdd(RcCode.fnCtype(lvItems.SelectedItems(0).Tag).fnCodeRow)
            If frmNew.ShowDialog() = DialogResult.OK Then
                Dim dr As DataRow = RcCode.fnCtype(lvItems.SelectedItems(0).Tag).fnCodeRow
                dr("ItemTitle") = frmNew.fnGetItemTitle()
                dr("ItemName") = frmNew.fnGetItemName()
                dr("ItemAlign") = frmNew.fnGetItemAlign()
                dr("FontName") = frmNew.fnGetFontName()
                dr("FontSize") = frmNew.fnGetFontSize()
                dr("FontBold") = frmNew.fnGetFontBoldTF()
                updatelist_items()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnItemRemove_Click(sender As Object, e As EventArgs) Handles btnItemRemove.Click
        If lvItems.SelectedItems.Count = 0 Then
            ShowMsg("삭제할 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' This local intItemKey hides the field of the same name, so the saved selection key
            ' is left untouched here.
            Dim intItemKey As Integer = CInt(RcCode.fnCtype(lvItems.SelectedItems(0).Tag).fnCode("ItemKey"))
            ' Delete marks the row. Select's default view skips deleted rows, so the rebuilt list
            ' no longer shows it.
            dtItem.Select("ItemKey = " & intItemKey)(0).Delete()
            updatelist_items()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnItemUp_Click(sender As Object, e As EventArgs) Handles btnItemUp.Click
        If lvItems.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try

            Dim intOrderNumCur As Integer = 0
            Dim intOrderNumUp As Integer = 0

            ' Nothing happens for the first entry. Otherwise the selected row and the row shown
            ' just above it trade OrderNumber values. Because the list is ordered by OrderNumber,
            ' the rebuild moves the item up one place, and intItemKey reselects it.
            If lvItems.SelectedItems(0).Index > 0 Then
                intOrderNumCur = CInt(RcCode.fnCtype(lvItems.SelectedItems(0).Tag).fnCodeRow("OrderNumber"))
                intOrderNumUp = CInt(RcCode.fnCtype(lvItems.Items(lvItems.SelectedItems(0).Index - 1).Tag).fnCodeRow("OrderNumber"))
                RcCode.fnCtype(lvItems.Items(lvItems.SelectedItems(0).Index - 1).Tag).fnCodeRow("OrderNumber") = intOrderNumCur
                RcCode.fnCtype(lvItems.SelectedItems(0).Tag).fnCodeRow("OrderNumber") = intOrderNumUp
                updatelist_items()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnItemDown_Click(sender As Object, e As EventArgs) Handles btnItemDown.Click
        If lvItems.SelectedItems.Count = 0 Then
            ShowMsg("순서를 변경할 항목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try

            Dim intOrderNumCur As Integer = 0
            Dim intOrderNumDown As Integer = 0

            ' Mirrors btnItemUp_Click. The last entry cannot move, and otherwise the selected row
            ' swaps OrderNumber with the row shown below it.
            If lvItems.SelectedItems(0).Index < lvItems.Items.Count - 1 Then
                intOrderNumCur = CInt(RcCode.fnCtype(lvItems.SelectedItems(0).Tag).fnCodeRow("OrderNumber"))
                intOrderNumDown = CInt(RcCode.fnCtype(lvItems.Items(lvItems.SelectedItems(0).Index + 1).Tag).fnCodeRow("OrderNumber"))
                RcCode.fnCtype(lvItems.Items(lvItems.SelectedItems(0).Index + 1).Tag).fnCodeRow("OrderNumber") = intOrderNumCur
                RcCode.fnCtype(lvItems.SelectedItems(0).Tag).fnCodeRow("OrderNumber") = intOrderNumDown
                updatelist_items()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub lvItems_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvItems.SelectedIndexChanged
        ' With no selection the key is reset to 0, so the next rebuild selects nothing.
        If lvItems.SelectedItems.Count = 0 Then
            intItemKey = 0
            Return
        End If

        Try
            ' Stores the selected row's ItemKey so updatelist_items can reselect this item after
            ' any rebuild.
            intItemKey = CInt(RcCode.fnCtype(lvItems.SelectedItems(0).Tag).fnCodeRow("ItemKey"))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
