' Dialog for choosing which member fields to change in bulk. Each checkbox enables or disables its
' own input control, and the combo boxes are filled at load time. On OK, fnFormValidCheck counts
' the checked boxes and joins their labels into strModifier, then asks for two confirmations. Only
' when it returns True does btnOk_Click set DialogResult to OK. strModifier is public, so it can
' still be read after the dialog closes.
Imports RiverControl
Imports TabOrder

Public Class frmMemberModifyAll
    ''' <summary>
    ''' Comma-separated labels of the checked fields, rebuilt on each OK attempt. It keeps the
    ''' trimmed list even when the user answers No, so only a DialogResult of OK means the list was
    ''' confirmed.
    ''' </summary>
    Public Property strModifier As String = ""

    Private Sub frmMemberModifyAll_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '콤보 자동 설정
        fnSetAutoComboGroup(cboMemberGroup, "그룹 선택")
        fnSetAutoComboLoginUserName(cboUserName, "미지정", True)
        fnSetAutoComboAgeRange(cboAgeRange, "연령 선택")
        fnSetAutoComboRegReason(cboRegReason, "등록 목적")
        fnSetAutoComboAdverChannel(cboAdverChannel, "유입 경로")

        ' The combos start disabled to match their unchecked boxes, because the CheckedChanged
        ' handlers only run when a box changes.
        cboMemberGroup.Enabled = False
        cboUserName.Enabled = False
        cboAgeRange.Enabled = False
        cboRegReason.Enabled = False
        cboAdverChannel.Enabled = False

        ' A custom label replaces the designer text only when one is configured; an empty setting
        ' keeps the default caption.
        If (VARS_CUSTOMNAME.CUSTOM_NAME_ETC1.Length > 0) Then
            chkEtcInfo1TF.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC1
        End If

        If (VARS_CUSTOMNAME.CUSTOM_NAME_ETC2.Length > 0) Then
            chkEtcInfo2TF.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC2
        End If

        ' Without this permission the box can't be ticked, so cboUserName stays disabled and the
        ' assignee field can't be picked.
        If (Not VARS_MENUUSE.VARS_PERMIT_MEMBER_USER_TF) Then
            chkUserNameTF.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Each handler copies its checkbox state onto the one control it guards. The parameterless
    ''' signature works because Handles accepts relaxed delegates.
    ''' </summary>
    Private Sub chkCallNameTF_CheckedChanged() Handles chkCallNameTF.CheckedChanged
        txtCallName.Enabled = chkCallNameTF.Checked
    End Sub

    Private Sub chkMemberGroupTF_CheckedChanged() Handles chkMemberGroupTF.CheckedChanged
        cboMemberGroup.Enabled = chkMemberGroupTF.Checked
    End Sub

    Private Sub chkUserNameTF_CheckedChanged() Handles chkUserNameTF.CheckedChanged
        cboUserName.Enabled = chkUserNameTF.Checked
    End Sub

    Private Sub chkAgeRangeTF_CheckedChanged() Handles chkAgeRangeTF.CheckedChanged
        cboAgeRange.Enabled = chkAgeRangeTF.Checked
    End Sub

    Private Sub chkGenderTF_CheckedChanged() Handles chkGenderTF.CheckedChanged
        rsGender.Enabled = chkGenderTF.Checked
    End Sub

    Private Sub chkNickNameTF_CheckedChanged() Handles chkNickNameTF.CheckedChanged
        txtNickName.Enabled = chkNickNameTF.Checked
    End Sub

    Private Sub chkTelMemoTF_CheckedChanged() Handles chkTelMemoTF.CheckedChanged
        txtTelMemo.Enabled = chkTelMemoTF.Checked
    End Sub

    Private Sub chkCompanyTitleTF_CheckedChanged() Handles chkCompanyTitleTF.CheckedChanged
        txtCompanyTitle.Enabled = chkCompanyTitleTF.Checked
    End Sub

    Private Sub chkJobPartTF_CheckedChanged() Handles chkJobPartTF.CheckedChanged
        txtJobPart.Enabled = chkJobPartTF.Checked
    End Sub

    Private Sub chkRegDateTF_CheckedChanged() Handles chkRegDateTF.CheckedChanged
        dtpRegDate.Enabled = chkRegDateTF.Checked
    End Sub

    Private Sub chkEndTF_CheckedChanged() Handles chkEndTF.CheckedChanged
        rsEndTF.Enabled = chkEndTF.Checked
    End Sub

    Private Sub chkEndDate_CheckedChanged() Handles chkEndDate.CheckedChanged
        dtpEndDate.Enabled = chkEndDate.Checked
    End Sub

    Private Sub chkEtcInfo1TF_CheckedChanged() Handles chkEtcInfo1TF.CheckedChanged
        txtEtcInfo1.Enabled = chkEtcInfo1TF.Checked
    End Sub

    Private Sub chkEtcInfo2TF_CheckedChanged() Handles chkEtcInfo2TF.CheckedChanged
        txtEtcInfo2.Enabled = chkEtcInfo2TF.Checked
    End Sub

    Private Sub chkRegReasonTF_CheckedChanged() Handles chkRegReasonTF.CheckedChanged
        cboRegReason.Enabled = chkRegReasonTF.Checked
    End Sub

    Private Sub chkAdverChannelTF_CheckedChanged() Handles chkAdverChannelTF.CheckedChanged
        cboAdverChannel.Enabled = chkAdverChannelTF.Checked
    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons before any message box appears, and leaves them disabled
    ''' on every return path. btnOk_Click must re-enable them.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        strModifier = ""

        ' The count is kept beside the string so the zero check and the confirmation text don't
        ' have to parse strModifier.
        Dim intChkCnt As Integer = 0
        If chkCallNameTF.Checked Then
            strModifier &= "호칭, "
            intChkCnt += 1
        End If

        If chkMemberGroupTF.Checked Then
            strModifier &= "그룹, "
            intChkCnt += 1
        End If

        If chkUserNameTF.Checked Then
            strModifier &= "담당자, "
            intChkCnt += 1
        End If

        If chkGenderTF.Checked Then
            strModifier &= "성별, "
            intChkCnt += 1
        End If

        If chkAgeRangeTF.Checked Then
            strModifier &= "연령, "
            intChkCnt += 1
        End If

        If chkNickNameTF.Checked Then
            strModifier &= "별명, "
            intChkCnt += 1
        End If

        If chkTelMemoTF.Checked Then
            strModifier &= "전화메모, "
            intChkCnt += 1
        End If

        If chkCompanyTitleTF.Checked Then
            strModifier &= "직장명, "
            intChkCnt += 1
        End If

        If chkJobPartTF.Checked Then
            strModifier &= "부서, "
            intChkCnt += 1
        End If

        If chkRegDateTF.Checked Then
            strModifier &= "등록일자, "
            intChkCnt += 1
        End If

        If chkEndTF.Checked Then
            strModifier &= "만기여부, "
            intChkCnt += 1
        End If

        If chkEndDate.Checked Then
            strModifier &= "만기일자, "
            intChkCnt += 1
        End If

        If chkEtcInfo1TF.Checked Then
            strModifier &= "기타1, "
            intChkCnt += 1
        End If

        If chkEtcInfo2TF.Checked Then
            strModifier &= "기타2, "
            intChkCnt += 1
        End If

        If chkRegReasonTF.Checked Then
            strModifier &= "등록목적, "
            intChkCnt += 1
        End If

        If chkAdverChannelTF.Checked Then
            strModifier &= "유입경로, "
            intChkCnt += 1
        End If

        ' With nothing checked, a warning is shown and strModifier stays empty, since nothing was
        ' appended to it.
        If (intChkCnt = 0) Then
            FUNC_MSGBOX.ShowMsg("수정할 항목을 체크하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' Every label is appended with ", ", so the end needs cleaning. For example, checking the
        ' group and gender boxes gives "그룹, 성별, ". Trim removes the trailing space and
        ' TrimEnd(",") removes the comma, leaving "그룹, 성별" with a count of 2.
        strModifier = strModifier.Trim.TrimEnd(",")

        ' The user must answer Yes to both this prompt and the next one; a No at either returns
        ' False.
        If FUNC_MSGBOX.ShowMsg("'" & strModifier & "'의 총 " & intChkCnt & "개의 항목을 일괄 수정합니다. 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        End If

        If FUNC_MSGBOX.ShowMsg("일괄 수정시 선택한 회원 정보가 모두 변경되며, 되돌리기를 할 수 없습니다. 그래도, 계속하시겠습니까? (마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Both branches restore the controls that fnFormValidCheck disabled. Setting DialogResult to
    ''' OK closes the form when it is shown modally.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If (fnFormValidCheck()) Then

            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            ' On failure DialogResult is left unset, so the dialog stays open and the user can
            ' change the checked boxes and try again.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

    End Sub

End Class
