' Runs the kiosk check-in flow from typed credentials to the member info screen. sbConfirm sends
' the typed phone or card number and password to the attendance procedure. If several memberships
' or members match, it opens a selection dialog and calls itself again with the choice. A
' successful entry can then pass through the body temperature panel (sbOk, sbUpdateBodyTemp) and
' the symptom questionnaire (btnSave_Click) before sbShowInfo. sbShowInfo logs the visit, plays
' voice, sends push notices and refreshes the info panels. These steps share the form fields
' intMemberKey, intAttendKey, intAttendType, intPaymentKey, strMemberName and sngBodyTemp, so
' sbConfirm must fill them before any later step runs.
Imports System.Data.SqlClient

Partial Public Class frmKiosk
    Inherits frm00ShowDialog

#Region "출입 성공"

#End Region

#Region "체크 확인"

    ''' <summary>
    ''' Confirm button handler; with the temperature panel hidden it restarts authentication from
    ''' the typed input, otherwise it validates and stores the entered temperature.
    ''' </summary>
    Private Sub sbOk()
        ' Hidden panel means no attendance is pending, so all member state is reset before
        ' sbConfirm runs with default keys of 0, which makes it read strMemberInputMobile and
        ' strMemberInputPwd.
        If pnlBodyTemp.Visible = False Then
            intMemberKey = 0
            strMemberName = ""
            intAttendKey = 0
            intAttendType = 0
            intPaymentKey = 0
            sngBodyTemp = 0
            sbConfirm()
            Return
        End If

        If txtBodyTemp.Text.Length = 0 Then
            Call sbShowMessage("체온을 입력하여 주세요.")
            Return
        End If
        Dim strNum As String = txtBodyTemp.Text
        If IsNumeric(strNum) = False Then
            Call sbShowMessage("체온을 정확히 입력하여 주세요.")
            Return
        End If
        ' Accepts 35 to 40 inclusive: "36.5" passes, while "34.9" or "41" shows the error and
        ' keeps the panel open.
        If CSng(strNum) < 35 Or CSng(strNum) > 40 Then
            Call sbShowMessage("체온을 정확히 입력하여 주세요.")
            Return
        End If
        ' The field must be set before sbUpdateBodyTemp, which reads sngBodyTemp and the
        ' intAttendKey left by sbConfirm.
        sngBodyTemp = CSng(strNum)
        sbUpdateBodyTemp()

        ' With the questionnaire enabled, sbShowInfo is deferred until btnSave_Click saves the
        ' answers.
        If blnCheckCovid19TF Then
            intMessage = 10
            pnlCovid19Check.Visible = True
            pnlInputMember.Visible = False
        Else
            sbShowInfo()
        End If
    End Sub

#End Region

#Region "인증 확인"

    ''' <summary>
    ''' Authenticates the member and records the attendance in one procedure call; nonzero
    ''' MemberKey/PaymentKey come only from the recursive calls after a selection dialog.
    ''' </summary>
    Private Sub sbConfirm(Optional ByVal MemberKey As Integer = 0, Optional ByVal PaymentKey As Integer = 0)
        ' Typed input is only required on the first call; an intAuthType outside 1 to 4 shows no
        ' text, but the no-input voice still plays.
        If MemberKey = 0 AndAlso strMemberInputMobile.Length = 0 Then
            Select Case intAuthType
                Case 1, 2 : sbShowMessage("휴대폰번호를 입력하여 주세요.")
                Case 3, 4 : sbShowMessage("인증번호를 입력하여 주세요.")
            End Select
            sbPlayMessage(strVoiceNoInput)
            Exit Sub
        End If

        If blnKeypadPwdTF And strMemberInputPwd.Length = 0 Then
            sbShowMessage("비밀번호를 입력하여 주세요.")
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            Dim strCardNumber As String = ""
            ' For types 3 and 4 the typed value is moved into the card number and the phone is
            ' cleared, so the procedure receives exactly one of the two; later uses of
            ' strMemberInputMobile then see an empty string.
            Select Case intAuthType
                Case 1, 2
                Case 3, 4 : strCardNumber = strMemberInputMobile : strMemberInputMobile = ""
            End Select
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_INSERT_CARD", {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                New SqlClient.SqlParameter("@MemberInfoKey", MemberKey),
                                                                                New SqlClient.SqlParameter("@PaymentInfoKey", PaymentKey),
                                                                                New SqlClient.SqlParameter("@CardNumber", strCardNumber),
                                                                                New SqlClient.SqlParameter("@PhoneNumber", strMemberInputMobile),
                                                                                New SqlClient.SqlParameter("@KioskPwd", strMemberInputPwd),
                                                                                New SqlClient.SqlParameter("@AttendMethod", "KIOSK")})
            Dim blnSuccess As Boolean = False
            Dim intMemberCnt As Integer = 0
            Dim intPaymentCnt As Integer = 0
            ' Each row is read as one outcome: MemberKey > 0 means a single member was found,
            ' MemberCnt > 1 means several members match, anything else carries a failure code in
            ' AttendType.
            If dt.Rows.Count > 0 Then
                For Each ar As DataRow In dt.Rows
                    intMemberKey = ar("MemberKey")
                    intMemberCnt = ar("MemberCnt")
                    intPaymentCnt = ar("PaymentCnt")
                    If intMemberKey > 0 Then
                        ' A member holding several memberships must pick one; the timer is stopped
                        ' while the modal dialog is open and restarted afterwards.
                        If intPaymentCnt > 1 Then
                            intMessage = 5
                            Timer1.Stop()
                            sbPlayMessage(strVoiceSelectProgram)
                            Dim open As New frmKioskProductSelect(intMemberKey)
                            If Me.TopMost Then open.TopMost = True
                            If open.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                ' The recursive call does the whole success handling itself, so
                                ' this outer call keeps blnSuccess False and does not process the
                                ' result twice.
                                sbConfirm(intMemberKey, open.fnGetPaymentKey)
                            Else
                                initMemberInput()
                                sbShowMessage("회원권을 선택하여 주세요.")
                                sbPlayMessage(strVoiceNoResult)
                            End If
                            Timer1.Start()
                        Else
                            ' Only this branch marks success; if several rows arrive, the last
                            ' row's values stay in the fields.
                            blnSuccess = True
                            strMemberName = ar("MemberName").ToString
                            intAttendKey = ar("AttendKey")
                            intAttendType = ar("AttendType")
                            intPaymentKey = ar("PaymentKey")
                        End If
                    ElseIf intMemberCnt > 1 Then
                        intMessage = 5
                        Timer1.Stop()
                        sbPlayMessage(strVoiceSelectMember)
                        ' One of the two strings is always empty here, so this passes the typed
                        ' value as entered.
                        Dim open As New frmKioskMemberSelect(strCardNumber & strMemberInputMobile)
                        If Me.TopMost Then open.TopMost = True
                        If open.ShowDialog() = Windows.Forms.DialogResult.OK Then
                            ' The call is repeated with the chosen member and payment 0, which may
                            ' again lead to the membership dialog.
                            sbConfirm(open.fnGetMemberKey, 0)
                        Else
                            initMemberInput()
                            sbShowMessage("일치하는 정보가 없습니다.")
                            sbPlayMessage(strVoiceNoResult)
                        End If
                        Timer1.Start()
                    Else
                        ' Codes -3 (already entered), -6 (day limit exceeded) and -7 (weekday not
                        ' allowed) get their own messages; only -3 and unknown codes play a voice.
                        If CInt(ar("AttendType")) = -3 Then
                            initMemberInput()
                            sbShowMessage("이미 출입 등록을 하였습니다.")
                            sbPlayMessage(strVoiceReIn)
                        ElseIf CInt(ar("AttendType")) = -6 Then
                            initMemberInput()
                            sbShowMessage("출입 가능한 일 수를 초과하였습니다.")
                        ElseIf CInt(ar("AttendType")) = -7 Then
                            initMemberInput()
                            sbShowMessage("오늘은 출입 가능한 요일이 아닙니다.")
                        Else
                            initMemberInput()
                            sbShowMessage("일치하는 정보가 없습니다.")
                            sbPlayMessage(strVoiceNoResult)
                        End If
                    End If
                Next
            Else
                initMemberInput()
                sbShowMessage("일치하는 정보가 없습니다.")
                sbPlayMessage(strVoiceNoResult)
            End If

            If blnSuccess Then
                ' Only an entry (AttendType 0) goes through the checks; exits (1) and other types
                ' go straight to sbShowInfo. Temperature comes first, and sbOk leads on to the
                ' questionnaire afterwards.
                If intAttendType = 0 And (blnCheckBodyTempTF Or blnCheckCovid19TF) Then
                    If blnCheckBodyTempTF Then
                        sbPlayMessage(strVoiceSelectTemp)
                        intMessage = 20
                        intInputField = 2
                        pnlBodyTemp.Visible = True
                    ElseIf blnCheckCovid19TF Then
                        intMessage = 10
                        pnlCovid19Check.Visible = True
                        pnlInputMember.Visible = False
                    End If
                Else
                    sbShowInfo()
                End If
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "체온 체크"

    ''' <summary>
    ''' Writes sngBodyTemp onto attendance row intAttendKey. The scalar result is ignored, and a
    ''' failure is only reported, so sbOk continues regardless.
    ''' </summary>
    Private Sub sbUpdateBodyTemp()
        Try
            Cursor = Cursors.WaitCursor
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_UPDATE_BODYTEMP", {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                               New SqlClient.SqlParameter("@AttendKey", intAttendKey),
                                                                               New SqlClient.SqlParameter("@BodyTemp", sngBodyTemp)})
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "출입 정보"

    ''' <summary>
    ''' Final step of every successful path; shows the guide text, notifies the admin and user
    ''' devices, then switches to the member info panel.
    ''' </summary>
    Private Sub sbShowInfo()
        Try
            ' The event is raised before any branching, so listeners are notified for every
            ' attendance type, including expired or postponed members.
            RaiseEvent MemberAttend(intMemberKey)

            Dim strGuideMessage As String = ""
            Dim strMemberMessage As String = ""
            If intAttendType = 1 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "출입 등록(퇴장/키오스크)", intMemberKey, 0, 0, 0, False)
                strGuideMessage = strMemberName & "님께서 " & VARS_ATTEND.VARS_ATTEND_OUT_NAME & "하였습니다."
                sbPlayMessage(strVoiceOut)
                ' Falls back to the typed phone when no name is known; the time reads like "14시
                ' 05분", and a temperature of 36.5 adds "(36.5℃)".
                strMemberMessage = IIf(strMemberName.Length > 0, strMemberName, strMemberInputMobile) & "님이 " & Now.ToString("HH시 mm분") & "에 " & VARS_ATTEND.VARS_ATTEND_OUT_NAME & getBodyTempText(sngBodyTemp) & "하였습니다."
            ElseIf intAttendType = 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "출입 등록(입장/키오스크)", intMemberKey, 0, 0, 0, False)
                strGuideMessage = strMemberName & "님께서 " & VARS_ATTEND.VARS_ATTEND_IN_NAME & "하였습니다."
                sbPlayMessage(strVoiceIn)
                strMemberMessage = IIf(strMemberName.Length > 0, strMemberName, strMemberInputMobile) & "님이 " & Now.ToString("HH시 mm분") & "에 " & VARS_ATTEND.VARS_ATTEND_IN_NAME & getBodyTempText(sngBodyTemp) & "하였습니다."
            ElseIf intAttendType = -1 Then
                ' Expired (-1) and postponed (-5) members get only a guide text; the empty member
                ' message suppresses the push below.
                strGuideMessage = strMemberName & "님은 만기회원입니다."
                sbPlayMessage(strVoiceOver)
                strMemberMessage = ""
            ElseIf intAttendType = -5 Then
                strGuideMessage = strMemberName & "님은 연기회원입니다."
                sbPlayMessage(strVoiceDelay)
                strMemberMessage = ""
            End If
            txtAttendMessage.Text = strGuideMessage
            ' Push failures are swallowed here so the info panels are still refreshed.
            Try
                If strMemberMessage.Length > 0 Then
                    ' With the questionnaire enabled, the temperature is never checked: any Yes
                    ' answer adds the symptom note. Otherwise 37.6 is flagged but 37.5 is not.
                    If blnCheckCovid19TF Then
                        If chkAsk1Yes.SetOnOff Or chkAsk2Yes.SetOnOff Or chkAsk3Yes.SetOnOff Then
                            strMemberMessage = strMemberMessage & " (발열 또는 호흡기 유증상 출입자)"
                        End If
                    ElseIf blnCheckBodyTempTF Then
                        If sngBodyTemp > 37.5 Then
                            strMemberMessage = strMemberMessage & " (" & sngBodyTemp & "℃ 고온 출입자)"
                        End If
                    End If
                    Dim FcmNotify As New RiverControl.rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)
                    ' A setting of 1 or 3 notifies the admin device and 2 or 3 the user device;
                    ' the user push is skipped when both registration IDs match, so one device
                    ' never gets it twice.
                    If VARS.VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (VARS_AUTOSMS.PUSH_NEWATTEND_TF = 1 Or VARS_AUTOSMS.PUSH_NEWATTEND_TF = 3) Then FcmNotify.SendNotify(VARS.VARS_LOGIN_USER_REGID_ADMIN, "출석 체크", strMemberMessage, Nothing)
                    If VARS.VARS_LOGIN_USER_REGID.Length > 0 And VARS.VARS_LOGIN_USER_REGID_ADMIN <> VARS.VARS_LOGIN_USER_REGID And (VARS_AUTOSMS.PUSH_NEWATTEND_TF = 2 Or VARS_AUTOSMS.PUSH_NEWATTEND_TF = 3) Then FcmNotify.SendNotify(VARS.VARS_LOGIN_USER_REGID, "출석 체크", strMemberMessage, Nothing)
                End If
            Catch ex As Exception
            End Try
            ' These refreshes read intMemberKey and intPaymentKey, so they must run after the
            ' attendance fields are set.
            Call update_info()
            Call update_info_photo()
            Call update_info_attend()

            pnlInputMember.Visible = False
            pnlCovid19Check.Visible = False
            pnlMemberInfo.Visible = True
            intMessage = 20
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Zero means no temperature was taken (sbOk's reset path) and yields no text; the parameter
    ''' shadows the form field of the same name.
    ''' </summary>
    Private Function getBodyTempText(ByVal sngBodyTemp As Single) As String
        If sngBodyTemp = 0 Then
            Return ""
        End If
        Return "(" & sngBodyTemp & "℃)"
    End Function

#End Region

#Region "코로나 19 확인"

    ''' <summary>
    ''' Requires each question to be answered Yes or No. It saves the three Yes flags against the
    ''' current attendance, then finishes through sbShowInfo; if the save throws, sbShowInfo is not
    ''' reached.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        intMessage = 5

        If chkAsk1Yes.SetOnOff <> True And chkAsk1No.SetOnOff <> True Then
            Call sbShowMessage("1번 문항 답변을 선택하세요.") : Return
        End If

        If chkAsk2Yes.SetOnOff <> True And chkAsk2No.SetOnOff <> True Then
            Call sbShowMessage("2번 문항 답변을 선택하세요.") : Return
        End If

        If chkAsk3Yes.SetOnOff <> True And chkAsk3No.SetOnOff <> True Then
            Call sbShowMessage("3번 문항 답변을 선택하세요.") : Return
        End If

        Try
            Cursor = Cursors.WaitCursor
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_UPDATE_COVID19", {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
            New SqlClient.SqlParameter("@AttendKey", intAttendKey),
            New SqlClient.SqlParameter("@Ask1", chkAsk1Yes.SetOnOff),
            New SqlClient.SqlParameter("@Ask2", chkAsk2Yes.SetOnOff),
            New SqlClient.SqlParameter("@Ask3", chkAsk3Yes.SetOnOff)})
            sbShowInfo()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Each Yes/No pair is kept mutually exclusive by these handlers, so btnSave_Click can read the
    ''' Yes box alone as the answer.
    ''' </summary>
    Private Sub chkAsk1Yes_Click(sender As Object, e As EventArgs) Handles chkAsk1Yes.Click
        sbHideMessage()
        intMessage = 5
        chkAsk1Yes.SetOnOff = True
        chkAsk1No.SetOnOff = False
    End Sub

    Private Sub chkAsk1No_Click(sender As Object, e As EventArgs) Handles chkAsk1No.Click
        sbHideMessage()
        intMessage = 5
        chkAsk1Yes.SetOnOff = False
        chkAsk1No.SetOnOff = True
    End Sub

    Private Sub chkAsk2Yes_Click(sender As Object, e As EventArgs) Handles chkAsk2Yes.Click
        sbHideMessage()
        intMessage = 5
        chkAsk2Yes.SetOnOff = True
        chkAsk2No.SetOnOff = False
    End Sub

    Private Sub chkAsk2No_Click(sender As Object, e As EventArgs) Handles chkAsk2No.Click
        sbHideMessage()
        intMessage = 5
        chkAsk2Yes.SetOnOff = False
        chkAsk2No.SetOnOff = True
    End Sub

    Private Sub chkAsk3Yes_Click(sender As Object, e As EventArgs) Handles chkAsk3Yes.Click
        sbHideMessage()
        intMessage = 5
        chkAsk3Yes.SetOnOff = True
        chkAsk3No.SetOnOff = False
    End Sub

    Private Sub chkAsk3No_Click(sender As Object, e As EventArgs) Handles chkAsk3No.Click
        sbHideMessage()
        intMessage = 5
        chkAsk3Yes.SetOnOff = False
        chkAsk3No.SetOnOff = True
    End Sub

    ''' <summary>
    ''' Both buttons abandon the current member and return to the input screen.
    ''' </summary>
    Private Sub btnToStart_Click(sender As Object, e As EventArgs) Handles btnToStart.Click
        intMessage = 0
        initMemberInput()
    End Sub

    Private Sub btnBackToInput_Click(sender As Object, e As EventArgs) Handles btnBackToInput.Click
        intMessage = 0
        initMemberInput()
    End Sub

#End Region

#Region "회원정보"

    ''' <summary>
    ''' Fills the member, membership and locker fields from two procedures, keyed by the member and
    ''' payment chosen in sbConfirm.
    ''' </summary>
    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            Dim dtList As New DataTable
            dtList = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_INFO", {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                     New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                                                     New SqlClient.SqlParameter("@PaymentKey ", intPaymentKey)})
            If dtList.Rows.Count > 0 Then
                For Each ar As DataRow In dtList.Rows
                    ' A member number, when present, is appended in parentheses, for example "Name
                    ' (123)"; if several rows come back, the last one wins.
                    If ar("MemberNo").ToString.Length = 0 Then
                        txtMemberName.Text = strMemberName
                    Else
                        txtMemberName.Text = strMemberName & " (" & ar("MemberNo") & ")"
                    End If
                    txtProgramName.Text = ar("ProductName").ToString
                    txtProgramInfo.Text = ar("PaymentInfo").ToString
                    ' The locker text is cleared here, so without locker rows, or with a gender
                    ' code outside 0 to 2, it stays empty.
                    txtLockInfo.Text = ""
                Next
            Else
                txtMemberName.Text = strMemberName
                txtProgramName.Text = ""
                txtProgramInfo.Text = ""
                txtLockInfo.Text = ""
            End If

            ' The locker panel is shown only when the locker menu is enabled; an unassigned locker
            ' shows "미등록" in gray.
            If VARS_MENUUSE.VARS_USE_LOCKER_TF Then
                dtList = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_LOCKER_SELECT", {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                   New SqlClient.SqlParameter("@MemberKey", intMemberKey)})
                pnlLockerInfo.Visible = True
                If dtList.Rows.Count > 0 Then
                    For Each ar As DataRow In dtList.Rows
                        If ar("LockerTF") Then
                            ' Gender code 0 is shown as shared, 1 as male and 2 as female, each
                            ' followed by the locker number.
                            Select Case CInt(ar("LockerGender"))
                                Case 0 : txtLockInfo.Text = "공용 " & ar("LockerNumber").ToString
                                Case 1 : txtLockInfo.Text = "남 " & ar("LockerNumber").ToString
                                Case 2 : txtLockInfo.Text = "여 " & ar("LockerNumber").ToString
                            End Select
                            txtLockInfo.ForeColor = Color.Black
                        Else
                            txtLockInfo.Text = "미등록"
                            txtLockInfo.ForeColor = Color.Gray
                        End If
                    Next
                End If
            Else
                pnlLockerInfo.Visible = False
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

#End Region

End Class
