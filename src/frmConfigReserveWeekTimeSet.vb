''' <summary>
''' Dialog that lets the logged-in user choose, for each weekday, which hours of the day are open
''' for reservations, and then saves those choices. Load fills the day combo and reads the user's
''' seven hour strings from the database with update_info. It then calls sbWeekChange to show the
''' selected day's hours as 24 hour checkboxes. Ticking a box rebuilds that day's string in memory,
''' and changing the day redraws the boxes from the stored string. OK checks that each day flagged
''' by the constructor has at least one hour, then writes all seven strings back in one
''' stored-procedure call, while FORM_LOAD_COMPLETE_TF keeps the handlers from reacting to changes
''' the code makes itself.
''' </summary>
Public Class frmConfigReserveWeekTimeSet

    ''' <summary>
    ''' One flag per weekday, set only by the constructor; a True flag means btnOk_Click refuses to
    ''' save while that day's hour string is empty.
    ''' </summary>
    Private blnSunTF As Boolean = False
    Private blnMonTF As Boolean = False
    Private blnTueTF As Boolean = False
    Private blnWedTF As Boolean = False
    Private blnThuTF As Boolean = False
    Private blnFriTF As Boolean = False
    Private blnSatTF As Boolean = False

    ''' <summary>
    ''' Hour lists per day, written as hour numbers each followed by a semicolon, e.g. "9;10;14;"
    ''' when the boxes for 9, 10 and 14 are ticked. An empty string means no hours. update_info
    ''' loads them, the checkbox handler edits them and btnOk_Click saves them.
    ''' </summary>
    Private strReserveTimeSun As String = ""
    Private strReserveTimeMon As String = ""
    Private strReserveTimeTue As String = ""
    Private strReserveTimeWed As String = ""
    Private strReserveTimeThu As String = ""
    Private strReserveTimeFri As String = ""
    Private strReserveTimeSat As String = ""

    ''' <summary>
    ''' Gate for the event handlers. It stays False until Load has read the data, and sbWeekChange
    ''' sets it False again while it redraws the checkboxes.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' Takes the seven required-day flags in Sunday-to-Saturday order and keeps them for the check
    ''' in btnOk_Click.
    ''' </summary>
    Public Sub New(ByVal SunTF As Boolean,
                   ByVal MonTF As Boolean,
                   ByVal TueTF As Boolean,
                   ByVal WedTF As Boolean,
                   ByVal ThuTF As Boolean,
                   ByVal FriTF As Boolean,
                   ByVal SatTF As Boolean)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        blnSunTF = SunTF
        blnMonTF = MonTF
        blnTueTF = TueTF
        blnWedTF = WedTF
        blnThuTF = ThuTF
        blnFriTF = FriTF
        blnSatTF = SatTF

    End Sub
    Private Sub frmConfigReserveWeekTimeSet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Each item pairs the weekday's name with a key from 0 for Sunday to 6 for Saturday;
        ' fnGetSelectedKey returns these same keys to pick the day field in sbWeekChange and in
        ' the checkbox handler.
        cboWeek.Items.Add(New RiverControl.RcCode("일요일", 0))
        cboWeek.Items.Add(New RiverControl.RcCode("월요일", 1))
        cboWeek.Items.Add(New RiverControl.RcCode("화요일", 2))
        cboWeek.Items.Add(New RiverControl.RcCode("수요일", 3))
        cboWeek.Items.Add(New RiverControl.RcCode("목요일", 4))
        cboWeek.Items.Add(New RiverControl.RcCode("금요일", 5))
        cboWeek.Items.Add(New RiverControl.RcCode("토요일", 6))
        ' Setting the index raises SelectedIndexChanged, but the handler ignores it because the
        ' flag is still False and the day strings are not loaded yet.
        cboWeek.SelectedIndex = 0
        update_info()

        ' Only after the data is loaded may the handlers run; sbWeekChange is then called directly
        ' to draw the first day's hours, because the earlier selection event was skipped.
        FORM_LOAD_COMPLETE_TF = True

        sbWeekChange()
    End Sub
    ''' <summary>
    ''' Reads the user's saved hour strings into the seven fields. With no rows the fields keep
    ''' their empty values, and with several rows the last row's values remain. A database null
    ''' turns into an empty string through ToString. On an error the fault is reported, and fields
    ''' not yet reached keep their previous values.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_WEEKTIME_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))


            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    strReserveTimeSun = dr("ReserveTimeSun").ToString
                    strReserveTimeMon = dr("ReserveTimeMon").ToString
                    strReserveTimeTue = dr("ReserveTimeTue").ToString
                    strReserveTimeWed = dr("ReserveTimeWed").ToString
                    strReserveTimeThu = dr("ReserveTimeThu").ToString
                    strReserveTimeFri = dr("ReserveTimeFri").ToString
                    strReserveTimeSat = dr("ReserveTimeSat").ToString
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Checks the required days in order from Sunday to Saturday and stops at the first one whose
    ''' string is empty. It shows a message and sets the combo's key to that day's number. Days not
    ''' flagged as required pass with no hours and are saved empty.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If blnSunTF = True AndAlso strReserveTimeSun.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("일요일 시간이 설정되지 않았습니다.", MsgBoxStyle.Exclamation)
            cboWeek.fnSetKey("") = 0
            Exit Sub
        End If

        If blnMonTF = True AndAlso strReserveTimeMon.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("월요일 시간이 설정되지 않았습니다.", MsgBoxStyle.Exclamation)
            cboWeek.fnSetKey("") = 1
            Exit Sub
        End If

        If blnTueTF = True AndAlso strReserveTimeTue.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("화요일 시간이 설정되지 않았습니다.", MsgBoxStyle.Exclamation)
            cboWeek.fnSetKey("") = 2
            Exit Sub
        End If

        If blnWedTF = True AndAlso strReserveTimeWed.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("수요일 시간이 설정되지 않았습니다.", MsgBoxStyle.Exclamation)
            cboWeek.fnSetKey("") = 3
            Exit Sub
        End If

        If blnThuTF = True AndAlso strReserveTimeThu.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("목요일 시간이 설정되지 않았습니다.", MsgBoxStyle.Exclamation)
            cboWeek.fnSetKey("") = 4
            Exit Sub
        End If

        If blnFriTF = True AndAlso strReserveTimeFri.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("금요일 시간이 설정되지 않았습니다.", MsgBoxStyle.Exclamation)
            cboWeek.fnSetKey("") = 5
            Exit Sub
        End If

        If blnSatTF = True AndAlso strReserveTimeSat.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("토요일 시간이 설정되지 않았습니다.", MsgBoxStyle.Exclamation)
            cboWeek.fnSetKey("") = 6
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intResult As Integer

            ' All seven strings go to the database in one call, empty ones included. The scalar
            ' result is treated as a count, so any value above zero counts as saved, and zero or
            ' less gives the general error message.
            intResult = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVE_WEEKTIME_UPDATE",
                                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                   New SqlClient.SqlParameter("@ReserveTimeSun", strReserveTimeSun),
                                                   New SqlClient.SqlParameter("@ReserveTimeMon", strReserveTimeMon),
                                                   New SqlClient.SqlParameter("@ReserveTimeTue", strReserveTimeTue),
                                                   New SqlClient.SqlParameter("@ReserveTimeWed", strReserveTimeWed),
                                                   New SqlClient.SqlParameter("@ReserveTimeThu", strReserveTimeThu),
                                                   New SqlClient.SqlParameter("@ReserveTimeFri", strReserveTimeFri),
                                                   New SqlClient.SqlParameter("@ReserveTimeSat", strReserveTimeSat))

            If intResult > 0 Then
                ' 작업로그
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 예약 시간 설정")

                FUNC_MSGBOX.ShowMsg("예약 가능한 시간이 변경되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult closes the form when it is shown as a dialog and tells the
                ' caller the settings were changed. On the failure branch the form stays open, and
                ' the edits stay in the fields.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Skipped during Load and while sbWeekChange is running, so only selection changes after
    ''' loading redraw the boxes.
    ''' </summary>
    Private Sub cboWeek_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboWeek.SelectedIndexChanged
        If FORM_LOAD_COMPLETE_TF = True Then
            sbWeekChange()
        End If
    End Sub
    ''' <summary>
    ''' Redraws the 24 hour checkboxes from the string of the day now selected in the combo. It only
    ''' reads the day fields and never writes them; a key outside 0 to 6 leaves the string empty and
    ''' every box cleared.
    ''' </summary>
    Private Sub sbWeekChange()
        Try
            Dim strReserveTime As String = ""

            Select Case cboWeek.fnGetSelectedKey
                Case 0
                    strReserveTime = strReserveTimeSun
                Case 1
                    strReserveTime = strReserveTimeMon
                Case 2
                    strReserveTime = strReserveTimeTue
                Case 3
                    strReserveTime = strReserveTimeWed
                Case 4
                    strReserveTime = strReserveTimeThu
                Case 5
                    strReserveTime = strReserveTimeFri
                Case 6
                    strReserveTime = strReserveTimeSat
            End Select


            ' Clearing and re-ticking the boxes raises CheckedChanged for each change, and the
            ' flag makes the checkbox handler ignore those events. Otherwise, clearing the first
            ' box would already write a partial list into the newly selected day's field. The
            ' Finally block turns the flag back on, even after an error.
            FORM_LOAD_COMPLETE_TF = False

            ' 전체 해제
            chkOutReserveTime00TF.Checked = False
            chkOutReserveTime01TF.Checked = False
            chkOutReserveTime02TF.Checked = False
            chkOutReserveTime03TF.Checked = False
            chkOutReserveTime04TF.Checked = False
            chkOutReserveTime05TF.Checked = False
            chkOutReserveTime06TF.Checked = False
            chkOutReserveTime07TF.Checked = False
            chkOutReserveTime08TF.Checked = False
            chkOutReserveTime09TF.Checked = False
            chkOutReserveTime10TF.Checked = False
            chkOutReserveTime11TF.Checked = False
            chkOutReserveTime12TF.Checked = False
            chkOutReserveTime13TF.Checked = False
            chkOutReserveTime14TF.Checked = False
            chkOutReserveTime15TF.Checked = False
            chkOutReserveTime16TF.Checked = False
            chkOutReserveTime17TF.Checked = False
            chkOutReserveTime18TF.Checked = False
            chkOutReserveTime19TF.Checked = False
            chkOutReserveTime20TF.Checked = False
            chkOutReserveTime21TF.Checked = False
            chkOutReserveTime22TF.Checked = False
            chkOutReserveTime23TF.Checked = False

            If strReserveTime.Length > 0 Then
                ' Splitting "9;10;" on the semicolon gives "9", "10" and a trailing empty piece.
                ' The length check drops the empty piece, IsNumeric drops other text, and numbers
                ' outside 0 to 23 match no case, so they tick nothing.
                For Each strTime As String In strReserveTime.Split(";")
                    If strTime.Length > 0 AndAlso IsNumeric(strTime) Then
                        Select Case CType(strTime, Integer)
                            Case 0
                                chkOutReserveTime00TF.Checked = True
                            Case 1
                                chkOutReserveTime01TF.Checked = True
                            Case 2
                                chkOutReserveTime02TF.Checked = True
                            Case 3
                                chkOutReserveTime03TF.Checked = True
                            Case 4
                                chkOutReserveTime04TF.Checked = True
                            Case 5
                                chkOutReserveTime05TF.Checked = True
                            Case 6
                                chkOutReserveTime06TF.Checked = True
                            Case 7
                                chkOutReserveTime07TF.Checked = True
                            Case 8
                                chkOutReserveTime08TF.Checked = True
                            Case 9
                                chkOutReserveTime09TF.Checked = True
                            Case 10
                                chkOutReserveTime10TF.Checked = True
                            Case 11
                                chkOutReserveTime11TF.Checked = True
                            Case 12
                                chkOutReserveTime12TF.Checked = True
                            Case 13
                                chkOutReserveTime13TF.Checked = True
                            Case 14
                                chkOutReserveTime14TF.Checked = True
                            Case 15
                                chkOutReserveTime15TF.Checked = True
                            Case 16
                                chkOutReserveTime16TF.Checked = True
                            Case 17
                                chkOutReserveTime17TF.Checked = True
                            Case 18
                                chkOutReserveTime18TF.Checked = True
                            Case 19
                                chkOutReserveTime19TF.Checked = True
                            Case 20
                                chkOutReserveTime20TF.Checked = True
                            Case 21
                                chkOutReserveTime21TF.Checked = True
                            Case 22
                                chkOutReserveTime22TF.Checked = True
                            Case 23
                                chkOutReserveTime23TF.Checked = True
                        End Select
                    End If
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            FORM_LOAD_COMPLETE_TF = True
        End Try
    End Sub
    ''' <summary>
    ''' Shared handler for all 24 hour boxes. It rebuilds the whole string from every box instead of
    ''' adding or removing one hour, so the hours come out in ascending order, each followed by a
    ''' semicolon. For example, ticking 14, then 9, then 10 still gives "9;10;14;". Unticking every
    ''' box gives an empty string, which btnOk_Click treats as not set for a required day.
    ''' </summary>
    Private Sub chkOutReserveTimeTF_CheckedChanged() Handles chkOutReserveTime00TF.CheckedChanged,
                                                             chkOutReserveTime01TF.CheckedChanged, chkOutReserveTime02TF.CheckedChanged, chkOutReserveTime03TF.CheckedChanged,
                                                             chkOutReserveTime04TF.CheckedChanged, chkOutReserveTime05TF.CheckedChanged, chkOutReserveTime06TF.CheckedChanged,
                                                             chkOutReserveTime07TF.CheckedChanged, chkOutReserveTime08TF.CheckedChanged, chkOutReserveTime09TF.CheckedChanged,
                                                             chkOutReserveTime10TF.CheckedChanged, chkOutReserveTime11TF.CheckedChanged, chkOutReserveTime12TF.CheckedChanged,
                                                             chkOutReserveTime13TF.CheckedChanged, chkOutReserveTime14TF.CheckedChanged, chkOutReserveTime15TF.CheckedChanged,
                                                             chkOutReserveTime16TF.CheckedChanged, chkOutReserveTime17TF.CheckedChanged, chkOutReserveTime18TF.CheckedChanged,
                                                             chkOutReserveTime19TF.CheckedChanged, chkOutReserveTime20TF.CheckedChanged, chkOutReserveTime21TF.CheckedChanged,
                                                             chkOutReserveTime22TF.CheckedChanged, chkOutReserveTime23TF.CheckedChanged
        If FORM_LOAD_COMPLETE_TF Then
            Dim strReserveTime As String = ""

            strReserveTime &= IIf(chkOutReserveTime00TF.Checked = True, "0;", "")
            strReserveTime &= IIf(chkOutReserveTime01TF.Checked = True, "1;", "")
            strReserveTime &= IIf(chkOutReserveTime02TF.Checked = True, "2;", "")
            strReserveTime &= IIf(chkOutReserveTime03TF.Checked = True, "3;", "")
            strReserveTime &= IIf(chkOutReserveTime04TF.Checked = True, "4;", "")
            strReserveTime &= IIf(chkOutReserveTime05TF.Checked = True, "5;", "")
            strReserveTime &= IIf(chkOutReserveTime06TF.Checked = True, "6;", "")
            strReserveTime &= IIf(chkOutReserveTime07TF.Checked = True, "7;", "")
            strReserveTime &= IIf(chkOutReserveTime08TF.Checked = True, "8;", "")
            strReserveTime &= IIf(chkOutReserveTime09TF.Checked = True, "9;", "")
            strReserveTime &= IIf(chkOutReserveTime10TF.Checked = True, "10;", "")
            strReserveTime &= IIf(chkOutReserveTime11TF.Checked = True, "11;", "")
            strReserveTime &= IIf(chkOutReserveTime12TF.Checked = True, "12;", "")
            strReserveTime &= IIf(chkOutReserveTime13TF.Checked = True, "13;", "")
            strReserveTime &= IIf(chkOutReserveTime14TF.Checked = True, "14;", "")
            strReserveTime &= IIf(chkOutReserveTime15TF.Checked = True, "15;", "")
            strReserveTime &= IIf(chkOutReserveTime16TF.Checked = True, "16;", "")
            strReserveTime &= IIf(chkOutReserveTime17TF.Checked = True, "17;", "")
            strReserveTime &= IIf(chkOutReserveTime18TF.Checked = True, "18;", "")
            strReserveTime &= IIf(chkOutReserveTime19TF.Checked = True, "19;", "")
            strReserveTime &= IIf(chkOutReserveTime20TF.Checked = True, "20;", "")
            strReserveTime &= IIf(chkOutReserveTime21TF.Checked = True, "21;", "")
            strReserveTime &= IIf(chkOutReserveTime22TF.Checked = True, "22;", "")
            strReserveTime &= IIf(chkOutReserveTime23TF.Checked = True, "23;", "")

            ' The string is stored under the day the combo shows now. This is right only because
            ' sbWeekChange drew the boxes for that same day, so both must keep using
            ' fnGetSelectedKey. A key outside 0 to 6 stores nothing.
            Select Case cboWeek.fnGetSelectedKey
                Case 0
                    strReserveTimeSun = strReserveTime
                Case 1
                    strReserveTimeMon = strReserveTime
                Case 2
                    strReserveTimeTue = strReserveTime
                Case 3
                    strReserveTimeWed = strReserveTime
                Case 4
                    strReserveTimeThu = strReserveTime
                Case 5
                    strReserveTimeFri = strReserveTime
                Case 6
                    strReserveTimeSat = strReserveTime
            End Select

        End If
    End Sub
End Class
