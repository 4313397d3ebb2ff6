' Connects the main form to a telephony ActiveX control for caller ID and turns that control's
' events into call records and screens. sbCidInit reads CONFIG_CID_USEDIV, creates either the axKt
' or the axLG control at run time, attaches its event handlers and logs in. It reports the result
' in the sslCidStatus status label and through fnCidLogin. sbInitSocket then uses
' VARS_CID.VAR_CID_OPEN and the multi-PC flags to decide whether this PC starts a listener thread
' or connects to another PC. The axKt handlers turn login, connection, incoming-call,
' outgoing-call and SMS events into database inserts, member lookups, popups and alerts, and
' sbMemberPhoneCall places calls through the active control. VAR_CID_OPEN is the shared flag:
' login success sets it, the handlers clear it when the connection drops, and it gates outgoing
' calls.
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.IO
Imports System.Threading

Partial Public Class frmMainMdi5
    Inherits System.Windows.Forms.Form

    '============================================================================================================================================================
    'CID 초기화
    '============================================================================================================================================================
    Private Sub sbCidInit()

        ' The provider is chosen without regard to case: "A" uses axKt and "B" uses axLG. "Z", an
        ' empty value and any other value create no control and leave caller ID off.
        Select Case My.Settings.CONFIG_CID_USEDIV.ToUpper
            Case "Z"
            Case ""
            Case "A" 'KT
                Try
                    ' An empty result from fnOcxTF is treated as the control not being registered,
                    ' so the bundled DLL is registered with regsvr32 when the file exists under
                    ' the startup path.
                    If RiverControl.RcUserLib.fnOcxTF("KTPCBiz").Length = 0 Then
                        If IO.File.Exists(Application.StartupPath & "\KT\KTOpenAPI.dll") Then
                            ' Process.Start does not wait for regsvr32 to finish, so the check
                            ' right below can still see the control as missing on this run. That
                            ' case falls through to the message asking for a restart.
                            Process.Start("regsvr32", """" & Application.StartupPath & "\KT\KTOpenAPI.dll""")
                        End If
                    End If

                    If RiverControl.RcUserLib.fnOcxTF("KTPCBiz").Length > 0 Then
                        ' The control is created in code instead of the designer, so its events
                        ' are attached with AddHandler. It is hosted on the form and then hidden,
                        ' because only its events and methods are used.
                        axKt = New AxKTPCBizLib.AxKTPCBizX
                        axKt.Name = "KTCID"
                        axKt.Enabled = True
                        AddHandler axKt.EventCID, AddressOf Me.AxKTPCBizX_EventCID
                        AddHandler axKt.EventCTC, AddressOf Me.AxKTPCBizX_EventCTC
                        AddHandler axKt.EventSMS, AddressOf Me.AxKTPCBizX_EventSMS
                        AddHandler axKt.EventLogin, AddressOf Me.AxKTPCBizX_EventLogin
                        AddHandler axKt.EventConnect, AddressOf Me.AxKTPCBizX_EventConnect
                        Controls.Add(axKt)
                        axKt.Visible = False

                        fnUpdateLog("KT API 버전: " & axKt.GetApiVer)

                        ' Login returns a result code directly; the list below gives the meanings.
                        ' Only 200 counts as success, and every other value goes to the failure
                        ' branch.
                        Dim lngResult As Integer = axKt.Login(1, "YOUR_KT_API_KEY", My.Settings.CONFIG_CID_ID, My.Settings.CONFIG_CID_PW)
                        '200 - 로그인 성공
                        '300 - 로그아웃 성공
                        '301 - 이미 로그인 중(강제 로그아웃 필요)
                        '401 - 미등록 아이디
                        '404 - 사용자 로그아웃 (자동로그인 실패 시)
                        '405 - 비밀번호 오류
                        '407 - IP 제한 설정 거부
                        '408 - PC 인증키 거부
                        '1000 - 이미 로그인 되어 있습니다
                        '1001 - 서버가 정확하지 않습니다
                        '1500 - 협정이나 요금제 오류
                        '1501 - 사용이 제한된 계약
                        '1502 - 협정 만료일 지남
                        '1503 - 인증키 유효기간 지남
                        '1504 - 인증키 비활성
                        '1505 - 인증키 타입이 틀림 (Vitamin Standard 인증키 사용)
                        '1506 - 인증키 타입이 틀림 (Vitamin Thin Client 인증키 사용)
                        '1507 - 인증키 타입이 틀림 (Genie NT 인증키 사용)
                        '1600 - 알 수 없는 요금제 혹은 0 해당
                        '1700 - 수퍼바이저 정보 얻지 못함
                        '1701 - 데이터 파일 초기화 에러
                        '1702 - PC 메모리 부족
                        '-999 - 기타 요청 실패
                        Dim blnPwReset As Boolean = False

                        ' On success the shared VAR_CID_OPEN flag is set, and sbInitSocket and
                        ' sbMemberPhoneCall read it. fnCidLogin gets an empty third argument here,
                        ' while the failure paths pass the tooltip text or an error message.
                        If lngResult = 200 Then

                            VARS_CID.VAR_CID_OPEN = True
                            fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper,
                                       My.Settings.CONFIG_CID_ID, "")
                            sslCidStatus.Text = "CID ON"
                            sslCidStatus.Image = imgCid.Images(1)
                            sslCidStatus.ToolTipText = "발신번호가 표시중입니다."
                        Else

                            sslCidStatus.Image = imgCid.Images(3)
                            sslCidStatus.Text = "CID ERROR"

                            ' Each known code gets its own tooltip. Codes 401 and 405 also clear
                            ' the saved ID or password and set blnPwReset, so the user is offered
                            ' to re-enter credentials after the Select.
                            Select Case lngResult
                                Case 301
                                    sslCidStatus.ToolTipText = "다른 위치에서 로그인 중"

                                    If ShowMsg("다른 PC에서 로그인 중이거나 이전에 로그인한 세션이 정상 종료되지 않았습니다." &
                                               " 강제 로그아웃을 진행하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.Yes Then
                                        ' Only a kick-out is requested here. This run still ends
                                        ' as a failed login below, with VAR_CID_OPEN set to False.
                                        axKt.LoginKickOut()

                                    End If

                                Case 401
                                    blnPwReset = True
                                    sslCidStatus.ToolTipText = "미등록 아이디"
                                    ' The setting is saved at once so the cleared value persists.
                                    ' Because the ID is now empty, sbInitSocket's credential check
                                    ' no longer makes it return False.
                                    My.Settings.CONFIG_CID_ID = ""
                                    My.Settings.Save()

                                Case 402
                                    sslCidStatus.ToolTipText = "비밀번호 오류 횟수 초과"

                                Case 405
                                    blnPwReset = True
                                    sslCidStatus.ToolTipText = "비밀번호 오류"
                                    My.Settings.CONFIG_CID_PW = ""
                                    My.Settings.Save()

                                Case 407
                                    sslCidStatus.ToolTipText = "접속 IP 오류"

                                Case 408
                                    sslCidStatus.ToolTipText = "미등록 PC"

                                Case 1000
                                    sslCidStatus.ToolTipText = "이미 로그인"

                                Case 1001
                                    sslCidStatus.ToolTipText = "서버 타입 에러"

                                Case 1502
                                    sslCidStatus.ToolTipText = "협정 만료일 지남"

                                Case 1503
                                    sslCidStatus.ToolTipText = "인증키 유효기간 지남"

                                Case 1504
                                    sslCidStatus.ToolTipText = "인증키 비활성"

                                Case 1505
                                    sslCidStatus.ToolTipText = "인증키 타입이 틀림"

                                Case 1506, 1507
                                    sslCidStatus.ToolTipText = "잘못된 인증키 타입"

                                Case 1700
                                    sslCidStatus.ToolTipText = "환경 정보 얻지 못함"

                                Case 1701
                                    sslCidStatus.ToolTipText = "데이터 파일 초기화 에러"

                                Case 1702
                                    sslCidStatus.ToolTipText = "PC 메모리 부족"

                                ' Any other code, including -999 and codes not listed above, gets
                                ' a generic tooltip. On Windows 6.x or later, when the process
                                ' lacks the Administrator role, a dialog about administrator
                                ' permission is also shown. Errors in this check are swallowed so
                                ' the failure handling below still runs.
                                Case Else
                                    sslCidStatus.ToolTipText = "기타 요청 실패"
                                    Try
                                        Dim WI As Security.Principal.WindowsIdentity = Security.Principal.WindowsIdentity.GetCurrent
                                        Dim WP As Security.Principal.WindowsPrincipal = New Security.Principal.WindowsPrincipal(WI)

                                        If Not WP.IsInRole(Security.Principal.WindowsBuiltInRole.Administrator) And System.Environment.OSVersion.Version.Major >= 6 Then
                                            Dim objfrm As RiverControl.frmAdminPermitErrorView = New RiverControl.frmAdminPermitErrorView("비타민CRM", My.Resources.vitamin_icon)
                                            objfrm.ShowDialog()
                                        End If
                                    Catch ex As Exception
                                    End Try

                            End Select

                            ' This is the shared failure tail. The flag is cleared and the tooltip
                            ' chosen above is passed to fnCidLogin as the reason; for example, a
                            ' 405 result passes the password-error text.
                            VARS_CID.VAR_CID_OPEN = False
                            fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper, My.Settings.CONFIG_CID_ID, sslCidStatus.ToolTipText)

                            ' The question appears only when 401 or 405 cleared a stored
                            ' credential. Answering Yes calls sbCallService with "G".
                            If blnPwReset Then
                                If ShowMsg("KT 발신번호 연동을 위하여 아이디 및 비밀번호를 다시 설정하시겠습니까?",
                                           MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.Yes Then
                                    sbCallService("G")
                                End If
                            End If

                        End If

                    Else
                        ShowMsg("KT 발신번호표시 모듈이 설치되지 않았습니다. 프로그램을 재시작하여 주세요.", MsgBoxStyle.Exclamation)
                    End If

                Catch ex As Exception
                    ' Any exception during setup, including one raised while creating the control,
                    ' is passed to fnCidLogin with its message and then reported. VAR_CID_OPEN is
                    ' not changed here.
                    fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper, My.Settings.CONFIG_CID_ID, "KT 모듈 오류 - " & ex.Message)
                    fnErrorReport(Me.Text, ex)
                End Try

            Case "B" 'LG
                Try
                    ' This mirrors the other provider: if fnOcxTF finds nothing, the OCX next to
                    ' the executable is registered with regsvr32 without waiting for it to finish.
                    If RiverControl.RcUserLib.fnOcxTF("LGUBaseOpenApi").Length = 0 Then
                        If IO.File.Exists(Application.StartupPath & "\LGUBaseOpenApi.ocx") Then
                            Process.Start("regsvr32", """" & Application.StartupPath & "\LGUBaseOpenApi.ocx""")
                        End If
                    End If

                    If RiverControl.RcUserLib.fnOcxTF("LGUBaseOpenApi").Length > 0 Then
                        axLG = New AxLGUBASEOPENAPILib.AxLGUBaseOpenApi
                        axLG.Name = "LGUCID"
                        axLG.Enabled = True
                        AddHandler axLG.SendLoginResultEvent, AddressOf Me.AxLGUBaseOpenApi1_SendLoginResultEvent
                        AddHandler axLG.SendCmdErrorEvent, AddressOf Me.AxLGUBaseOpenApi1_SendCmdErrorEvent
                        AddHandler axLG.SendRingEvent, AddressOf Me.AxLGUBaseOpenApi1_SendRingEvent
                        AddHandler axLG.SendChannelListEvent, AddressOf Me.AxLGUBaseOpenApi1_SendChannelListEvent
                        AddHandler axLG.SendChannelOutEvent, AddressOf Me.AxLGUBaseOpenApi1_SendChannelOutEvent
                        AddHandler axLG.SendSMSEvent, AddressOf Me.AxLGUBaseOpenApi1_SendSmsEvent
                        Controls.Add(axLG)
                        axLG.Visible = False

                        ' LoginServer returns only a Boolean, so there is no per-code handling.
                        ' Every failure shows the same generic login-error text and passes it to
                        ' fnCidLogin.
                        If axLG.LoginServer(My.Settings.CONFIG_CID_ID, My.Settings.CONFIG_CID_PW, "") Then
                            VARS_CID.VAR_CID_OPEN = True
                            fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper,
                                       My.Settings.CONFIG_CID_ID, "")
                            sslCidStatus.Text = "CID ON"
                            sslCidStatus.Image = imgCid.Images(1)
                            sslCidStatus.ToolTipText = "발신번호가 표시중입니다."

                        Else
                            VARS_CID.VAR_CID_OPEN = False
                            fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper,
                                        My.Settings.CONFIG_CID_ID, "발신번호 로그인 오류")
                            sslCidStatus.Image = imgCid.Images(3)
                            sslCidStatus.Text = "CID ERROR"
                            sslCidStatus.ToolTipText = "발신번호 로그인 오류"

                        End If

                    Else
                        ' Here the user is told to reinstall rather than restart, because the
                        ' second check still found no registered control.
                        ShowMsg("LG 발신번호표시 모듈이 설치되지 않았습니다. 프로그램을 재설치하여 주세요.", MsgBoxStyle.Exclamation)
                    End If

                Catch ex As Exception
                    fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper, My.Settings.CONFIG_CID_ID, "LG 모듈 오류 - " & ex.Message)
                    fnErrorReport(Me.Text, ex)
                End Try
            Case Else
        End Select


    End Sub

    '============================================================================================================================================================
    'Socket 초기화
    '============================================================================================================================================================
    Private Function sbInitSocket() As Boolean

        ' Returns False only when a provider is configured (not empty and not "Z"), both ID and
        ' password are stored, and login did not succeed. For example, with USEDIV "A", a stored
        ' ID and password, and a login result of 405, the password is cleared first, so this test
        ' fails and the function goes on to return True.
        If My.Settings.CONFIG_CID_USEDIV.Length > 0 And My.Settings.CONFIG_CID_USEDIV <> "Z" And
                My.Settings.CONFIG_CID_ID.Length > 0 And My.Settings.CONFIG_CID_PW.Length > 0 And
                Not VARS_CID.VAR_CID_OPEN Then

            sbInitSocket = False
        Else
            ' A server PC runs DoListen on a background thread named "MultiCid". blnSocketRunTF is
            ' set before the thread starts, and IsBackground lets the process exit without waiting
            ' for the thread.
            If VARS_CID.VAR_CID_MULTI_SERVER_TF Then
                '서버 PC의 경우
                Try
                    blnSocketRunTF = True

                    listenerThread = New Thread(AddressOf DoListen)
                    listenerThread.Name = "MultiCid"
                    listenerThread.IsBackground = True
                    listenerThread.Start()

                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                End Try
            Else
                '서버 PC가 아니면 서버에 접속 필요
                Try
                    ' Exit Try skips the rest of the Try block but not the assignment after it, so
                    ' the function still returns True with no socket opened.
                    If My.Settings.CONFIG_CID_MEMBER_TF = False And My.Settings.CONFIG_CID_POPUP_TF = False And My.Settings.CONFIG_CID_ALERT_TF = False Then
                        'CID 관련 설정이 모두 꺼져있으면 종료
                        Exit Try
                    End If

                    ' When dual login mode is on, this instance does not connect to the main PC
                    ' and only shows the reason in the status bar.
                    If VARS.VARS_LOGIN_DUAL_MODE_TF Then
                        '중복 실행 허용이면 종료
                        sslCidStatus.Image = imgCid.Images(3)
                        sslCidStatus.Text = "CID OFF"
                        sslCidStatus.ToolTipText = "비타민CRM이 중복 실행중입니다."
                        Exit Try
                    End If

                    ' VAR_CID_MULTI_ON_TF is cleared by the axKt login and connect handlers when
                    ' the connection drops. After InitSocketOpen, success is read from
                    ' VAR_CID_MULTI_SERVER_SOCKET_OPEN_TF rather than from a return value.
                    If VARS_CID.VAR_CID_MULTI_ON_TF Then
                        If VARS_CID.VAR_CID_MULTI_SERVER_IP.Length > 0 Then
                            '서버 IP가 있으면 Socket 오픈
                            InitSocketOpen()

                            If VARS_CID.VAR_CID_MULTI_SERVER_SOCKET_OPEN_TF Then
                                sslCidStatus.Text = "CID ON"
                                sslCidStatus.Image = imgCid.Images(1)
                                sslCidStatus.ToolTipText = "멀티 PC 발신번호가 표시중입니다."
                            Else
                                sslCidStatus.Image = imgCid.Images(3)
                                sslCidStatus.Text = "CID OFF"
                                sslCidStatus.ToolTipText = "메인 PC의 비타민CRM에 접속하지 못하였습니다."
                            End If
                        Else
                            sslCidStatus.Image = imgCid.Images(3)
                            sslCidStatus.Text = "CID OFF"
                            sslCidStatus.ToolTipText = "메인 PC의 아이피를 가져오지 못하였습니다."
                        End If
                    Else
                        sslCidStatus.Image = imgCid.Images(3)
                        sslCidStatus.Text = "SERVER OFF"
                        sslCidStatus.ToolTipText = "메인 PC에서 비타민CRM이 실행되지 않았습니다."
                    End If


                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                End Try
            End If

            ' True is returned in every case except the failed-login test above. This includes a
            ' listener thread that failed to start, whose error is only reported.
            sbInitSocket = True
        End If


    End Function

    ''' <summary>
    ''' Receives login result codes from axKt. Code 200 imports the control's missed-call list;
    ''' other codes switch caller ID off, but only if it was on.
    ''' </summary>
    Private Sub AxKTPCBizX_EventLogin(sender As Object, e As AxKTPCBizLib._IKTPCBizXEvents_EventLoginEvent)
        '200 - 로그인 성공
        '300 - 로그아웃 성공
        '301 - 이미 로그인 중(강제 로그아웃 필요)
        '401 - 미등록 아이디
        '404 - 사용자 로그아웃 (자동로그인 실패 시)
        '405 - 비밀번호 오류
        '407 - IP 제한 설정 거부
        '408 - PC 인증키 거부
        '1000 - 이미 로그인 되어 있습니다
        '1001 - 서버가 정확하지 않습니다
        '1500 - 협정이나 요금제 오류
        '1501 - 사용이 제한된 계약
        '1502 - 협정 만료일 지남
        '1503 - 인증키 유효기간 지남
        '1504 - 인증키 비활성
        '1505 - 인증키 타입이 틀림 (Vitamin Standard 인증키 사용)
        '1506 - 인증키 타입이 틀림 (Vitamin Thin Client 인증키 사용)
        '1507 - 인증키 타입이 틀림 (Genie NT 인증키 사용)
        '1600 - 알 수 없는 요금제 혹은 0 해당
        '1700 - 수퍼바이저 정보 얻지 못함
        '1701 - 데이터 파일 초기화 에러
        '1702 - PC 메모리 부족
        '-999 - 기타 요청 실패

        If e.nResult = 200 Then
            Try
                ' The list is read only when the control returns one. An empty array produces no
                ' prompt.
                If Not axKt.GetAbsenceCallList Is Nothing Then
                    Dim objCallList() As Object = axKt.GetAbsenceCallList

                    If objCallList.Length > 0 Then
                        Dim intCount As Integer = 0
                        Dim intTemp As Integer = 0
                        Dim intFirst As Integer = 0

                        For Each varTemp As Object In objCallList
                            ' Only COM objects are cast to IKTDCallDataEx; other entries are
                            ' skipped and not counted. intCount is increased before the cast and
                            ' insert, so an entry whose insert throws is still counted in the
                            ' prompt.
                            If varTemp.GetType.IsCOMObject Then
                                Try
                                    intCount = intCount + 1
                                    Dim kdCallData As KTPCBizLib.IKTDCallDataEx = varTemp

                                    ' Dashes are stripped from both numbers, so "02-123-4567" is
                                    ' stored as "021234567". The scalar result of the procedure is
                                    ' taken as the call key.
                                    intTemp = fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_CALL_INSERT_ABSENCE",
                                                                  New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                  New SqlParameter("@PhoneNumber", kdCallData.Caller.Replace("-", "")),
                                                                  New SqlParameter("@RcvTelNumber", kdCallData.Callee.Replace("-", "")),
                                                                  New SqlParameter("@RegDate", kdCallData.Date))

                                    ' This keeps the first non-zero key, which opens
                                    ' frmAbsenceCallList at that call. If every insert returned 0
                                    ' or failed, 0 is passed.
                                    If intFirst = 0 Then '첫번째 통화키 담아두기
                                        intFirst = intTemp
                                    End If

                                Catch ex As Exception
                                    fnErrorReport(Me.Text, ex, varTemp.GetType.ToString)

                                End Try

                            End If
                        Next

                        ' The prompt appears whenever the array is non-empty, even when no entry
                        ' was counted and the message shows 0. Calls started from the list go
                        ' through sbMemberPhoneCall via the MemberPhoneCall event.
                        If ShowMsg("부재중 통화가 " & intCount & "건 있습니다. 지금 확인하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                            Dim fAbsenceCallList As New frmAbsenceCallList(intFirst)
                            AddHandler fAbsenceCallList.MemberPhoneCall, AddressOf sbMemberPhoneCall
                            fAbsenceCallList.ShowDialog()
                        End If
                    End If
                End If

            Catch ex As Exception
                ' The report includes the runtime type of a fresh GetAbsenceCallList result, to
                ' help diagnose entries the cast could not handle.
                fnErrorReport(Me.Text, ex, axKt.GetAbsenceCallList.GetType.ToString)

            End Try
        Else
            ' The off state is applied once: after VAR_CID_OPEN is False, later non-200 codes are
            ' ignored. Codes 300, 400 and 401 are also logged through fnCidLogin with the code in
            ' parentheses; other codes only change the status bar, with no tooltip set.
            If VARS_CID.VAR_CID_OPEN Then
                VARS_CID.VAR_CID_OPEN = False
                VARS_CID.VAR_CID_MULTI_ON_TF = False
                sslCidStatus.Text = "CID OFF"
                sslCidStatus.Image = imgCid.Images(0)

                Select Case e.nResult
                    Case 300
                        sslCidStatus.ToolTipText = "로그아웃"
                        fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper, My.Settings.CONFIG_CID_ID, "로그아웃(300)")

                    Case 400
                        sslCidStatus.ToolTipText = "강제 로그아웃"
                        fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper, My.Settings.CONFIG_CID_ID, "로그아웃(400)")

                    Case 401
                        sslCidStatus.ToolTipText = "CP 강제 로그아웃"
                        fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper, My.Settings.CONFIG_CID_ID, "로그아웃(401)")

                End Select
            End If
        End If

    End Sub


    ''' <summary>
    ''' Result 1 needs no action. Result 2 marks caller ID as failed once, following the same
    ''' pattern as EventLogin; any other value is ignored.
    ''' </summary>
    Private Sub AxKTPCBizX_EventConnect(sender As Object, e As AxKTPCBizLib._IKTPCBizXEvents_EventConnectEvent)
        If e.nResult = 1 Then
            '네트워크 연결 성공

        ElseIf e.nResult = 2 Then
            '네트워크 접속 실패
            If VARS_CID.VAR_CID_OPEN Then
                VARS_CID.VAR_CID_OPEN = False
                VARS_CID.VAR_CID_MULTI_ON_TF = False
                sslCidStatus.Text = "CID ERROR"
                sslCidStatus.Image = imgCid.Images(3)
                sslCidStatus.ToolTipText = "네트워크 접속 실패"

                fnCidLogin(My.Settings.CONFIG_CID_USEDIV.ToUpper, My.Settings.CONFIG_CID_ID, "네트워크 접속 실패")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles incoming-call status from axKt. sResult is a string, so each code is compared as
    ''' text, for example "201" rather than 201.
    ''' </summary>
    Private Sub AxKTPCBizX_EventCID(sender As Object, e As AxKTPCBizLib._IKTPCBizXEvents_EventCIDEvent)
        '200 - 로그인 성공
        '201 - 수신
        '202 - 녹취중단
        '203 - 녹취재개
        '204 - 녹취반환(전화끊음)
        '300 - 로그아웃 성공
        '400 - 강제 로그아웃
        '401 - CP에서 동시 연결 거부
        '404 - 사용자 로그아웃 (자동로그인 실패 시)
        '405 - 비밀번호 오류
        '406 - 네트워크 접속 실패
        '407 - IP 제한 설정 거부
        '408 - PC 인증키 거부
        '1600 요금제 미확인
        Try
            fnUpdateLog("AxKTPCBizX_EventCID - " & e.sResult & "/" & e.sCaller & "/" & e.sCallee)

            ' On a ring ("201") the call is inserted with the caller first and True as the third
            ' argument. The outgoing handler swaps the numbers and passes False.
            If e.sResult = "201" Then
                '수신
                Dim intCallKey As Integer = fnPhoneInsert(e.sCaller, e.sCallee, True, 0)

                ' The broadcast to other PCs runs before the key check, so it happens even when
                ' fnPhoneInsert returned 0.
                If VARS_CID.VAR_CID_MULTI_TF And VARS_CID.VAR_CID_MULTI_SERVER_TF Then
                    sbBroadcastToCallCenter(intCallKey, e.sCaller)
                End If

                ' Member lookup and the popup need a positive key. The alert, app push and
                ' SMS-view refresh below run regardless, possibly with key 0.
                If intCallKey > 0 Then
                    '리턴값에 따라 추가 작업
                    If My.Settings.CONFIG_CID_MEMBER_TF Then
                        '?설정에 따라 회원정보 조회
                        sbInitMenuActive()
                        btnMemberInfo.fnSetActiveTF = True
                        sbCallMemberInfo(intCallKey, e.sCaller)
                    End If

                    If My.Settings.CONFIG_CID_POPUP_TF Then
                        '?설정에 따라 팝업
                        sbMemberInfoPopup(intCallKey)
                    End If
                End If

                If My.Settings.CONFIG_CID_ALERT_TF Then
                    '?설정에 따라 알럿
                    sbViewMemberAlert(intCallKey, e.sCaller, True, False, False, False, "")
                End If

                sbSendAppPush(intCallKey, e.sCaller)

                ' CurrentForm is cast to UserControl to read its name. When the active view is
                ' ucSms, its caller-ID refresh is called so the new call appears.
                If Not CurrentForm Is Nothing Then
                    If CType(CurrentForm, UserControl).Name = "ucSms" Then CType(CurrentForm, ucSms).fnCallRefreshCID()
                End If

            ElseIf e.sResult = "200" Then
                ' A "200" delivered through this event starts the phone session through
                ' fnPhoneStart.
                fnPhoneStart()

            ElseIf e.sResult = "202" Or e.sResult = "203" Or e.sResult = "204" Then
                ' "202", "203" and "204" clear VAR_CID_START_CALL_TF and close the call record
                ' through fnPhoneUpdate with the caller number. Before that, a missed-call push is
                ' sent when that option is on and an admin registration ID exists.
                VARS_CID.VAR_CID_START_CALL_TF = False

                If VARS_CID.VAR_CID_MISS_CALL_PUSH_TF AndAlso VARS.VARS_LOGIN_USER_REGID_ADMIN.Length > 0 Then
                    Dim strMsg As String = "부재중 전화가 1건 있습니다. (" & RiverControl.RcUserLib.fnFormatPhoneNumber(VARS_CID.VAR_CID_NUMBER) & ")"
                    ' The push message uses the number stored in VAR_CID_NUMBER rather than
                    ' e.sCaller, and is sent through rcFcm with the FCM API key and sender ID.
                    Dim fcmSend As New RiverControl.rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                    fcmSend.SendNotify(VARS.VARS_LOGIN_USER_REGID_ADMIN, "부재중", strMsg, Nothing)
                End If

                '통화종료일 경우
                fnPhoneUpdate(e.sCaller)

            ElseIf e.sResult = "407" Or e.sResult = "408" Then
                'IP 제한 설정 거부, PC 인증키 거부 등의 사유로 CID 사용이 제한될 경우
                fnPhoneUpdate(e.sCaller)

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    ''' <summary>
    ''' Handles outgoing-call status from axKt. On "000" the dialed number (sCallee) is stored as
    ''' the phone number, and the CONFIG_CALL_* settings are used instead of the CONFIG_CID_*
    ''' settings used for incoming calls.
    ''' </summary>
    Private Sub AxKTPCBizX_EventCTC(sender As Object, e As AxKTPCBizLib._IKTPCBizXEvents_EventCTCEvent)
        '000 - 전화 걸기 성공
        '200 - 로그인 성공
        '202 - 녹취중단
        '203 - 녹취재개
        '291 - 발신 번호가 지정되지 않았습니다
        '407 - IP 제한 설정 거부
        '408 - PC 인증키 거부
        Try
            fnUpdateLog("AxKTPCBizX_EventCTC - " & e.sResult & "/" & e.sCaller & "/" & e.sCallee)

            If e.sResult = "000" Then
                '발신 성공
                Dim intCallKey As Integer = fnPhoneInsert(e.sCallee, e.sCaller, False, 0)

                ' As with incoming calls, lookup and popup need a positive key, while the alert
                ' and the SMS-view refresh run regardless. No app push or broadcast is sent for
                ' outgoing calls.
                If intCallKey > 0 Then
                    If My.Settings.CONFIG_CALL_MEMBER_TF Then
                        '?설정에 따라 회원정보 조회
                        sbInitMenuActive()
                        btnMemberInfo.fnSetActiveTF = True
                        sbCallMemberInfo(intCallKey, e.sCallee)
                    End If

                    If My.Settings.CONFIG_CALL_POPUP_TF Then
                        '?설정에 따라 팝업
                        sbMemberInfoPopup(intCallKey)
                    End If
                End If

                If My.Settings.CONFIG_CALL_ALERT_TF Then
                    '?설정에 따라 알럿
                    sbViewMemberAlert(intCallKey, e.sCallee, False, False, False, False, "")
                End If

                If Not CurrentForm Is Nothing Then
                    If CType(CurrentForm, UserControl).Name = "ucSms" Then CType(CurrentForm, ucSms).fnCallRefreshCID()
                End If

            ElseIf e.sResult = "200" Then
                '로그인 성공함
                fnPhoneStart()

            ElseIf e.sResult = "202" Or e.sResult = "203" Then
                ' Only "202" and "203" close an outgoing call here. The dialed number is passed to
                ' fnPhoneUpdate, matching how the call was inserted.
                VARS_CID.VAR_CID_START_CALL_TF = False
                '통화종료일 경우
                fnPhoneUpdate(e.sCallee)

            ElseIf e.sResult = "291" Or e.sResult = "407" Or e.sResult = "408" Then
                '발신 번호가 지정되지 않았습니다. 
                'IP 제한 설정 거부, PC 인증키 거부 등의 사유로 CTC 사용이 제한될 경우

                fnPhoneUpdate(e.sCallee)

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    ''' <summary>
    ''' An incoming SMS is stored with its text through fnPhoneInsertSms. The alert is shown only
    ''' for a positive key, and failures are reported without affecting the connection state.
    ''' </summary>
    Private Sub AxKTPCBizX_EventSMS(sender As Object, e As AxKTPCBizLib._IKTPCBizXEvents_EventSMSEvent)
        Try
            Dim intCallKey As Integer = fnPhoneInsertSms(e.sCaller, e.sCallee, e.sMessage)

            If intCallKey > 0 Then
                sbViewSmsAlert(intCallKey, e.sCaller)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    ''' <summary>
    ''' Places a call to strPhoneNumber through the active control. It is public and also serves as
    ''' the MemberPhoneCall handler of frmAbsenceCallList, and it does nothing while VAR_CID_OPEN is
    ''' False.
    ''' </summary>
    Public Sub sbMemberPhoneCall(intMemberKey As Integer, strPhoneNumber As String)
        Try
            If VARS_CID.VAR_CID_OPEN = False Then
                Exit Sub
            End If

            Dim strPhone As String = ""

            Select Case My.Settings.CONFIG_CID_USEDIV.ToUpper
                Case "A" 'KT
                    ' The first phone whose Ctc value is 1 becomes the calling line. If none
                    ' qualifies or the list is empty, strPhone stays empty and SendCTC is still
                    ' called with it.
                    Dim objPhoneList As Object = axKt.GetPhoneList

                    If Not objPhoneList Is Nothing Then
                        Dim arrPhoneList As Array = objPhoneList

                        If arrPhoneList.Length > 0 Then
                            Dim KdPhone As KTPCBizLib.KTDPhone
                            For Each KdPhone In arrPhoneList
                                If CType(KdPhone, KTPCBizLib.IKTDPhone).Ctc = 1 Then
                                    'CTC유무, 반환:0/또는 1("10" or 실패시 "-1" Return)
                                    strPhone = CType(KdPhone, KTPCBizLib.IKTDPhone).Telnum
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                    '200 - 성공
                    '291 - 발신 번호가 지정되지 않았습니다.
                    '404 - 인증 실패
                    '407 - IP 제한 설정 거부
                    '408 - PC 인증키 거부
                    '412 - 서비스를 사용할 수 없는 단말
                    '420 - 전화번호 형식이 맞지 않습니다.
                    '424 - 수행 중인 전화 제어중임
                    '425 - 전화 걸기 실패
                    Dim lngResult As Integer = axKt.SendCTC(strPhone, strPhoneNumber)

                    ' Only 200 is silent; any other code is shown to the user with its number. For
                    ' example, a failed dial shows error number 425.
                    If lngResult = 200 Then

                    Else
                        ShowMsg("전화를 걸 수 없습니다." & vbCrLf & "(오류번호: " & lngResult & ")", MsgBoxStyle.Exclamation)
                    End If

                Case "B" 'LG
                    ' On the other provider the call is started with empty extra arguments, and
                    ' nothing checks whether it succeeded.
                    axLG.Click2Call(strPhoneNumber, "", "")

                Case Else

            End Select

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    ''' <summary>
    ''' Shows the failing event name and value in the status tooltip and writes them to the log. The
    ''' status text and VAR_CID_OPEN are left unchanged.
    ''' </summary>
    Private Sub AxLGUBaseOpenApi1_SendCmdErrorEvent(sender As Object, e As AxLGUBASEOPENAPILib._DLGUBaseOpenApiEvents_SendCmdErrorEventEvent)
        sslCidStatus.ToolTipText = e.bstrEventName & " " & e.bstrMsgValue
        fnUpdateLog("SendCmdErrorEvent:" + e.bstrEventName + "/" + e.bstrMsgValue)

    End Sub

    Private Sub AxLGUBaseOpenApi1_SendCommandResultEvent(sender As Object, e As AxLGUBASEOPENAPILib._DLGUBaseOpenApiEvents_SendCommandResultEventEvent)
    End Sub

End Class
