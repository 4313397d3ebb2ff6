' Runs the main form's once-per-second housekeeping from a single timer tick. Each tick runs
' notices, staggered pre-creation of list screens and the birthday popup. It then uses the current
' hour, minute and second, together with the logged-in user key, to time several jobs: the
' attendance logout, server and service checks, the 06:00 and 09:00 resets, the time-table chime,
' and reservation, counsel and plan alerts. Form fields carry state between ticks: intChimeTime
' and intChimeTimeAhead hold the next chime as an HHmm integer (-1 means not loaded yet, 0 means
' none left today), intPreLoading counts background ticks, and intChimePlaySecond counts chime
' playback seconds. sbTimeTableAlarm both plays a chime due this minute and loads the next one, so
' the tick only compares the stored HHmm with the clock.
Imports System.Data.SqlClient
Imports System.IO
Imports KTPCBizLib
Imports LGUBASEOPENAPILib
Imports Microsoft.Win32
Imports Newtonsoft.Json
Imports RiverControl

Partial Public Class frmMainMdi5
    Inherits System.Windows.Forms.Form

#Region "Public Form Variable Area"
    '로딩 체크용 변수

    'Mdi Child Form 변수

    'VDF 알림용 변수

    '관리자 호출 응답체크
#End Region

    ''' <summary>
    ''' Every "Now.Second = 0" test below relies on this handler running about once a second, so
    ''' that each such block runs once per minute. Now is read again in each test rather than
    ''' captured once per tick.
    ''' </summary>
    Private Sub TimerSmsCheck_Tick(sender As Object, e As EventArgs) Handles TimerSmsCheck.Tick
        '초단위 이벤트
        sbProgramNotice()   '프로그램 알림
        sbProgramAlarmDay()  '프로그램별 알림

        sbPreLoading()
        sbPopupBirthMember()
        sbPopupEndMember()

        '근태로그인 상태라면 근태 종료(로그아웃) 처리
        If VARS_LOGIN_ATTEND_TF Then
            '분 데이터를 이용해서 처리
            If Now.Second = 0 Then
                ' Only the hour and minute of the end time are compared, not its date. For
                ' example, an end time of 18:30 logs the attendance session out at 18:30:00 on
                ' whatever day the flag is still set.
                If Now.Hour = VARS_LOGIN_ATTEND_ENDDATE.Hour And Now.Minute = VARS_LOGIN_ATTEND_ENDDATE.Minute Then
                    fnStaffAttendAddLogout()
                End If
            End If
        End If

        ' The user key spreads server load across clients. For key 1234, work runs at second 4 of
        ' a minute; the server status check runs when minute mod 20 is 14 (minutes 14, 34 and 54);
        ' the new-data and service-block checks run when minute mod 10 is 4 (minutes 4, 14, 24 and
        ' so on).
        If Now.Second = VARS_LOGIN_USER_KEY Mod 10 Then
            '서버 상태 확인
            If Now.Minute Mod 20 = VARS_LOGIN_USER_KEY Mod 20 Then sbServerStatusCheck()

            ' The test covers hours 9 through 22 inclusive, so checks still run up to 22:59.
            If Now.Hour >= 9 And Now.Hour <= 22 Then
                '오전 9시부터 밤 10시까지만 체크

                '신규 데이터 체크
                If blnNewDataCheckTF AndAlso Now.Minute Mod 10 = VARS_LOGIN_USER_KEY Mod 10 Then sbCheckNewData()

                '서비스 차단체크
                If Now.Minute Mod 10 = VARS_LOGIN_USER_KEY Mod 10 Then
                    ' When the service is blocked, the user is warned and logged out, and Exit Sub
                    ' skips every later step of this tick. Otherwise the use info is refreshed on
                    ' the same ten-minute schedule.
                    If FUNC_SMS.fnGetServiceBlock() Then
                        ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
                        sbCallLogout()
                        Exit Sub
                    Else
                        sbUpdateUseInfo()
                    End If
                End If
            End If
        End If

        ' Runs once a day at exactly 06:00:00. Clearing the birth and end flags lets those popups
        ' show again for the new day, and the reserve and counsel data are reloaded for the day's
        ' alerts.
        If Now.Hour = 6 And Now.Minute = 0 And Now.Second = 0 Then
            '새로운 날짜 체크

            '생일 체크
            blnNewBirthTF = False

            '만료 체크
            blnNewEndTF = False

            '사용자 설정 갱신
            sbLoginUserConfig()
            sbUpdateUseInfo()

            '신규데이터 확인
            sbCheckNewReserve()
            sbCheckNewCounsel()
        End If

        ' Clears the alarm flag once a day at exactly 09:00:00.
        If Now.Hour = 9 And Now.Minute = 0 And Now.Second = 0 Then
            '매일 아침
            blnNewAlarmTF = False
        End If

        'Timetable 사용시
        If VARS_TIME_START_TF Then
            ' While intChimeTime is -1, sbTimeTableAlarm is retried on every tick. It stops once
            ' the call stores 0 or a next HHmm, or turns the time table off. If the call fails
            ' before that point, the value stays -1 and the retry continues.
            If intChimeTime = -1 Then
                '프로그램 시작 후 처음 한번만 실행된다. 전체회원 SMS 발송 후 재부팅 하는 경우 때문에 -1로 초기화 되었으나, -1인 상태면 다시 한번 확인하도록 수정
                sbTimeTableAlarm()
            End If
        Else
            ' With the time table off, the status label is cleared and the value is reset to -1,
            ' so the chime data is reloaded as soon as the time table is turned on again.
            sslChime.Image = Nothing
            sslChime.Text = ""
            intChimeTime = -1
        End If

        If Now.Second = 0 Then
            '호출응답체크
            intAdminCall = 0
        End If

        'TimeChime Check(HHmm)
        If Now.Second = 0 AndAlso VARS_TIME_START_TF Then
            ' At second 0, a stored value equal to the current HHmm (for example, 1430 at
            ' 14:30:00) plays the due bell and loads the next chime. When no chime is left, the
            ' value is 0, and CInt of "0000" is also 0, so the next day's list is loaded at
            ' 00:00:00.
            If intChimeTime = -1 Or intChimeTime = CInt(Now.ToString("HHmm")) Then
                sbTimeTableAlarm()
            End If

            'Timechime 알림
            If My.Settings.CONFIG_TIME_POPUP_AHEAD_TF AndAlso intChimeTimeAhead = CInt(Now.ToString("HHmm")) Then
                ' intChimeTimeAhead is set five minutes before the next chime, so a 14:30 chime
                ' shows the advance popup at 14:25:00 when that setting is on.
                sbTimeTableAlarmAhead()
            End If
        End If

        If Now.Second = 0 Then
            '5분후 예약 목록 확인
            'VCRM 회원별 알림
            If VARS_RESERVE_POPUP_TF AndAlso dtReserveToday.Rows.Count > 0 Then
                For Each row As DataRow In dtReserveToday.Rows
                    ' Only the hour and minute of the reservation are compared with the clock plus
                    ' five minutes, not its date. For example, a 15:05 reservation alerts at
                    ' 15:00:00; at 23:57 the target becomes 00:02.
                    If CDate(row("ReserveDate")).ToString("HHmm") = Now.AddMinutes(5).ToString("HHmm") Then
                        frmMemberReserveAlert(row("MemberKey"), row("ReserveKey"), "")
                    End If
                Next
            End If

            'FR(PT)상담예약 목록 확인
            'VCRM 회원별 알림
            If VARS_COUNSEL.VARS_COUNSEL_RESERVE_POPUP_TF AndAlso dtCounselToday.Rows.Count > 0 Then
                For Each row As DataRow In dtCounselToday.Rows
                    ' When the member-division flag is on, every counsel row alerts. When it is
                    ' off, only rows whose UserName equals the logged-in user's name alert.
                    If VARS_COUNSEL_RESERVE_MEMBER_DIV_TF Or (Not VARS_COUNSEL_RESERVE_MEMBER_DIV_TF And row("UserName") = VARS_LOGIN_USER_NAME) Then
                        If CDate(row("CounselReserve")).ToString("HHmm") = Now.AddMinutes(5).ToString("HHmm") Then
                            frmMemberCounselAlert(row("MemberKey"))
                        End If
                    End If
                Next
            End If

            '프로그램 시작 알림(프로그램별로 미리 알림 옵션추가)
            'VRCM 출력
            If dtPlanToday.Rows.Count > 0 Then
                ' Starts one day ahead so that it cannot equal the current minute before a case
                ' below assigns it.
                Dim dtAlarm As DateTime = Now.AddDays(1)

                ' Only plans with a notify code above zero and with PC notification switched on
                ' are examined.
                For Each row As DataRow In dtPlanToday.Select("NotifyTime > 0 AND NotifyPcTF = 1")
                    ' Codes 1 to 6 fire at a fixed clock time on the plan day or the day before
                    ' (12:00, 10:00 or 14:00). Codes 11 to 16 subtract 10 minutes, 30 minutes, 1
                    ' hour, 2 hours, 6 hours or 1 day from the plan time, with seconds cut to 00.
                    ' For example, a plan at 15:40 with code 12 alerts at 15:10:00.
                    Select Case CInt(row("NotifyTime"))
                        Case 1
                            dtAlarm = CDate(CDate(row("PlanDate")).ToString("yyyy-MM-dd 12:00:00"))
                        Case 2
                            dtAlarm = CDate(CDate(row("PlanDate")).AddDays(-1).ToString("yyyy-MM-dd 12:00:00"))
                        Case 3
                            dtAlarm = CDate(CDate(row("PlanDate")).ToString("yyyy-MM-dd 10:00:00"))
                        Case 4
                            dtAlarm = CDate(CDate(row("PlanDate")).AddDays(-1).ToString("yyyy-MM-dd 10:00:00"))
                        Case 5
                            dtAlarm = CDate(CDate(row("PlanDate")).ToString("yyyy-MM-dd 14:00:00"))
                        Case 6
                            dtAlarm = CDate(CDate(row("PlanDate")).AddDays(-1).ToString("yyyy-MM-dd 14:00:00"))
                        Case 11
                            dtAlarm = CDate(CDate(row("PlanDate")).AddMinutes(-10).ToString("yyyy-MM-dd HH:mm:00"))
                        Case 12
                            dtAlarm = CDate(CDate(row("PlanDate")).AddMinutes(-30).ToString("yyyy-MM-dd HH:mm:00"))
                        Case 13
                            dtAlarm = CDate(CDate(row("PlanDate")).AddHours(-1).ToString("yyyy-MM-dd HH:mm:00"))
                        Case 14
                            dtAlarm = CDate(CDate(row("PlanDate")).AddHours(-2).ToString("yyyy-MM-dd HH:mm:00"))
                        Case 15
                            dtAlarm = CDate(CDate(row("PlanDate")).AddHours(-6).ToString("yyyy-MM-dd HH:mm:00"))
                        Case 16
                            dtAlarm = CDate(CDate(row("PlanDate")).AddDays(-1).ToString("yyyy-MM-dd HH:mm:00"))
                    End Select

                    ' DateDiff by minute is 0 only when Now and the alarm fall in the same minute,
                    ' so at second 0 each plan alerts once.
                    If DateDiff(DateInterval.Minute, Now, dtAlarm) = 0 Then
                        frmViewPlanAlert(row("PlanKey"))
                    End If
                Next
            End If
        End If

        '!VAR_CID_MULTI_SERVER_TF => 멀티지점 통합 서버가 아니라면 실행
        If VARS_CID.VAR_CID_MULTI_TF AndAlso Not VARS_CID.VAR_CID_MULTI_SERVER_TF AndAlso (VARS_CID.VAR_CID_CALL_KEY > 0 And VARS_CID.VAR_CID_MEMBER_KEY > 0 And VARS_CID.VAR_CID_NUMBER.Length > 0) Then
            ' The member key and number are copied and then cleared before any screen is opened.
            ' Because the outer test needs both of them to be set, the same call is not handled
            ' again on the next tick, even if one of the actions below fails.
            Dim intCallMemberKey As Integer = VARS_CID.VAR_CID_MEMBER_KEY
            Dim strCallNumber As String = VARS_CID.VAR_CID_NUMBER
            VARS_CID.VAR_CID_MEMBER_KEY = 0
            VARS_CID.VAR_CID_NUMBER = ""

            ' The three caller-ID settings are independent, so one call can switch to member info,
            ' open the popup and show the alert all together.
            If My.Settings.CONFIG_CID_MEMBER_TF Then
                '회원정보로 이동 후
                sbInitMenuActive()
                btnMemberInfo.fnSetActiveTF = True
                sbCallMemberInfo(intCallMemberKey, strCallNumber)
            End If

            If My.Settings.CONFIG_CID_POPUP_TF Then
                '회원정보 팝업 출력
                sbMemberInfoPopup(intCallMemberKey)
            End If

            If My.Settings.CONFIG_CID_ALERT_TF Then
                '회원을 팝업 출력
                sbViewMemberAlert(intCallMemberKey, strCallNumber, True, False, False, False, "")
            End If

            ' The call key is reset only after every configured action has run.
            VARS_CID.VAR_CID_CALL_KEY = 0
        End If

        ' The counter goes up by one per tick only while the fixed-play option is on and the
        ' player reports that it is playing, so it measures playback seconds of the current chime.
        If My.Settings.CONFIG_TIME_FIXED_PLAY_TF AndAlso Not player Is Nothing AndAlso player.playState = WMPLib.WMPPlayState.wmppsPlaying Then
            intChimePlaySecond += 1

            If My.Settings.CONFIG_TIME_CROSS_FADE_TF Then
                ' With cross-fade on, the volume steps down from 90 at second 22 to 10 at second
                ' 29.
                Select Case intChimePlaySecond
                    Case 22
                        player.settings.volume = 90
                    Case 23
                        player.settings.volume = 80
                    Case 24
                        player.settings.volume = 70
                    Case 25
                        player.settings.volume = 60
                    Case 26
                        player.settings.volume = 50
                    Case 27
                        player.settings.volume = 40
                    Case 28
                        player.settings.volume = 25
                    Case 29
                        player.settings.volume = 10
                End Select
            End If

            ' Playback is cut at 30 seconds. The volume is restored to 100 so that a later chime
            ' never starts at a faded level.
            If intChimePlaySecond = 30 Then
                player.controls.stop()
                player.settings.volume = 100
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pre-creates the main list controls while the form is inactive and some other window is in
    ''' the foreground. intPreLoading advances only under those conditions, and each even count from
    ''' 2 to 16 builds at most one control, so the work is spread over separate ticks. A control is
    ''' built only if its menu button is visible and it does not exist yet.
    ''' </summary>
    Private Sub sbPreLoading()
        '프로그램 실행 후 변수를 담아두고, 화면에 출력하지 않는다.(로딩속도 때문에)
        'Loading 속도 때문에 2초에 하나씩 호출(2초는 자유롭게 변경 가능)
        If Not blnMdiFormActiveTF Then
            Dim strForgroundTitle As String = ""
            ' If the title cannot be read, it stays empty. IndexOf then returns -1, and the window
            ' is treated as not being this program's.
            Try
                'Gets the title string of the window currently in the foreground.     
                strForgroundTitle = RcWin.GetForgroundWindowTitle
            Catch ex As Exception
            End Try


            '전면창이 본 프로그램이 아니면
            If strForgroundTitle.IndexOf(Process.GetCurrentProcess.ProcessName) = -1 Then
                ' Only counts 2 through 16 match a case. Other counts below 20 just advance the
                ' counter, and once it reaches 20 nothing more is built, although the counter
                ' keeps growing.
                If intPreLoading < 20 Then
                    Try
                        Me.Cursor = Cursors.WaitCursor
                        Select Case intPreLoading
                            Case 2
                                '회원정보
                                If btnMemberInfo.Visible AndAlso memberInfo Is Nothing Then
                                    memberInfo = New ucMemberInfo
                                    memberInfo.Dock = DockStyle.Fill
                                    AddHandler memberInfo.MemberPhoneCall, AddressOf sbMemberPhoneCall
                                    pnlMainContainer.Controls.Add(memberInfo)
                                    ' SendToBack keeps the new docked control hidden behind
                                    ' whatever screen is currently shown in the container.
                                    memberInfo.SendToBack()
                                End If
                            Case 4
                                '회원관리
                                If btnMemberList.Visible AndAlso memberList Is Nothing Then
                                    memberList = New ucMemberList
                                    memberList.Dock = DockStyle.Fill
                                    AddHandler memberList.MemberPhoneCall, AddressOf sbMemberPhoneCall
                                    pnlMainContainer.Controls.Add(memberList)
                                    memberList.SendToBack()
                                End If
                            Case 6
                                '예약관리
                                If btnReserve.Visible AndAlso reserve Is Nothing Then
                                    reserve = New ucReserveList
                                    reserve.Dock = DockStyle.Fill
                                    AddHandler reserve.MemberPhoneCall, AddressOf sbMemberPhoneCall
                                    pnlMainContainer.Controls.Add(reserve)
                                    reserve.SendToBack()
                                End If
                            Case 8
                                '상담예약관리
                                If btnCounsel.Visible AndAlso counsel Is Nothing Then
                                    counsel = New ucCounselList
                                    counsel.Dock = DockStyle.Fill
                                    AddHandler counsel.MemberPhoneCall, AddressOf sbMemberPhoneCall
                                    pnlMainContainer.Controls.Add(counsel)
                                    counsel.SendToBack()
                                End If
                            Case 10
                                '출석관리
                                If btnAttend.Visible AndAlso attend Is Nothing Then
                                    attend = New ucAttendList
                                    attend.Dock = DockStyle.Fill
                                    AddHandler attend.MemberPhoneCall, AddressOf sbMemberPhoneCall
                                    pnlMainContainer.Controls.Add(attend)
                                    attend.SendToBack()
                                End If
                            Case 12
                                '결제관리
                                If btnPayment.Visible AndAlso payment Is Nothing Then
                                    payment = New ucPaymentList
                                    payment.Dock = DockStyle.Fill
                                    AddHandler payment.MemberPhoneCall, AddressOf sbMemberPhoneCall
                                    pnlMainContainer.Controls.Add(payment)
                                    payment.SendToBack()
                                End If
                            Case 14
                                '문자관리
                                If btnMessage.Visible AndAlso sms Is Nothing Then
                                    sms = New ucSms
                                    sms.Dock = DockStyle.Fill
                                    AddHandler sms.MemberPhoneCall, AddressOf sbMemberPhoneCall
                                    pnlMainContainer.Controls.Add(sms)
                                    sms.SendToBack()
                                End If
                            Case 16
                                '커뮤니티
                                If btnCommunity.Visible AndAlso community Is Nothing Then
                                    ' Unlike the other pre-built lists, the community list gets no
                                    ' MemberPhoneCall handler.
                                    community = New ucCommunityList("")
                                    community.Dock = DockStyle.Fill
                                    pnlMainContainer.Controls.Add(community)
                                    community.SendToBack()
                                End If
                        End Select
                    Catch ex As Exception
                    Finally
                        Me.Cursor = Cursors.Default
                    End Try
                End If

                intPreLoading += 1
            End If
        End If
    End Sub

#Region "Time Chime Area"
    ''' <summary>
    ''' With the time table on, a click reloads the chime (and plays it if one is due this minute).
    ''' Otherwise the label is cleared and the community view opens with "BELL".
    ''' </summary>
    Private Sub sslChime_Click(sender As Object, e As EventArgs) Handles sslChime.Click
        If VARS_TIME_START_TF Then
            sbTimeTableAlarm()
        Else
            sslChime.Image = Nothing
            sslChime.Text = ""
            sbCallCommunity("BELL")
        End If
    End Sub

    ''' <summary>
    ''' Loads the active time division and today's chime rows. It plays any chime matching the
    ''' current HHmm and stores the first later chime as the next alarm. Having no division or no
    ''' rows for today turns the time table off.
    ''' </summary>
    Private Sub sbTimeTableAlarm()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim dt As New DataTable
            Dim intTimeDivKey As Integer = 0

            '타임테이블 구분번호
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_TIME_TIMEDIV_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ActiveTF", 1))

            If dt.Rows.Count > 0 Then
                ' If several active divisions come back, the last row's key is the one used.
                For Each row As DataRow In dt.Rows
                    intTimeDivKey = row("TimeDivKey")
                Next
            Else
                '없으면 타임테이블 사용 안함
                VARS_TIME_START_TF = False
            End If

            ' The weekday is passed so that only today's timetable is read. intChimeTime is set to
            ' 0 before the loop, so it stays 0 when no later chime exists.
            If intTimeDivKey > 0 Then
                '다음 알람시간을 체크한다.
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_TIME_TIMETABLE_SELECT",
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@TimeDivKey", intTimeDivKey),
                                                New SqlParameter("@WeekDate", Now.DayOfWeek))

                intChimeTime = 0
                If dt.Rows.Count > 0 Then
                    For Each row As DataRow In dt.Rows
                        ' Rows are compared as HHmm integers. A 14:30 chime plays when the clock
                        ' reads 14:30; any earlier row is skipped.
                        If CInt(CDate(row("ChimeTime")).ToString("HHmm")) = CInt(Now.ToString("HHmm")) Then
                            Try
                                If Not player Is Nothing Then
                                    player.controls.stop()
                                    player.close()
                                End If
                                ' Each chime gets a new player after the old one is stopped and
                                ' closed. If creation fails, player is set to Nothing, the error
                                ' is reported, and no sound is played.
                                player = New WMPLib.WindowsMediaPlayerClass
                            Catch ex As Exception
                                player = Nothing
                                fnErrorReport(Me.Text, ex)
                            End Try

                            ' The playback counter restarts so that the 30-second cut and the fade
                            ' in the tick handler are timed from this chime.
                            intChimePlaySecond = 0
                            ' The bell plays only when the stored file path exists on this
                            ' machine.
                            If Not player Is Nothing AndAlso File.Exists(row("BellFilePath").ToString) Then
                                player.URL = row("BellFilePath").ToString
                                player.settings.volume = 100
                                player.controls.play()
                            End If
                        ElseIf CInt(CDate(row("ChimeTime")).ToString("HHmm")) > CInt(Now.ToString("HHmm")) Then
                            ' The first row later than now becomes the next chime, and the loop
                            ' ends there. A 14:30 chime stores 1430, and its advance alarm stores
                            ' 1425.
                            intChimeTime = CDate(row("ChimeTime")).ToString("HHmm")
                            intChimeTimeAhead = CDate(row("ChimeTime")).AddMinutes(-5).ToString("HHmm")
                            sslChime.Image = imgCid.Images(2)
                            sslChime.Text = row("TimeTableName").ToString & "(" & CDate(row("ChimeTime")).ToString("HH:mm") & ")"
                            Exit For
                        End If
                    Next
                Else
                    '없으면 타임테이블 사용 안함
                    VARS_TIME_START_TF = False
                End If

                ' A value of 0 means no chime is left today, so the status label is emptied. The
                ' tick handler then reloads the list at 00:00.
                If intChimeTime = 0 Then
                    sslChime.Image = Nothing
                    sslChime.Text = ""
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shows the five-minute advance notice near the bottom-right corner of the primary screen's
    ''' working area. The position allows 400 by 160 pixels plus a 5-pixel margin.
    ''' </summary>
    Private Sub sbTimeTableAlarmAhead()
        Try
            Dim ofrmAlert As New frmTimeTableAlertAhead
            ' The notice stays on top only while the main form is inactive, so it can still be
            ' seen over other programs.
            ofrmAlert.TopMost = Not blnMdiFormActiveTF
            ofrmAlert.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - 400 - 5, Screen.PrimaryScreen.WorkingArea.Height - 160 - 5)

            ofrmAlert.Owner = Me
            ofrmAlert.Show()

            ofrmAlert.BringToFront()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Reads the unread counts for this user and shop and turns each menu button's new-badge on or
    ''' off. Any failure clears blnNewDataCheckTF, which stops the tick handler from calling this
    ''' check again.
    ''' </summary>
    Private Sub sbCheckNewData()
        Try
            Me.Cursor = Cursors.WaitCursor
            fnUpdateLog("신규 데이터 확인")

            Dim dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_APPINFO_SELECT_NEWDATA",
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@ShopKey", VARS_SHOP_KEY))

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    '신규커뮤니티
                    btnCommunity.fnSetNewTF = If(row("BizLog") + row("BizPlan") + row("CntBoard") > 0, True, False)
                    btnReserve.fnSetNewTF = If(row("CntReserve") + row("CntReserveReq") > 0, True, False)
                    btnCounsel.fnSetNewTF = If(row("CntCounsel") + row("CntCounselReserve") > 0, True, False)
                    btnOnlineMember.fnSetNewTF = If(row("AppCustomer") + row("AppMemberReq") > 0, True, False)
                Next
            End If
        Catch ex As Exception
            blnNewDataCheckTF = False
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Shows today's birthday members once, only while the form is active, at second 30 of an hour
    ''' from 9 to 22. More than three members opens the list form; one to three members get
    ''' individual alerts.
    ''' </summary>
    Private Sub sbPopupBirthMember()
        If My.Settings.CONFIG_BIRTH_MEMBER_TF AndAlso blnMdiFormActiveTF AndAlso Not blnNewBirthTF Then
            If Now.Hour >= 9 And Now.Hour <= 22 Then
                If Now.Second = 30 Then
                    Dim dt = FUNC_MEMBER.fnGetBirthMemberCount()

                    If Not dt Is Nothing Then
                        Dim intBirthMember As Integer = dt.Rows.Count

                        If intBirthMember > 3 Then
                            Dim ofrmBirthMember As frmMemberBirthListPopup = New frmMemberBirthListPopup
                            ofrmBirthMember.Show()
                        ElseIf intBirthMember > 0 Then
                            For Each row As DataRow In dt.Rows
                                sbViewMemberAlert(row("MemberKey"), row("Mobile1"), True, True, False, False, "")
                            Next
                        End If
                    End If

                    ' The flag is set even when no data or no rows came back. The popup is not
                    ' retried until the 06:00 reset clears the flag.
                    blnNewBirthTF = True
                End If
            End If
        End If
    End Sub

End Class
