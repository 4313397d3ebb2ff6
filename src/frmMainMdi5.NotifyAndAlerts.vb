' Raises the main form's pop-up alerts from several sources: SQL Server query notifications, a
' member end-date check, a server status check and CID setup once a background worker finishes.
' sbSqlGetNotifyData runs a stored procedure with a SqlDependency attached. When the data changes,
' OnDependencyChange sets flags and runs sbSqlGetNotifyData again, which subscribes anew and turns
' the next new notify row into an alert window. The shared fields blnNewNotifyTF and intNotifyKey
' carry state between the handler and the query, and blnMdiFormActiveTF decides whether alerts
' stay on top. Every alert window is owned by this form, and fnGetAlertWinPosition stacks it next
' to the alerts already open.
Imports System.Net.Http
Imports System.Web
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Tab
Imports Newtonsoft.Json
Imports RiverControl.RcFirebase
Imports RiverControl.RcUserLib
Imports RenriLia.FUNC_MEMBER
Imports WMPLib

Partial Public Class frmMainMdi5
    Inherits System.Windows.Forms.Form

    '메인폼 상태 변수

    '활성화-> [21/08/03]
    '신규 회원 실시간 알림

    '회원 이용 종료일 알림
    Private Sub sbPopupEndMember()
        '일정 시간 단위로 알림 받아오기
        If My.Settings.CONFIG_END_MEMBER_TF Then
            ' The check runs only while the main form is active, and only once until blnNewEndTF
            ' is cleared again.
            If (blnMdiFormActiveTF) Then
                If Not blnNewEndTF Then
                    ' Both bounds are inclusive on the hour, so the check can run from 09:00 up to
                    ' 22:59.
                    If Now.Hour >= 9 And Now.Hour <= 22 Then
                        Dim dtResult As DataTable = fnGetEndMemberCount()

                        If dtResult IsNot Nothing Then
                            Dim rowCount As Integer = dtResult.Rows.Count

                            ' With more than three members ending (for example four rows), one
                            ' list popup replaces the individual alerts. One to three rows give
                            ' one alert per member.
                            If rowCount > 3 Then
                                Dim frmTaskNotify = New frmMemberEndListPopup()
                                frmTaskNotify.Show()

                            ElseIf rowCount > 0 Then
                                '2021-01-07 회원 이용 종료 알림창 표시
                                Dim prevMemberKey As Integer = 0
                                ' Only adjacent rows with the same MemberKey are skipped, so this
                                ' dedup relies on the rows coming back grouped by member.
                                For Each dr As DataRow In dtResult.Rows
                                    If prevMemberKey <> dr("MemberKey") Then
                                        ' Opens the alert as an incoming end-of-use notice (EndTF
                                        ' True). The product name and the limit date as yyyy-MM-dd
                                        ' are passed as the display text.
                                        sbViewMemberAlert(dr("MemberKey"), dr("Mobile1"), True, False, False, True, dr("ProductName").ToString & " " & CDate(dr("LimitDate")).ToString("yyyy-MM-dd"))
                                    End If
                                    prevMemberKey = dr("MemberKey")
                                Next
                            End If
                        End If

                        ' The flag is set even when the query returned Nothing, so a failed lookup
                        ' is not retried on later calls.
                        blnNewEndTF = True '하루에 한번 체크
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub sbServerStatusCheck()
        Try
            fnUpdateLog("서버 상태 확인")
            Dim serverStatus As RiverControl.RcServerStatus.ServerStatus = RiverControl.RcServerStatus.fnServerStatusCheck(80)

            ' Any result other than these four strings shows nothing. Exceptions from the check
            ' are swallowed without logging.
            Select Case serverStatus.Result
                Case "OFF"
                    MsgBox("현재 서버가 OFF된 상태입니다. 자세한 내용은 공지를 참고하여 주시기 바랍니다.", vbCritical)
                Case "NOTICE", "UNABLE"
                    Dim frmTaskNotify = New RiverControl.frmServerStatusPopup(Me.Icon, serverStatus)
                    frmTaskNotify.ShowDialog()
                Case "LOGOUT"
                    ShowMsg("서버 점검을 위하여 프로그램이 자동으로 종료합니다.", vbExclamation)

                    ' Runs only after the message box is dismissed, so the user sees why the
                    ' program closes.
                    VitaminExit()
            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Function CanRequestNotifications() As Boolean
        ' In order to succeed, the connection must have the 
        ' SqlClientPermission or higher. 
        Dim permission As New SqlClient.SqlClientPermission(System.Security.Permissions.PermissionState.Unrestricted)
        Try
            ' Demand throws when the permission is not granted. That failure becomes a False
            ' return instead of an exception.
            permission.Demand()
            Return True
        Catch
            Return False
        End Try
    End Function

    Private Sub sbSqlInsertNotifyDummy()
        Try
            ' Uses the same ProjectKey as the notify select. OnDependencyChange calls this after a
            ' delete, so the notify table gets a row again.
            fnGetExecProcSelect(SV_NOTIFY, "CO_NOTIFY..CS_NOTIFY_INSERT_DUMMY", New SqlClient.SqlParameter() {New SqlClient.SqlParameter("@ProjectKey", 15), New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each call opens a fresh connection and command and attaches a new SqlDependency. A
    ''' SqlDependency fires only once, so this method must run again after every change to keep
    ''' listening.
    ''' </summary>
    Private Sub sbSqlGetNotifyData()
        Try
            Using cn = New SqlClient.SqlConnection(DBCONN.ConnectionStringNotify)
                Using CMD = New SqlClient.SqlCommand("CO_NOTIFY.dbo.CS_NOTIFY_SELECT_NEW", cn)
                    intDateKey = Now.ToString("yyyyMMdd")

                    '2. Notification를 등록하고자 하는 Command의 구문 설정
                    CMD.Parameters.Clear()

                    CMD.Parameters.Add(New SqlClient.SqlParameter("@ProjectKey", 15))
                    CMD.Parameters.Add(New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
                    CMD.Parameters.Add(New SqlClient.SqlParameter("@DateKey", intDateKey))
                    ' Passes the last notify key seen, so the procedure can return rows relative
                    ' to what this client has already handled.
                    CMD.Parameters.Add(New SqlClient.SqlParameter("@NotifyKey", intNotifyKey))

                    CMD.CommandType = CommandType.StoredProcedure
                    ' Clears any earlier notification request. The SqlDependency built next
                    ' assigns its own request to this command.
                    CMD.Notification = Nothing '2014-01-27 수정


                    '3. 데이터변경 알림을 특정 Command에 대해서 받아야 하기 때문에, Command객체를 인수로 하여 dependency객체 생성
                    Dim dep = New SqlClient.SqlDependency(CMD)

                    '5. OnChange이벤트 Method를 추가 ==> private void OnDependencyChange(obj, e)
                    AddHandler dep.OnChange, AddressOf OnDependencyChange

                    '4. 명령실행
                    cn.Open()

                    ' The dependency is registered when the command executes. This needs
                    ' SqlDependency.Start to have been called for the same connection string.
                    Using dr = CMD.ExecuteReader()
                        '6. notification이벤트 발생은 command에서 실행한 쿼리의 결과에 변화가 있을 경우 발생됩니다.
                        If dr.HasRows Then
                            While (dr.Read())
                                ' An alert is raised only when a change event has set
                                ' blnNewNotifyTF, a key has already been recorded (not the first
                                ' load or just after a reset to 0), and the row's key differs from
                                ' the last one. Example: intNotifyKey 100 and rows 101, 102 give
                                ' one alert for 101. The flag is then cleared, so 102 only
                                ' advances the key.
                                If (blnNewNotifyTF And intNotifyKey > 0) And intNotifyKey <> dr("NotifyKey") Then
                                    Select Case dr("NotifyType").ToString
                                        Case "ATTEND"
                                            If My.Settings.CONFIG_ATTEND_NOTIFY_TF Then
                                                frmMemberAttend(dr("NotifyDataKey1"))
                                                frmMemberAttendAlert(dr("NotifyDataKey1")) '[21/08/04]
                                            End If
                                        Case "OUTRESERVE"
                                            If My.Settings.CONFIG_RESERVE_NOTIFY_TF Then frmMemberReserveAlert(dr("NotifyDataKey1"), dr("NotifyDataKey2"), "외부 예약 접수")  '[21/07/19] 최초 추가?
                                        Case "MEMREG"
                                            If My.Settings.CONFIG_MEMREG_NOTIFY_TF Then
                                                frmMemberAttend(dr("NotifyDataKey1"))
                                                sbViewMemberAlert(dr("NotifyDataKey1"), "", True, False, True)
                                            End If
                                    End Select
                                    ' At most one alert is dispatched per change event, however
                                    ' many new rows arrive.
                                    blnNewNotifyTF = False
                                End If

                                ' Records every row's key, including ones that raised no alert, so
                                ' the last row read becomes the baseline for the next call.
                                intNotifyKey = dr("NotifyKey")
                                fnUpdateLog("intNotifyKey: " + intNotifyKey.ToString)
                            End While
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Fires on a worker thread once per subscription. The re-query is marshalled to the UI thread
    ''' because it can create alert forms.
    ''' </summary>
    Public Sub OnDependencyChange(sender As Object, e As SqlClient.SqlNotificationEventArgs)
        Try
            ' An Invalid notification is only logged. This path does not subscribe again.
            If e.Info = SqlClient.SqlNotificationInfo.Invalid Then
                fnUpdateLog("SQL Notify 오류: " & e.Type.ToString & " / " & e.Info.ToString & " / " & e.Source.ToString & vbCrLf)
            Else
                fnUpdateLog("SQL Notify 이벤트: " & e.Type.ToString & " / " & e.Info.ToString & " / " & e.Source.ToString & vbCrLf)

                ' An insert arms the next query to show an alert for the new row.
                If e.Info = SqlClient.SqlNotificationInfo.Insert Then
                    blnNewNotifyTF = True
                ElseIf e.Info = SqlClient.SqlNotificationInfo.Delete Then
                    '테스트 데이터 삭제 반응
                    intNotifyKey = 0
                    ' After a delete the key is reset to 0, so the re-query only records the
                    ' current last key and shows no alert. A dummy row is then inserted to restore
                    ' data.
                    blnNewNotifyTF = True
                    sbSqlInsertNotifyDummy()
                End If

                '6. 계속해서 변화를 감지하기 위해서는 다시 권한 체크 및 커맨드 실행을 반복
                '이때 클라이언트에 알림서를 등록하고, SqlDependency가 변화를 감지할 Command실행을 수행해주어야 합니다..

                '6. 계속해서 반응을 살필 필요가 있다면, 다시 구독을 해야 한다.
                If Me.InvokeRequired Then
                    ' Invoke blocks until the query has run on the UI thread.
                    Me.Invoke(New MethodInvoker(AddressOf sbSqlGetNotifyData))
                Else
                    sbSqlGetNotifyData()
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Public Sub sbNotifyTermination()
        Try
            ' This must use the same connection string the listener was started with, or that
            ' listener is not stopped. Where the service names no SQL Server, none was started.
            If DBCONN.ConnectionStringNotify.Length > 0 Then SqlClient.SqlDependency.Stop(DBCONN.ConnectionStringNotify)
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Works only when a page registration id is set, because a non-zero Length converts to True.
    ''' It sends one data message of type NewCall, carrying the user, member, call key and phone
    ''' number, to that single id.
    ''' </summary>
    Private Sub sbSendAppPush(intMemberKey As Integer, strPhoneNumber As String)
        Dim strfcmRegIds As String = VARS_LOGIN_USER_REGID_PAGE

        If strfcmRegIds.Length Then
            Dim rcFcm = New RiverControl.rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)

            Dim fcmRegIds As New List(Of String)
            Dim data As New Dictionary(Of String, String)

            fcmRegIds.Add(VARS_LOGIN_USER_REGID_PAGE)

            data.Add("MsgType", "NewCall")
            data.Add("UserKey", VARS_LOGIN_USER_KEY.ToString)
            data.Add("MemberKey", intMemberKey.ToString)
            data.Add("CallKey", VAR_CID_CALL_KEY.ToString)
            data.Add("PhoneNumber", strPhoneNumber)

            Dim title = "전화 수신"

            Dim sendMessageResults = rcFcm.SendData(fcmRegIds, "비타민CRM페이지", title, data)
            Dim sendMessageResultsLen = sendMessageResults.Length

        End If
    End Sub

    ''' <summary>
    ''' Places alerts in columns from the bottom-right of the primary screen, with 385 px per row
    ''' and 605 px per column. Example: working height 1040 gives ceil(2.70)-1 = 2 rows per column.
    ''' With 3 alerts open that is column 1, row 1, so the point is (width-1210, 1040-770 = 270).
    ''' </summary>
    Private Function fnGetAlertWinPosition() As Point
        Try
            Dim intExistWindows As Integer = 0
            Dim intCount As Integer = Math.Ceiling(Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height / 385) - 1
            ' Keeps the count at one or more, so the Mod and division below never divide by zero
            ' on a short screen.
            If intCount < 1 Then intCount = 1

            Dim intX As Integer = 0
            Dim intY As Integer = 0

            For Each frm In Me.OwnedForms
                ' Alerts are recognised by the form's Name property, so a new alert type must be
                ' added here or it will overlap others.
                If frm.Name.Equals("frmMemberAlertNew") Or frm.Name.Equals("frmMemberAlertSms") Or frm.Name.Equals("frmMemberReserveAlert") Or frm.Name.Equals("frmMemberAttendAlert") Or frm.Name.Equals("frmPlanAlert") Or frm.Name.Equals("frmMemberCounselAlert") Then
                    intExistWindows += 1
                End If
            Next

            intX = Math.Floor(intExistWindows / intCount)
            intY = intExistWindows Mod intCount

            ' If an exception occurs, the function returns the default Point (0,0).
            Return New Point(Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - 600 - 5 - (intX * 605), Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - 380 - 5 - (intY * 385))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Function

    Private Sub sbViewMemberAlert(intMemberKey As Integer, strPhoneNumber As String, ReceiveTF As Boolean, Optional BirthTF As Boolean = False, Optional NewTF As Boolean = False, Optional EndTF As Boolean = False, Optional LimitDate As String = "")
        Try
            ' The With block sets Location before Owner, so the new form is not yet counted among
            ' OwnedForms when its position is computed. TopMost keeps the alert visible while the
            ' main form is not active.
            Dim frm = New frmMemberAlertNew(intMemberKey, VAR_CID_CALL_KEY, strPhoneNumber, ReceiveTF, BirthTF, NewTF, EndTF, LimitDate) With {
                    .TopMost = Not blnMdiFormActiveTF, .Location = fnGetAlertWinPosition, .Owner = Me
                }

            frm.Show()
            frm.BringToFront()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub sbViewSmsAlert(intCallKey As Integer, strPhoneNumber As String)
        ' The whole SMS alert is skipped when the setting is off.
        If My.Settings.CONFIG_SMS_ALERT_TF Then
            Try
                Dim frm = New frmMemberAlertSms(intCallKey, strPhoneNumber) With {
                    .TopMost = Not blnMdiFormActiveTF, .Location = fnGetAlertWinPosition, .Owner = Me
                }

                frm.Show()
                frm.BringToFront()
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub frmMemberReserveAlert(intMemberKey As Integer, intReserveKey As Integer, Optional strWinTitle As String = "")
        Try
            Dim frm = New frmMemberReserveAlert(intMemberKey, intReserveKey, strWinTitle) With {
                    .TopMost = Not blnMdiFormActiveTF, .Location = fnGetAlertWinPosition, .Owner = Me
                }

            frm.Show()
            frm.BringToFront()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub frmMemberCounselAlert(intMemberKey As Integer)
        Try
            Dim frm = New frmMemberCounselAlert(intMemberKey) With {
                    .TopMost = Not blnMdiFormActiveTF, .Location = fnGetAlertWinPosition, .Owner = Me
                }

            frm.Show()
            frm.BringToFront()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub frmMemberAttendAlert(intMemberKey As Integer)
        Try
            '[21/08/04]
            If My.Settings.CONFIG_ATTEND_NOTIFY_ONE_TF Then
                ' With the one-at-a-time setting on, visible attend alerts are closed before the
                ' new one opens. Errors here are swallowed so the new alert still appears.
                For Each frm In Me.OwnedForms
                    If frm.Name.Equals("frmMemberAttendAlert") Then
                        If frm.Visible Then
                            frm.Close()
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
        End Try

        Try
            Dim frm = New frmMemberAttendAlert(intMemberKey) With {
                .TopMost = Not blnMdiFormActiveTF, .Location = fnGetAlertWinPosition, .Owner = Me
                }


            frm.Show()
            frm.BringToFront()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub frmViewPlanAlert(intPlanKey As Integer)
        Try
            Dim frm = New frmPlanAlert(intPlanKey) With {
                .TopMost = Not blnMdiFormActiveTF, .Location = fnGetAlertWinPosition, .Owner = Me
            }

            frm.Show()
            frm.BringToFront()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
    End Sub

    ''' <summary>
    ''' Runs when the background worker finishes. CID setup happens only outside dual mode and only
    ''' when the CID division is set and not "Z" and an ID and a password are saved.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Try
            If Not VARS_LOGIN_DUAL_MODE_TF Then
                If My.Settings.CONFIG_CID_USEDIV.Length > 0 And My.Settings.CONFIG_CID_USEDIV <> "Z" And My.Settings.CONFIG_CID_ID.Length > 0 And My.Settings.CONFIG_CID_PW.Length > 0 Then
                    sbCidInit()

                    ' If the CID opened, this machine is marked as the multi-server, using its
                    ' local IP address.
                    If VAR_CID_OPEN Then
                        VAR_CID_MULTI_SERVER_TF = True
                        VAR_CID_MULTI_SERVER_IP = RiverControl.RcUserLib.fnGetIpAddressLocal
                    End If
                End If
            End If

            ' The socket is started whenever multi mode is on, whether or not the CID was set up
            ' above.
            If VAR_CID_MULTI_TF Then
                sbInitSocket()
            End If
        Catch ex As Exception

            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
