''' <summary>
''' Notice shown five minutes before the next bell of the time table.
''' </summary>
Public Class frmTimeTableAlertAhead
    ' 자동 닫기
    Private intAutoCloseForm As Integer = 0
    Private intAutoCloseMax As Integer = 300

    Private Sub frmTimeTableAlertAhead_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtMessage.Text = "5분 후에 다음 시간이 시작됩니다."
        ProgressBar.Maximum = intAutoCloseMax
        Timer1.Start()
    End Sub

    ' 창 고정
    Private Sub btnPin_Click(sender As Object, e As EventArgs) Handles btnPin.Click
        ProgressBar.Visible = False
        Timer1.Stop()
        Opacity = 1
        intAutoCloseMax = -1
        btnPin.Text = "고정됨"
        btnPin.Enabled = False
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ' Stops the count while a window opened from here is up; it starts again from zero after.
    Private Sub sbPauseAutoClose(blnPauseTF As Boolean)
        If blnPauseTF Then
            Timer1.Stop()
            intAutoCloseForm = 0
            Opacity = 1
        ElseIf intAutoCloseMax > 0 Then
            Timer1.Start()
        End If
    End Sub

    ' 타이머 (자동 닫기): about 30 seconds at the 100 ms default interval, then a fade.
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Select Case intAutoCloseForm
            Case Is < intAutoCloseMax
                intAutoCloseForm += 1
                ProgressBar.Value = intAutoCloseMax - intAutoCloseForm
            Case Is = intAutoCloseMax
                Opacity = Opacity - 0.05
        End Select

        If Me.Opacity <= 0 Then
            Timer1.Stop()
            Me.Close()
        End If
    End Sub
End Class
