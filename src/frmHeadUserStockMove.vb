''' <summary>
''' Moves a quantity of one product from the store in intUserKey1 to another store under the
''' logged-in head company, recording the move as two real-stock entries. intUserKey1 and
''' strStoreName1 are read once the form loads and when Ok is clicked, so they must be set before it
''' is shown. The user picks the sending product, then a receiving store and its product, through
''' product search dialogs; sbCalcCount keeps the after-move counts current as either side or the
''' quantity changes. On Ok the sending entry is written first, and the receiving entry only after
''' the first succeeds.
''' </summary>
Public Class frmHeadUserStockMove

    ''' <summary>
    ''' Key of the sending store; it is left out of the store list and scopes the first product
    ''' search.
    ''' </summary>
    Public Property intUserKey1 As Integer = 0
    Public Property strStoreName1 As String = ""

    ''' <summary>
    ''' Sending product and its stock count from the first search; a key of 0 means no product has
    ''' been chosen yet, which fnFormValidCheck and sbCalcCount both test.
    ''' </summary>
    Private intProductKey1 As Integer = 0
    Private intStockCount1 As Integer = 0

    ''' <summary>
    ''' Receiving store and product, captured together only when the second search returns OK, so
    ''' they always describe the same pick.
    ''' </summary>
    Private intUserKey2 As Integer = 0
    Private strStoreName2 As String = ""
    Private intProductKey2 As Integer = 0
    Private intStockCount2 As Integer = 0

#Region " [ FORM EVENTS ] "
    Private Sub frmHeadUserStockMove_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        UpdateList_HeadUser()

    End Sub

#End Region


    Private Sub UpdateList_HeadUser()
        Try
            Me.Cursor = Cursors.WaitCursor

            '본사하위 전체 리스트
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SELECT_HEADCOMPANY_LIST",
                                            New SqlClient.SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_HEADUSER_KEY),
                                            New SqlClient.SqlParameter("@RemoveTF", 0))
            With cboStoreUserKey

                .BeginUpdate()
                .Items.Clear()
                ' The placeholder carries key 0, which btnProductSearch2_Click treats as no store
                ' selected.
                .Items.Add(New RiverControl.RcCode("스토어 선택", 0))

                If dt.Rows.Count > 0 Then
                    For Each row As DataRow In dt.Rows
                        ' Skipping the sending store keeps a store from moving stock to itself.
                        If intUserKey1 <> CType(row("UserKey"), Integer) Then '선택된계정 제외
                            .Items.Add(New RiverControl.RcCode(CType(row("HeadCompanyName").ToString, String), CType(row("UserKey"), Integer)))
                        End If
                    Next

                End If

            End With
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' In Finally so the list is released and reset to the placeholder even when loading
            ' fails.
            cboStoreUserKey.EndUpdate()
            cboStoreUserKey.SelectedIndex = 0
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Controls are locked before checking; on False the caller unlocks them, and on True the
        ' Finally of btnOk_Click does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If intProductKey1 = 0 Then
            FUNC_MSGBOX.ShowMsg("보낼 품목을 검색하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        If intProductKey2 = 0 Then
            FUNC_MSGBOX.ShowMsg("받을 품목을 검색하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        If txtProductCount.GetMoneyValueInt = 0 Then
            FUNC_MSGBOX.ShowMsg("이전할 수량을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' Answering No cancels the move in the same way as a failed check.
        If FUNC_MSGBOX.ShowMsg("재고를 이전하여 현재 재고 변경하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        End If

        Return True

    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intResult1 As Integer = 0
            Dim intResult2 As Integer = 0

            ' The new count is the text sbCalcCount put in the after field: with stock 10 and
            ' quantity 3 it sends 7, and the memo names the receiving store and the quantity.
            intResult1 = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_ACCOUNT_REALSTOCK_INSERT",
                            New SqlClient.SqlParameter("@UserKey", intUserKey1),
                            New SqlClient.SqlParameter("@RealStockKey", 0),
                            New SqlClient.SqlParameter("@ProductKey", intProductKey1),
                            New SqlClient.SqlParameter("@SourceStockCount", intStockCount1),
                            New SqlClient.SqlParameter("@RealStockCount", txtStockCountAfter1.Text),
                            New SqlClient.SqlParameter("@RealEtcMemo", $"{strStoreName2} 매장으로 {txtProductCount.GetMoneyValueInt} 보냄"),
                            New SqlClient.SqlParameter("@RealDate", Now))
            ' The receiving entry is written only when the sending insert returns a value above 0.
            If intResult1 > 0 Then
                intResult2 = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_ACCOUNT_REALSTOCK_INSERT",
                            New SqlClient.SqlParameter("@UserKey", intUserKey2),
                            New SqlClient.SqlParameter("@RealStockKey", 0),
                            New SqlClient.SqlParameter("@ProductKey", intProductKey2),
                            New SqlClient.SqlParameter("@SourceStockCount", intStockCount2),
                            New SqlClient.SqlParameter("@RealStockCount", txtStockCountAfter2.Text),
                            New SqlClient.SqlParameter("@RealEtcMemo", $"{strStoreName1} 매장에서 {txtProductCount.GetMoneyValueInt} 가져옴"),
                            New SqlClient.SqlParameter("@RealDate", Now))
                ' With stock 5 on the receiving side and quantity 3, this entry records 8.
                If intResult2 > 0 Then
                    FUNC_MSGBOX.ShowMsg("재고 이전이 완료 되었습니다.", MsgBoxStyle.Information)
                    ' Setting DialogResult closes the modal form; on any failure it stays open so
                    ' the user can try again.
                    Me.DialogResult = DialogResult.OK
                Else
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnProductSearch1_Click(sender As Object, e As EventArgs) Handles btnProductSearch1.Click
        Try

            '다이어로그 생성
            Dim dlgProductSearch As New frmProductSearch

            With dlgProductSearch
                ' Scoping the search to the sending store makes the returned stock count that
                ' store's count.
                .intUserKey = Me.intUserKey1

                If .ShowDialog = DialogResult.OK Then
                    Me.intProductKey1 = .intProductKey
                    Me.intStockCount1 = .intStockCount

                    txtProductName1.Text = .strProductTitle
                    txtProductName1.ForeColor = Color.MediumSeaGreen

                    txtStockCount1.Text = intStockCount1

                    ' Refreshes the after-move fields for the new sending product.
                    Call sbCalcCount()

                End If
            End With

        Catch ex As Exception
            '익셉션 발생시 로그에 기록
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnProductSearch2_Click(sender As Object, e As EventArgs) Handles btnProductSearch2.Click

        ' The search needs a real store key, so the placeholder (key 0) is refused.
        If Me.cboStoreUserKey.fnGetSelectedKey = 0 Then
            FUNC_MSGBOX.ShowMsg("스토어를 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            '다이어로그 생성
            Dim dlgProductSearch As New frmProductSearch

            With dlgProductSearch
                .intUserKey = cboStoreUserKey.fnGetSelectedKey

                If .ShowDialog = DialogResult.OK Then
                    ' The combo is locked once a product is chosen, so the store name and key sent
                    ' on Ok cannot drift from the chosen product.
                    cboStoreUserKey.Enabled = False
                    strStoreName2 = cboStoreUserKey.Text
                    intUserKey2 = cboStoreUserKey.fnGetSelectedKey
                    intProductKey2 = .intProductKey
                    intStockCount2 = .intStockCount

                    txtProductName2.Text = .strProductTitle
                    txtProductName2.ForeColor = Color.MediumSeaGreen

                    txtStockCount2.Text = intStockCount2

                    Call sbCalcCount()

                End If
            End With

        Catch ex As Exception
            '익셉션 발생시 로그에 기록
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub txtProductCount_TextChanged(sender As Object, e As EventArgs) Handles txtProductCount.TextChanged
        ' Recomputes on every edit, so the after fields follow the quantity as it is typed.
        Call sbCalcCount()
    End Sub

    Private Sub sbCalcCount()
        Try

            ' After counts are shown only when both products are chosen and the quantity is above
            ' 0; otherwise both fields are cleared.
            If intProductKey1 > 0 And intProductKey2 > 0 Then
                If txtProductCount.GetMoneyValueInt > 0 Then
                    ' Sending side loses the quantity and receiving side gains it: stocks 10 and 5
                    ' with quantity 3 give 7 and 8.
                    txtStockCountAfter1.Text = intStockCount1 - txtProductCount.GetMoneyValueInt
                    txtStockCountAfter2.Text = intStockCount2 + txtProductCount.GetMoneyValueInt
                Else
                    txtStockCountAfter1.Text = ""
                    txtStockCountAfter2.Text = ""
                End If
            Else
                txtStockCountAfter1.Text = ""
                txtStockCountAfter2.Text = ""
            End If
        Catch ex As Exception
            '익셉션 발생시 로그에 기록
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub


End Class
