' Event handlers for a product dialog's statistics tabs. Each keyword box, keyword button and date
' picker only calls update_info_detail to reload the current tab. Stock-count add, modify and
' remove go through FUNC_STOCK and rerun both update_info and update_info_detail only when that
' call returns True. Excel buttons hand a list view to fnExcelOutput, and print buttons hand the
' same list to RcPrintV2. Selection handlers copy key columns of the chosen row into form fields,
' which the member-info button later reads through intMemberKey.
Imports RiverControl.RcExcel

Partial Public Class frmProductInfo
    Inherits RenriLia.frm00ShowDialog

#Region "# 입/출고통계 > 품목거래 "
    Private Sub btnProductStockExcel_Click(sender As Object, e As EventArgs) Handles btnProductStockExcel.Click
        ' The export file name is the product code plus a tab label, for example "P01" gives
        ' "P01_품목거래"; the code page comes from application settings.
        Call fnExcelOutput(lvProductStock, txtProductCode.Text + "_품목거래", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub
    Private Sub btnProductStockPrint_Click(sender As Object, e As EventArgs) Handles btnProductStockPrint.Click
        Dim strCondition As String = ""
        ' Only the stock-division combo feeds the print condition; with nothing selected the
        ' condition stays empty.
        If cboStockDiv.fnGetSelectedText.Length > 0 Then
            strCondition = strCondition & cboStockDiv.fnGetSelectedText + " / "
        End If
        ' Trim then TrimEnd drops the trailing separator slash, so "A / " becomes "A /" and then
        ' "A ".
        strCondition = strCondition.Trim.TrimEnd("/"c)
        ' The count caption is the list's row count with the 건 suffix, so 12 rows print as "12건".
        Dim printObject As New RiverControl.RcPrintV2(lvProductStock, "품목거래", txtProductCode.Text, strCondition, "", lvProductStock.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        printObject.sbPrintDocument()
    End Sub

#End Region

#Region "# 입/출고통계 > 재고실사 "
    Private Sub txtStockRealKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtStockRealKeyword.KeyEnter
        update_info_detail()
    End Sub

    Private Sub btnStockRealKeyword_Click(sender As Object, e As EventArgs) Handles btnStockRealKeyword.Click
        update_info_detail()
    End Sub

    Private Sub btnStockRealAdd_Click(sender As Object, e As EventArgs) Handles btnStockRealAdd.Click
        ' The add call gets the form's current product key; on False neither refresh runs, so the
        ' lists keep their old rows.
        If FUNC_STOCK.fnProductRealStockAdd(intProductKey) = True Then
            update_info()
            update_info_detail()
        End If
    End Sub

    Private Sub btnStockRealModify_Click(sender As Object, e As EventArgs) Handles btnStockRealModify.Click
        sbStockRealModify()
    End Sub

    Private Sub lvStockReal_DoubleClick(sender As Object, e As EventArgs) Handles lvStockReal.DoubleClick
        sbStockRealModify()
    End Sub
    ''' <summary>
    ''' Shared by the modify button and a double-click on the list, so both paths edit the row whose
    ''' RealStockKey column is selected.
    ''' </summary>
    Private Sub sbStockRealModify()
        If FUNC_STOCK.fnProductRealStockModify(intProductKey, CInt(lvStockReal.fnSelectKey("RealStockKey"))) = True Then
            update_info()
            update_info_detail()
        End If
    End Sub

    Private Sub btnStockRealRemove_Click(sender As Object, e As EventArgs) Handles btnStockRealRemove.Click
        ' Removes the row selected in the stock-count list, then refreshes both views on
        ' success.
        If FUNC_STOCK.fnProductRealStockRemove(CInt(lvStockReal.fnSelectKey("RealStockKey"))) = True Then
            update_info()
            update_info_detail()
        End If
    End Sub
    Private Sub btnStockRealExcel_Click(sender As Object, e As EventArgs) Handles btnStockRealExcel.Click
        Call fnExcelOutput(lvStockReal, txtProductCode.Text + "_재고실사", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub
    Private Sub btnStockRealPrint_Click(sender As Object, e As EventArgs) Handles btnStockRealPrint.Click

        Dim strCondition As String = ""
        strCondition = strCondition.Trim.TrimEnd("/"c)
        ' Same report layout as the product-trade print, but with the final flag False and no
        ' filter condition.
        Dim printObject As New RiverControl.RcPrintV2(lvStockReal, "재고실사", txtProductCode.Text, strCondition, "", lvStockReal.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, False)
        printObject.sbPrintDocument()
    End Sub

#End Region

#Region "# 입/출고통계 > 입/출고통계 "
    Private Sub dtpStockChart_DateValueChanged(sender As Object, e As EventArgs) Handles dtpStockChart.DateValueChanged
        update_info_detail()
    End Sub
#End Region

#Region "# 기타통계 > 회원판매 "
    Private Sub dtpMemberPayment_DateValueChanged(sender As Object, e As EventArgs) Handles dtpMemberPayment.DateValueChanged
        update_info_detail()
    End Sub

    Private Sub txtMemberPaymentKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberPaymentKeyword.KeyEnter
        update_info_detail()
    End Sub

    Private Sub btnMemberPaymentKeyword_Click(sender As Object, e As EventArgs) Handles btnMemberPaymentKeyword.Click
        update_info_detail()
    End Sub

    Private Sub btnMemberInfo_Click(sender As Object, e As EventArgs) Handles btnMemberInfo.Click
        ' intMemberKey is whatever lvMemberPayment's selection handler last stored; the popup is
        ' owned by this form's parent form.
        Call FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
        Exit Sub
    End Sub
    Private Sub btnMemberPaymentExcel_Click(sender As Object, e As EventArgs) Handles btnMemberPaymentExcel.Click
        Call fnExcelOutput(lvMemberPayment, txtProductCode.Text + "_회원판매", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub
    Private Sub btnMemberPaymentPrint_Click(sender As Object, e As EventArgs) Handles btnMemberPaymentPrint.Click
        Dim strCondition As String = ""
        strCondition = strCondition.Trim.TrimEnd("/"c)
        Dim printObject As New RiverControl.RcPrintV2(lvMemberPayment, "회원판매", txtProductCode.Text, strCondition, "", lvMemberPayment.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, False)
        printObject.sbPrintDocument()
    End Sub


#End Region

#Region "# 기타통계 > 회원결제추이 "
    Private Sub dtpMemberChart_DateValueChanged(sender As Object, e As EventArgs) Handles dtpMemberChart.DateValueChanged
        update_info_detail()
    End Sub
#End Region


#Region "< 사이즈조절관련 >"
    Private Sub Splitter2_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles Splitter2.SplitterMoved
        ' Splitter moves fired while the form is still loading are ignored; afterwards pnlBase is
        ' held to at most 264 pixels tall, so a drag to 300 snaps back to 264.
        If FORM_LOAD_COMPLETE_TF = True Then
            If pnlBase.Size.Height > 264 Then
                pnlBase.Size = New Size(pnlBase.Size.Width, 264)
            End If
        End If
    End Sub

    Private Sub Splitter2_MouseEnter(sender As Object, e As EventArgs) Handles Splitter2.MouseEnter
        ' Hover highlight that shows the splitter can be dragged; MouseLeave restores the grey.
        Splitter2.BackColor = Color.OrangeRed
    End Sub

    Private Sub Splitter2_MouseLeave(sender As Object, e As EventArgs) Handles Splitter2.MouseLeave
        Splitter2.BackColor = Color.FromArgb(180, 180, 180)
    End Sub
#End Region

#Region " # 재고실사 > 입출고명세 "
    Private Sub lvStockList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStockList.SelectedIndexChanged
        ' intMemberDataKey is written by four list handlers, so it holds the key from whichever
        ' list changed selection most recently.
        intTranDiv = CInt(lvStockList.fnSelectKey("TranDiv"))
        intMemberDataKey = CInt(lvStockList.fnSelectKey("TranKey"))
    End Sub
#End Region

#Region " # 재고실사 > 품목거래"
    Private Sub lvProductStock_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvProductStock.SelectedIndexChanged
        intMemberDataKey = CInt(lvProductStock.fnSelectKey("StockKey"))
    End Sub
#End Region

#Region " # 재고실사 > 재고실사 "
    Private Sub lvStockReal_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStockReal.SelectedIndexChanged
        intMemberDataKey = CInt(lvStockReal.fnSelectKey("RealStockKey"))
    End Sub
#End Region

#Region " # 기타통계 > 회원판매"
    Private Sub lvMemberPayment_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberPayment.SelectedIndexChanged
        ' Both the member key and the payment key come from the same selected row, keeping the
        ' member popup in step with the chosen payment.
        intMemberKey = CInt(lvMemberPayment.fnSelectKey("MemberKey"))
        intMemberDataKey = CInt(lvMemberPayment.fnSelectKey("PaymentKey"))
    End Sub
#End Region

End Class
