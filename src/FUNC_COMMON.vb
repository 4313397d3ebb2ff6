''' <summary>
''' Holds shared helpers used across the program: a notification sound, print-page setup for Windows
''' and Mono, a set of startup prompts, error reporting, and date tests for repeating schedules. The
''' prompts each read the logged-in user's rows through stored procedures keyed by
''' VARS_LOGIN_USER_KEY. They open a dialog only when a stored flag or date says the user has not
''' yet answered, then write the answer back through a second procedure. Nearly every method catches
''' its own exceptions and passes them to fnErrorReport, so callers see a default result rather than
''' an exception. fnErrorReport drops known transient network, timeout and GDI+ messages before
''' sending anything.
''' </summary>
Module FUNC_COMMON
    Sub fnPlayNotifyAlarm()
        ' The sound file is looked up beside the executable; if it is absent, or playing it
        ' throws, the system exclamation sound plays instead, so a notification is never silent.
        Dim strNotifyPath As String = String.Format("{0}\mp3\notify.mp3", Application.StartupPath)
        If IO.File.Exists(strNotifyPath) Then
            Try
                Dim rcSound As New RiverControl.RcSound()
                rcSound.fnPlayEffect(strNotifyPath)
            Catch ex As Exception
                fnErrorReport("FUNC_COMMON:fnPlayNotifyAlarm", ex)
                System.Media.SystemSounds.Exclamation.Play()
            End Try
        Else
            System.Media.SystemSounds.Exclamation.Play()
        End If
    End Sub
    ''' <summary>
    ''' Lays a print page out in millimetres and answers the rate that a font's point size takes on
    ''' it (1 on Windows). Under Mono text follows neither PageUnit nor PageScale, only the
    ''' transform, which scales fonts too: there the page keeps the device's unit (a printer page's
    ''' points, its clip bounds empty, or an image's pixels) and a transform makes it millimetres.
    ''' </summary>
    Function fnPageMillimeter(g As Graphics) As Single
        ' Mono is detected by whether its runtime type can be loaded. On Windows, setting PageUnit
        ' alone is enough and fonts need no correction.
        If Type.GetType("Mono.Runtime") Is Nothing Then
            g.PageUnit = GraphicsUnit.Millimeter
            Return 1
        End If
        Dim blnPrinter As Boolean = g.VisibleClipBounds.IsEmpty
        ' Units per millimetre: a printer gives 72 / 25.4 ≈ 2.835 points; a 96 dpi image gives 96
        ' / 25.4 ≈ 3.780 pixels. The returned rate is the inverse, about 0.353 or 0.265.
        Dim sngScale As Single = If(blnPrinter, 72, g.DpiX) / 25.4F
        g.PageUnit = If(blnPrinter, GraphicsUnit.Point, GraphicsUnit.Pixel)
        g.Transform = New Drawing2D.Matrix(sngScale, 0, 0, sngScale, 0, 0)
        Return 1 / sngScale
    End Function
    ''' <summary>
    ''' Mono's print preview answers its print button (the first of its tool bar) with a console
    ''' line only: there it prints the document to its printer, as Windows' preview does.
    ''' </summary>
    Sub sbPreviewPrintButton(ppv As PrintPreviewDialog)
        For Each bar As ToolBar In ppv.Controls.OfType(Of ToolBar)()
            AddHandler bar.ButtonClick, Sub(sender, e)
                                            ' Only the first tool bar button is handled; clicks on
                                            ' any other button fall through to the dialog's own
                                            ' behaviour.
                                            If bar.Buttons.IndexOf(e.Button) <> 0 Then Exit Sub
                                            ' The document's current print controller is saved and
                                            ' restored afterwards, so later previews still use it.
                                            ' Printing in between goes through a
                                            ' StandardPrintController, which sends the pages to
                                            ' the printer.
                                            Dim pc As Printing.PrintController = ppv.Document.PrintController
                                            ppv.Document.PrintController = New Printing.StandardPrintController
                                            ppv.Document.Print()
                                            ppv.Document.PrintController = pc
                                        End Sub
        Next
    End Sub
    Sub fnSetEventSmsEmailAgree()
        Try
            Dim dtUserCID As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_CID_SELECT", {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            If dtUserCID.Rows.Count > 0 Then
                For Each drRow As DataRow In dtUserCID.Rows
                    ' A row is prompted only when consent is not yet given and the last decision
                    ' is over a month old. Every matching row opens its own dialog, and each
                    ' answer, agree or refuse, is stored.
                    If Not drRow("SmsEventTF") Then
                        If Date.Compare(CDate(drRow("SmsEventDate")), Now.AddMonths(-1)) < 0 Then
                            Dim frmMsgInfo As New RiverControl.frmEventMsgRcvInfo("비타민CRM", "메시지", My.Resources.vitamin_icon)
                            If frmMsgInfo.ShowDialog() = DialogResult.OK Then
                                sbSetEventSmsUpdate(True)
                            Else
                                sbSetEventSmsUpdate(False)
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS:fnGetSmsMoney", ex)
        End Try
    End Sub
    Sub sbSetEventSmsUpdate(ByVal blnSmsEventTF As Boolean)
        Try
            ' The update is sent through the select helper and its result is discarded. Afterwards
            ' a work-log entry records whether the user agreed or refused.
            DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_CID_UPDATE_EVENTSMS", {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                          New SqlClient.SqlParameter("@SmsEventTF", blnSmsEventTF)})
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 광고성 메시지 수신 " & IIf(blnSmsEventTF, "동의", "거부"), 0, 0, 0, 0, False)
        Catch ex As Exception
            fnErrorReport("FUNC_SMS:sbSetEventSmsUpdate", ex)
        End Try
    End Sub
    Sub sbSetCheckUserDiv()
        Try
            Dim dtUserCID As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SELECT", {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            Dim intUserDivKey As Integer = 0
            If dtUserCID.Rows.Count > 0 Then
                For Each drRow As DataRow In dtUserCID.Rows
                    intUserDivKey = CInt(drRow("UserDivKey"))
                    ' A division key of 0 means none is chosen. The selection form is shown only
                    ' if that state has lasted more than a month. Errors from the form itself are
                    ' swallowed, so they never reach the report.
                    If intUserDivKey = 0 Then
                        If drRow("UserDivDate") < Now.AddMonths(-1) Then
                            Try
                                Dim frmVersionInfo As New frmUserDivSelect()
                                frmVersionInfo.ShowDialog()
                            Catch ex As Exception

                            End Try
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS:sbSetCheckUserDiv", ex)
        End Try
    End Sub
    Sub sbSetCheckUserArea()
        Try
            Dim dtUserCID As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SELECT", {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            If dtUserCID.Rows.Count > 0 Then
                For Each drRow As DataRow In dtUserCID.Rows
                    ' An address index of 0 or -1 counts as no area chosen. Both comparisons are
                    ' evaluated because Or does not short-circuit.
                    If CInt(drRow("UserAddrIdx")) = 0 Or CInt(drRow("UserAddrIdx")) = -1 Then
                        Try
                            Dim frmVersionInfo As New frmUserAreaSelect()
                            frmVersionInfo.ShowDialog()
                        Catch ex As Exception

                        End Try
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS:sbSetCheckUserArea", ex)
        End Try
    End Sub
    Function sbSetCheckUseMenuPurpose() As Boolean
        Dim blnResult As Boolean = False
        Try
            Dim dtPurpose As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_MENUUSE_PURPOSE", {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            Dim intUseLogis As Integer = 0
            Dim intUseReserve As Integer = 0
            Dim intUseCounsel As Integer = 0
            Dim intUseAttend As Integer = 0
            If dtPurpose.Rows.Count > 0 Then
                ' When there are several rows, the last one's counts win. With no rows, all four
                ' counts stay 0, so all four menus are offered for hiding.
                For Each drRow As DataRow In dtPurpose.Rows
                    intUseLogis = CInt(drRow("UseLogis"))
                    intUseReserve = CInt(drRow("UseReserve"))
                    intUseCounsel = CInt(drRow("UseCounsel"))
                    intUseAttend = CInt(drRow("UseAttend"))
                Next
            End If
            Dim strMessage As String = ""
            If intUseLogis = 0 Then
                strMessage &= "배송, "
            End If
            If intUseReserve = 0 Then
                strMessage &= "예약, "
            End If
            If intUseCounsel = 0 Then
                strMessage &= "상담, "
            End If
            If intUseAttend = 0 Then
                strMessage &= "출입, "
            End If
            ' With logistics and attendance unused, the text is "배송, 출입, ". Trim removes the
            ' trailing space first, which lets TrimEnd strip the comma, giving "배송, 출입".
            strMessage = strMessage.Trim.TrimEnd(","c)
            If strMessage.Length > 0 Then
                If FUNC_MSGBOX.ShowMsg("최근 사용한적 없는 [" & strMessage & "] 메뉴를 숨김하시겠습니까? 불필요한 메뉴를 숨김으로 더욱 쾌적하게 비타민CRM을 이용할 수 있습니다.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.Yes Then
                    ' The same four counts are sent back. Only if the procedure returns a positive
                    ' value are the in-memory menu flags updated, each set true only where its
                    ' count is above zero. The function returns True only in that case.
                    If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_MENUUSE_PURPOSE_UPDATE", {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                             New SqlClient.SqlParameter("@UseLogis", intUseLogis),
                                                                                             New SqlClient.SqlParameter("@UseReserve", intUseReserve),
                                                                                             New SqlClient.SqlParameter("@UseCounsel", intUseCounsel),
                                                                                             New SqlClient.SqlParameter("@UseAttend", intUseAttend)})) > 0 Then
                        VARS_MENUUSE.VARS_USE_RESERVE_TF = intUseReserve > 0
                        VARS_MENUUSE.VARS_USE_COUNSEL_TF = intUseCounsel > 0
                        VARS_MENUUSE.VARS_USE_ATTEND_TF = intUseAttend > 0
                        VARS_MENUUSE.VARS_USE_LOGIS_TF = intUseLogis > 0
                        FUNC_MSGBOX.ShowMsg("불필요한 메뉴 숨김 처리가 완료되었습니다.", MsgBoxStyle.Information)
                        blnResult = True
                    End If
                End If
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS:sbSetCheckUseMenuPurpose", ex)
        End Try
        Return blnResult
    End Function
    Function sbSetCheckVitaHome() As Boolean
        Dim blnResult As Boolean = False
        Try
            Dim dtHome As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_HOME_SELECT_LIST", {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)})
            If dtHome.Rows.Count > 0 Then
                For Each drRow As DataRow In dtHome.Rows
                    ' Returns True if any row has outside reservations on, the home option off,
                    ' and home version 1. And evaluates all three conversions, so a bad value in
                    ' any column throws and is reported.
                    If CBool(drRow("OutReserveTF")) = True And CBool(drRow("VitaHomeTF")) = False And CInt(drRow("HomeVersion")) = 1 Then
                        blnResult = True
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_SMS:sbSetCheckVitaHome", ex)
        End Try
        Return blnResult
    End Function
    Sub fnErrorReport(ByVal strSender As String, ByVal ex As Exception)
        fnErrorReport(strSender, ex, "")
    End Sub
    Sub fnErrorReport(ByVal strSender As String, ByVal ex As Exception, ByVal strMemo As String)
        Dim strMessage As String = ex.Message
        ' InStr is 1-based and returns 0 when the text is absent. Any match, in either English or
        ' Korean wording, ends the call without sending a report.
        If (InStr(strMessage, "일반 네트워크 오류가 발생했습니다") > 0 _
            Or InStr(strMessage, "General network error") > 0 _
            Or InStr(strMessage, "Timeout expired") > 0 _
            Or InStr(strMessage, "작업 시간을 초과") > 0 _
            Or InStr(strMessage, "제한 시간이 만료되었습니다") > 0 _
            Or InStr(strMessage, "SQL Server에 연결을 설정") > 0 _
            Or InStr(strMessage, "The operation has timed-out") > 0 _
            Or InStr(strMessage, "provider: TCP Provider, error: 0") > 0 _
            Or InStr(strMessage, "ORA-12170: TNS:") > 0 _
            Or InStr(strMessage, "provider: TCP 공급자, error: 0") > 0 _
            Or InStr(strMessage, "A generic error occurred in GDI+") > 0 _
            Or InStr(strMessage, "GDI+에서 일반 오류가 발생했습니다") > 0) Then Exit Sub
        Dim blnTest As Boolean = False
        ' Reports made while user key 1 is logged in are flagged as tests.
        If VARS_LOGIN_USER_KEY = 1 Then
            blnTest = True
        End If
        Dim strStackTrace As String = ex.StackTrace
        ' StackTrace is Nothing for an exception that was created but never thrown, so it is
        ' replaced with an empty string before sending.
        If strStackTrace Is Nothing Then strStackTrace = ""
        RiverControl.RcReport.fnErrorReport(blnTest, VARS_LOGIN_USER_NAME & " " & VARS_LOGIN_USER_KEY, "비타민CRM", Application.ProductVersion.ToString, strSender, strMessage, strStackTrace, strMemo)
    End Sub
    Function fnCheckingCurrentTime() As Boolean
        Dim blnResult As Boolean = True
        Return blnResult
    End Function
    Function ReturnDailySchedule(ByVal TargetDate As Date, ByVal StartDate As Date, ByVal EndDate As Date, ByVal LimitDate As Boolean, ByVal Value1 As Integer) As Boolean
        If TargetDate < StartDate Then Return False
        If LimitDate = False Then
            If TargetDate > EndDate Then Return False
        End If
        ' With LimitDate True the end date is ignored. Example: Value1 3 and a target 6 days after
        ' the start gives 6 Mod 3 = 0, so True. A Value1 of 0 makes Mod throw
        ' DivideByZeroException.
        If DateDiff(DateInterval.Day, StartDate, TargetDate) Mod Value1 = 0 Then Return True Else Return False
    End Function
    Function ReturnWeekSchedule(ByVal TargetDate As Date, ByVal StartDate As Date, ByVal EndDate As Date, ByVal LimitDate As Boolean, ByVal Value1 As Integer) As Boolean
        If TargetDate < StartDate Then Return False
        If LimitDate = False Then
            If TargetDate > EndDate Then Return False
        End If
        ' Value1 is a zero-based week of the month, so Value1 1 matches days 8 to 14.
        If ReturnWeek(TargetDate) = Value1 + 1 Then Return True Else Return False
    End Function
    Function ReturnMonthScheduleDay(ByVal TargetDate As Date, ByVal StartDate As Date, ByVal EndDate As Date, ByVal LimitDate As Boolean, ByVal Value1 As Integer, ByVal Value2 As Integer) As Boolean
        If TargetDate < StartDate Then Return False
        If LimitDate = False Then
            If TargetDate > EndDate Then Return False
        End If
        ' The month difference must be a multiple of Value1 and the day must equal Value2. For
        ' example, a start in month 1, a target in month 7 and Value1 3 give 6 Mod 3 = 0.
        If DateDiff(DateInterval.Month, StartDate, TargetDate) Mod Value1 = 0 AndAlso TargetDate.Day = Value2 Then Return True Else Return False
    End Function
    Function ReturnWeek(ByVal TargetDate As Date) As Integer
        ' Days 1–7 are week 1, and later days are Ceiling(day / 7): day 8 gives 2, day 15 gives 3,
        ' day 29 gives 5.
        If TargetDate.Day > 7 Then Return Math.Ceiling(TargetDate.Day / 7) Else Return 1
    End Function
End Module
