''' <summary>
''' A dialog for bulk-editing the payment details of credit transactions. Each checkbox enables the
''' editor controls for one field: pay method, pay date and time, collecting user, or receipt type.
''' Choosing a pay method decides whether the shared bank combo lists banks or cards, and whether
''' the installment combo is usable. On OK, the dialog asks for two confirmations while the controls
''' are locked. It sets DialogResult to OK only if the user answers Yes to both.
''' </summary>
Public Class frmCashCreditModify

    Private Sub frmCashCreditModify_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call sbInitCombo()
    End Sub

    ''' <summary>
    ''' Fills the pay method, installment and collecting-user lists, then disables their combos. The
    ''' checkbox handlers below re-enable them. The bank combo is filled later, when a pay method is
    ''' chosen.
    ''' </summary>
    Private Sub sbInitCombo()

        Call FUNC_COMBO.fnSetAutoComboPayMethod(cboPayMethod, "")
        Call FUNC_COMBO.fnSetAutoComboPayCreditInstall(cboCreditInstall, "")
        Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboPaymentUserName, "미지정", True)

        cboPayMethod.Enabled = False
        cboBank.Enabled = False
        cboCreditInstall.Enabled = False
        cboPaymentUserName.Enabled = False

    End Sub

    ''' <summary>
    ''' Locks the panel and buttons while the prompts are open; btnOk_Click unlocks them whatever
    ''' the outcome. Returns True only when both prompts are answered Yes.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        Dim strChgStatusItemName As String = ""
        Dim intChgStatusItemCnt As Integer = 0

        If Me.chkPayMethodTF.Checked = True Then
            strChgStatusItemName = strChgStatusItemName + "납부 방법, "
            intChgStatusItemCnt = intChgStatusItemCnt + 1
        End If

        If Me.chkPayDateTF.Checked = True Then
            strChgStatusItemName = strChgStatusItemName + "납부 일자, "
            intChgStatusItemCnt = intChgStatusItemCnt + 1
        End If

        If Me.chkPayUserNameTF.Checked = True Then
            strChgStatusItemName = strChgStatusItemName + "수납자, "
            intChgStatusItemCnt = intChgStatusItemCnt + 1
        End If

        If Me.chkReceiptTF.Checked = True Then
            strChgStatusItemName = strChgStatusItemName + "영수증, "
            intChgStatusItemCnt = intChgStatusItemCnt + 1
        End If

        ' Trim drops the trailing space, then TrimEnd drops the last comma. For example, checking
        ' pay method and receipt gives "납부 방법, 영수증, ", which becomes "납부 방법, 영수증" with a count of
        ' 2.
        strChgStatusItemName = strChgStatusItemName.Trim.TrimEnd(","c)

        ' When no field is checked, the user is still asked to confirm a status-only bulk change.
        If intChgStatusItemCnt = 0 Then
            If FUNC_MSGBOX.ShowMsg("외상 거래의 상태를 일괄 수정합니다. 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
                Return False
            End If

        Else
            If FUNC_MSGBOX.ShowMsg("외상 거래의 상태 변경을 포함한 '" + strChgStatusItemName + "'의 총 " + CStr(intChgStatusItemCnt) + "개의 항목을 일괄 수정합니다. 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
                Return False
            End If
        End If

        ' This last confirmation is shown after either first prompt, so reaching True takes two
        ' Yes answers.
        If FUNC_MSGBOX.ShowMsg("일괄 수정시 선택한 납부 정보가 모두 변경되며, 되돌리기를 할 수 없습니다. 그래도, 계속하시겠습니까? (마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If

        Me.pnlMain.Enabled = True
        Me.btnOk.Enabled = True
        Me.btnCancel.Enabled = True

        ' Setting DialogResult on a modally shown form closes it and hands OK to the caller.
        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub chkPayMethodTF_CheckedChanged() Handles chkPayMethodTF.CheckedChanged
        cboPayMethod.Enabled = chkPayMethodTF.Checked
    End Sub

    Private Sub chkPayDateTF_CheckedChanged() Handles chkPayDateTF.CheckedChanged
        dtpPayDate.Enabled = chkPayDateTF.Checked
        dtpPayTime.Enabled = chkPayDateTF.Checked
    End Sub

    Private Sub chkPayUserNameTF_CheckedChanged() Handles chkPayUserNameTF.CheckedChanged
        cboPaymentUserName.Enabled = chkPayUserNameTF.Checked
    End Sub

    Private Sub chkReceiptTF_CheckedChanged() Handles chkReceiptTF.CheckedChanged
        chkCashReceiptTF.Enabled = chkReceiptTF.Checked
        chkTaxReceiptTF.Enabled = chkReceiptTF.Checked
    End Sub

    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMethod.SelectedIndexChanged
        ' Skips events raised while the list is still empty.
        If cboPayMethod.Items.Count = 0 Then
            Exit Sub
        End If

        Try
            ' The same bank combo serves both cases: it holds banks for the bank-transfer method
            ' and cards for the card method. Installments apply only to cards.
            If RiverControl.RcCode.fnGetComboValue(Me.cboPayMethod) = "무통장" Then
                ' The combo is cleared before each refill so that switching methods does not stack
                ' the two lists.
                cboBank.Items.Clear()
                Call FUNC_COMBO.fnSetAutoComboBank(cboBank, "은행 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = False
            ElseIf RiverControl.RcCode.fnGetComboValue(Me.cboPayMethod) = "카드" Then
                cboBank.Items.Clear()
                Call FUNC_COMBO.fnSetAutoComboCredit(cboBank, "카드 선택")
                cboBank.Enabled = True
                cboCreditInstall.Enabled = True
            Else
                ' For any other method both combos are disabled, but their previous items are
                ' kept.
                cboBank.Enabled = False
                cboCreditInstall.Enabled = False
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub
End Class
