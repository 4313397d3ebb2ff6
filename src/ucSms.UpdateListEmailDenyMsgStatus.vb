' Each of the three methods loads one screen of the SMS control: the email send log, the opt-out
' (deny) member list, or the monthly message-count statistics. Each calls a stored procedure with
' the login user key and filter values read from the control's inputs, keeps the rows in the
' shared dt field, and rebuilds its ListView inside BeginUpdate/EndUpdate. While filling, each
' method advances the shared intWork counter and sends a percentage through
' BackgroundWorker1.ReportProgress. Errors go to FUNC_COMMON.fnErrorReport and are not rethrown,
' so a failed load can leave a partly filled list.
Imports System.Data.SqlClient
Partial Public Class ucSms
    Inherits RenriLia.uc00UserControl

    Private Sub UpdateList_Email()
        Try
            Cursor = Cursors.WaitCursor
            ' The email log is filtered by the date range from dtpEmailDate and the free-text
            ' keyword; dt is overwritten on every call, so it always holds the last list loaded by
            ' any of these methods.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_EMAIL_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlParameter("@StartDate", dtpEmailDate.fnGetStartDate),
                                           New SqlParameter("@EndDate", dtpEmailDate.fnGetEndDate),
                                           New SqlParameter("@SearchKeyword", txtEmailKeyword.Text))

            ' BeginUpdate suspends redrawing until the EndUpdate in Finally, which runs even when
            ' the query or a row throws.
            lvSmsEmailList.BeginUpdate()
            lvSmsEmailList.Items.Clear()

            ' These counters feed the read and failure totals in the status strip after the loop.
            Dim intReadCount As Integer = 0
            Dim intFailCount As Integer = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' intWork is only incremented here, never reset, so the ratio depends on its
                    ' value on entry; starting at 0 with 3 rows it gives 33.3, 66.7 and 100.
                    intWork += 1I
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    ' A report is sent on the last row, or when the floored rate differs from the
                    ' bar's current value. Both sides of Or are always evaluated.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    ' Every branch below adds the same number of subitems, so each row has date,
                    ' time, name, address, result, title, attachment, read mark, read time and
                    ' failure reason in fixed column order.
                    With lvSmsEmailList.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        ' The whole DataRow is kept on the item through RcCode so later handlers
                        ' can reach all columns, not only the visible ones.
                        .Tag = New RiverControl.RcCode("", dr)
                        .Text = RiverControl.RcUserLib.fnFormatDate(dr("SendDate"))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatTime(dr("SendDate")))
                        If dr("MemberKey").ToString = "-1" Then
                            ' Inside this branch MemberKey is -1, so the IIf always picks
                            ' LightGray and a non-member marker is appended to the name.
                            .SubItems.Add(dr("EmailUserName").ToString & VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        Else
                            ' For known members, an empty name shows a grey placeholder instead of
                            ' going through fnGetName.
                            If dr("EmailUserName").ToString.Length = 0 Then
                                .SubItems.Add("(모름)").ForeColor = Color.LightGray
                            Else
                                .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("EmailUserName")))
                            End If
                        End If

                        .SubItems.Add(dr("EmailAddr").ToString)
                        ' SuccessTF is used directly as a Boolean; each false row is counted as a
                        ' failure.
                        If dr("SuccessTF") Then
                            .SubItems.Add("성공").ForeColor = Color.FromArgb(0, 192, 0)
                        Else
                            intFailCount += 1I
                            .SubItems.Add("실패").ForeColor = Color.OrangeRed
                        End If
                        .SubItems.Add(dr("EmailTitle").ToString)
                        ' The attachment column only shows a green "@" when a file name is
                        ' present.
                        If dr("AttachFileName").ToString.Length > 0 Then
                            .SubItems.Add("@").ForeColor = Color.FromArgb(0, 192, 0)
                        Else
                            .SubItems.Add("")
                        End If
                        ' Both branches add two subitems so the read time and failure reason stay
                        ' in their columns.
                        If dr("ReadTF") Then
                            intReadCount += 1I
                            .SubItems.Add("읽음").ForeColor = Color.FromArgb(0, 192, 0)
                            .SubItems.Add(RiverControl.RcUserLib.fnFormatDateTime(dr("ReadDate"), "MM-dd HH:mm"))
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                            .SubItems.Add("")
                        End If

                        .SubItems.Add(dr("FailReason").ToString)
                    End With
                Next
            End If

            stSmsEmailList.fnClear()
            stSmsEmailList.fnSetText1("검색 " & RiverControl.RcUserLib.fnFormatComma(dt.Rows.Count) & "건")
            stSmsEmailList.fnSetText2("읽음 " & RiverControl.RcUserLib.fnFormatComma(intReadCount) & "건")
            stSmsEmailList.fnSetText3("실패 " & RiverControl.RcUserLib.fnFormatComma(intFailCount) & "건")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvSmsEmailList.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' This method loads members who opted out, using the menu permission flags and the secondary
    ''' login key to limit which members are returned.
    ''' </summary>
    Private Sub UpdateList_Deny()
        Try
            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_080DENY_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@SearchKeyword", txtDenyKeyword.Text.Replace("%", "")))

            lvDenyList.BeginUpdate()
            lvDenyList.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1I
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    ' The image index comes from Gender: 1 selects image 10, 0 selects image 9,
                    ' and any other value selects image 0.
                    With lvDenyList.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", dr)
                        .Text = dr("MemberNo").ToString
                        If dr("MemberName").ToString.Length > 0 Then
                            ' A MemberKey of -1 draws the name grey; other keys draw it black.
                            .SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        Else
                            ' An empty name still adds a placeholder subitem so the following
                            ' columns do not shift left.
                            If dr("MemberName").ToString.Length = 0 Then
                                .SubItems.Add("(모름)").ForeColor = Color.LightGray
                            End If
                        End If

                        .SubItems.Add(dr("CallName").ToString)
                        .SubItems.Add(dr("NickName").ToString)
                        ' GroupBackColor is stored as an integer ARGB value and used as the group
                        ' cell's background.
                        .SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))

                        ' The same Gender values drive the text column: 1 and 0 get their own
                        ' labels and colours, anything else shows the unknown label in silver.
                        Select Case CInt(dr("Gender"))
                            Case 1 : .SubItems.Add("남").ForeColor = Color.DodgerBlue
                            Case 0 : .SubItems.Add("여").ForeColor = Color.OrangeRed
                            Case Else : .SubItems.Add("모름").ForeColor = Color.Silver
                        End Select
                        ' Mobile numbers are formatted, with masking controlled by the menu
                        ' setting.
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                        .SubItems.Add(dr("SmsMessage").ToString)
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatDateTime(dr("SendDate"), "yyyy-MM-dd HH:mm"))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatDateTime(dr("DenyDate"), "yyyy-MM-dd HH:mm"))
                    End With
                Next
            End If
            slDeny.fnClear()
            slDeny.fnSetText1("검색 " & RiverControl.RcUserLib.fnFormatComma(dt.Rows.Count) & "건")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvDenyList.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' This method loads per-day message counts for the year and month of the picker's start date,
    ''' limited to the selected sender.
    ''' </summary>
    Private Sub UpdateList_MsgStatus()
        Try
            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_MESSAGESTATUS_SELECT", New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@RegYear", CDate(dtpMsgStatusDate.fnGetStartDate).Year),
                                            New SqlParameter("@RegMonth", CDate(dtpMsgStatusDate.fnGetStartDate).Month),
                                            New SqlParameter("@SenderKey", cboMsgStatusSender.fnGetSelectedKey))

            lvSmsMsgStatus.BeginUpdate()
            lvSmsMsgStatus.Items.Clear()

            ' BeginInit batches the chart changes until the EndInit in Finally. All six series are
            ' emptied first so points from a previous month do not remain.
            chartMessage.BeginInit()
            chartMessage.Series("Series1").Points.Clear()
            chartMessage.Series("Series2").Points.Clear()
            chartMessage.Series("Series3").Points.Clear()
            chartMessage.Series("Series4").Points.Clear()
            chartMessage.Series("Series5").Points.Clear()
            chartMessage.Series("Series6").Points.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1I
                    intWorkRate = (intWork / dt.Rows.Count) * 100
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    With lvSmsMsgStatus.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", dr)
                        ' TimeHour is used as the day number, both as the row label with a day
                        ' suffix and as the chart's X value.
                        .Text = dr("TimeHour") & "일"

                        ' Zero counts show a plain silver "0"; non-zero counts are
                        ' comma-formatted, with the SMS, LMS and MMS kinds in green and the three
                        ' Talk kinds in steel blue.
                        If dr("SmsCount") = 0 Then .SubItems.Add("0").ForeColor = Color.Silver Else .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("SmsCount"))).ForeColor = Color.MediumSeaGreen
                        If dr("LmsCount") = 0 Then .SubItems.Add("0").ForeColor = Color.Silver Else .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("LmsCount"))).ForeColor = Color.MediumSeaGreen
                        If dr("MmsCount") = 0 Then .SubItems.Add("0").ForeColor = Color.Silver Else .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("MmsCount"))).ForeColor = Color.MediumSeaGreen
                        If dr("TalkCount") = 0 Then .SubItems.Add("0").ForeColor = Color.Silver Else .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("TalkCount"))).ForeColor = Color.SteelBlue
                        If dr("TalkFCount") = 0 Then .SubItems.Add("0").ForeColor = Color.Silver Else .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("TalkFCount"))).ForeColor = Color.SteelBlue
                        If dr("TalkImgCount") = 0 Then .SubItems.Add("0").ForeColor = Color.Silver Else .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("TalkImgCount"))).ForeColor = Color.SteelBlue

                        ' The total is the sum of the six counts for the day; counts of 3, 1, 0,
                        ' 2, 0 and 0 give 6, shown in orange-red.
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatComma(dr("SmsCount") + dr("LmsCount") + dr("MmsCount") + dr("TalkCount") + dr("TalkFCount") + dr("TalkImgCount"))).ForeColor = Color.OrangeRed

                        ' Series1 to Series6 follow the same order as the six count columns, one
                        ' point per day for each kind.
                        chartMessage.Series("Series1").Points.AddXY(CInt(dr("TimeHour")), CInt(dr("SmsCount")))
                        chartMessage.Series("Series2").Points.AddXY(CInt(dr("TimeHour")), CInt(dr("LmsCount")))
                        chartMessage.Series("Series3").Points.AddXY(CInt(dr("TimeHour")), CInt(dr("MmsCount")))
                        chartMessage.Series("Series4").Points.AddXY(CInt(dr("TimeHour")), CInt(dr("TalkCount")))
                        chartMessage.Series("Series5").Points.AddXY(CInt(dr("TimeHour")), CInt(dr("TalkFCount")))
                        chartMessage.Series("Series6").Points.AddXY(CInt(dr("TimeHour")), CInt(dr("TalkImgCount")))
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvSmsMsgStatus.EndUpdate()
            chartMessage.EndInit()
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
