Public Class frmTimeTableStart
    '! 폼 유효성 검사
    Private Function fnFormValidCheck() As Boolean
        '유효성 검사 통과
        pnlMain.Enabled = False
        ' Locked until saving ends; the caller unlocks them on every normal exit.
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Return True
    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        '폼 입력 체크
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        My.Settings.CONFIG_TIME_AUTO_START_TF = chkTimeAutoStartTF.Checked      '! 자동 알림 시작    !!20200413
        My.Settings.CONFIG_TIME_CROSS_FADE_TF = chkTimeCrossFadeTF.Checked      '! 알림 크로스페이드(끝나갈 때 천천히 사라짐)    !!20200413
        My.Settings.CONFIG_TIME_FIXED_PLAY_TF = chkTimeFixedPlayTF.Checked      '! 알림 재생 30초 고정(음원길이와 상관없이)    !!20200413
        My.Settings.CONFIG_TIME_POPUP_AHEAD_TF = chkTimePopupAhead.Checked      '! 알림 5분전 팝업 옵션    !!20200413
        ' If Save throws, start is never flagged and the controls stay disabled.
        My.Settings.Save()

        VARS.VARS_TIME_START_TF = True

        pnlMain.Enabled = True
        btnOk.Enabled = True
        btnCancel.Enabled = True

        DialogResult = DialogResult.OK
    End Sub

    Private Sub chkTimeFixedPlayTF_CheckedChanged() Handles chkTimeFixedPlayTF.CheckedChanged
        ' Cross-fade can be changed only while fixed play is on, but its Checked value is still
        ' saved when disabled.
        chkTimeCrossFadeTF.Enabled = chkTimeFixedPlayTF.Checked
    End Sub
End Class
