' Handles the product list's edit actions: reserving, deleting, reordering and label-printing
' products, managing the options or set components of the chosen product, exporting the list, and
' searching stock. The handlers share the fields intProductKey, intProductType and intOptionKey,
' along with the current selection in lvProduct or lvOption. Each one checks these first, then
' calls a stored procedure through DBCONN.fnGetExecProcScalar or opens a dialog. After a change it
' reloads the affected list with update_product, update_product_option or update_product_set, so
' the screen shows the order held by the database rather than a row moved locally. Product type
' 99, which the messages treat as a set product, switches lvOption between option rows keyed by
' OptionKey and component rows keyed by SetKey. Errors go to FUNC_COMMON.fnErrorReport with the
' control's text instead of propagating.
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucProductList
    Inherits uc00UserControl

    ''' <summary>
    ''' Opens the reservation dialog for the chosen product and reloads the product list only when
    ''' the dialog returns OK; cancelling leaves the screen as it was.
    ''' </summary>
    Private Sub btnProductModifyReserve_Click(sender As Object, e As EventArgs) Handles btnProductModifyReserve.Click
        ' VB's Or evaluates both tests, and either a zero key or an empty list selection stops the
        ' action, so a nonzero key with nothing highlighted is still rejected.
        If intProductKey = 0 Or lvProduct.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Type 99 is the set-product type according to the message, and sets are refused before
        ' any dialog opens.
        If intProductType = 99 Then
            FUNC_MSGBOX.ShowMsg("세트상품은 예약상품으로 등록할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmProductModifyOutReserve(intProductKey)
            ' The reservation dialog receives the product key through its constructor.
            If frm.ShowDialog() = DialogResult.OK Then

                '화면갱신
                update_product()

            End If

        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the chosen product after up to two confirmations: a set product first gets a warning
    ''' that its component products are kept, then every product gets the final yes/no question.
    ''' </summary>
    Private Sub btnSubjectRemove_Click(sender As Object, e As EventArgs) Handles btnProductRemove.Click

        If intProductKey = 0 Or lvProduct.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If intProductType = 99 Then

            ' Answering No here cancels the whole deletion before the final question appears.
            If FUNC_MSGBOX.ShowMsg("세트상품 삭제시 세트상품의 구성된 상품은 삭제되지 않습니다.", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
                Exit Sub
            End If


        End If

        ' This last question is asked for every product type, so for a set product it is the
        ' second prompt.
        If FUNC_MSGBOX.ShowMsg("선택한 상품을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub


        Try
            ' The wait cursor is put back in the Finally block, so it resets even when the
            ' procedure throws.
            Me.Cursor = Cursors.WaitCursor

            ' The scalar result is converted with CInt and counts as success only when it is
            ' greater than 0; a result of 0 or less falls through to the generic error message and
            ' nothing on screen changes.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_DELETE",
                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@ProductKey", intProductKey))) > 0 Then

                ' Clearing the key before reloading means that later actions testing intProductKey
                ' = 0 refuse to run until another product is chosen.
                intProductKey = 0

                ' The work log entry records only the delete kind and a fixed description, with
                ' zero in each numeric field and False in the last argument.
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 상품 삭제", 0, 0, 0, 0, False)

                Call FUNC_MSGBOX.ShowMsg("선택한 상품이 삭제되었습니다.", MsgBoxStyle.Information)

                '화면갱신
                update_product()

            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Moves the chosen product to the top of the order on the server; the procedure's return value
    ''' is ignored and the list is reloaded after the call whatever it returned.
    ''' </summary>
    Private Sub btnProductOrderTop_Click(sender As Object, e As EventArgs) Handles btnProductOrderTop.Click

        If intProductKey = 0 Or lvProduct.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_UPDATE_ORDERTOP",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@Key", intProductKey))

            '화면갱신
            update_product()

        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Works like the top move but sends the product to the end of the order through
    ''' CS_USER_PRODUCT_UPDATE_ORDERBOTTOM; the return value is ignored here as well.
    ''' </summary>
    Private Sub btnProductOrderBottom_Click(sender As Object, e As EventArgs) Handles btnProductOrderBottom.Click

        If intProductKey = 0 Or lvProduct.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_UPDATE_ORDERBOTTOM",
                                      New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                      New SqlParameter("@Key", intProductKey))

            '화면갱신
            update_product()

        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Swaps the chosen product with the row just above it in lvProduct, reading that neighbour's
    ''' ProductKey from the Tag of its list item.
    ''' </summary>
    Private Sub btnProductOrderUp_Click(sender As Object, e As EventArgs) Handles btnProductOrderUp.Click

        If intProductKey = 0 Or lvProduct.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey2 As Integer = 0

            ' The first row has nothing above it, so a selection at index 0 does nothing and shows
            ' no message; a selection at index 3 reads the key from the row at index 2.
            If lvProduct.SelectedItems(0).Index > 0 Then
                intKey2 = CInt(RcCode.fnCtype(Me.lvProduct.Items(Me.lvProduct.SelectedItems(0).Index - 1).Tag).fnCodeRow("ProductKey"))

                ' Key1 is intProductKey and Key2 is the neighbour read from the list, so the pair
                ' matches the highlighted row and its neighbour only while intProductKey belongs
                ' to that highlighted row; the new order appears once update_product reloads it.
                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_UPDATE_SWAP",
                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@Key1", intProductKey),
                                          New SqlParameter("@Key2", intKey2))

                '화면갱신
                update_product()

            End If

        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the up move: swaps the chosen product with the row just below it.
    ''' </summary>
    Private Sub btnProductOrderDown_Click(sender As Object, e As EventArgs) Handles btnProductOrderDown.Click

        If intProductKey = 0 Or lvProduct.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey2 As Integer = 0

            ' The last row has index Count - 1, so with 5 rows a selection at index 4 is skipped
            ' silently, while a selection at index 2 swaps with the key read from index 3.
            If lvProduct.SelectedItems(0).Index < Me.lvProduct.Items.Count - 1 Then
                intKey2 = CInt(RcCode.fnCtype(Me.lvProduct.Items(Me.lvProduct.SelectedItems(0).Index + 1).Tag).fnCodeRow("ProductKey"))

                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_UPDATE_SWAP",
                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@Key1", intProductKey),
                                          New SqlParameter("@Key2", intKey2))

                '화면갱신
                update_product()

            End If

        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Exports whatever lvProduct currently shows, with the name 상품목록 and the code page from the
    ''' CONFIG_EXCEL_CODEPAGE setting; no selection is needed.
    ''' </summary>
    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click


        Call RcExcel.fnExcelOutput(Me.lvProduct, "상품목록", My.Settings.CONFIG_EXCEL_CODEPAGE)

    End Sub

    ''' <summary>
    ''' Hands the product key to the print form through its field before showing it modally; the
    ''' dialog result is not checked and nothing is reloaded afterwards.
    ''' </summary>
    Private Sub btnPrintLabel_Click(sender As Object, e As EventArgs) Handles btnPrintLabel.Click

        If intProductKey = 0 Or lvProduct.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("라벨을 출력할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Dim frm As New frmProductFormPrint
            With frm
                .intProductKey = intProductKey
                .ShowDialog()
            End With


        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        End Try
    End Sub

    ''' <summary>
    ''' intOptionKey serves both kinds of lvOption rows: it takes the OptionKey column for ordinary
    ''' products and the SetKey column for set products, so every later use must apply the same type
    ''' test to know which key it holds.
    ''' </summary>
    Private Sub lvOption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvOption.SelectedIndexChanged

        If intProductType <> 99 Then
            intOptionKey = CInt(Me.lvOption.fnSelectKey("OptionKey"))
        Else
            intOptionKey = CInt(Me.lvOption.fnSelectKey("SetKey"))
        End If

    End Sub

    ''' <summary>
    ''' Adds an option to an ordinary product or a component to a set product, choosing both the
    ''' dialog and the refresh routine from intProductType.
    ''' </summary>
    Private Sub btnOptionAdd_Click(sender As Object, e As EventArgs) Handles btnOptionAdd.Click

        If intProductType <> 99 Then
            If intProductKey = 0 Then
                FUNC_MSGBOX.ShowMsg("옵션을 등록할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Try
                Dim frm As New frmProductOptionAdd(intProductKey)
                If frm.ShowDialog() = DialogResult.OK Then

                    '화면갱신
                    update_product_option()

                End If

            Catch EX As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
            End Try
        Else
            If intProductKey = 0 Then
                FUNC_MSGBOX.ShowMsg("구성상품을 등록할 세트상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Try
                ' The set dialog receives the product key through a field after construction,
                ' whereas the option dialog takes it in its constructor.
                Dim frm As New frmProductSetProductAdd()
                frm.intProductKey = intProductKey

                If frm.ShowDialog() = DialogResult.OK Then

                    '화면갱신
                    update_product_set()

                End If

            Catch EX As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
            End Try
        End If
    End Sub

    Private Sub btnOptionModify_Click(sender As Object, e As EventArgs) Handles btnOptionModify.Click
        sbOptionModify()
    End Sub

    Private Sub lvOption_DoubleClick(sender As Object, e As EventArgs) Handles lvOption.DoubleClick
        sbOptionModify()
    End Sub

    ''' <summary>
    ''' Shared by the modify button and a double-click on lvOption. It needs both a chosen product
    ''' and a chosen lvOption row, then opens the same dialog as btnOptionAdd_Click in edit mode by
    ''' also passing the existing key.
    ''' </summary>
    Private Sub sbOptionModify()

        If intProductType <> 99 Then
            If intProductKey = 0 Then
                FUNC_MSGBOX.ShowMsg("옵션을 등록할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            If intOptionKey = 0 Then
                FUNC_MSGBOX.ShowMsg("수정할 옵션을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Try
                ' Passing intOptionKey as a second constructor argument is what separates editing
                ' from adding.
                Dim frm As New frmProductOptionAdd(intProductKey, intOptionKey)
                If frm.ShowDialog() = DialogResult.OK Then

                    '화면갱신
                    update_product_option()
                    Exit Sub
                End If

            Catch EX As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
                Exit Sub
            End Try

        Else
            If intProductKey = 0 Then
                FUNC_MSGBOX.ShowMsg("구성상품을 등록할 세트상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            If intOptionKey = 0 Then
                FUNC_MSGBOX.ShowMsg("수정할 구성상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Try
                Dim frm As New frmProductSetProductAdd()
                frm.intProductKey = intProductKey
                ' For sets the component key goes into intSetKey; it holds the SetKey value that
                ' lvOption_SelectedIndexChanged stored in intOptionKey.
                frm.intSetKey = intOptionKey

                If frm.ShowDialog() = DialogResult.OK Then

                    '화면갱신
                    update_product_set()
                    Exit Sub
                End If

            Catch EX As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
                Exit Sub
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Deletes the chosen option or set component. The branches check the same fields and differ
    ''' only in message text, procedure name, log text and the parameter name the key is sent under.
    ''' </summary>
    Private Sub btnOptionRemove_Click(sender As Object, e As EventArgs) Handles btnOptionRemove.Click

        If intProductType <> 99 Then
            If intOptionKey = 0 Or lvOption.SelectedItems.Count = 0 Then
                FUNC_MSGBOX.ShowMsg("삭제할 옵션을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

        Else
            If intOptionKey = 0 Or lvOption.SelectedItems.Count = 0 Then
                FUNC_MSGBOX.ShowMsg("삭제할 구성상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

        End If


        If intProductType <> 99 Then
            If FUNC_MSGBOX.ShowMsg("선택한 옵션을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
        Else
            If FUNC_MSGBOX.ShowMsg("선택한 구성상품을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The type decides the procedure and whether intOptionKey is sent as @OptionKey or
            ' @SetKey; in each branch a scalar result above 0 counts as success, and anything else
            ' shows the generic error.
            If intProductType <> 99 Then
                If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OPTION_DELETE",
                                              New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                              New SqlParameter("@ProductKey", intProductKey),
                                              New SqlParameter("@OptionKey", intOptionKey))) > 0 Then

                    ' Reset so that later option actions refuse to run until a row is chosen
                    ' again.
                    intOptionKey = 0

                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 상품 옵션 삭제", 0, 0, 0, 0, False)

                    Call FUNC_MSGBOX.ShowMsg("선택한 옵션이 삭제되었습니다.", MsgBoxStyle.Information)

                    '화면갱신
                    update_product_option()

                Else
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If

            Else
                If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SET_DELETE",
                                              New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                              New SqlParameter("@ProductKey", intProductKey),
                                              New SqlParameter("@SetKey", intOptionKey))) > 0 Then

                    intOptionKey = 0

                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 세트 구성상품 삭제", 0, 0, 0, 0, False)

                    Call FUNC_MSGBOX.ShowMsg("선택한 구성상품이 삭제되었습니다.", MsgBoxStyle.Information)

                    '화면갱신
                    update_product_set()

                Else
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If

            End If

        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Moves the chosen option or set component to the top, choosing the option or set procedure
    ''' from intProductType; the return value is ignored and the matching list is reloaded.
    ''' </summary>
    Private Sub btnOptionOrderTop_Click(sender As Object, e As EventArgs)

        If intOptionKey = 0 Or lvOption.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 옵션을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            If intProductType <> 99 Then
                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OPTION_UPDATE_ORDERTOP",
                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@ProductKey", intProductKey),
                                          New SqlParameter("@Key", intOptionKey))

                '화면갱신
                update_product_option()

            Else
                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SET_UPDATE_ORDERTOP",
                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@ProductKey", intProductKey),
                                          New SqlParameter("@Key", intOptionKey))

                '화면갱신
                update_product_set()

            End If

        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Works like the top move but sends the row to the end of the order through the matching
    ''' ORDERBOTTOM procedure.
    ''' </summary>
    Private Sub btnOptionOrderBottom_Click(sender As Object, e As EventArgs)

        If intOptionKey = 0 Or lvOption.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 옵션을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            If intProductType <> 99 Then
                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OPTION_UPDATE_ORDERBOTTOM",
                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@ProductKey", intProductKey),
                                          New SqlParameter("@Key", intOptionKey))

                '화면갱신
                update_product_option()

            Else
                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SET_UPDATE_ORDERBOTTOM",
                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@ProductKey", intProductKey),
                                          New SqlParameter("@Key", intOptionKey))

                '화면갱신
                update_product_set()

            End If

        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Swaps the chosen lvOption row with the one above it, reading the neighbour's key from its
    ''' Tag under OptionKey or SetKey so that it matches the kind of key intOptionKey holds.
    ''' </summary>
    Private Sub btnOptionOrderUp_Click(sender As Object, e As EventArgs) Handles btnOptionOrderUp.Click

        If intOptionKey = 0 Or lvOption.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 옵션을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey2 As Integer = 0
            ' Index 0 has no row above it, so the click does nothing; a selection at index 1 swaps
            ' with the row at index 0.
            If lvOption.SelectedItems(0).Index > 0 Then
                If intProductType <> 99 Then
                    intKey2 = CInt(RcCode.fnCtype(Me.lvOption.Items(Me.lvOption.SelectedItems(0).Index - 1).Tag).fnCodeRow("OptionKey"))

                    Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OPTION_UPDATE_SWAP",
                                              New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                              New SqlParameter("@ProductKey", intProductKey),
                                              New SqlParameter("@Key1", intOptionKey),
                                              New SqlParameter("@Key2", intKey2))

                    '화면갱신
                    update_product_option()
                Else
                    intKey2 = CInt(RcCode.fnCtype(Me.lvOption.Items(Me.lvOption.SelectedItems(0).Index - 1).Tag).fnCodeRow("SetKey"))

                    Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SET_UPDATE_SWAP",
                                              New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                              New SqlParameter("@ProductKey", intProductKey),
                                              New SqlParameter("@Key1", intOptionKey),
                                              New SqlParameter("@Key2", intKey2))

                    '화면갱신
                    update_product_set()
                End If
            End If


        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Mirror of the up move: swaps the chosen lvOption row with the one below it.
    ''' </summary>
    Private Sub btnOptionOrderDown_Click(sender As Object, e As EventArgs) Handles btnOptionOrderDown.Click


        If intOptionKey = 0 Or lvOption.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intKey2 As Integer = 0

            ' With 4 rows the last index is 3, so selecting that row skips the swap without a
            ' message.
            If lvOption.SelectedItems(0).Index < Me.lvOption.Items.Count - 1 Then
                If intProductType <> 99 Then
                    intKey2 = CInt(RcCode.fnCtype(Me.lvOption.Items(Me.lvOption.SelectedItems(0).Index + 1).Tag).fnCodeRow("OptionKey"))

                    Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OPTION_UPDATE_SWAP",
                                              New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                              New SqlParameter("@ProductKey", intProductKey),
                                              New SqlParameter("@Key1", intOptionKey),
                                              New SqlParameter("@Key2", intKey2))

                    '화면갱신
                    update_product_option()
                Else
                    intKey2 = CInt(RcCode.fnCtype(Me.lvOption.Items(Me.lvOption.SelectedItems(0).Index + 1).Tag).fnCodeRow("SetKey"))

                    Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PRODUCT_SET_UPDATE_SWAP",
                                              New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                              New SqlParameter("@ProductKey", intProductKey),
                                              New SqlParameter("@Key1", intOptionKey),
                                              New SqlParameter("@Key2", intKey2))

                    '화면갱신
                    update_product_set()
                End If
            End If


        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the keyword box, the search button and the refresh button all call
    ''' update_list, so they behave the same.
    ''' </summary>
    Private Sub txtProductStockKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtProductStockKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub btnProductStockKeyword_Click(sender As Object, e As EventArgs) Handles btnProductStockKeyword.Click
        update_list()
    End Sub

    ''' <summary>
    ''' Opens the agent search dialog with argument 0 and, on OK, puts the returned agent key,
    ''' converted to a string, into cboProductStockAgent through its fnSetKey property; the list is
    ''' not reloaded here.
    ''' </summary>
    Private Sub btnAgentSearch_Click(sender As Object, e As EventArgs) Handles btnAgentSearch.Click
        Try
            Dim frm As New frmAgentSearch(0)
            If frm.ShowDialog() = DialogResult.OK Then
                Me.cboProductStockAgent.fnSetKey("") = CStr(frm.fnGetAgentKey())
            End If
        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        End Try
    End Sub

    Private Sub btnProductStockRefresh_Click(sender As Object, e As EventArgs) Handles btnProductStockRefresh.Click
        update_list()
    End Sub

    Private Sub btnProductStockProductDetail_Click(sender As Object, e As EventArgs) Handles btnProductStockProductDetail.Click

        sbProductStockProductDetail()

    End Sub

    Private Sub lvProductStock_DoubleClick(sender As Object, e As EventArgs) Handles lvProductStock.DoubleClick

        sbProductStockProductDetail()

    End Sub

    ''' <summary>
    ''' Shared by the detail button and a double-click on lvProductStock. It uses the shared
    ''' intProductKey, not the row under the cursor in lvProductStock, and refuses to run while that
    ''' key is 0.
    ''' </summary>
    Private Sub sbProductStockProductDetail()
        If intProductKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("품목을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmProductInfo()
            ' The window is shown non-modally, so this control stays usable while it is open, and
            ' it receives the key through fnSetProductKey only after it is already visible.
            frm.Show()
            frm.fnSetProductKey(intProductKey)

        Catch EX As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, EX)
        End Try
    End Sub
End Class
