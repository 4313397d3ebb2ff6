''' <summary>
''' Runs a five-step first-run setup, one button per step. Each button opens a configuration dialog
''' modally, disposes it, then enables the next step's button and shows the next prompt in the step
''' label, so steps unlock strictly in order. After the last step, the checkbox becomes editable and
''' the cancel button appears. That button saves the checkbox state to user settings and closes the
''' form with a Cancel result.
''' </summary>
Public Class frmNewUserGreeting
    Private Sub frmNewUserGreeting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnStep1_Click(sender As Object, e As EventArgs) Handles btnStep1.Click
        Try
            With New frmConfigShopInfo(0)
                .intShopKey = 1
                ' ShowDialog blocks until the dialog closes, and its result is not checked, so the
                ' next step unlocks however the user leaves the dialog.
                .ShowDialog()
                .Dispose()
            End With

            ' This enable is the only gate between steps.
            btnStep2.Enabled = True

            lblStepMsg.fnSetText = "사업자 정보를 등록하여 주시기 바랍니다."

        Catch ex As Exception
            ' If the dialog throws, the next button stays disabled and the label keeps its old
            ' prompt.
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnStep2_Click(sender As Object, e As EventArgs) Handles btnStep2.Click
        Try
            With New frmConfigCompanyInfo(0)
                .ShowDialog()
                .Dispose()
            End With

            btnStep3.Enabled = True

            lblStepMsg.fnSetText = "비타민CRM의 시스템 설정을 확인하여 주세요."

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnStep3_Click(sender As Object, e As EventArgs) Handles btnStep3.Click
        Try

            With New frmConfigSystem("")
                .ShowDialog()
                .Dispose()
            End With

            btnStep4.Enabled = True

            lblStepMsg.fnSetText = "자동 알림 등의 메시지 사용 설정을 확인하여 주세요."

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnStep4_Click(sender As Object, e As EventArgs) Handles btnStep4.Click
        Try

            With New frmConfigMessage("")
                .ShowDialog()
                .Dispose()
            End With

            btnStep5.Enabled = True

            lblStepMsg.fnSetText = "그룹, 태그, 등록 목적 등의 기초 자료를 설정하여 주세요."

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnStep5_Click(sender As Object, e As EventArgs) Handles btnStep5.Click
        Try
            With New frmConfigBasic
                .ShowDialog()
                .Dispose()
            End With

            ' The greeting preference can only be changed once every step has been opened.
            chkNewUserGreetingTF.Enabled = True

            lblStepMsg.fnSetText = "설정이 완료되었습니다. 이제 비타민CRM을 시작합니다."

            btnCancel.Visible = True
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Saving before closing keeps the checkbox choice across application restarts.
        My.Settings.CONFIG_NEW_USER_GREETING_TF = chkNewUserGreetingTF.Checked
        My.Settings.Save()

        ' Setting DialogResult on a modally shown form closes it.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub
End Class
