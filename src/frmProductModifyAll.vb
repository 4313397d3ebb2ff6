''' <summary>
''' Lets the user pick which product fields to change in a bulk edit and enter their new values,
''' then confirms before closing with OK. On load, each input combo is filled and disabled. Each
''' "TF"-style checkbox then enables or disables its matching input, so only ticked fields can be
''' edited. The OK button counts the ticked fields, asks for two confirmations and only then sets
''' DialogResult to OK. The form writes no product data itself. The agent search button opens a
''' lookup dialog and puts the chosen agent key into the agent combo.
''' </summary>
Public Class frmProductModifyAll
    Private Sub frmProductModifyAll_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Each combo is filled before being disabled below, so its items are ready as soon as its
        ' checkbox is ticked.
        Call FUNC_COMBO.fnSetAutoComboProductGroup(cboProductGroup, "상품 그룹 선택")
        Call FUNC_COMBO.fnSetAutoComboAgent(cboAgent, "매입처")
        Call FUNC_COMBO.fnSetAutoComboStd(cboProductStd, "규격")
        Call FUNC_COMBO.fnSetAutoComboUnit(cboProductUnit, "단위")
        Call FUNC_COMBO.fnSetAutoComboBrand(cboProductBrand, "브랜드")

        ' The five combos start disabled to match their unticked checkboxes; the text inputs are
        ' not changed here.
        cboProductGroup.Enabled = False
        cboAgent.Enabled = False
        cboProductStd.Enabled = False
        cboProductUnit.Enabled = False
        cboProductBrand.Enabled = False
    End Sub

    Private Sub chkProductGroupTF_CheckedChanged() Handles chkProductGroupTF.CheckedChanged
        cboProductGroup.Enabled = chkProductGroupTF.Checked
    End Sub


    Private Sub chkProductCodeTF_CheckedChanged() Handles chkProductCodeTF.CheckedChanged
        txtProductCode.Enabled = chkProductCodeTF.Checked
    End Sub

    Private Sub chkProductPriceIn_CheckedChanged() Handles chkProductPriceIn.CheckedChanged
        txtProductPriceIn.Enabled = chkProductPriceIn.Checked
    End Sub

    Private Sub chkProductPrice_CheckedChanged() Handles chkProductPrice.CheckedChanged
        txtProductPrice.Enabled = chkProductPrice.Checked
    End Sub

    Private Sub chkAgent_CheckedChanged() Handles chkAgent.CheckedChanged
        ' Ticking the agent box also unlocks the search button, so the agent can only be chosen
        ' through the lookup while the box is ticked.
        cboAgent.Enabled = chkAgent.Checked
        btnAgentSearch.Enabled = chkAgent.Checked
    End Sub

    Private Sub chkProductStd_CheckedChanged() Handles chkProductStd.CheckedChanged
        cboProductStd.Enabled = chkProductStd.Checked
    End Sub

    Private Sub chkProductUnit_CheckedChanged() Handles chkProductUnit.CheckedChanged
        cboProductUnit.Enabled = chkProductUnit.Checked
    End Sub

    Private Sub chkProductBrand_CheckedChanged() Handles chkProductBrand.CheckedChanged
        cboProductBrand.Enabled = chkProductBrand.Checked
    End Sub

    Private Sub chkStableCount_CheckedChanged() Handles chkStableCount.CheckedChanged
        txtStableCount.Enabled = chkStableCount.Checked
    End Sub

    Private Sub chkTaxFreeTF_CheckedChanged() Handles chkTaxFreeTF.CheckedChanged
        rsTaxFreeTF.Enabled = chkTaxFreeTF.Checked
    End Sub

    ''' <summary>
    ''' Here the TF checkbox controls whether the chkAutoStockOut checkbox can be edited;
    ''' chkAutoStockOut itself holds the new value.
    ''' </summary>
    Private Sub chkAutoStockOut_CheckedChanged() Handles chkAutoStockOutTF.CheckedChanged
        chkAutoStockOut.Enabled = chkAutoStockOutTF.Checked
    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' The panel and both buttons stay disabled when this function returns, on every path;
        ' btnOk_Click must re-enable them.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Dim MsgString As String = ""
        Dim ChkCount As Integer = 0

        ' Each ticked field adds its label plus ", " and raises the count; the order here sets the
        ' order of labels in the prompt.
        If chkProductGroupTF.Checked Then
            MsgString += "그룹, "
            ChkCount += 1
        End If

        If chkProductCodeTF.Checked Then
            MsgString += "상품코드, "
            ChkCount += 1
        End If

        If chkProductPriceIn.Checked Then
            MsgString += "매입가, "
            ChkCount += 1
        End If

        If chkProductPrice.Checked Then
            MsgString += "판매가, "
            ChkCount += 1
        End If

        If chkAgent.Checked Then
            MsgString += "매입처, "
            ChkCount += 1
        End If

        If chkProductStd.Checked Then
            MsgString += "규격, "
            ChkCount += 1
        End If

        If chkProductUnit.Checked Then
            MsgString += "단위, "
            ChkCount += 1
        End If

        If chkProductBrand.Checked Then
            MsgString += "브랜드, "
            ChkCount += 1
        End If

        If chkStableCount.Checked Then
            MsgString += "안전 재고, "
            ChkCount += 1
        End If

        If chkTaxFreeTF.Checked Then
            MsgString += "과세 구분, "
            ChkCount += 1
        End If

        If chkAutoStockOutTF.Checked Then
            MsgString += "재고 자동 차감, "
            ChkCount += 1
        End If

        If ChkCount = 0 Then
            Call FUNC_MSGBOX.ShowMsg("수정할 항목을 체크하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' Trim comes first because each label ends in ", ", so the trailing space must go before
        ' TrimEnd can strip the comma. For example, with two fields ticked, "A, B, " becomes "A,
        ' B," and then "A, B".
        MsgString = MsgString.Trim
        MsgString = MsgString.TrimEnd(","c)

        ' Only an explicit No stops the edit; any other result falls through to the second, final
        ' confirmation.
        If FUNC_MSGBOX.ShowMsg("'" & MsgString & "'의 총 " & ChkCount & "개의 항목을 일괄 수정합니다. 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        End If

        If FUNC_MSGBOX.ShowMsg("일괄 수정시 선택한 상품 정보가 모두 변경되며, 되돌리기를 할 수 없습니다. 그래도, 계속하시겠습니까? (마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        End If

        Return True

    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' The controls are restored on both the failure and success paths, because
        ' fnFormValidCheck leaves them disabled.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        pnlMain.Enabled = True
        btnOk.Enabled = True
        btnCancel.Enabled = True

        ' Setting DialogResult closes a modal form; the caller is left to read the ticked fields
        ' and their values.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnAgentSearch_Click(sender As Object, e As EventArgs) Handles btnAgentSearch.Click
        Try
            ' Using disposes the lookup dialog even if fnGetAgentKey throws.
            Using pub_Frm As New frmAgentSearch(0)

                If pub_Frm.ShowDialog = DialogResult.OK Then
                    ' The combo changes only when the lookup returns OK, so cancelling keeps the
                    ' current agent.
                    Me.cboAgent.fnSetKey("") = pub_Frm.fnGetAgentKey()
                End If
            End Using

        Catch ex As Exception
            ' Any failure is reported with this form's title as context instead of being rethrown
            ' to the event loop.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
