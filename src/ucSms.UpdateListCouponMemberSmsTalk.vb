' Fills three list views on the SMS screen from stored-procedure results: coupon holders, sent
' text messages and sent talk messages. Each method sets a wait cursor, loads rows into the shared
' dt, then clears and refills its list inside BeginUpdate/EndUpdate. Each row becomes one item
' whose Tag holds the source DataRow. The SMS and talk loaders also count rows by status into the
' status bar, and they report progress through BackgroundWorker1 using the shared intWork and
' intWorkRate counters. Errors go to fnErrorReport, and the Finally block always ends the list
' update and restores the cursor.
Imports RiverControl

Partial Public Class ucSms
    Inherits uc00UserControl

    ''' <summary>
    ''' Lists every coupon number issued under intCouponKey for the logged-in user, with member
    ''' details and whether each coupon has been used.
    ''' </summary>
    Private Sub UpdateList_CouponMember()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result overwrites the shared dt, which the other loaders in this class also
            ' reuse, so nothing may rely on dt's earlier contents after this call.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_COUPON_NUMBER_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                                        , New SqlClient.SqlParameter("@CouponKey", intCouponKey))

            lvSmsCouponMember.BeginUpdate()
            lvSmsCouponMember.Items.Clear()

            ' Exit Try still runs the Finally block, so an empty result leaves a cleared list with
            ' EndUpdate called and the cursor restored.
            If Not dt.Rows.Count > 0 Then Exit Try
            For Each dr As DataRow In dt.Rows

                ' The image index comes from Gender: 1 picks image 10, 0 picks image 9, and any
                ' other value picks image 0.
                With lvSmsCouponMember.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                    ' Without this, the per-subitem ForeColor and BackColor set below would be
                    ' ignored in favour of the item's own style.
                    .UseItemStyleForSubItems = False
                    .Tag = New RcCode("", dr)
                    .Text = dr("MemberNo").ToString
                    If dr("MemberName").ToString.Length > 0 Then
                        ' A MemberKey of -1 greys out a name that is present, so those rows stand
                        ' apart from rows with a real member key.
                        .SubItems.Add(dr("MemberName").ToString).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                    ElseIf dr("MemberName").ToString.Length = 0 Then
                        .SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If
                    .SubItems.Add(dr("NickName").ToString)
                    ' GroupBackColor is read as a packed 32-bit ARGB integer, so the stored value
                    ' must include the alpha byte or the cell may come out transparent.
                    .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(CInt(dr("GroupBackColor")))
                    .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    .SubItems.Add(dr("CouponNumber").ToString)
                    ' UseTF is used directly as a Boolean. When it is false, the empty string at
                    ' the end keeps the use-date column in place so the columns stay aligned.
                    If dr("UseTF") Then
                        .SubItems.Add("사용").ForeColor = Color.MediumSeaGreen
                        .SubItems.Add(RcUserLib.fnFormatDate(dr("UseDate")))
                    Else
                        .SubItems.Add("미사용").ForeColor = Color.OrangeRed
                        .SubItems.Add("")
                    End If
                End With

            Next

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        Finally

            lvSmsCouponMember.EndUpdate()
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Loads the text messages sent in one month, or on one day when rsShowDivTF is checked,
    ''' filtered by member, sender number, keyword and the in-progress option.
    ''' </summary>
    Private Sub UpdateList_SMS()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' SendDate is passed as six digits, year then month. SendDay is the start date's day
            ' of month in day mode (15 for a start date on the 15th), otherwise 0.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MSG, "CO_SMS..SP_TRAN_SEL", New SqlClient.SqlParameter("@ProgramCode", "Vitamin") _
                                                        , New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                        , New SqlClient.SqlParameter("@MemberKey", btnSmsSearchMember.Tag) _
                                                        , New SqlClient.SqlParameter("@SendDay", IIf(rsShowDivTF.Checked, CDate(dtpSendDate.fnGetStartDate).Day, 0)) _
                                                        , New SqlClient.SqlParameter("@Sender", Convert.ToString(cboSendSender.fnGetSelectedRcCode.fnCode("SenderNumber")).Replace("-", "")) _
                                                        , New SqlClient.SqlParameter("@SendDate", CDate(dtpSendDate.fnGetStartDate).ToString("yyyyMM")) _
                                                        , New SqlClient.SqlParameter("@Keyword", txtSmsKeyword.Text) _
                                                        , New SqlClient.SqlParameter("@SendingViewTF", chkSendingViewTF.Checked) _
                                                        )

            ' Subitems below must be added in the same order as the list view's columns: time,
            ' name, phone, type, status or reserved date, message, sender.
            lvSmsSmsList.BeginUpdate()
            lvSmsSmsList.Items.Clear()

            ' Each per-status counter below ends up in one panel of statusSms. Every row adds to
            ' exactly one of reserve, sending, success or fail, so those four sum to the search
            ' total.
            statusSms.fnClear()

            Dim bolReserve As Boolean = False
            Dim intReserve As Integer = 0
            Dim intSuccess As Integer = 0
            Dim intFail As Integer = 0
            Dim intSending As Integer = 0

            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows

                    ' With 200 rows, the third row gives 3/200*100 = 1.5. Progress is reported
                    ' only when the floored rate differs from ProgressBar1's current value, or on
                    ' the last row.
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(CInt(intWorkRate))

                    With lvSmsSmsList.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        ' A send time later than the current clock marks the row as reserved. Such
                        ' a row is counted only as reserved, and its Result is never checked.
                        If CDate(dr("SendDate")) > Now Then
                            bolReserve = True
                            .Text = "예약"
                        Else
                            bolReserve = False
                            ' In day mode every row shares the same date, so only the time is
                            ' shown. In month mode the day is shown as well.
                            If rsShowDivTF.Checked Then
                                .Text = RcUserLib.fnFormatTime(CDate(dr("SendDate")))
                            Else
                                .Text = RcUserLib.fnFormatDateTime(CDate(dr("SendDate")), "dd일 HH:mm")
                            End If
                        End If
                        ' MemberKey is compared as text, so both an integer -1 and the string "-1"
                        ' take the non-member branch, which appends CUSTOM_NAME_NONMEMBER to the
                        ' stored name.
                        If dr("MemberKey").ToString = "-1" Then
                            .SubItems.Add(dr("MemberName").ToString & CUSTOM_NAME_NONMEMBER).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        Else
                            .SubItems.Add(fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName"))))
                        End If
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Phone").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        ' Type is chosen in order: SendDiv "S" means SMS, then no file1 attachment
                        ' means LMS, and any attachment means MMS.
                        If dr("SendDiv").ToString = "S" Then
                            .SubItems.Add("SMS").ForeColor = Color.DodgerBlue
                        ElseIf dr("file1").ToString.Length = 0 Then
                            .SubItems.Add("LMS").ForeColor = Color.SteelBlue
                        Else
                            .SubItems.Add("MMS").ForeColor = Color.MediumSeaGreen
                        End If
                        If bolReserve Then
                            intReserve += 1
                            ' The comparison parses as (Year <> Now.Year) = True. A reserved send
                            ' in another month or year shows only its date, while one later this
                            ' month shows month, day and time.
                            If CDate(dr("SendDate")).Year <> Now.Year = True _
                            Or CDate(dr("SendDate")).Month <> Now.Month = True Then
                                .SubItems.Add(CDate(dr("SendDate")).ToString("yyyy-MM-dd")).ForeColor = Color.DodgerBlue
                            Else
                                .SubItems.Add(CDate(dr("SendDate")).ToString("MM-dd HH:mm")).ForeColor = Color.DodgerBlue
                            End If
                        Else
                            ' Result is compared as text. -1 counts as sending, the three listed
                            ' codes count as success, and anything else, an empty value included,
                            ' counts as failure.
                            Select Case dr("Result").ToString
                                Case "-1"
                                    intSending += 1
                                    .SubItems.Add("전송중").ForeColor = Color.DodgerBlue
                                Case "6", "06", "1000"
                                    intSuccess += 1
                                    .SubItems.Add("성공").ForeColor = Color.MediumSeaGreen
                                Case Else
                                    intFail += 1
                                    .SubItems.Add("실패").ForeColor = Color.OrangeRed
                            End Select
                        End If
                        .SubItems.Add(dr("Message").ToString)
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Sender").ToString))
                    End With

                Next

            End If

            ' These panels are written after the loop even when no rows came back, so an empty
            ' search shows zero in every panel.
            statusSms.fnSetText1("검색 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "건")
            statusSms.fnSetText2("예약 " & RcUserLib.fnFormatComma(intReserve) & "건")
            statusSms.fnSetText3("전송 " & RcUserLib.fnFormatComma(intSending) & "건")
            statusSms.fnSetText4("성공 " & RcUserLib.fnFormatComma(intSuccess) & "건")
            statusSms.fnSetText5("실패 " & RcUserLib.fnFormatComma(intFail) & "건")

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate runs here even when the query throws, which keeps the list view from being
            ' left in a suspended-redraw state.
            lvSmsSmsList.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors UpdateList_SMS for talk messages, using the talk tab's date, member, keyword and
    ''' in-progress controls. The type column comes from MsgType, and an extra column shows the
    ''' resend status.
    ''' </summary>
    Private Sub UpdateList_TALK()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Unlike the SMS query, there is no @Sender filter. The other parameters are built the
            ' same way from the talk tab's controls.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MSG, "CO_SMS..SP_TALK_SEL", New SqlClient.SqlParameter("@ProgramCode", "Vitamin") _
                                                        , New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                        , New SqlClient.SqlParameter("@MemberKey", btnTalkSearchMember.Tag) _
                                                        , New SqlClient.SqlParameter("@SendDay", IIf(rsTalkShowDivTF.Checked, CDate(dtpTalkDate.fnGetStartDate).Day, 0)) _
                                                        , New SqlClient.SqlParameter("@SendDate", CDate(dtpTalkDate.fnGetStartDate).ToString("yyyyMM")) _
                                                        , New SqlClient.SqlParameter("@Keyword", txtTalkKeyword.Text) _
                                                        , New SqlClient.SqlParameter("@SendingViewTF", chkTalkSendingViewTF.Checked) _
                                                        )

            lvSmsTalkList.BeginUpdate()
            lvSmsTalkList.Items.Clear()

            statusTalk.fnClear()

            Dim bolReserve As Boolean = False
            Dim intReserve As Integer = 0
            Dim intSuccess As Integer = 0
            Dim intFail As Integer = 0
            Dim intSending As Integer = 0

            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows

                    ' Shares intWork and intWorkRate with the SMS loader, so the progress
                    ' reporting depends on how those counters are set before this runs.
                    intWork += 1
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(CInt(intWorkRate))

                    With lvSmsTalkList.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        If CDate(dr("SendDate")) > Now Then
                            bolReserve = True
                            .Text = "예약"
                        Else
                            bolReserve = False
                            If rsTalkShowDivTF.Checked Then
                                .Text = RcUserLib.fnFormatTime(CDate(dr("SendDate")))
                            Else
                                .Text = RcUserLib.fnFormatDateTime(CDate(dr("SendDate")), "dd일 HH:mm")
                            End If
                        End If
                        If dr("MemberKey").ToString = "-1" Then
                            .SubItems.Add(dr("MemberName").ToString & CUSTOM_NAME_NONMEMBER).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        Else
                            .SubItems.Add(fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName"))))
                        End If
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Phone").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        ' MsgType "1008" shows one label. "1009" splits by whether file1 holds an
                        ' attachment, giving a text label or an image label.
                        Select Case dr("MsgType").ToString
                            Case "1008"
                                .SubItems.Add("알림톡").ForeColor = Color.DodgerBlue
                            Case "1009"
                                If dr("file1").ToString.Length = 0 Then
                                    .SubItems.Add("친구톡-텍스트").ForeColor = Color.SteelBlue
                                Else
                                    .SubItems.Add("친구톡-이미지").ForeColor = Color.MediumSeaGreen
                                End If
                        End Select
                        ' The reserve and result rules match the SMS list: a future send time
                        ' counts as reserved, and otherwise Result decides sending, success or
                        ' failure.
                        If bolReserve Then
                            intReserve += 1
                            If CDate(dr("SendDate")).Year <> Now.Year = True _
                            Or CDate(dr("SendDate")).Month <> Now.Month = True Then
                                .SubItems.Add(CDate(dr("SendDate")).ToString("yyyy-MM-dd")).ForeColor = Color.DodgerBlue
                            Else
                                .SubItems.Add(CDate(dr("SendDate")).ToString("MM-dd HH:mm")).ForeColor = Color.DodgerBlue
                            End If
                        Else
                            Select Case dr("Result").ToString
                                Case "-1"
                                    intSending += 1
                                    .SubItems.Add("전송중").ForeColor = Color.DodgerBlue
                                Case "6", "06", "1000"
                                    intSuccess += 1
                                    .SubItems.Add("성공").ForeColor = Color.MediumSeaGreen
                                Case Else
                                    intFail += 1
                                    .SubItems.Add("실패").ForeColor = Color.OrangeRed
                            End Select
                        End If
                        .SubItems.Add(dr("Message").ToString)
                        .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Sender").ToString))
                        ' A TalkStatus of "resms" labels the row as resent by text message. Any
                        ' other value adds an empty cell so the column still exists.
                        Select Case dr("TalkStatus").ToString
                            Case "resms"
                                .SubItems.Add("문자재전송").ForeColor = Color.MediumSeaGreen
                            Case Else
                                .SubItems.Add("")
                        End Select
                    End With

                Next

            End If

            ' The totals here follow the same rule as the SMS panels: reserved, sending, success
            ' and fail together equal the searched row count.
            statusTalk.fnSetText1("검색 " & RcUserLib.fnFormatComma(dt.Rows.Count) & "건")
            statusTalk.fnSetText2("예약 " & RcUserLib.fnFormatComma(intReserve) & "건")
            statusTalk.fnSetText3("전송 " & RcUserLib.fnFormatComma(intSending) & "건")
            statusTalk.fnSetText4("성공 " & RcUserLib.fnFormatComma(intSuccess) & "건")
            statusTalk.fnSetText5("실패 " & RcUserLib.fnFormatComma(intFail) & "건")

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvSmsTalkList.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
