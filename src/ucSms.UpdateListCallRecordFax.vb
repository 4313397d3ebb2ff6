' Fills three list views of a user control from three sources: call history and fax history come
' from stored procedures, and recordings come from .wav files in a folder named for the day. Each
' UpdateList method shows the wait cursor, rebuilds its list view between BeginUpdate and
' EndUpdate, counts rows by category into its status strip, and sends any exception to
' FUNC_COMMON.fnErrorReport. Progress flows through the shared intWork and intWorkRate fields into
' BackgroundWorker1.ReportProgress and is checked against ProgressBar1. UpdateList_MemberMatch
' loads dtMember, which UpdateList_Record reads when member matching is ticked, so that load has
' to run first. The private functions turn recording file names and lengths into times.
Imports System.ComponentModel

Partial Public Class ucSms
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' 현재 검색조건에 따른 리스트 출력
    ''' </summary>
    Private Sub UpdateList_Call()
        ' Asks for the logged-in user's calls in the picker's date range, filtered by handler name
        ' and keyword. It then rebuilds lvSmsCallList and merges rows that belong to one call into
        ' a single item.
        Try

            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                            "CS_MEMBER_CALL_SELECT",
                                            {
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@StartDate", dtpCallDate.fnGetStartDate),
                                                New SqlClient.SqlParameter("@EndDate", dtpCallDate.fnGetEndDate),
                                                New SqlClient.SqlParameter("@RcvUserName", RiverControl.RcCode.fnGetComboTextValue(cboRcvUserName)),
                                                New SqlClient.SqlParameter("@Keyword", txtCallKeyword.Text.Replace("%", ""))
                                            })

            ' Every later read in the loop uses SmsRcvTF. If the result set has no SmsTF column,
            ' Columns returns Nothing, this line throws, and the Catch reports the error.
            dt.Columns("SmsTF").ColumnName = "SmsRcvTF"

            lvSmsCallList.BeginUpdate()
            lvSmsCallList.Items.Clear()

            statusCall.fnClear()

            ' 상태표시용

            Dim strCallTimeReceive As String = ""
            Dim strCallTimeSend As String = ""
            ' These two keys hold the previous row's key and the same key one second earlier. They
            ' start empty, and a real key always contains "_", so the first row is always shown.
            Dim strCallTimeMissSend As String = ""

            Dim intReceive As Integer = 0
            Dim intSend As Integer = 0
            Dim intSms As Integer = 0
            Dim intMiss As Integer = 0

            ' 리스트 순회

            If dt.Rows.Count > 0 Then

                Dim lvItem As ListViewItem


                For Each dr As DataRow In dt.Rows

                    ' intWork is not reset in this method. The rate reaches 100 on the last row
                    ' only if intWork starts at zero.
                    intWork += 1

                    intWorkRate = CSng(intWork / dt.Rows.Count * 100)

                    ' Progress is reported on the last row, or when the whole percent differs from
                    ' the bar. This avoids one report per row: with 400 rows, the percent moves by
                    ' 0.25 per row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then

                        BackgroundWorker1.ReportProgress(intWorkRate)

                    End If

                    ' 그룹핑

                    strCallTimeReceive = CDate(dr("RegDate")).ToString("yyyyMMddHHmmss") & "_" & dr("PhoneNumber").ToString & "_" & dr("ReceiveTF").ToString

                    '서로 다른 묶음이거나 문자묶음일때 실행
                    If (strCallTimeSend <> strCallTimeReceive And strCallTimeMissSend <> strCallTimeReceive) Or dr("CallEtcMemo").ToString.Length > 0 Then

                        ' Reached when the row's key matches neither remembered key, or when the
                        ' row carries a memo. A row with a memo is always shown, even if it
                        ' repeats the previous call.
                        lvItem = lvSmsCallList.Items.Add("", 0)
                        lvItem.UseItemStyleForSubItems = False

                        ' The whole DataRow goes into the Tag so that handlers elsewhere can read
                        ' any column of the chosen item.
                        lvItem.Tag = New RiverControl.RcCode("", dr)

                        ' 수발신여부

                        If dr("SmsRcvTF") Then

                            ' SmsRcvTF is checked before ReceiveTF, so a text message counts as 문자
                            ' even when its receive flag is set. Each shown row adds to exactly
                            ' one of these three counters.
                            lvItem.Text = "문자"
                            lvItem.ForeColor = Color.MediumSeaGreen

                            intSms += 1

                        ElseIf dr("ReceiveTF") Then

                            lvItem.Text = "수신"
                            lvItem.ForeColor = Color.OrangeRed

                            intReceive += 1

                        Else

                            lvItem.Text = "발신"
                            lvItem.ForeColor = Color.DodgerBlue

                            intSend += 1

                        End If

                        ' 수신번호

                        lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("RcvTelNumber").ToString))

                        ' 수신일

                        lvItem.SubItems.Add(CDate(dr("RegDate")).ToString("MM월 dd일"))

                        ' 수신시간

                        lvItem.SubItems.Add(CDate(dr("RegDate")).ToString("HH시 mm분"))

                        ' 발신번호

                        lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("PhoneNumber").ToString))

                        ' 이름

                        If CInt(dr("MemberKey")) > 0 Then

                            If dr("MemberName").ToString.Length > 0 Then

                                lvItem.SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)

                            ElseIf dr("MemberName").ToString.Length = 0 Then

                                ' If the member exists but has no name, a grey placeholder keeps
                                ' the name column filled.
                                lvItem.SubItems.Add("(모름)").ForeColor = Color.LightGray

                            End If

                            ' 등급

                            lvItem.SubItems.Add(dr("NickName").ToString)

                            ' 그룹

                            lvItem.SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))

                        ElseIf CInt(dr("BlackKey")) > 0 Then

                            ' The blacklist branch and the unknown-caller branch pad with blanks.
                            ' This gives each row the same three columns (name, grade, group) that
                            ' the member branch adds, so the later columns stay aligned.
                            lvItem.SubItems.Add("블랙리스트", Color.OrangeRed, Color.Black, lvItem.Font)
                            lvItem.SubItems.Add("")
                            lvItem.SubItems.Add("")

                        Else

                            lvItem.SubItems.Add("")
                            lvItem.SubItems.Add("")
                            lvItem.SubItems.Add("")

                        End If

                        ' 수신콜백 여부

                        If dr("CallReqTF") Then

                            ' A circle marks a call whose callback flag is set. Otherwise an empty
                            ' cell keeps the column count fixed.
                            lvItem.SubItems.Add("○").ForeColor = Color.MediumSeaGreen

                        Else

                            lvItem.SubItems.Add("")

                        End If

                        ' 스팸 여부

                        If dr("CallSpamTF") Then

                            lvItem.SubItems.Add("스팸").ForeColor = Color.OrangeRed

                        Else

                            lvItem.SubItems.Add("")

                        End If

                        ' 담당자 

                        lvItem.SubItems.Add(dr("RcvUserName").ToString)

                        ' 기타사항

                        lvItem.SubItems.Add(dr("CallEtcMemo").ToString)

                        ' 통화시간

                        If dr("MissTF") Then

                            ' Missed calls are also counted as received or sent above, so intMiss
                            ' overlaps those totals.
                            lvItem.SubItems.Add("부재").ForeColor = Color.OrangeRed
                            intMiss += 1

                        Else

                            ' CallTimeMinute is read as seconds. For example, 45 shows as "45초".
                            If CInt(dr("CallTimeMinute")) < 60 Then

                                lvItem.SubItems.Add(dr("CallTimeMinute").ToString & "초")

                            Else

                                ' CInt rounds half to even. So 89 seconds (1.48) gives "1분", 90
                                ' seconds (1.5) gives "2분", and 150 seconds (2.5) also gives "2분".
                                lvItem.SubItems.Add(CInt(dr("CallTimeMinute") / 60) & "분")

                            End If

                        End If

                        ' mvno( 모바일앱에서건것인지 )

                        If dr("MobileTF") Then

                            ' MobileTF separates calls placed from the mobile app from calls
                            ' placed on the PC.
                            lvItem.SubItems.Add("APP")

                        Else

                            lvItem.SubItems.Add("PC")

                        End If

                    End If

                    ' Both keys are updated after every row, including skipped ones, so a run of
                    ' rows one second apart merges into its first row. For example, rows at :05,
                    ' :04 and :03 with the same phone and direction show only the :05 row.
                    strCallTimeSend = CDate(dr("RegDate")).ToString("yyyyMMddHHmmss") & "_" & dr("PhoneNumber").ToString & "_" & dr("ReceiveTF").ToString
                    strCallTimeMissSend = CDate(dr("RegDate")).AddSeconds(-1).ToString("yyyyMMddHHmmss") & "_" & dr("PhoneNumber").ToString & "_" & dr("ReceiveTF").ToString

                Next

            End If

            ' 상태표시 업데이트

            statusCall.fnSetText1("검색 " & RiverControl.RcUserLib.fnFormatComma(dt.Rows.Count) & "건")
            ' The search total is dt.Rows.Count and includes merged-away rows, so the category
            ' counts can add up to less than it.
            statusCall.fnSetText2("수신 " & RiverControl.RcUserLib.fnFormatComma(intReceive) & "건")
            statusCall.fnSetText3("발신 " & RiverControl.RcUserLib.fnFormatComma(intSend) & "건")
            statusCall.fnSetText4("부재 " & RiverControl.RcUserLib.fnFormatComma(intMiss) & "건")
            statusCall.fnSetText5("문자 " & RiverControl.RcUserLib.fnFormatComma(intSms) & "건")

        Catch exp As Exception

            FUNC_COMMON.fnErrorReport(Me.Text, exp)

        Finally

            ' Runs on both success and error, so the list repaints and the cursor returns to
            ' normal.
            lvSmsCallList.EndUpdate()

            Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' 내선번호로 회원 매칭 여부
    ''' </summary>
    Private Sub UpdateList_MemberMatch()
        ' Replaces dtMember with the user's member list. UpdateList_Record matches recording phone
        ' numbers against this list's Mobile1 and TelNum columns.
        Try

            Cursor = Cursors.WaitCursor

            dtMember = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                            "CS_MEMBER_SELECT_LIST_FAST",
                                            {
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                            })

        Catch exp As Exception

            ' A failed load is only reported. dtMember then keeps whatever it held before.
            FUNC_COMMON.fnErrorReport(Me.Text, exp)

        Finally

            Cursor = Cursors.Default

        End Try
    End Sub

    ''' <summary>
    ''' 현재 검색조건에 따른 리스트 출력
    ''' </summary>
    Private Sub UpdateList_Record()
        ' Builds an in-memory table from the .wav files for the selected day. It can attach member
        ' details, then filters and sorts the table into lvRecordOn.
        Try

            Cursor = Cursors.WaitCursor

            Dim dtRecord As DataTable

            ' Only the picker's start date chooses the folder, so one run reads a single day even
            ' if the range covers several days.
            Dim strDate As String = CDate(dtpRecordDate.fnGetStartDate).ToString("yyyyMMdd")

            ' Trailing slashes and backslashes are trimmed so that the day folder is joined with
            ' exactly one backslash.
            Dim strPath As String = VARS_CID.VAR_RECORD_PATH.TrimEnd("/").TrimEnd("\") & "\" & strDate

            If Not IO.Directory.Exists(strPath) Then

                ' Exits before the status strip is touched, so statusRecord keeps the previous
                ' counts when the day has no folder.
                lvRecordOn.Items.Clear()
                Exit Sub

            End If

            Dim strSplitName As String()

            dtRecord = New DataTable

            dtRecord.Columns.Add("RcvDiv") ' i = 수신 | o = 발신
            dtRecord.Columns.Add("PhoneNumber") ' 특정번호
            ' Only StartDate is typed as DateTime, so the sort by StartDate below is
            ' chronological. The other columns hold strings.
            dtRecord.Columns.Add("StartDate", GetType(DateTime))
            dtRecord.Columns.Add("EndDate")
            dtRecord.Columns.Add("RcvNumber") ' 대표번호
            dtRecord.Columns.Add("MemberKey")
            dtRecord.Columns.Add("MemberNo")
            dtRecord.Columns.Add("MemberName")
            dtRecord.Columns.Add("NickName")
            dtRecord.Columns.Add("Mobile1")
            dtRecord.Columns.Add("RecordTime")
            dtRecord.Columns.Add("FileName")

            For Each fl As String In IO.Directory.GetFiles(strPath)

                If IO.Path.GetExtension(fl).ToLower.Equals(".wav") Then

                    ' The name splits on "-" into the main number, the direction code, and a part
                    ' that holds the other number and a yyyyMMddHHmmss start time joined by "_". A
                    ' name with fewer parts throws IndexOutOfRange, and the Catch ends the whole
                    ' load.
                    strSplitName = IO.Path.GetFileNameWithoutExtension(fl).Split("-")

                    Dim dr As DataRow = dtRecord.NewRow

                    dr("RcvNumber") = strSplitName(0)
                    dr("RcvDiv") = strSplitName(1)
                    dr("PhoneNumber") = strSplitName(2).Split("_")(0)
                    dr("StartDate") = getWavDatetime(strSplitName(2).Split("_")(1))
                    ' The file's last write time is used as the end of the call. The difference
                    ' from the start time in the name gives the length in seconds.
                    dr("EndDate") = IO.File.GetLastWriteTime(fl)
                    dr("RecordTime") = DateDiff(DateInterval.Second, dr("StartDate"), dr("EndDate"))
                    dr("FileName") = fl

                    If chkMemberMatchTF.Checked Then

                        Dim drsSub As DataRow()
                        ' Apostrophes are doubled so the number stays a valid string literal in
                        ' the DataTable filter expression.
                        drsSub = dtMember.Select("Mobile1 = '" & dr("PhoneNumber").ToString.Replace("'", "''") & "' OR TelNum = '" & dr("PhoneNumber").ToString.Replace("'", "''") & "'")

                        ' If several members share the number, the last match overwrites the
                        ' earlier ones. With no match, the member columns stay DBNull.
                        For Each drChild In drsSub

                            dr("MemberKey") = drChild("MemberKey")
                            dr("MemberNo") = drChild("MemberNo")
                            dr("MemberName") = drChild("MemberName")
                            dr("NickName") = drChild("NickName")
                            dr("Mobile1") = drChild("Mobile1")

                        Next

                    End If

                    dtRecord.Rows.Add(dr)

                End If

            Next

            lvRecordOn.BeginUpdate()
            lvRecordOn.Items.Clear()

            statusRecord.fnClear()

            Dim intReceive As Integer = 0
            Dim intSend As Integer = 0

            Dim strFilter As String = ""

            ' A selected key of 0 means all directions, so no direction clause is added.
            If cboRecordRcvDiv.fnGetSelectedKey <> 0 Then

                strFilter &= "RcvDiv = '" & cboRecordRcvDiv.fnGetSelectedCode & "' "

            End If

            If txtRecordSearchKeyword.Text.Length > 0 Then

                If strFilter.Length > 0 Then

                    strFilter &= "AND "

                End If

                ' The keyword searches both the number and the member name. A row with no matched
                ' member has a DBNull MemberName, so it can match only by number.
                strFilter &= "(PhoneNumber LIKE '%" & txtRecordSearchKeyword.Text.Replace("'", "''") & "%' OR MemberName LIKE '%" & txtRecordSearchKeyword.Text.Replace("'", "''") & "%') "

            End If
            If dtRecord.Rows.Count > 0 Then

                Dim lvItem As ListViewItem
                Dim drs() As DataRow

                ' 필터링

                drs = dtRecord.Select(strFilter, "StartDate")

                ' 리스트 순회

                For Each dr As DataRow In drs

                    ' The denominator is the unfiltered row count. When the filter drops rows, the
                    ' rate stops below 100 and the last-row condition never fires.
                    intWork += 1

                    intWorkRate = CSng(intWork / dtRecord.Rows.Count * 100)

                    If intWork = dtRecord.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then

                        BackgroundWorker1.ReportProgress(intWorkRate)

                    End If

                    ' 개체 생성

                    lvItem = lvRecordOn.Items.Add("", 0)
                    ' Turning off the item style lets each subitem keep its own colour.
                    lvItem.UseItemStyleForSubItems = False

                    lvItem.Tag = New RiverControl.RcCode("", dr)

                    ' 수발신여부

                    If dr("RcvDiv") = "I" Then

                        ' Any RcvDiv other than "I" is shown and counted as 발신.
                        lvItem.Text = "수신"
                        lvItem.ForeColor = Color.OrangeRed

                        intReceive += 1

                    Else

                        lvItem.Text = "발신"
                        lvItem.ForeColor = Color.DodgerBlue

                        intSend += 1

                    End If

                    ' 번호

                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("PhoneNumber").ToString))

                    ' 시작시간

                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatDateTime(dr("StartDate"), "HH:mm:ss"))

                    ' 끝난시간

                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatDateTime(dr("EndDate"), "HH:mm:ss"))

                    ' 대표번호

                    lvItem.SubItems.Add(dr("RcvNumber").ToString)

                    ' 회원번호

                    lvItem.SubItems.Add(dr("MemberNo").ToString)

                    ' 이름

                    lvItem.SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName")))

                    ' 회원별칭

                    lvItem.SubItems.Add(dr("NickName").ToString)

                    ' 녹음시간

                    lvItem.SubItems.Add(getHourMinuteSecond(dr("RecordTime")))

                Next

            End If

            ' 상태표시 업데이트

            statusRecord.fnSetText1("검색 " & RiverControl.RcUserLib.fnFormatComma(dtRecord.Rows.Count) & "건")
            ' The search total counts every .wav file in the folder, not just the rows that passed
            ' the filter.
            statusRecord.fnSetText2("수신 " & RiverControl.RcUserLib.fnFormatComma(intReceive) & "건")
            statusRecord.fnSetText3("발신 " & RiverControl.RcUserLib.fnFormatComma(intSend) & "건")

        Catch exp As Exception

            FUNC_COMMON.fnErrorReport(Me.Text, exp)

        Finally

            lvRecordOn.EndUpdate()

            Cursor = Cursors.Default

        End Try
    End Sub
    ''' <summary>
    ''' Estimates a length from file size alone, using the fixed factors shown. For example,
    ''' 1,054,000 bytes gives (1,250,992.6 − 210,000) / 1054 ≈ 987.65, stored as 988. That is at
    ''' most 1000, so the result is 988 × (0.61 + 9.88 × 0.0015) ≈ 617.
    ''' </summary>
    Private Function getWavDuration(strFileName As String) As Long

        Dim fiWav As New IO.FileInfo(strFileName)
        Dim intFileSize = fiWav.Length
        Dim intResult As Long = (intFileSize * 1.1869 - (intFileSize / 1054 * 210)) / 1054

        If intResult > 1000 Then

            intResult = intResult * (0.61 + (intResult / 100 * 0.0005))

        Else

            intResult = intResult * (0.61 + (intResult / 100 * 0.0015))

        End If

        Return intResult

    End Function

    ''' <summary>
    ''' Expects at least 14 characters in yyyyMMddHHmmss order. Each substring becomes a Date
    ''' constructor argument through implicit conversion, and a shorter string throws from
    ''' Substring.
    ''' </summary>
    Private Function getWavDatetime(strDate As String) As DateTime

        Return New Date(strDate.Substring(0, 4), strDate.Substring(4, 2), strDate.Substring(6, 2), strDate.Substring(8, 2), strDate.Substring(10, 2), strDate.Substring(12, 2))

    End Function
    ''' <summary>
    ''' Splits a count of seconds with integer division. For example, 3725 gives 62 minutes and 5
    ''' seconds, then 1 hour and 2 minutes, so the result is "01:02:05". Hours above 99 print with
    ''' more digits.
    ''' </summary>
    Private Function getHourMinuteSecond(intSecond As Integer) As String

        Dim Hour As Integer = 0
        Dim Minute As Integer = 0
        Dim Second As Integer = intSecond

        Minute = Second \ 60
        Hour = Minute \ 60

        Second = Second Mod 60
        Minute = Minute Mod 60

        Return (String.Format("{0,2:00}:{1,2:00}:{2,2:00}", Hour, Minute, Second))

    End Function



    ''' <summary>
    ''' FAX 리스트 업데이트
    ''' </summary>
    Private Sub UpdateList_Fax()
        ' Asks the message server for the user's faxes in the picker's date range and rebuilds
        ' lvSmsFaxList, showing either each fax's state or its result.
        Try

            Cursor = Cursors.WaitCursor

            ' The logged-in user key is sent as both CompanyKey and UserIdx. The keyword is sent
            ' exactly as typed.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MSG,
                                            "CO_SMS_FAX..USP_Fax_SELECT_FOR_List",
                                            {
                                                New SqlClient.SqlParameter("@ProgramCode", "RenriLia"),
                                                New SqlClient.SqlParameter("@CompanyKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@UserIdx", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@StartDate", dtpFaxFade.fnGetStartDate),
                                                New SqlClient.SqlParameter("@EndDate", dtpFaxFade.fnGetEndDate),
                                                New SqlClient.SqlParameter("@Keyword", txtFaxKeyword.Text)
                                            })

            lvSmsFaxList.BeginUpdate()
            lvSmsFaxList.Items.Clear()

            statusFax.fnClear()

            ' 상태표시용

            Dim intSuccess As Integer = 0
            Dim intError As Integer = 0
            Dim intWait As Integer = 0

            ' 리스트 순회

            If dt.Rows.Count > 0 Then

                Dim lvItem As ListViewItem

                For Each dr As DataRow In dt.Rows

                    intWork += 1

                    intWorkRate = CSng(intWork / dt.Rows.Count * 100)

                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then

                        BackgroundWorker1.ReportProgress(intWorkRate)

                    End If

                    ' 개체 생성

                    lvItem = lvSmsFaxList.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False

                    lvItem.Tag = New RiverControl.RcCode("", dr)

                    ' 발송일

                    If CDate(dr("SendDate")) > Now() Then

                        ' A send date later than now marks the fax as booked in place of the date.
                        ' The time still shows in the next column.
                        lvItem.Text = "예약"

                    Else

                        lvItem.Text = RiverControl.RcUserLib.fnFormatDate(dr("SendDate"))

                    End If

                    ' 발송시간

                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatTime(dr("SendDate")))

                    ' 이름

                    lvItem.SubItems.Add(FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName"))).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)

                    ' 팩스번호 

                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("Fax").ToString))

                    ' 내용 

                    lvItem.SubItems.Add(dr("FaxTitle").ToString)

                    ' 성공여부 

                    Dim strTranSuccess As String = dr("Rlst").ToString.Trim

                    ' For a Rlst of "-" or "0", the state text and its colour are shown, and the fax
                    ' counts as waiting. Any other result shows the result text and colour. Both
                    ' colours are stored as ARGB integers.
                    If strTranSuccess = "-" OrElse strTranSuccess = "0" Then

                        intWait += 1
                        ' Color.FromArgb needs an integer. A DBNull colour value here throws, and
                        ' the Catch ends the list build.
                        lvItem.SubItems.Add(dr("StateText").ToString).ForeColor = Color.FromArgb(dr("StatusColor"))

                    Else

                        lvItem.SubItems.Add(dr("ResultText").ToString).ForeColor = Color.FromArgb(dr("ColorNumber"))

                    End If

                    ' 파일명

                    lvItem.SubItems.Add(dr("FileNameReal").ToString)

                    ' 콜백번호

                    lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("CallBack").ToString))

                Next

            End If

            ' 상태표시 업데이트

            statusFax.fnSetText1("검색 " & RiverControl.RcUserLib.fnFormatComma(dt.Rows.Count) & "건")
            statusFax.fnSetText2("성공 " & RiverControl.RcUserLib.fnFormatComma(intSuccess) & "건")
            statusFax.fnSetText3("실패 " & RiverControl.RcUserLib.fnFormatComma(intError) & "건")
            ' The waiting count comes from the "-" or "0" results counted in the loop.
            statusFax.fnSetText4("대기 " & RiverControl.RcUserLib.fnFormatComma(intWait) & "건")

        Catch exp As Exception

            FUNC_COMMON.fnErrorReport(Me.Text, exp)

        Finally

            ' Ends the list update and resets the cursor whether the load succeeded or failed.
            lvSmsFaxList.EndUpdate()

            Cursor = Cursors.Default

        End Try
    End Sub

End Class
