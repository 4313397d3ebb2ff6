''' <summary>
''' Shows messages through one message box form that is created once for the module and reused.
''' </summary>
Module FUNC_MSGBOX
    Dim MyMsgBox As New RiverControl.frmMessageBox("비타민CRM", My.Resources.vitamin_icon, My.Settings.CONFIT_MSGBOX_SOUND_TF)

    Public Function ShowMsg(Message As String, BoxStyle As MsgBoxStyle) As System.Windows.Forms.DialogResult
        Dim fndrResult As DialogResult = Windows.Forms.DialogResult.No

        Try
            ' ShowDialog throws on a visible form, so the form is hidden first; any failure
            ' returns No.
            If MyMsgBox.Visible Then MyMsgBox.Visible = False

            MyMsgBox.SetMessage(Message, BoxStyle)
            fndrResult = MyMsgBox.ShowDialog()
        Catch ex As Exception

        End Try

        Return fndrResult

    End Function


End Module
