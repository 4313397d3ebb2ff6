''' <summary>
''' Dialog for choosing which fields, amount and/or memo, to fill in at once; the calling code reads
''' the entered values. Each checkbox enables its own text box and overwrite option. OK runs a check
''' that needs at least one box ticked and a Yes to the confirmation prompt, then closes with
''' DialogResult.OK.
''' </summary>
Public Class frmBaroErpTranInputAll
    Private Sub frmBaroErpTranInputAll_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Disables the panel and buttons while prompting; every return leaves them disabled, so the
    ''' caller must re-enable them.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Dim str일괄입력란 As String = ""
        Dim int항목수 As Integer = 0

        If chkAmountTF.Checked Then
            str일괄입력란 &= "금액, "
            int항목수 += 1
        End If

        If chkEtcMemoTF.Checked Then
            str일괄입력란 &= "메모, "
            int항목수 += 1
        End If


        If int항목수 = 0 Then
            FUNC_MSGBOX.ShowMsg("일괄 입력할 항목을 체크하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        ' With both ticked, "금액, 메모, " trims to "금액, 메모," and TrimEnd then drops the final comma.
        str일괄입력란 = str일괄입력란.Trim().TrimEnd(","c)

        ' A No answer returns False just like the nothing-ticked case, so the dialog stays open.
        If FUNC_MSGBOX.ShowMsg("'" & str일괄입력란 & "'의 총 " & int항목수 & "개의 항목을 일괄 입력합니다. 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Return False

        Return True
    End Function

    Private Overloads Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        pnlMain.Enabled = True
        btnOk.Enabled = True
        btnCancel.Enabled = True

        ' Setting DialogResult closes the form when it is shown modally.
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' The overwrite option is only usable while its field is selected.
    ''' </summary>
    Private Sub chkAmountTF_CheckedChanged() Handles chkAmountTF.CheckedChanged
        txtAmount.Enabled = chkAmountTF.Checked
        chkAmountOverwriteTF.Enabled = chkAmountTF.Checked
    End Sub

    Private Sub chkEtcMemoTF_CheckedChanged() Handles chkEtcMemoTF.CheckedChanged
        txtEtcMemo.Enabled = chkEtcMemoTF.Checked
        chkEtcMemoOverWriteTF.Enabled = chkEtcMemoTF.Checked
    End Sub
End Class
