' Shows a pop-up for one calendar plan of the logged-in user, filling its details and member list
' from stored procedures keyed by the plan key given to the constructor. A timer counts ticks up
' to a limit while the progress bar drains, then fades the window and closes it. Editing or
' sending a gift pauses the countdown and restarts it from zero, and pinning turns it off for
' good.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports RiverControl

Public Class frmPlanAlert

    Private Const HTCAPTION = 2
    Private Const WM_NCLBUTTONDOWN = &HA1

    ''' <summary>
    ''' Releasing capture and sending a non-client button-down with the caption hit code makes
    ''' Windows drag the borderless form as if its title bar were grabbed.
    ''' </summary>
    Private Sub frmLogin_MouseDown(sender As Object, e As MouseEventArgs) Handles pnlMove.MouseDown, lblFormTitle.MouseDown
        If (e.Button = Windows.Forms.MouseButtons.Left) Then
            Call ReleaseCapture()
            Call SendMessage(Me.Handle.ToInt32(), WM_NCLBUTTONDOWN, HTCAPTION, 0)

            Dim intX As Integer = Me.Location.X
            Dim intY As Integer = Me.Location.Y

            Dim intX1 As Integer = Me.Location.X
            Dim intY1 As Integer = Me.Location.Y

            If (intX = intX1 = False) Or (intY = intY1 = False) Then
                Me.Location = New Point(intX1, intY1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every select, edit and delete in this form uses this key.
    ''' </summary>
    Private intPlanKey As Integer = 0
    ''' <summary>
    ''' Ticks elapsed in the auto-close countdown, reset to 0 whenever a button handler pauses the
    ''' timer.
    ''' </summary>
    Private intAutoCloseForm As Integer = 0
    ''' <summary>
    ''' Ticks before fading starts; pinning sets it to -1.
    ''' </summary>
    Private intAutoCloseMax As Integer = 300

    Sub New(PlanKey As Integer)

        ' 이 호출은 Windows Form 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intPlanKey = PlanKey
    End Sub

    Private Sub frmPlanAlert_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.btnGiftSend.Visible = FUNC_GIFT.VARS_GIFTSHOP_USE_TF

        UpdateInfo_Plan()

        Me.ProgressBar.Maximum = intAutoCloseMax
        Me.Timer1.Start()
    End Sub

    Private Sub UpdateInfo_Plan()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PLAN_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PlanKey", intPlanKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' All-day plans show only the date, and timed plans add hours and minutes.
                    ' Each row overwrites the text boxes, so the last row wins.
                    If CBool(dr("DayAllTF")) Then
                        Me.txtPlanDate.Text = RcUserLib.fnFormatDate(dr("PlanDate"))
                    Else
                        Me.txtPlanDate.Text = RcUserLib.fnFormatDateTime(CDate(dr("PlanDate")), "yyyy-MM-dd HH:mm")
                    End If

                    Me.txtPlanTitle.Text = dr("PlanTitle").ToString
                    Me.txtPlanPlace.Text = dr("PlanPlace").ToString
                    Me.txtPlanMember.Text = dr("PlanMember").ToString
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PLAN_MEMBER_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PlanKey", intPlanKey))
            Me.lvMemberJoin.BeginUpdate()
            Me.lvMemberJoin.Items.Clear()

            If (dt.Rows.Count > 0) Then
                ' Each item keeps an RcCode built from its row in the tag, and this list is what
                ' the gift sender receives.
                For Each dr As DataRow In dt.Select("", VARS.VARS_DEFAULT_SORT)
                    Dim lvi As ListViewItem = Me.lvMemberJoin.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False

                    lvi.Tag = New RcCode("", dr)

                    lvi.Text = dr("MemberName").ToString

                    lvi.SubItems.Add(dr("Mobile1").ToString)
                Next
            End If

            ' A gift needs at least one member, so the button is enabled only for a non-empty
            ' list.
            If Me.lvMemberJoin.Items.Count > 0 Then
                Me.btnGiftSend.Enabled = True
            Else
                Me.btnGiftSend.Enabled = False
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.lvMemberJoin.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSendGift_Click(sender As Object, e As EventArgs) Handles btnGiftSend.Click
        ' Pausing at full opacity keeps the form from fading or closing while the user acts. The
        ' countdown restarts from zero unless pinned.
        Me.Timer1.Stop()
        Me.intAutoCloseForm = 0
        Me.Opacity = 1.0

        FUNC_GIFT.sbSendGift(Me.lvMemberJoin)

        If intAutoCloseMax > 0 Then Me.Timer1.Start()
    End Sub

    Private Sub btnReserveAdd_Click(sender As Object, e As EventArgs) Handles btnPlanModify.Click
        Me.Timer1.Stop()
        Me.intAutoCloseForm = 0
        Me.Opacity = 1.0

        Try
            Dim f As New frmPlanAdd(intPlanKey, "")
            If f.ShowDialog() = DialogResult.OK Then
                UpdateInfo_Plan()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

        If intAutoCloseMax > 0 Then Me.Timer1.Start()
    End Sub

    Private Sub btnReserveDelete_Click(sender As Object, e As EventArgs) Handles btnPlanRemove.Click
        ' Any answer other than No goes ahead with the delete.
        If FUNC_MSGBOX.ShowMsg("이 일정을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", vbYesNo Or vbQuestion) <> DialogResult.No Then
            Try
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_PLAN_DELETE", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@PlanKey", intPlanKey))
                FUNC_MSGBOX.ShowMsg("일정을 삭제하였습니다.", MsgBoxStyle.Information)

                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "일정 삭제", 0, 0, 0, 0, False)

                ' The plan is gone, so modify and remove are disabled while the form stays open.
                Me.btnPlanModify.Enabled = False
                Me.btnPlanRemove.Enabled = False
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnPin_Click(sender As Object, e As EventArgs) Handles btnPin.Click
        Me.ProgressBar.Visible = False
        Me.Timer1.Stop()
        Me.Opacity = 1.0

        ' With -1, no tick count is below or equal to it, so Timer1_Tick does nothing, and the > 0
        ' checks keep the timer from restarting.
        intAutoCloseMax = -1

        Me.btnPin.Text = "고정됨"
        Me.btnPin.Enabled = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim intNowTime As Integer = Me.intAutoCloseForm

        ' With max 300, ticks 1 to 300 raise the counter to 300 and drain the bar from 299 to 0.
        ' Each later tick lowers opacity by 0.05 until it reads 0 and the form closes.
        If intNowTime < intAutoCloseMax Then
            Me.intAutoCloseForm += 1
            Me.ProgressBar.Value = intAutoCloseMax - Me.intAutoCloseForm
        Else
            If intNowTime = intAutoCloseMax Then
                Me.Opacity = Me.Opacity - 0.05
            End If
        End If

        If Me.Opacity = 0.0# Then
            Me.Close()
        End If
    End Sub
End Class
