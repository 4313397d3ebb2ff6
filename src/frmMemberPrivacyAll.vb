''' <summary>
''' Lets the user pick which privacy and consent fields a bulk member edit should change, with each
''' checkbox enabling only its matching input control. On OK, fnFormValidCheck locks the panel and
''' buttons, builds strModifier as a comma-separated list of the checked field labels, and counts
''' them. It then rejects an empty selection and asks for two yes/no confirmations. btnOk_Click
''' re-enables the controls and sets DialogResult to OK only when every check passes, and
''' strModifier stays readable afterwards.
''' </summary>
Public Class frmMemberPrivacyAll
    ''' <summary>
    ''' Reset at each validation. After a declined confirmation it still holds the label list, so
    ''' treat it as meaningful only when DialogResult is OK.
    ''' </summary>
    Public Property strModifier As String = ""

    Private Sub frmMemberModifyAll_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Each handler below only toggles Enabled on one input. Unchecking does not clear the value
    ''' that input already holds.
    ''' </summary>
    Private Sub chkAgreeStatusTF_CheckedChanged() Handles chkAgreeStatusTF.CheckedChanged
        Me.rsAgreeStatusTF.Enabled = chkAgreeStatusTF.Checked
    End Sub

    Private Sub chkAgreeSourceTF_CheckedChanged() Handles chkAgreeSourceTF.CheckedChanged
        Me.txtAgreeSource.Enabled = chkAgreeSourceTF.Checked
    End Sub

    Private Sub chkAgreeSourceDetailTF_CheckedChanged() Handles chkAgreeSourceDetailTF.CheckedChanged
        Me.txtAgreeSourceDetail.Enabled = chkAgreeSourceDetailTF.Checked
    End Sub

    Private Sub chkAgreeDateTF_CheckedChanged() Handles chkAgreeDateTF.CheckedChanged
        Me.dtpAgreeDate.Enabled = chkAgreeDateTF.Checked
    End Sub

    Private Sub chkPrivacyItemTF_CheckedChanged() Handles chkPrivacyItemTF.CheckedChanged
        Me.txtPrivacyItem.Enabled = chkPrivacyItemTF.Checked
    End Sub

    Private Sub chkPrivacyPurposeTF_CheckedChanged() Handles chkPrivacyPurposeTF.CheckedChanged
        Me.txtPrivacyPurpose.Enabled = chkPrivacyPurposeTF.Checked
    End Sub

    Private Sub chkPrivacyPeriodTF_CheckedChanged() Handles chkPrivacyPeriodTF.CheckedChanged
        Me.txtPrivacyPeriod.Enabled = chkPrivacyPeriodTF.Checked
    End Sub

    Private Sub chkSmsTF_CheckedChanged() Handles chkSmsTF.CheckedChanged
        Me.rsSmsTF.Enabled = chkSmsTF.Checked
    End Sub

    Private Sub chkPushTF_CheckedChanged() Handles chkPushTF.CheckedChanged
        Me.rsPushTF.Enabled = chkPushTF.Checked
    End Sub

    Private Sub chkEmailTF_CheckedChanged() Handles chkEmailTF.CheckedChanged
        Me.rsEmailTF.Enabled = chkEmailTF.Checked
    End Sub

    Private Sub chkMarketingTF_CheckedChanged() Handles chkMarketingTF.CheckedChanged
        Me.rsMarketingTF.Enabled = chkMarketingTF.Checked
    End Sub

    Private Sub chkMarketingPushTF_CheckedChanged() Handles chkMarketingPushTF.CheckedChanged
        Me.rsMarketingPushTF.Enabled = chkMarketingPushTF.Checked
    End Sub

    Private Sub chkMarketingEmailTF_CheckedChanged() Handles chkMarketingEmailTF.CheckedChanged
        Me.rsMarketingEmailTF.Enabled = chkMarketingEmailTF.Checked
    End Sub

    Private Sub chkMarketingFaxTF_CheckedChanged() Handles chkMarketingFaxTF.CheckedChanged
        Me.rsMarketingFaxTF.Enabled = chkMarketingFaxTF.Checked
    End Sub
    Private Function fnFormValidCheck() As Boolean
        ' These stay disabled while the message boxes are open. This function never re-enables
        ' them; btnOk_Click does that on both outcomes.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        ' Number of checked items, tested against zero and shown in the first prompt.
        Dim i As Integer = 0
        strModifier = ""

        ' Labels are appended in the fixed order of these lines, not in click order, each followed
        ' by a comma and a space.
        If chkAgreeStatusTF.Checked Then strModifier += "동의상태, " : i += 1
        If chkAgreeSourceTF.Checked Then strModifier += "동의매체, " : i += 1
        If chkAgreeSourceDetailTF.Checked Then strModifier += "동의방법, " : i += 1
        If chkAgreeDateTF.Checked Then strModifier += "동의일자, " : i += 1
        If chkPrivacyItemTF.Checked Then strModifier += "수집항목, " : i += 1
        If chkPrivacyPurposeTF.Checked Then strModifier += "수집목적, " : i += 1
        If chkPrivacyPeriodTF.Checked Then strModifier += "보유기간, " : i += 1
        If chkSmsTF.Checked Then strModifier += "문자수신, " : i += 1
        If chkPushTF.Checked Then strModifier += "카톡수신, " : i += 1
        If chkEmailTF.Checked Then strModifier += "이메일수신, " : i += 1
        If chkMarketingTF.Checked Then strModifier += "광고문자수신, " : i += 1
        If chkMarketingPushTF.Checked Then strModifier += "광고카톡수신, " : i += 1
        If chkMarketingEmailTF.Checked Then strModifier += "광고이메일수신, " : i += 1
        If chkMarketingFaxTF.Checked Then strModifier += "광고팩스수신, " : i += 1

        ' With nothing checked, the function warns and returns False, and strModifier stays empty.
        If i = 0 Then Call FUNC_MSGBOX.ShowMsg("수정할 항목을 체크하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' For example, "A, B, " becomes "A, B," after Trim and then "A, B". Trim must run first,
        ' or the trailing space would stop TrimEnd from reaching the comma.
        strModifier = strModifier.Trim.TrimEnd(",")
        ' Only an explicit No stops the edit here; any other result continues to the second
        ' prompt.
        If FUNC_MSGBOX.ShowMsg("'" & strModifier & "'의 총 " & i & "개의 항목을 일괄 수정합니다. 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Return False
        ' Final prompt warning that the change overwrites all selected members and cannot be
        ' undone.
        If FUNC_MSGBOX.ShowMsg("일괄 수정시 선택한 회원 정보가 모두 변경되며, 되돌리기를 할 수 없습니다. 그래도, 계속하시겠습니까? (마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Return False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Both branches restore the controls, so a refusal leaves the form usable for another try.
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        Else
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True

            ' Setting DialogResult closes the form when it was shown with ShowDialog and reports
            ' OK to the caller.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

End Class
