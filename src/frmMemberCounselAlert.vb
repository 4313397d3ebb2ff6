''' <summary>
''' A popup that shows one member's counsel record and profile, loaded from two stored procedures
''' when it opens, and then closes itself. Timer1 raises intAutoCloseForm one step per tick and
''' shows the remaining steps on ProgressBar; once the count reaches intAutoCloseMax, each tick
''' fades the form until it closes. The action buttons pause the countdown, restart it from zero
''' after the other screen returns, and do not restart it once the form is pinned. Dragging the
''' title label or move panel moves the borderless window.
''' </summary>
Public Class frmMemberCounselAlert
    Private intMemberKey As Integer = 0
    Private intCounselKey As Integer = 0

    ' 자동 닫기
    Private intAutoCloseForm As Integer = 0
    ''' <summary>
    ''' Ticks before fading starts; the pin button sets it to -1, which disables auto-close.
    ''' </summary>
    Private intAutoCloseMax As Integer = 300

    ' Windows API
    Const HTCAPTION = 2
    Const WM_NCLBUTTONDOWN = 161

    ' 창 이동
    Private Sub frmLogin_MouseDown(sender As Object, e As MouseEventArgs) Handles lblFormTitle.MouseDown, pnlMove.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Mouse capture must be released first, or the control keeps the mouse and the drag
            ' message has no effect.
            Call ReleaseCapture()
            Call SendMessage(Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)

            Dim X As Integer = Location.X
            Dim Y As Integer = Location.Y

            Dim LeftX As Integer = Location.X
            Dim TopY As Integer = Location.Y

            If (X <> LeftX) Or (Y <> TopY) Then
                Location = New Point(LeftX, TopY)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The member key must be passed here because Load uses it for both queries.
    ''' </summary>
    Public Sub New(MemberKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
    End Sub

    ''' <summary>
    ''' ProgressBar.Maximum is set before the timer starts, so each Value set during a tick stays
    ''' within the bar's range.
    ''' </summary>
    Private Sub frmMemberAlert_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 알림음 재생
        If My.Settings.CONFIG_COUNSEL_NOTIFY_ALARM_TF = True Then
            FUNC_COMMON.fnPlayNotifyAlarm()
        End If

        ' 회원 정보 업데이트
        UpdateInfo_Member()

        ' 자동 닫기
        ProgressBar.Maximum = intAutoCloseMax

        ' 타이머
        Timer1.Start()
    End Sub

    ' 회원 정보 업데이트
    Private Sub UpdateInfo_Member()
        ' Any query or conversion error is sent to the shared error report rather than thrown, and
        ' Finally always restores the cursor.
        Try
            Me.Cursor = Cursors.WaitCursor

            '-----------------------------------------------------------------------------------------------------------
            ' 프로시저 구성
            '-----------------------------------------------------------------------------------------------------------
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                            "CS_MEMBER_COUNSEL_SELECT_ONE",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey))

            ' With no rows the counsel boxes keep their designer text. With several rows each pass
            ' overwrites the same boxes, so the last row is what stays on screen.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intCounselKey = dr.Item("CounselKey")
                    ' RegDate is shown as year-month-day with 24-hour time.
                    txtCounselDate.Text = CDate(dr.Item("RegDate")).ToString("yyyy-MM-dd HH:mm")
                    txtCounselInfo.Text = dr.Item("CounselDivName") & " / " & dr.Item("CounselMethod")
                    txtCounselContents.Text = dr.Item("CounselContents")
                Next
            End If

            ' The profile query runs only for a positive member key.
            If intMemberKey > 0 Then
                '-----------------------------------------------------------------------------------------------------------
                ' 프로시저 구성
                '-----------------------------------------------------------------------------------------------------------
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                                "CS_MEMBER_SELECT_DETAIL",
                                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@MemberKey", intMemberKey))
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        txtMemberGroup.Text = dr.Item("GroupName").ToString
                        ' An empty name shows the placeholder text instead of going through
                        ' fnGetName.
                        If dr.Item("MemberName").ToString.Length = 0 Then
                            txtMemberName.Text = "(모름)"
                        Else
                            txtMemberName.Text = FUNC_MEMBER.fnGetName(dr.Item("MemberKey"), dr.Item("MemberName"))
                        End If
                        txtNickName.Text = dr.Item("NickName").ToString
                        ' The global mask flag decides whether the mobile number is shown masked.
                        txtMemberMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dr.Item("Mobile1").ToString, VARS_MOBILE_MASK_INFO_TF)
                        txtCounselReserve.Text = CDate(dr.Item("CounselReserve")).ToString("yyyy-MM-dd HH:mm")

                        Dim imgMemberPhoto As Image = FUNC_MEMBER.fnGetMemberPhoto(dr.Item("MemberKey"), dr.Item("PhotoTF"), dr.Item("PhotoRegDate"))
                        ' When no photo is returned, the panel keeps its existing background.
                        If imgMemberPhoto IsNot Nothing Then
                            pnlMemberPhoto.BackgroundImage = imgMemberPhoto
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            '------------------------------------------------------------------------------------------------------------------------
            ' 오류 리포트
            '------------------------------------------------------------------------------------------------------------------------
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ' 상담 차트
    Private Sub btnCounselChart_Click(sender As Object, e As EventArgs) Handles btnCounselChart.Click
        ' The timer is stopped and the count reset before the other screen opens, so the popup
        ' does not fade or close while the user works there.
        Timer1.Stop()
        intAutoCloseForm = 0

        '-----------------------------------------------------------------------------------------------------------
        ' 상담 기록 화면
        '-----------------------------------------------------------------------------------------------------------
        FUNC_COUNSEL.fnMemberCounselDetail(Owner, intMemberKey)

        ' A pinned form (max -1) must not restart, or the countdown would start again.
        If intAutoCloseMax > 0 Then
            Timer1.Start()
        End If
    End Sub

    ' 상담 추가
    Private Sub btnCounselAdd_Click(sender As Object, e As EventArgs) Handles btnCounselAdd.Click
        Timer1.Stop()
        intAutoCloseForm = 0

        '-----------------------------------------------------------------------------------------------------------
        ' 상담 추가
        '-----------------------------------------------------------------------------------------------------------
        FUNC_COUNSEL.fnMemberCounselAdd(Owner, intMemberKey, 0)

        If intAutoCloseMax > 0 Then
            Timer1.Start()
        End If
    End Sub

    ' 상담일 변경
    Private Sub btnCounselReserveModify_Click(sender As Object, e As EventArgs) Handles btnCounselReserveModify.Click
        Timer1.Stop()
        intAutoCloseForm = 0

        '-----------------------------------------------------------------------------------------------------------
        ' 상담일 변경
        '-----------------------------------------------------------------------------------------------------------
        FUNC_COUNSEL.fnMemberCounselReserveModify(intMemberKey)

        If intAutoCloseMax > 0 Then
            Timer1.Start()
        End If
    End Sub

    ' 창 닫기
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ' 창 고정
    Private Sub btnPin_Click(sender As Object, e As EventArgs) Handles btnPin.Click
        ProgressBar.Visible = False
        Timer1.Stop()
        ' A value of -1 makes the three buttons skip Timer1.Start.
        intAutoCloseMax = -1
        btnPin.Text = "고정됨"
        btnPin.Enabled = False
    End Sub

    ' 타이머 (자동 닫기)
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' With the default max of 300, ticks 1 to 300 raise the count and set the bar from 299
        ' down to 0. After that, every tick takes 0.05 off Opacity, so the form fades over about
        ' 20 more ticks.
        Select Case intAutoCloseForm
            Case Is < intAutoCloseMax
                intAutoCloseForm += 1
                ProgressBar.Value = intAutoCloseMax - intAutoCloseForm
            Case Is = intAutoCloseMax
                Opacity = Opacity - 0.05
        End Select

        ' The form closes only once the fade has brought Opacity down to zero.
        If Me.Opacity = 0 Then
            Me.Close()
        End If
    End Sub
End Class
