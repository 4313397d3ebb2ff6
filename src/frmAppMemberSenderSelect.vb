''' <summary>
''' Dialog for choosing an SMS sender: loading fills cboSender, OK accepts only a selection with a
''' non-empty SenderNumber, and the caller then reads that number through fnGetSenderNumber.
''' </summary>
Public Class frmAppMemberSenderSelect
    Private Sub frmAppMemberSenderSelect_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "")
    End Sub

    Function fnGetSenderNumber()
        Return RiverControl.RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString()
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' An empty SenderNumber shows a warning and returns before DialogResult is set, so the
        ' dialog stays open.
        If RiverControl.RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString().Length = 0 Then
            FUNC_MSGBOX.ShowMsg("발신번호를 선택하여 주세요." _
                               , MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
