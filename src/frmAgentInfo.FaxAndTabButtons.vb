' Sends a fax for the loaded agent and drives the three lower tabs (product status, product
' transactions, unpaid), each of which can reload its list view, export it to Excel and print it.
' Keyword searches, the stock date change and successful edits all refresh through
' update_info_detail, and edits also call update_info. Each list view's selection handler stores
' the selected row's key in the shared intMemberDataKey field, which the modify routines then
' read. That field holds a ProductKey, StockKey or AccountKey depending on which list view changed
' last. The splitter handlers limit the upper panel height and highlight the splitter on hover.
Partial Public Class frmAgentInfo
    Inherits frm00ShowDialog

#Region " SUB : 팩스 전송 "
    Private Sub sbFaxSend(ByVal strFaxNumber As String)

        ' An intAgentKey of 0 means no agent is loaded, so this check runs before the fax number
        ' check.
        If intAgentKey = 0 Then
            FUNC_MSGBOX.ShowMsg("팩스를 전송할 거래처를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' An empty number is rejected here, so the fax dialog never opens without a target.
        If strFaxNumber.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("선택한 회원은 팩스 번호가 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Opens the fax dialog modally, filled with the agent title, mobile text and fax
            ' number. Any exception goes to fnErrorReport and does not reach the caller.
            Dim frm As New frmFaxSend(0, txtAgentTitle.Text, txtAgentMobile.Text, strFaxNumber, "", "")
            frm.ShowDialog()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub
#End Region

#Region " EVENTS : 탭 - 품목현황 "
    Private Sub txtProductKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtProductKeyword.KeyEnter
        Call update_info_detail()
    End Sub
    Private Sub btnProductKeyword_Click(sender As Object, e As EventArgs) Handles btnProductKeyword.Click
        Call update_info_detail()
    End Sub
    Private Sub btnProductExcel_Click(sender As Object, e As EventArgs) Handles btnProductExcel.Click
        ' The export name is the agent phone text plus the tab suffix, and the code page comes
        ' from settings.
        RiverControl.RcExcel.fnExcelOutput(lvProduct, txtAgentTel.Text + "_품목현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub
    Private Sub btnProductPrint_Click(sender As Object, e As EventArgs) Handles btnProductPrint.Click

        ' Builds the print condition from the non-empty combo selections, each followed by " / ".
        ' For example, with group "A" and brand "B" selected, the text is "A / B / ". Trim gives
        ' "A / B /", and TrimEnd then gives "A / B ". With nothing selected, the condition stays
        ' empty.
        Dim strCondition As String = ""
        If cboProductGroup.fnGetSelectedText.Length > 0 Then
            strCondition += cboProductGroup.fnGetSelectedText + " / "
        End If
        If cboProductStd.fnGetSelectedText.Length > 0 Then
            strCondition += cboProductStd.fnGetSelectedText + " / "
        End If
        If cboProductBrand.fnGetSelectedText.Length > 0 Then
            strCondition += cboProductBrand.fnGetSelectedText + " / "
        End If
        strCondition = strCondition.Trim.TrimEnd("/"c)

        ' Prints the list view with the tab title, the agent phone, the condition, the row count
        ' followed by "건", and the login company title.
        Dim pt As New RiverControl.RcPrintV2(lvProduct, "품목현황", txtAgentTel.Text, strCondition, "", lvProduct.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        pt.sbPrintDocument()

    End Sub
#End Region

#Region " EVENTS : 탭 - 품목거래 "
    ''' <summary>
    ''' Changing the stock date reloads the tab data in the same way as a keyword search.
    ''' </summary>
    Private Sub dtpStockDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpStockDate.DateValueChanged
        Call update_info_detail()
    End Sub
    Private Sub txtProductStockKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtProductStockKeyword.KeyEnter
        Call update_info_detail()
    End Sub
    Private Sub btnProductStockKeyword_Click(sender As Object, e As EventArgs) Handles btnProductStockKeyword.Click
        Call update_info_detail()
    End Sub
    '수정 : 버튼
    Private Sub btnProductStockModify_Click_1(sender As Object, e As EventArgs) Handles btnProductStockModify.Click
        Call sbProductStockModify()
    End Sub
    '수정 : 리스트뷰 더블클릭
    Private Sub lvProductStock_DoubleClick(sender As Object, e As EventArgs) Handles lvProductStock.DoubleClick
        Call sbProductStockModify()
    End Sub
    '수정 : 실행
    Private Sub sbProductStockModify()

        Dim blnTransState As Boolean
        ' Here intMemberDataKey holds the StockKey set by the lvProductStock selection handler. A
        ' True result means the edit went through.
        blnTransState = FUNC_STOCK.fnAccountStockModify(intMemberDataKey)

        ' Both the main info and the tab detail are reloaded only after a successful edit.
        If blnTransState Then
            Call update_info()
            Call update_info_detail()
        End If

    End Sub
    Private Sub btnProductStockExcel_Click(sender As Object, e As EventArgs) Handles btnProductStockExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvProductStock, txtAgentTel.Text + "_품목거래", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub
    Private Sub btnProductStockPrint_Click(sender As Object, e As EventArgs) Handles btnProductStockPrint.Click

        Dim strCondition As String = ""
        ' The only condition for this print is the cboStockDiv selection.
        If cboStockDiv.fnGetSelectedText.Length > 0 Then
            strCondition += cboStockDiv.fnGetSelectedText + " / "
        End If
        strCondition = strCondition.Trim.TrimEnd("/"c)

        Dim pt As New RiverControl.RcPrintV2(lvProductStock, "품목거래", txtAgentTel.Text, strCondition, "", lvProductStock.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        pt.sbPrintDocument()

    End Sub
#End Region

#Region " EVENTS : 탭 - 미결제 "
    Private Sub txtUncollectKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtUncollectKeyword.KeyEnter
        Call update_info_detail()
    End Sub
    Private Sub btnUncollectKeyword_Click(sender As Object, e As EventArgs) Handles btnUncollectKeyword.Click
        Call update_info_detail()
    End Sub
    '수정 : 버튼
    Private Sub btnUncollectModify_Click(sender As Object, e As EventArgs) Handles btnUncollectModify.Click
        Call sbAccountModify()
    End Sub
    '수정 : 리스트뷰 더블클릭
    Private Sub lvUncollect_DoubleClick(sender As Object, e As EventArgs) Handles lvUncollect.DoubleClick
        Call sbAccountModify()
    End Sub
    '수정 : 실행
    Private Sub sbAccountModify()

        ' Both the stored key and a current selection are required, because the selected row's tag
        ' is read next.
        If intMemberDataKey = 0 Or lvUncollect.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 거래를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' DealDiv from the selected row's tag picks the editor. 1 opens frmAccountAdd, 2 edits
            ' a payment if permitted, and 3 edits a stock entry. Any other value does nothing.
            Dim intDealDiv As Integer = RiverControl.RcCode.fnCtype(lvUncollect.SelectedItems(0).Tag).fnCodeRow("DealDiv")
            If intDealDiv = 1 Then
                Dim frm As New frmAccountAdd(intMemberDataKey)
                If frm.ShowDialog() = DialogResult.OK Then
                    Call update_info()
                    Call update_info_detail()
                End If
            ElseIf intDealDiv = 2 Then
                ' The payment edit is blocked unless the menu permission flag allows adding or
                ' changing info.
                If VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF = False Then
                    FUNC_MSGBOX.ShowMsg("정보를 수정할 권한이 없습니다.", MsgBoxStyle.Exclamation)
                Else
                    ' A successful payment edit reloads only the tab detail, not update_info.
                    Dim blnTrnasState As Boolean = FUNC_MEMBER.fnMemberPaymentModify(Me.ParentForm, intMemberKey, intMemberDataKey)
                    If blnTrnasState Then
                        Call update_info_detail()
                    End If
                End If
            ElseIf intDealDiv = 3 Then
                ' Same stock edit path as sbProductStockModify, with the AccountKey stored by the
                ' lvUncollect selection handler.
                Dim blnTrnasState As Boolean = FUNC_STOCK.fnAccountStockModify(intMemberDataKey)
                If blnTrnasState Then
                    Call update_info()
                    Call update_info_detail()
                End If
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnUncollectExcel_Click(sender As Object, e As EventArgs) Handles btnUncollectExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvUncollect, txtAgentTel.Text + "_미결제", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub
    Private Sub btnUncollectPrint_Click(sender As Object, e As EventArgs) Handles btnUncollectPrint.Click

        Dim strCondition As String = ""
        ' The condition text comes from cboStockDiv, the same combo the product transaction print
        ' uses.
        If cboStockDiv.fnGetSelectedText.Length > 0 Then
            strCondition += cboStockDiv.fnGetSelectedText + " / "
        End If
        strCondition = strCondition.Trim.TrimEnd("/"c)

        Dim pt As New RiverControl.RcPrintV2(lvUncollect, "미결제", txtAgentTel.Text, strCondition, "", lvUncollect.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        pt.sbPrintDocument()

    End Sub
#End Region

#Region " EVENTS : 하단 영역을 드래그 해서 위로 올릴 경우 상단 탭 영역의 사이즈 제한 "
    Private Sub Splitter2_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles Splitter2.SplitterMoved
        ' This runs only after the form has finished loading, so splitter moves during layout
        ' setup are left alone. If the user drags the splitter and pnlBase grows to 400 pixels, it
        ' is set back to 344.
        If FORM_LOAD_COMPLETE_TF Then
            If pnlBase.Size.Height > 344 Then
                pnlBase.Size = New Size(pnlBase.Size.Width, 344)
            End If
        End If
    End Sub
#End Region

#Region " EVENTS : 스플리터 마우스 인 아웃 "
    Private Sub Splitter2_MouseEnter(sender As Object, e As EventArgs) Handles Splitter2.MouseEnter
        ' Highlights the splitter while the mouse is over it.
        Splitter2.BackColor = Color.OrangeRed
    End Sub
    Private Sub Splitter2_MouseLeave(sender As Object, e As EventArgs) Handles Splitter2.MouseLeave
        ' Restores the resting grey when the mouse leaves.
        Splitter2.BackColor = Color.FromArgb(180, 180, 180)
    End Sub
#End Region

#Region " EVENTS : 리스트뷰 선택 변경 시 선택 항목의 키 저장 "
    '품목현황
    Private Sub lvProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProduct.SelectedIndexChanged
        ' Clearing the selection resets the key to 0, so a later modify sees no selection.
        If lvProduct.SelectedItems.Count = 0 Then
            intMemberDataKey = 0
            Exit Sub
        End If
        Try
            ' ProductKey overwrites whatever key another tab's list view stored. A failed tag read
            ' is reported, and the previous key is kept.
            intMemberDataKey = RiverControl.RcCode.fnCtype(lvProduct.SelectedItems(0).Tag).fnCodeRow("ProductKey")
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    '품목거래
    Private Sub lvProductStock_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProductStock.SelectedIndexChanged
        If lvProductStock.SelectedItems.Count = 0 Then
            intMemberDataKey = 0
            Exit Sub
        End If
        Try
            ' StockKey is the value sbProductStockModify passes to fnAccountStockModify.
            intMemberDataKey = RiverControl.RcCode.fnCtype(lvProductStock.SelectedItems(0).Tag).fnCodeRow("StockKey")
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    '미결제
    Private Sub lvUncollect_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvUncollect.SelectedIndexChanged
        If lvUncollect.SelectedItems.Count = 0 Then
            intMemberDataKey = 0
            Exit Sub
        End If
        Try
            ' AccountKey is the value each sbAccountModify editor receives, whatever the row's
            ' DealDiv.
            intMemberDataKey = RiverControl.RcCode.fnCtype(lvUncollect.SelectedItems(0).Tag).fnCodeRow("AccountKey")
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

End Class
