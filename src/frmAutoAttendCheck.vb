''' <summary>
''' Runs an unattended attendance station. Card numbers come from up to two serial readers, or from
''' keys typed into the form and ended with Enter. They are cleaned and handed to a stored procedure
''' on the UI thread, which records an entry or exit. The result sets the status text, plays a voice
''' clip, sends push notices, fills the member detail panel and reloads today's attendance list.
''' Load runs init_serial, update_config and update_attend, so ports are open, voice paths are
''' resolved and the list is filled before the first card. blnProcessingTF is True while a card is
''' processed, and input arriving then is dropped. Selecting a list row stores keys that the two
''' buttons use.
''' </summary>
Public Class frmAutoAttendCheck
    ''' <summary>
    ''' Raised with the cleaned card text for each non-empty serial read, before the attendance
    ''' lookup; keyed input does not raise it.
    ''' </summary>
    Public Event RfCardRead(ByVal CardNumber As String)
    ''' <summary>
    ''' Raised only when the attendance procedure returns a member key above zero, whatever attend
    ''' type comes with it.
    ''' </summary>
    Public Event MemberAttend(ByVal MemberKey As Integer)
    ''' <summary>
    ''' Keys of the selected list row, set by lvAttendList_SelectedIndexChanged and read by the two
    ''' buttons; both stay 0 until a row is chosen.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private intAttendKey As Integer = 0

    ''' <summary>
    ''' One shared player for all announcements; sbPlayMessage stops the current clip before
    ''' starting another, so clips never overlap.
    ''' </summary>
    Private player As WMPLib.WindowsMediaPlayer = New WMPLib.WindowsMediaPlayerClass()
    ''' <summary>
    ''' After update_config a numeric setting holds a full mp3 path; any other text is kept as is
    ''' and plays only if it names an existing file.
    ''' </summary>
    Private strVoiceIn As String = ""
    Private strVoiceOut As String = ""
    Private strVoiceNoResult As String = ""
    Private strVoiceOver As String = ""
    Private strVoiceDelay As String = ""

    ''' <summary>
    ''' True only inside fnReceiveSerialDataReal; while it is set, fnReceiveSerialData ignores new
    ''' card input.
    ''' </summary>
    Private blnProcessingTF As Boolean = False

    ''' <summary>
    ''' Characters typed into the form since the last Enter or Esc.
    ''' </summary>
    Private strKeyInput As String = ""

    Private Sub frmAutoAttendCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCustomName()

        Me.TopMost = My.Settings.CONFIG_ATTEND_TOPMOST
        Me.ShowInTaskbar = My.Settings.CONFIG_ATTEND_TASKBAR_VIEW

        ' Serial errors are handled inside init_serial, so the form still loads its settings and
        ' list when a port cannot be opened.
        Call init_serial()

        Call update_config()
        Call update_attend()
    End Sub
    ''' <summary>
    ''' Applies the configurable display names to both the detail labels and the list column
    ''' headers, so the two show the same terms.
    ''' </summary>
    Private Sub sbInitCustomName()
        lblMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
        lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
        lblNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
        lblMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
        lblMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
        lblMemberPoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT


        lblAttendIn.Text = VARS_ATTEND.VARS_ATTEND_IN_NAME
        lblAttendOut.Text = VARS_ATTEND.VARS_ATTEND_OUT_NAME

        chMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
        chMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
        chNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
        chMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
        chMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1


    End Sub

    ''' <summary>
    ''' Each port is tried in its own Try block, so a failure on the first port does not stop the
    ''' second. A port is opened only when its setting is non-empty and names a port present on this
    ''' machine; otherwise it stays closed without any message.
    ''' </summary>
    Private Sub init_serial()
        Try
            If My.Settings.CONFIG_ATTEND_SERIALPORT_1.Length > 0 AndAlso My.Computer.Ports.SerialPortNames.Contains(My.Settings.CONFIG_ATTEND_SERIALPORT_1) Then
                SerialPort1.PortName = My.Settings.CONFIG_ATTEND_SERIALPORT_1.ToString()

                If SerialPort1.IsOpen = False Then
                    SerialPort1.Open()

                    '연속 2번이상 찍혀서 수정
                    SerialPort1.DiscardInBuffer()
                End If
            End If
        Catch ex As Exception
            ' Exception text containing the access-denied word is shown as a port-in-use warning
            ' that names the port; any other error goes to the error report.
            If InStr(ex.Message, "거부") <> 0 Then
                Call FUNC_MSGBOX.ShowMsg("현재 " & My.Settings.CONFIG_ATTEND_SERIALPORT_1 & " 포트는 다른 프로그램에서 사용중입니다. 해당 프로그램을 먼저 종료하여 주세요.", MsgBoxStyle.Exclamation)
            Else
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End If
        End Try

        Try
            If My.Settings.CONFIG_ATTEND_SERIALPORT_2.Length > 0 AndAlso My.Computer.Ports.SerialPortNames.Contains(My.Settings.CONFIG_ATTEND_SERIALPORT_2.ToString) Then
                SerialPort2.PortName = My.Settings.CONFIG_ATTEND_SERIALPORT_2.ToString()

                If SerialPort2.IsOpen = False Then
                    SerialPort2.Open()

                    '연속 2번이상 찍혀서 수정
                    SerialPort2.DiscardInBuffer()
                End If
            End If
        Catch ex As Exception
            If InStr(ex.Message, "거부") <> 0 Then
                Call FUNC_MSGBOX.ShowMsg("현재 " & My.Settings.CONFIG_ATTEND_SERIALPORT_2 & " 포트는 다른 프로그램에서 사용중입니다. 해당 프로그램을 먼저 종료하여 주세요.", MsgBoxStyle.Exclamation)
            Else
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Loads the per-user voice settings. Each row overwrites the fields, so the last row wins;
    ''' with no rows the fields keep their previous values. Example: VoiceIn "3" becomes
    ''' StartupPath\mp3\in03.mp3, and "12" becomes in12.mp3.
    ''' </summary>
    Private Sub update_config()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ATTEND_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    strVoiceIn = dr("VoiceIn").ToString
                    strVoiceOut = dr("VoiceOut").ToString
                    strVoiceNoResult = dr("VoiceNoResult").ToString
                    strVoiceOver = dr("VoiceOver").ToString
                    strVoiceDelay = dr("VoiceDelay").ToString

                    If strVoiceIn.Length > 0 And IsNumeric(strVoiceIn) Then
                        strVoiceIn = Application.StartupPath & "\mp3\in" & strVoiceIn.PadLeft(2, "0"c) & ".mp3"
                    End If
                    If strVoiceOut.Length > 0 And IsNumeric(strVoiceOut) Then
                        strVoiceOut = Application.StartupPath & "\mp3\out" & strVoiceOut.PadLeft(2, "0"c) & ".mp3"
                    End If
                    If strVoiceNoResult.Length > 0 And IsNumeric(strVoiceNoResult) Then
                        strVoiceNoResult = Application.StartupPath & "\mp3\noresult" & strVoiceNoResult.PadLeft(2, "0"c) & ".mp3"
                    End If
                    If strVoiceOver.Length > 0 And IsNumeric(strVoiceOver) Then
                        strVoiceOver = Application.StartupPath & "\mp3\over" & strVoiceOver.PadLeft(2, "0"c) & ".mp3"
                    End If
                    If strVoiceDelay.Length > 0 And IsNumeric(strVoiceDelay) Then
                        strVoiceDelay = Application.StartupPath & "\mp3\delay" & strVoiceDelay.PadLeft(2, "0"c) & ".mp3"
                    End If
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch for the current year, month and day, and recounts the entry
    ''' and exit totals. It is called at load, after each accepted card and after a successful
    ''' modify.
    ''' </summary>
    Private Sub update_attend()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@AttendYear", Now.Year),
                                            New SqlClient.SqlParameter("@AttendMonth", Now.Month),
                                            New SqlClient.SqlParameter("@AttendDay", Now.Day))
            ' EndUpdate sits in Finally, so painting is always resumed even when loading a row
            ' throws.
            lvAttendList.BeginUpdate()
            lvAttendList.Items.Clear()

            Dim intAttendIn As Integer = 0
            Dim intAttendOut As Integer = 0
            Dim intAttendBodyTemp As Single = 0.0

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvAttendList.Items.Add("", 0)
                        ' Needed so the per-cell fore and back colours set below actually show.
                        .UseItemStyleForSubItems = False

                        .Tag = New RiverControl.RcCode("", dr)
                        .Text = dr("MemberNo").ToString

                        ' A row whose MemberKey is -1 still shows its name, but greyed; an empty
                        ' name shows a grey placeholder instead.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(dr("MemberName").ToString).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("NickName").ToString)
                        ' GroupBackColor is stored as an ARGB integer and becomes the group cell's
                        ' background.
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(CInt(dr("GroupBackColor")))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                        .SubItems.Add(CDate(dr("AttendDate")).ToString("HH:mm"))
                        ' AttendType 0 counts as an entry with icon 8, and 1 counts as an exit
                        ' with icon 7. Other values get a blank status cell and are not counted.
                        Select Case CInt(dr("AttendType"))
                            Case 0
                                .SubItems.Add(VARS_ATTEND.VARS_ATTEND_IN_NAME).ForeColor = Color.DodgerBlue
                                .ImageIndex = 8
                                intAttendIn += 1
                            Case 1
                                .SubItems.Add(VARS_ATTEND.VARS_ATTEND_OUT_NAME).ForeColor = Color.OrangeRed
                                .ImageIndex = 7
                                intAttendOut += 1
                            Case Else
                                .SubItems.Add("")
                        End Select

                        ' Rounds to one decimal: 36.54 → 365.4 → 365 → 36.5, shown green; 37.56 →
                        ' 375.6 → 376 → 37.6, shown orange-red. Exactly 37.5 is orange-red, and 0
                        ' means no reading, so the cell is left blank.
                        intAttendBodyTemp = CInt(dr("BodyTemp") * 10) / 10
                        If intAttendBodyTemp = 0.0 Then
                            .SubItems.Add("")
                        ElseIf intAttendBodyTemp < 37.5 Then
                            .SubItems.Add(intAttendBodyTemp.ToString("00.0℃")).ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add(intAttendBodyTemp.ToString("00.0℃")).ForeColor = Color.OrangeRed
                        End If
                    End With
                Next
            End If


            ' Totals include only rows of type 0 or 1.
            txtInCount.Text = intAttendIn & "명"
            txtOutCount.Text = intAttendOut & "명"
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAttendList.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' The intMemberKey parameter hides the field of the same name, so the list selection is not
    ''' touched. The last row wins, and when no rows come back the previous program text stays on
    ''' screen.
    ''' </summary>
    Private Sub update_info(intMemberKey As Integer, intPaymentKey As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor


            Dim dt1 As New DataTable
            dt1 = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_INFO",
                                             {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                              New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                              New SqlClient.SqlParameter("@PaymentKey ", intPaymentKey)})

            If dt1.Rows.Count > 0 Then
                For Each dr As DataRow In dt1.Rows
                    txtProgramName.Text = dr("ProductName").ToString
                    txtProgramInfo.Text = dr("PaymentInfo").ToString
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Handles both ports. DataReceived arrives on a worker thread, so the text box is set through
    ''' Invoke, and RfCardRead handlers also run on that worker thread.
    ''' </summary>
    Private Sub serialportComm_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived, SerialPort2.DataReceived
        Dim strMessage As String = "" '데이터리시브에서 메세지 출력

        Try
            If e.EventType = System.IO.Ports.SerialData.Chars Then
                Dim ser As System.IO.Ports.SerialPort
                ser = CType(sender, System.IO.Ports.SerialPort)

                If ser.IsOpen = True Then
                    Try
                        ' ReadLine waits for a newline. The discard that follows drops any
                        ' trailing bytes so one swipe yields one read. If reading throws,
                        ' strMessage stays empty and nothing further happens.
                        strMessage = ser.ReadLine()

                        ser.DiscardInBuffer()
                    Catch ex As Exception
                        '정보 못읽음
                    End Try


                    If strMessage.Length > 0 Then
                        ' Removes the STX/ETX framing characters and line endings, e.g. Chr(2) &
                        ' "12345" & Chr(3) & vbCr becomes "12345".
                        strMessage = strMessage.Replace(Chr(2), "").Replace(Chr(3), "").Replace(vbCr, "").Replace(vbLf, "")

                        ' A local copy for the lambda, so later changes to strMessage cannot
                        ' affect what is displayed.
                        Dim strShow As String = strMessage
                        Me.Invoke(New MethodInvoker(Sub() txtCardNumber.Text = strShow))
                    End If
                End If

                If strMessage.Length > 0 Then
                    RaiseEvent RfCardRead(strMessage)


                    Call fnReceiveSerialData(strMessage)
                End If
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Shared entry point for serial and keyboard input; while busy, input is dropped with no
    ''' message. Invoke runs the work on the UI thread and waits for it to finish. When called from
    ''' KeyPress it is already on the UI thread and runs directly.
    ''' </summary>
    Private Sub fnReceiveSerialData(ByVal strMessage As String)
        Try
            If blnProcessingTF = False Then
                Dim d As New fnReceiveSerialDataRealTemp(AddressOf fnReceiveSerialDataReal)
                Me.Invoke(d, strMessage)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Public Delegate Sub fnReceiveSerialDataRealTemp(ByVal strMessage As String)
    ''' <summary>
    ''' Records one card attendance and shows the outcome. Empty input returns before the busy flag
    ''' is set.
    ''' </summary>
    Public Sub fnReceiveSerialDataReal(ByVal strMessage As String)
        If strMessage.Length = 0 Then Exit Sub

        Try
            ' Cleared in Finally, so an error cannot leave the station ignoring all later cards.
            blnProcessingTF = True

            Me.Cursor = Cursors.WaitCursor


            ' The procedure both records the attendance and returns the outcome. A MemberKey above
            ' zero means the card matched, and AttendType picks the case. Otherwise AttendType
            ' alone gives the reason.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_INSERT_CARD",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@CardNumber", strMessage),
                                            New SqlClient.SqlParameter("@AttendMethod", "CARD"))
            ' These locals shadow the fields, so the list selection keys used by the buttons are
            ' unaffected.
            Dim intMemberKey As Integer = 0
            Dim strMemberNo As String = ""
            Dim strMemberName As String = ""
            Dim strNickname As String = ""
            Dim strMemberMobile As String = ""
            Dim strMemberGroup As String = ""
            Dim intMemberPoint As Integer = 0
            Dim blnPhotoTF As Boolean = False
            Dim dtPhotoRegDate As Date = Now
            Dim intAttendType As Integer = 0
            Dim intPaymentKey As Integer = 0

            Dim strMessageOut As String = ""
            If dt.Rows.Count > 0 Then
                ' Only the last returned row's values are used.
                For Each dr As DataRow In dt.Rows
                    intMemberKey = dr("MemberKey")
                    strMemberNo = dr("MemberNo").ToString
                    strMemberName = dr("MemberName").ToString
                    strNickname = dr("Nickname").ToString
                    strMemberMobile = dr("MemberMobile").ToString
                    strMemberGroup = dr("MemberGroup").ToString
                    intMemberPoint = dr("MemberPoint")
                    blnPhotoTF = dr("PhotoTF")
                    dtPhotoRegDate = dr("PhotoRegDate")
                    intAttendType = dr("AttendType")
                    intPaymentKey = dr("PaymentKey")
                Next

                If intMemberKey > 0 Then
                    RaiseEvent MemberAttend(intMemberKey)

                    ' 1 is an exit and 0 an entry; both log work, announce and build a push
                    ' message. -1 (expired) and -5 (deferred) play their own clips, while -6 and
                    ' -7 show text only. For every negative type the push text is empty, but the
                    ' panel, list and photo still refresh below.
                    If intAttendType = 1 Then
                        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "출입 등록(퇴장/카드)", intMemberKey, 0, 0, 0, False)
                        txtCardNumber.Text = strMemberName & "님께서 " & VARS_ATTEND.VARS_ATTEND_OUT_NAME & "하였습니다."


                        Call sbPlayMessage(strVoiceOut)

                        ' The push text uses the member name and falls back to the mobile number
                        ' when the name is empty.
                        strMessageOut = IIf(strMemberName.Length > 0, strMemberName, strMemberMobile) & "님이 " & Now.ToString("HH시 mm분") & "에 " & VARS_ATTEND.VARS_ATTEND_OUT_NAME & "하였습니다."
                    ElseIf intAttendType = 0 Then
                        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "출입 등록(입장/카드)", intMemberKey, 0, 0, 0, False)
                        txtCardNumber.Text = strMemberName & "님께서 " & VARS_ATTEND.VARS_ATTEND_IN_NAME & "하였습니다."


                        Call sbPlayMessage(strVoiceIn)

                        strMessageOut = IIf(strMemberName.Length > 0, strMemberName, strMemberMobile) & "님이 " & Now.ToString("HH시 mm분") & "에 " & VARS_ATTEND.VARS_ATTEND_IN_NAME & "하였습니다."
                    ElseIf intAttendType = -1 Then
                        txtCardNumber.Text = strMemberName & "님은 만기회원입니다."


                        Call sbPlayMessage(strVoiceOver)

                        strMessageOut = ""
                    ElseIf intAttendType = -5 Then
                        txtCardNumber.Text = strMemberName & "님은 연기회원입니다."


                        Call sbPlayMessage(strVoiceDelay)

                        strMessageOut = ""
                    ElseIf intAttendType = -6 Then
                        txtCardNumber.Text = "출입 가능한 일 수를 초과하였습니다."

                        strMessageOut = ""
                    ElseIf intAttendType = -7 Then
                        txtCardNumber.Text = "오늘은 출입 가능한 요일이 아닙니다."

                        strMessageOut = ""
                    End If


                    ' The admin device is notified for setting 1 or 3, and the staff device for 2
                    ' or 3. Staff is skipped when its registration id equals the admin's, so one
                    ' device never gets two notices. Errors are swallowed so a failed notice never
                    ' blocks the panel refresh.
                    Try
                        If strMessageOut.Length > 0 Then
                            Dim fcm As New RiverControl.rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)

                            '관리자
                            If VARS.VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (VARS_AUTOSMS.PUSH_NEWATTEND_TF = 1 Or VARS_AUTOSMS.PUSH_NEWATTEND_TF = 3) Then
                                fcm.SendNotify(VARS.VARS_LOGIN_USER_REGID_ADMIN, "출석 체크", strMessageOut, Nothing)
                            End If

                            '직원
                            If VARS.VARS_LOGIN_USER_REGID.Length > 0 And VARS.VARS_LOGIN_USER_REGID_ADMIN <> VARS.VARS_LOGIN_USER_REGID And (VARS_AUTOSMS.PUSH_NEWATTEND_TF = 2 Or VARS_AUTOSMS.PUSH_NEWATTEND_TF = 3) Then
                                fcm.SendNotify(VARS.VARS_LOGIN_USER_REGID, "출석 체크", strMessageOut, Nothing)
                            End If
                        End If
                    Catch ex As Exception

                    End Try

                    '출석 내역
                    txtMemberNo.Text = strMemberNo
                    txtMemberName.Text = strMemberName
                    txtMemberGroup.Text = strMemberGroup
                    txtNickname.Text = strNickname
                    ' Points are shown with thousands separators.
                    txtMemberPoint.Text = RiverControl.RcUserLib.fnFormatComma(CStr(intMemberPoint))
                    txtMemberMobile.Text = strMemberMobile


                    ' Reloads today's list, then this member's payment info and photo.
                    Call update_attend()
                    Call update_info(intMemberKey, intPaymentKey)
                    UcMemberPhoto1.fnSetMemberPhoto(intMemberKey, blnPhotoTF, dtPhotoRegDate)
                ElseIf intAttendType = -3 Then
                    txtCardNumber.Text = "이미 출입 등록을 하였습니다."
                ElseIf intAttendType = -6 Then
                    txtCardNumber.Text = "출입 가능한 일 수를 초과하였습니다."
                ElseIf intAttendType = -7 Then
                    txtCardNumber.Text = "오늘은 출입 가능한 요일이 아닙니다."
                Else
                    txtCardNumber.Text = "일치하는 정보가 없습니다."

                    Call sbPlayMessage(strVoiceNoResult)
                End If
            Else
                ' When no rows come back, the status text is cleared.
                txtCardNumber.Text = ""
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default

            blnProcessingTF = False
        End Try
    End Sub

    ''' <summary>
    ''' Typed characters build up in strKeyInput and are echoed to the status box. Enter submits the
    ''' buffer and clears it, even when the submit is dropped as busy. Esc (27) clears both the
    ''' buffer and the status box.
    ''' </summary>
    Private Sub frmMainMdi_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles MyBase.KeyPress
        Try
            If e.KeyChar = Microsoft.VisualBasic.Constants.vbCr Then
                Call fnReceiveSerialData(strKeyInput)

                strKeyInput = ""
            ElseIf e.KeyChar = Chr(27) Then
                strKeyInput = ""

                txtCardNumber.Text = ""
            Else
                strKeyInput &= e.KeyChar

                txtCardNumber.Text = strKeyInput
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Updates both stored keys on every selection change.
    ''' </summary>
    Private Sub lvAttendList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAttendList.SelectedIndexChanged
        intMemberKey = lvAttendList.fnSelectKey("MemberKey")
        intAttendKey = lvAttendList.fnSelectKey("AttendKey")
    End Sub
    ''' <summary>
    ''' Opens the member popup for the stored key, which is 0 if no row has been selected yet.
    ''' </summary>
    Private Sub btnMemberInfo_Click(sender As Object, e As EventArgs) Handles btnMemberInfo.Click
        Call FUNC_MEMBER.fnMemberPopup(Me.Owner, intMemberKey)
    End Sub

    ''' <summary>
    ''' Needs a selected attendance row. The list is reloaded only when the modify dialog returns
    ''' True.
    ''' </summary>
    Private Sub btnAttendModify_Click(sender As Object, e As EventArgs) Handles btnAttendModify.Click
        If intAttendKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("수정할 출입 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If FUNC_ATTEND.fnMemberAttendModify(Me.Owner, intMemberKey, intAttendKey) = True Then
            Call update_attend()
        End If
    End Sub

    ''' <summary>
    ''' Plays only an existing file, so an empty or non-numeric voice setting stays silent. A clip
    ''' already playing is stopped first, and the volume is set to 100 each time.
    ''' </summary>
    Private Sub sbPlayMessage(ByVal strFile As String)
        Try
            If System.IO.File.Exists(strFile) Then
                If player IsNot Nothing Then
                    If player.playState = WMPLib.WMPPlayState.wmppsPlaying Then
                        player.controls.stop()
                    End If

                    player.URL = strFile
                    player.settings.volume = 100
                    player.controls.play()
                End If
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
