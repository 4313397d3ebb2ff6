' Runs the main window's startup sequence. On Load it sets painting styles and calls
' sbProgramStart, which restores the saved window geometry, fills the title and status bar,
' refreshes counts and today's incoming items, and may start SQL query notifications. It then
' clears blnNewLoadTF and blnNewAlarmTF and starts TimerSmsCheck. sbProgramNotice and
' sbProgramAlarmDay each run their body at most once after those flags are cleared, covering
' welcome prompts, auto-started attendance and kiosk windows, plan-expiry reminders and
' sender-number checks. Most steps sit in their own Try block so that one failing step does not
' stop the ones after it.
Imports RiverControl.RcFile
Imports RiverControl.RcNotice
Imports RiverControl.RcSecurity
Imports RiverControl.RcFtp
Imports RiverControl.RcUserLib

Imports System.Net.Http
Imports System.Net.Http.Headers

Imports Microsoft.Win32

Partial Public Class frmMainMdi5
    Inherits System.Windows.Forms.Form

#Region " 모듈 변수 선언 "


#End Region

#Region " 초기화 "
    Private Sub frmMainMdi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Turns off the runtime check that raises an exception when a control is touched from a
        ' thread other than the one that created it.
        Control.CheckForIllegalCrossThreadCalls = False

        ' 더블버퍼링
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.EnableNotifyMessage, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' Applies the SetStyle changes above to the already created window.
        UpdateStyles()

        ' 프로그램 정보 초기화
        sbProgramStart()
    End Sub

    ''' <summary>
    ''' Geometry is restored first so the form has its final size before the top panel and status
    ''' bar are filled. The two one-shot flags are cleared only at the end, so the notice and alarm
    ''' routines cannot run their bodies during this setup.
    ''' </summary>
    Private Sub sbProgramStart()
        '폼 사이즈 초기화
        sbFormSizeInit()

        '메뉴사용 초기화
        sbMenuUseInit()

        Call initFastButton()

        ' 프로그램명 세팅
        Me.Text = VARS_PROGRAM_NAME
        ' The version shown is the assembly's product version from Application.ProductVersion.
        sslProgramVersion.Text = VARS_PROGRAM_NAME + " Version " + Application.ProductVersion

        ' 상태표시줄 사용자명
        sslUserName.Image = imgCid.Images(6)
        sslUserName.Text = VARS_LOGIN_USER_NAME + "님 로그인"

        '회원수 초기화
        VARS_MEMBER_COUNT = fnGetMemberCount()

        '메인 상단 초기화
        UcMainTopNew1.initMainTop()

        '현재 사용내역을 업데이트 한다.
        sbUpdateUseInfo()

        '오늘 들어온 구매정보 표시
        sbCheckNewPlan()

        '오늘 들어온 예약정보 표시
        sbCheckNewReserve()

        '오늘 들어온 상담신청정보 표시
        sbCheckNewCounsel()

        '오늘 들어온 기타 정보 표시
        sbCheckNewData()

        ' 전화번호 내역 업데이트 -> 사용자의 전화번호를 업데이트 한다.
        sbCallHome()

        ' Or evaluates all three settings; any one enabled notify option is enough to try
        ' real-time notifications.
        If My.Settings.CONFIG_ATTEND_NOTIFY_TF = True Or My.Settings.CONFIG_RESERVE_NOTIFY_TF = True Or My.Settings.CONFIG_MEMREG_NOTIFY_TF = True Then
            If CanRequestNotifications() Then
                Call fnUpdateLog("실시간 노티 알림 시작")
                ' SqlDependency.Start opens the listener for this connection string and must run
                ' before any dependency is registered on it, which is why it comes before
                ' sbSqlGetNotifyData.
                SqlClient.SqlDependency.Start(DBCONN.ConnectionStringNotify)

                '실시간 노티 알림 데이터 읽는 Logic 추가
                Call sbSqlGetNotifyData()
                Call sbSqlInsertNotifyDummy()
            Else
                ' When CanRequestNotifications returns False, notifications are skipped for this
                ' run and only a log line records it.
                Call fnUpdateLog("실시간 노티 알림 불가")
            End If
        End If

        '타이머 메시지 점검 사용
        blnNewLoadTF = False
        blnNewAlarmTF = False

        TimerSmsCheck.Start()
    End Sub

    ''' <summary>
    ''' The whole body is guarded by blnNewLoadTF, so event handlers are attached and windows
    ''' auto-started only once per program start, even if this is called again.
    ''' </summary>
    Private Sub sbProgramNotice()
        If blnNewLoadTF = False Then
            blnNewLoadTF = True

            ' Each Try here has an empty Catch so that a failure in the welcome flow is swallowed
            ' and the later startup steps still run.
            Try
                If VARS_ADMIN_TF = False Then
                    ' On the very first login the greeting flag is forced back to False, so the
                    ' check below can pass regardless of any stored setting.
                    If VARS_LOGIN_COUNT = 1 Then
                        ' 무조건 초기값을 설정
                        My.Settings.CONFIG_NEW_USER_GREETING_TF = False
                    End If

                    ' The greeting shows only outside test mode, with LOGINUSER_KEY 0 and the flag
                    ' False, and only if the login count is under 4 or name authentication is not
                    ' done. For example, count 2 shows it, while count 5 with authentication done
                    ' skips it.
                    If VARS_LOGIN_TEST_MODE_TF = False AndAlso (VARS_LOGIN_COUNT < 4 Or VARS_LOGIN_NAME_AUTH_TF = False) AndAlso VARS_LOGIN_LOGINUSER_KEY = 0 AndAlso My.Settings.CONFIG_NEW_USER_GREETING_TF = False Then
                        Dim frmView As New frmNewUserGreeting
                        frmView.ShowDialog()

                        If ShowMsg("기본적인 사용에 대한 튜토리얼을 진행하시겠습니까?", MsgBoxStyle.Question) = DialogResult.Yes Then
                            sbCallTutorial()
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try

            ' CID starts as OFF in the status bar. BackgroundWorker1 then checks carrier
            ' information off the UI thread; RunWorkerAsync throws if the worker is already busy,
            ' and that case lands in the Catch.
            Try
                '기본적으로 CID 기능이 꺼져 있는 것으로 간주
                VAR_CID_OPEN = False

                sslCidStatus.Text = "CID OFF"
                sslCidStatus.Image = imgCid.Images(0)
                sslCidStatus.ToolTipText = "발신번호를 표시하려면, 통신사 정보를 입력하여 주세요."

                '통신사정보 체크
                BackgroundWorker1.RunWorkerAsync()
            Catch ex As Exception
            End Try

            '고객출석, CID연동 이벤트 추가
            Try
                ' These handlers are added inside the one-shot guard; adding them a second time
                ' would make each attendance or card event call the handler twice.
                AddHandler frmAutoAttendCheck.MemberAttend, AddressOf frmMemberAttend
                AddHandler frmAutoAttendCheck.RfCardRead, AddressOf frmCardRead

                AddHandler frmKiosk.MemberAttend, AddressOf frmMemberAttend
            Catch ex As Exception
            End Try

            '고객출석 자동시작
            Try
                ' Auto attendance is started only when not in dual mode.
                If My.Settings.CONFIG_ATTEND_AUTO_START = True And VARS_LOGIN_DUAL_MODE_TF = False Then
                    frmAutoAttendCheck.Show()
                End If
            Catch ex As Exception
            End Try

            '키오스크 자동시작
            Try
                If My.Settings.CONFIG_KIOSK_AUTO_START = True Then
                    frmKiosk.Show()
                End If
            Catch ex As Exception
            End Try

            '키오스크예약 자동시작
            Try
                If My.Settings.CONFIG_KIOSK_AUTO_START_RESERVE = True Then
                    frmKioskReserve.Show()
                End If
            Catch ex As Exception
            End Try

            '키오스크결제 자동시작
            Try
                If My.Settings.CONFIG_KIOSK_AUTO_START_PAYMENT = True Then
                    frmKioskPayment.Show()
                End If
            Catch ex As Exception
            End Try

            '포인트결제 자동시작
            Try
                ' The point window and the socket connection both depend on VARS_APP_USE_TF. The
                ' socket is opened only when VARS_APP_CONN_TYPE equals 2.
                If VARS_APP_USE_TF = True Then
                    If My.Settings.CONFIG_POINT_AUTORUN_TF = True Then
                        frmAppPoint.Show()
                    End If

                    '소켓연결
                    If VARS_APP_CONN_TYPE = 2 Then
                        Call sbInitSocketApp()
                    End If
                End If
            Catch ex As Exception
            End Try

            '차임벨 자동 알림 시작
            Try
                If My.Settings.CONFIG_TIME_AUTO_START_TF = True And VARS_LOGIN_DUAL_MODE_TF = False And VARS_MENUUSE.VARS_USE_BIZ_TF = True Then
                    ' Creating the media player can throw if the component is unavailable, which
                    ' the Catch reports with the exception text. VARS_TIME_START_TF is set only
                    ' when a player object was obtained.
                    player = New WMPLib.WindowsMediaPlayer
                    If player Is Nothing Then
                        ShowMsg("미디어플레이어를 사용할 수 없어 차임벨 알림을 작동하지 못하였습니다." + vbCrLf + "(ErrorCode: -1)", MsgBoxStyle.Exclamation)
                    Else
                        VARS_TIME_START_TF = True
                    End If
                End If
            Catch ex As Exception
                ShowMsg("미디어플레이어를 사용할 수 없어 차임벨 알림을 작동하지 못하였습니다." + vbCrLf + "(" + ex.Message + ")", MsgBoxStyle.Exclamation)
            End Try

            '사용자 환경정보 설정
            If VARS_LOGIN_TEST_MODE_TF = False And VARS_LOGIN_DUAL_MODE_TF = False And VARS_LOGIN_LOGINUSER_KEY = 0 And VARS_ADMIN_TF = False Then

                '윈도우 부팅시 자동실행 옵션
                If VARS_LOGIN_COUNT = 1 Then
                    ' On the first login of a normal owner session, a value under the machine-wide
                    ' Run key points at the executable in the startup folder so Windows launches
                    ' it at sign-in. Writing under LocalMachine can fail without elevated rights,
                    ' and that failure is ignored.
                    Try
                        Using runKey As RegistryKey = Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\run")
                            runKey.SetValue("RenriLia", Application.StartupPath + "\RenriLia.exe")
                        End Using
                    Catch ex As Exception
                    End Try
                Else
                    '비타홈 사용중이지 않으면 사용 유도
                    '외부직접홈페이지 사용하지않으면 사용 유도
                    Try
                        ' On later logins, when sbSetCheckVitaHome returns True, the user is
                        ' offered the external reservation page. After sbCallSystem("A") the check
                        ' is repeated, and if it now returns False the user is sent to enter
                        ' reservation times.
                        If sbSetCheckVitaHome() Then
                            If ShowMsg("외부예약 서비스가 비타홈으로 더욱 좋아졌습니다. 지금 사용중인 외부예약 페이지의 비타홈 버전을 확인해 보시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                                fnShowWebPage(String.Format("https://shop-service.example/shop/?uid={0}", VARS_LOGIN_USER_KEY))

                                '예약가능시간 설정
                                Call sbCallSystem("A")

                                '외부직접홈페이지 확인
                                If sbSetCheckVitaHome() = False Then
                                    ShowMsg("예약시간 설정 방법이 변경되었습니다. 예약 가능한 시간을 입력하여 주세요.", MsgBoxStyle.Information)

                                    Try
                                        Dim frmView As New frmConfigReserveTimeList
                                        frmView.ShowDialog()
                                    Catch ex As Exception
                                        fnErrorReport(Me.Text, ex)
                                    End Try
                                End If
                            End If
                        End If
                    Catch ex As Exception
                        fnErrorReport(Me.Text, ex)
                    End Try
                End If
            End If

            ' Staff attendance is recorded for the current user once per start, when the menu
            ' option is on.
            If VARS_MENUUSE.VARS_LOGIN_ATTEND_TF = True Then
                ' 직원출근기록
                fnStaffAttendAddSelf()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Guarded by blnNewAlarmTF so the day's reminders appear once per program start.
    ''' </summary>
    Private Sub sbProgramAlarmDay()
        If blnNewAlarmTF = False Then
            blnNewAlarmTF = True

            '서비스 차단 유무
            If fnGetServiceBlock() = True Then
                ' A service block shows the message, logs out and returns at once, skipping every
                ' later check, including the spam warning.
                ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
                sbCallLogout()
                Exit Sub
            End If

            ' The profile, notice and plan reminders apply only to ordinary owner sessions: not
            ' test, not dual, not admin, with LOGINUSER_KEY 0, and not on the first login.
            If VARS_LOGIN_TEST_MODE_TF = False And VARS_LOGIN_DUAL_MODE_TF = False And VARS_LOGIN_LOGINUSER_KEY = 0 And VARS_ADMIN_TF = False Then
                If VARS_LOGIN_COUNT > 1 Then

                    Try
                        '구분 입력유무
                        sbSetCheckUserDiv()

                        '지역 입력유무
                        sbSetCheckUserArea()

                        'SMS,EMail 수신동의 설정
                        fnSetEventSmsEmailAgree()

                        '사용목적까지 확인한다.
                        If sbSetCheckUseMenuPurpose() Then
                            ' sbMenuUseInit is rerun only when the purpose check reports True, so
                            ' the menus reflect what was just entered.
                            Call sbMenuUseInit()
                        End If
                    Catch ex As Exception
                        fnErrorReport(Me.Text, ex)
                    End Try

                    ' 공지사항 표시
                    Try
                        Call fnViewNotice("RenriLia", 15, VARS_LOGIN_USER_KEY, My.Resources.vitamin_icon)
                    Catch ex As Exception
                        fnErrorReport(Me.Text, ex)
                    End Try

                    Try
                        ' Reminders start only after 20 logins. The product prompt is further
                        ' limited to every third login: for example, count 21 gives 21 Mod 3 = 0
                        ' and prompts, while 22 gives 1 and skips it. The expiry checks below run
                        ' on every login above 20.
                        If VARS_LOGIN_COUNT > 20 Then
                            Dim LoginCount As Integer = VARS_LOGIN_COUNT Mod 3
                            If LoginCount = 0 Then
                                Dim ProductCount As Integer = VARS_PAYMENT_SELL_COUNT + VARS_PAYMENT_SERVICE_COUNT + VARS_PAYMENT_RENT_COUNT

                                '판매 상품 관리
                                If VARS_MENUUSE.VARS_USE_PAYMENT_TF = True AndAlso ProductCount = 0 Then
                                    If ShowMsg("판매 정보 등록을 위해서는 먼저 상품을 설정하여야 합니다. 지금 상품을 설정하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then
                                        Call sbProduct()
                                    End If
                                End If
                            End If

                            ' 버전 이용기간 7일 남았을 시 바로 시스템설정->이용계정으로 이동안내

                            If VARS_USEPLAN.VARS_PRICE_LIMITDATE.ToString("yyyy-MM-dd") = Now.AddDays(7).ToString("yyyy-MM-dd") Then
                                ' The limit date and today plus an offset are compared as
                                ' yyyy-MM-dd text, so the time of day is ignored. A prompt appears
                                ' only on exactly 7, 5, 3 or 0 days before the limit. For example,
                                ' a limit on the 10th prompts on the 3rd, 5th, 7th and 10th, and
                                ' days 6, 4, 2 and 1 before it pass silently.
                                If ShowMsg("비타민CRM 서비스 이용기간이 7일 남았습니다. 지금 이용기간을 연장 하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                                    sbUsePlanPay()
                                End If
                            ElseIf VARS_USEPLAN.VARS_PRICE_LIMITDATE.ToString("yyyy-MM-dd") = Now.AddDays(5).ToString("yyyy-MM-dd") Then
                                If ShowMsg("비타민CRM 서비스 이용기간이 5일 남았습니다. 지금 이용기간을 연장 하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                                    sbUsePlanPay()
                                End If
                            ElseIf VARS_USEPLAN.VARS_PRICE_LIMITDATE.ToString("yyyy-MM-dd") = Now.AddDays(3).ToString("yyyy-MM-dd") Then
                                If ShowMsg("비타민CRM 서비스 이용기간이 3일 남았습니다. 지금 이용기간을 연장 하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                                    sbUsePlanPay()
                                End If
                            ElseIf VARS_USEPLAN.VARS_PRICE_LIMITDATE.ToString("yyyy-MM-dd") = Now.ToString("yyyy-MM-dd") Then
                                If ShowMsg("비타민CRM 서비스는 오늘까지만 이용할 수 있습니다. 지금 이용기간을 연장 하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                                    sbUsePlanPay()
                                End If
                            End If
                        End If
                    Catch ex As Exception
                        fnErrorReport(Me.Text, ex)
                    End Try
                End If
            End If

            ' 유효기간 만료 30일 이내 발신번호 체크
            Dim intExpireCount As Integer = fnGetExecProcScalar(SV_MAIN, "CS_USER_SENDERNUM_SELECT_EXPIRE", _
                                                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            ' This sender-number check runs for every session type, outside the owner-only block
            ' above. Any positive count from the stored procedure offers the extension dialog.
            If intExpireCount > 0 Then
                If ShowMsg("유효기간 만료 예정인 발신번호가 있습니다. 지금 유효기간을 연장하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then

                    '유효기간 연장
                    Dim frmView As New frmConfigMessage("D")
                    frmView.ShowDialog()
                End If
            End If


            'Routine 이후 작업 실행

            ' 정지 회원 체크
            If VARS_LOGIN_SPAMWARN_TF = True And VARS_LOGIN_LOGINUSER_KEY = 0 Then
                ' The spam notice runs last and only for sessions with LOGINUSER_KEY 0.
                sbCallSpamWarn()
            End If
        End If
    End Sub

    ''' <summary>
    ''' When the user confirms the notice with OK, the release procedure is called. Only a result of
    ''' exactly 1 shows the confirmation and clears VARS_LOGIN_SPAMWARN_TF; any other value leaves
    ''' the flag set without a message.
    ''' </summary>
    Private Sub sbCallSpamWarn()
        Dim frmAlert As New RiverControl.frmSpamNotice(Me.Icon, VARS_LOGIN_USER_NAME)

        If frmAlert.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Try
                Dim intResult As Integer = fnGetExecProcScalar(SV_MAIN, "CS_USER_SPAM_UPDATE_RELEASE", _
                                                               New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

                If intResult = 1 Then
                    ShowMsg("스팸 신고로 인한 메시지 발송 제한 조치가 해제되었습니다. 감사합니다.", MsgBoxStyle.Information)
                    VARS_LOGIN_SPAMWARN_TF = False
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The banner form is shown only if fnGetFormAd reports at least one banner. Any error is
    ''' swallowed so a failed ad never interrupts the caller.
    ''' </summary>
    Private Sub sbCallRandomFormAd()
        Try
            Dim frmAds As New RiverControl.frmPopupBanner(VARS.VARS_PROJECT_KEY, VARS_LOGIN_USER_KEY, Me.Icon)

            '버너 수량을 확인한다.
            If frmAds.fnGetFormAd() > 0 Then
                frmAds.ShowDialog()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The notice appears only when the form reports itself valid to show, and OK opens
    ''' sbCallService("S"). Errors are ignored.
    ''' </summary>
    Private Sub sbCallInnoPayAd()
        Try
            Dim frmAds As New RiverControl.frmInnoPayNotice(My.Resources.banner_pc_innopay, "https://www.shop-service.example/innopay.aspx", Me.Icon)
            If frmAds.fnGetShowValidTF = True Then
                If frmAds.ShowDialog() = DialogResult.OK Then
                    sbCallService("S")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the payment notice: it is shown only when valid, OK leads to
    ''' sbCallService("G"), and errors are ignored.
    ''' </summary>
    Private Sub sbCallCidAd()
        Try
            Dim frmAds As New RiverControl.frmPopupBannerCid(Me.Icon)

            '버너 수량을 확인한다.
            If frmAds.fnGetShowValidTF = True Then
                If frmAds.ShowDialog() = DialogResult.OK Then
                    sbCallService("G")
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region " 크기조정 "
    ''' <summary>
    ''' The saved settings hold "X;Width" and "Y;Height" as text. A value without ";" or with a
    ''' non-numeric part throws in Split or CInt, is reported, and the form keeps its designer
    ''' state.
    ''' </summary>
    Private Sub sbFormSizeInit()
        Try
            ' The maximized setting wins over any saved position or size.
            If My.Settings.CONFIG_MAIN_MAX_TF = True Then
                ' 최대화
                Me.WindowState = FormWindowState.Maximized
            Else
                ' 백업 설정이 없을 경우
                If My.Settings.CONFIG_MAIN_X_WIDTH.Length = 0 Or _
                    My.Settings.CONFIG_MAIN_Y_HEIGHT.Length = 0 Then

                    ' If either saved string is empty, the form falls back to maximized.
                    Me.WindowState = FormWindowState.Maximized
                Else
                    Dim intStartX As Integer = CInt(My.Settings.CONFIG_MAIN_X_WIDTH.Split(";")(0))
                    Dim intStartY As Integer = CInt(My.Settings.CONFIG_MAIN_Y_HEIGHT.Split(";")(0))
                    Dim intSizeW As Integer = CInt(My.Settings.CONFIG_MAIN_X_WIDTH.Split(";")(1))
                    Dim intSizeH As Integer = CInt(My.Settings.CONFIG_MAIN_Y_HEIGHT.Split(";")(1))
                    Dim intMinX As Integer = 0
                    Dim intMaxX As Integer = 0
                    Dim intMinY As Integer = 0
                    Dim intMaxY As Integer = 0

                    ' 화면 사이즈 정보를 관리한다.
                    For i As Integer = 0 To Screen.AllScreens.Count - 1
                        ' The bounds start at 0 and grow to the union of all working areas. For
                        ' example, monitors at X 0–1920 and 1920–3840 give intMinX 0 and intMaxX
                        ' 3840, and a monitor placed left of the primary makes intMinX negative.
                        intMinX = Math.Min(intMinX, Screen.AllScreens(i).WorkingArea.X)
                        intMaxX = Math.Max(intMaxX, Screen.AllScreens(i).WorkingArea.X + Screen.AllScreens(i).WorkingArea.Width)

                        intMinY = Math.Min(intMinY, Screen.AllScreens(i).WorkingArea.Y)
                        intMaxY = Math.Max(intMaxY, Screen.AllScreens(i).WorkingArea.Y + Screen.AllScreens(i).WorkingArea.Height)
                    Next

                    If intStartX < intMinX Then
                        intStartX = intMinX
                    End If

                    ' The window is pulled back so its right edge fits inside that union. For
                    ' example, saved X 3000 with width 1900 and intMaxX 3840 becomes 3840 − 1900 =
                    ' 1940.
                    If intStartX > intMaxX - intSizeW Then
                        intStartX = intMaxX - intSizeW
                    End If

                    If intStartY < intMinY Then
                        intStartY = intMinY
                    End If

                    If intStartY > intMaxY - intSizeH Then
                        intStartY = intMaxY - intSizeH
                    End If

                    ' WindowState is set to Normal before Location and Size so that the values
                    ' apply to the restored window rather than to a maximized one.
                    Me.WindowState = FormWindowState.Normal
                    Me.Location = New Point(intStartX, intStartY)
                    Me.Size = New Size(intSizeW, intSizeH)
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

End Class
