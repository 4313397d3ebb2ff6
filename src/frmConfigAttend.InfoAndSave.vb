' Loads and saves the attendance and kiosk configuration for the logged-in user. The configuration
' is split between values kept in My.Settings and three server-side stored procedures, each keyed
' by VARS.VARS_LOGIN_USER_KEY. update_info fills the controls from My.Settings and then from the
' attend, kiosk and app config selects. update_visit rebuilds the visit-purpose list. btnOk_Click
' validates, writes the local settings, then writes the attend row and, only if that succeeds, the
' kiosk and app rows. Each voice cue travels as one string holding either a numeric combo key or a
' custom file path, with combo key -1 marking the custom case on both load and save; query results
' pass through the shared dt field, which each query replaces.
Imports System.Data.SqlClient

Partial Public Class frmConfigAttend
    Inherits RenriLia.frm00ShowDialog

    ''' <summary>
    ''' Fills every setting control from local settings and then from the server, and btnOk_Click
    ''' later writes back whatever these controls hold. An exception stops the load at that point,
    ''' so the controls not yet reached keep their prior values.
    ''' </summary>
    Private Sub update_info()

        Try
            ' Only Cursor is reset in Finally; the wait cursor stays up for all three queries.
            Cursor = Cursors.WaitCursor
            Cursor.Show()

            ' The saved port values are matched against the combo entries; fnGetComboValue reads
            ' them back on save, so the two calls must agree on what a combo value is.
            Call RiverControl.RcCode.fnSetComboValue(cboSerialPort1, My.Settings.CONFIG_ATTEND_SERIALPORT_1, "")
            Call RiverControl.RcCode.fnSetComboValue(cboSerialPort2, My.Settings.CONFIG_ATTEND_SERIALPORT_2, "")
            ' These flags live in My.Settings rather than on the server, so they follow this
            ' installation rather than the user key.
            chkKioskAutoStart.Checked = My.Settings.CONFIG_KIOSK_AUTO_START
            chkKioskTaskBar.Checked = My.Settings.CONFIG_KIOSK_TASKBAR_VIEW
            chkKioskTopMost.Checked = My.Settings.CONFIG_KIOSK_TOPMOST

            chkAttendAutoStart.Checked = My.Settings.CONFIG_ATTEND_AUTO_START
            chkAttendTaskBar.Checked = My.Settings.CONFIG_ATTEND_TASKBAR_VIEW
            chkAttendTopMost.Checked = My.Settings.CONFIG_ATTEND_TOPMOST

            chkAttendNotifyTF.Checked = My.Settings.CONFIG_ATTEND_NOTIFY_TF
            chkAttendNotifyOneTF.Checked = My.Settings.CONFIG_ATTEND_NOTIFY_ONE_TF
            chkAttendNotifyAlarmTF.Checked = My.Settings.CONFIG_ATTEND_NOTIFY_ALARM_TF
            chkAttendViewMemberTF.Checked = My.Settings.CONFIG_ATTEND_MEMBER_VIEW_TF

            ' Each query overwrites the shared dt and its rows are read at once. If a query
            ' returns more than one row the loop runs for each, and the last row's values are what
            ' remain on screen.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ATTEND_SELECT", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            Dim strVoiceIn As String = ""
            Dim strVoiceOut As String = ""
            Dim strVoiceOver As String = ""
            Dim strVoiceDelay As String = ""
            Dim strVoiceReIn As String = ""
            Dim strVoiceNoInput As String = ""
            Dim strVoiceNoResult As String = ""
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtAttendInName.Text = dr("AttendInName").ToString
                    txtAttendOutName.Text = dr("AttendOutName").ToString
                    ' CBool on a DBNull column throws InvalidCastException, which jumps to the
                    ' Catch and leaves the voice, kiosk and app controls below unfilled.
                    chkAttendEndMemberTF.Checked = CBool(dr("AttendEndMemberTF"))
                    chkAttendEndDayTF.Checked = CBool(dr("AttendEndDayTF"))
                    chkAttendOnePerDayCheckTF.Checked = CBool(dr("AttendOnePerDayCheckTF"))
                    chkAttendReturnCheckTF.Checked = CBool(dr("AttendReturnCheckTF"))
                    chkAttendStaffCheckTF.Checked = CBool(dr("AttendStaffCheckTF"))
                    ' The cue values are held as strings so each can be tested for length and
                    ' numeric form below, where one string decides both the combo key and the text
                    ' box.
                    strVoiceIn = dr("VoiceIn").ToString
                    strVoiceOut = dr("VoiceOut").ToString
                    strVoiceOver = dr("VoiceOver").ToString
                    strVoiceDelay = dr("VoiceDelay").ToString
                    strVoiceReIn = dr("VoiceReIn").ToString
                    strVoiceNoInput = dr("VoiceNoInput").ToString
                    strVoiceNoResult = dr("VoiceNoResult").ToString

                    ' A numeric value is a combo key. Any other non-empty value is a custom file,
                    ' marked by key -1 and shown in its text box. An empty value leaves the combo as
                    ' it was. For example, "5" selects key 5.
                    If strVoiceIn.Length > 0 And IsNumeric(strVoiceIn) Then
                        cboVoiceIn.fnSetKey("") = strVoiceIn
                    ElseIf strVoiceIn.Length > 0 Then
                        cboVoiceIn.fnSetKey("") = -1
                        txtVoiceIn.Text = strVoiceIn
                    End If
                    If strVoiceOut.Length > 0 And IsNumeric(strVoiceOut) Then
                        cboVoiceOut.fnSetKey("") = strVoiceOut
                    ElseIf strVoiceOut.Length > 0 Then
                        cboVoiceOut.fnSetKey("") = -1
                        txtVoiceOut.Text = strVoiceOut
                    End If
                    If strVoiceOver.Length > 0 And IsNumeric(strVoiceOver) Then
                        cboVoiceOver.fnSetKey("") = strVoiceOver
                    ElseIf strVoiceOver.Length > 0 Then
                        cboVoiceOver.fnSetKey("") = -1
                        txtVoiceOver.Text = strVoiceOver
                    End If
                    If strVoiceDelay.Length > 0 And IsNumeric(strVoiceDelay) Then
                        cboVoiceDelay.fnSetKey("") = strVoiceDelay
                    ElseIf strVoiceDelay.Length > 0 Then
                        cboVoiceDelay.fnSetKey("") = -1
                        txtVoiceDelay.Text = strVoiceDelay
                    End If
                    If strVoiceReIn.Length > 0 And IsNumeric(strVoiceReIn) Then
                        cboVoiceReIn.fnSetKey("") = strVoiceReIn
                    ElseIf strVoiceReIn.Length > 0 Then
                        cboVoiceReIn.fnSetKey("") = -1
                        txtVoiceReIn.Text = strVoiceReIn
                    End If
                    If strVoiceNoInput.Length > 0 And IsNumeric(strVoiceNoInput) Then
                        cboVoiceNoInput.fnSetKey("") = strVoiceNoInput
                    ElseIf strVoiceNoInput.Length > 0 Then
                        cboVoiceNoInput.fnSetKey("") = -1
                        txtVoiceNoInput.Text = strVoiceNoInput
                    End If
                    If strVoiceNoResult.Length > 0 And IsNumeric(strVoiceNoResult) Then
                        cboVoiceNoResult.fnSetKey("") = strVoiceNoResult
                    ElseIf strVoiceNoResult.Length > 0 Then
                        cboVoiceNoResult.fnSetKey("") = -1
                        txtVoiceNoResult.Text = strVoiceNoResult
                    End If

                    ' These flags are saved back through @VoiceSelectMemberTF,
                    ' @VoiceSelectProgramTF and @VoiceSelectTempTF in the attend update.
                    chkVoiceSelectMemberTF.Checked = CBool(dr("VoiceSelectMemberTF"))
                    chkVoiceSelectProgramTF.Checked = CBool(dr("VoiceSelectProgramTF"))
                    chkVoiceSelectTempTF.Checked = CBool(dr("VoiceSelectTempTF"))
                Next
            End If

            ' Unlike the voice strings above, the kiosk combo keys arrive as integers through
            ' CInt, so a non-numeric or null column fails here rather than being treated as a
            ' custom value.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_KIOSK_SELECT", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtKioskTitle.Text = dr("KioskTitle").ToString
                    txtOneLineNotice.Text = dr("OneLineNotice").ToString
                    cboKeypadAuthType.fnSetKey("") = CInt(dr("KeypadAuthType"))
                    chkKeypadPwdTF.Checked = CBool(dr("KeypadPwdTF"))
                    cboKeypadAlign.fnSetKey("") = CInt(dr("KeypadAlign"))
                    chkKeypadHiddenTF.Checked = CBool(dr("KeypadHiddenTF"))
                    cboKeypadColor.fnSetKey("") = CInt(dr("KeypadColor"))

                    ' The active box color is stored as an integer; fnGetColor hands it back for
                    ' @ActiveBoxColor on save.
                    btnActiveBoxColor.fnSetColor(CInt(dr("ActiveBoxColor")))

                    cboKioskBackType.fnSetKey("") = CInt(dr("KioskBackType"))
                    txtKioskBackUserFile.Text = dr("KioskBackUserFile").ToString
                    ' Only a stored 1 checks this option, and any other value leaves it unchecked.
                    ' The save writes 1 when checked and 2 otherwise, so a stored 2 loads as
                    ' unchecked and is saved again as 2.
                    rsColorMainText.Checked = IIf(CInt(dr("ColorMainText")) = 1, True, False)
                    chkCheckBodyTemp.Checked = CBool(dr("CheckBodyTemp"))
                    chkCheckCovid19.Checked = CBool(dr("CheckCovid19"))

                    chkShowAttendTF.Checked = CBool(dr("ShowAttendTF"))
                Next
            End If

            ' The app config row holds the notice text and the logo path shown below.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_ATTEND_CFG_SELECT", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtAppNoticeText.Text = dr("AppNoticeText").ToString
                    txtAppLogo.Text = dr("AppLogo").ToString
                    ' A non-empty logo path switches the button caption to the image-delete label.
                    ' With an empty path the caption is left as it was.
                    If txtAppLogo.Text.Length > 0 Then
                        btnAppLogo.Text = "이미지삭제"
                    End If
                Next
            End If

        Catch ex As Exception
            ' Errors are reported under the form's title, and the dialog stays open with whatever
            ' was loaded so far.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the visit-purpose list from the server and selects and scrolls to the row whose
    ''' VisitKey equals intKey. If no row matches, nothing is selected.
    ''' </summary>
    Private Sub update_visit()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_VISITPURPOSE_SELECT", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})
            ' BeginUpdate suspends redraw while the list is cleared and refilled. The matching
            ' EndUpdate sits in Finally so painting resumes even when the query or a conversion
            ' fails.
            lvVisitPurpose.BeginUpdate()
            lvVisitPurpose.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Each item is added with image index 0 and empty text, and its title is set
                    ' just below.
                    With lvVisitPurpose.Items.Add("", 0)
                        ' Sub-items keep their own styling instead of inheriting the item's.
                        .UseItemStyleForSubItems = False
                        ' The whole row is kept in Tag, wrapped in RcCode, so the item carries all
                        ' its columns and not just the title.
                        .Tag = New RiverControl.RcCode("", dr)
                        .Text = dr("VisitTitle").ToString

                        ' A null VisitKey makes CInt throw, which ends the fill at that row while
                        ' EndUpdate still runs.
                        If intKey = CInt(dr("VisitKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvVisitPurpose.EndUpdate()
            Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure: a message is shown, panel "K" is
    ''' brought up, and nothing is saved. Only after all checks pass are the local settings saved,
    ''' then the server rows.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' The port check runs only when at least one combo is past its first entry, and then the
        ' two values must differ. For example, choosing the same port in both combos is rejected,
        ' while leaving both on the first entry skips the check.
        If cboSerialPort1.SelectedIndex > 0 Or cboSerialPort2.SelectedIndex > 0 Then
            If RiverControl.RcCode.fnGetComboValue(cboSerialPort1) = RiverControl.RcCode.fnGetComboValue(cboSerialPort2) Then
                Call FUNC_MSGBOX.ShowMsg("입력한 두개의 포트가 같습니다. 서로 다른 포트를 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Call ViewPnlConfig("K")
                Exit Sub
            End If
        End If
        ' Background type key 0 requires a user file path; other types need none.
        If cboKioskBackType.fnGetSelectedKey = 0 Then
            If txtKioskBackUserFile.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("키오스크 배경 이미지를 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Call ViewPnlConfig("K")
                Exit Sub
            End If
        End If
        ' A cue set to the custom key -1 needs a file path. Each of the seven cues gets the same
        ' check and the same message.
        If cboVoiceIn.fnGetSelectedKey = -1 Then
            If txtVoiceIn.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("출석 안내용 음성 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Call ViewPnlConfig("K")
                Exit Sub
            End If
        End If
        If cboVoiceOut.fnGetSelectedKey = -1 Then
            If txtVoiceOut.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("출석 안내용 음성 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Call ViewPnlConfig("K")
                Exit Sub
            End If
        End If
        If cboVoiceOver.fnGetSelectedKey = -1 Then
            If txtVoiceOver.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("출석 안내용 음성 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Call ViewPnlConfig("K")
                Exit Sub
            End If
        End If
        If cboVoiceDelay.fnGetSelectedKey = -1 Then
            If txtVoiceDelay.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("출석 안내용 음성 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Call ViewPnlConfig("K")
                Exit Sub
            End If
        End If
        If cboVoiceReIn.fnGetSelectedKey = -1 Then
            If txtVoiceReIn.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("출석 안내용 음성 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Call ViewPnlConfig("K")
                Exit Sub
            End If
        End If
        If cboVoiceNoInput.fnGetSelectedKey = -1 Then
            If txtVoiceNoInput.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("출석 안내용 음성 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Call ViewPnlConfig("K")
                Exit Sub
            End If
        End If
        If cboVoiceNoResult.fnGetSelectedKey = -1 Then
            If txtVoiceNoResult.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("출석 안내용 음성 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Call ViewPnlConfig("K")
                Exit Sub
            End If
        End If

        ' Local settings are written and saved before any server call and independently of it. If
        ' the server update later fails, these values are already saved. An exception here is
        ' reported but does not stop the server save below.
        Try
            My.Settings.CONFIG_ATTEND_SERIALPORT_1 = RiverControl.RcCode.fnGetComboValue(cboSerialPort1)
            My.Settings.CONFIG_ATTEND_SERIALPORT_2 = RiverControl.RcCode.fnGetComboValue(cboSerialPort2)

            My.Settings.CONFIG_ATTEND_AUTO_START = chkAttendAutoStart.Checked
            My.Settings.CONFIG_ATTEND_TASKBAR_VIEW = chkAttendTaskBar.Checked
            My.Settings.CONFIG_ATTEND_TOPMOST = chkAttendTopMost.Checked

            My.Settings.CONFIG_KIOSK_AUTO_START = chkKioskAutoStart.Checked
            My.Settings.CONFIG_KIOSK_TASKBAR_VIEW = chkKioskTaskBar.Checked
            My.Settings.CONFIG_KIOSK_TOPMOST = chkKioskTopMost.Checked

            My.Settings.CONFIG_ATTEND_NOTIFY_TF = chkAttendNotifyTF.Checked
            My.Settings.CONFIG_ATTEND_NOTIFY_ONE_TF = chkAttendNotifyOneTF.Checked
            My.Settings.CONFIG_ATTEND_NOTIFY_ALARM_TF = chkAttendNotifyAlarmTF.Checked
            My.Settings.CONFIG_ATTEND_MEMBER_VIEW_TF = chkAttendViewMemberTF.Checked

            My.Settings.Save()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

        Try
            Cursor = Cursors.WaitCursor

            ' A cue keeps this empty default when its key is neither positive nor -1, for example
            ' key 0. An empty value is what update_info treats as leaving the combo unchanged.
            Dim strVoiceIn As String = ""
            Dim strVoiceOut As String = ""
            Dim strVoiceOver As String = ""
            Dim strVoiceDelay As String = ""
            Dim strVoiceReIn As String = ""
            Dim strVoiceNoInput As String = ""
            Dim strVoiceNoResult As String = ""

            ' A positive key is sent as its number in text, e.g. key 5 becomes "5", which
            ' update_info reads back as numeric and selects key 5 again. Key -1 sends the path
            ' from the text box instead.
            If cboVoiceIn.fnGetSelectedKey > 0 Then
                strVoiceIn = cboVoiceIn.fnGetSelectedKey
            ElseIf cboVoiceIn.fnGetSelectedKey = -1 Then
                strVoiceIn = txtVoiceIn.Text
            End If
            If cboVoiceOut.fnGetSelectedKey > 0 Then
                strVoiceOut = cboVoiceOut.fnGetSelectedKey
            ElseIf cboVoiceOut.fnGetSelectedKey = -1 Then
                strVoiceOut = txtVoiceOut.Text
            End If
            If cboVoiceOver.fnGetSelectedKey > 0 Then
                strVoiceOver = cboVoiceOver.fnGetSelectedKey
            ElseIf cboVoiceOver.fnGetSelectedKey = -1 Then
                strVoiceOver = txtVoiceOver.Text
            End If
            If cboVoiceDelay.fnGetSelectedKey > 0 Then
                strVoiceDelay = cboVoiceDelay.fnGetSelectedKey
            ElseIf cboVoiceDelay.fnGetSelectedKey = -1 Then
                strVoiceDelay = txtVoiceDelay.Text
            End If
            If cboVoiceReIn.fnGetSelectedKey > 0 Then
                strVoiceReIn = cboVoiceReIn.fnGetSelectedKey
            ElseIf cboVoiceReIn.fnGetSelectedKey = -1 Then
                strVoiceReIn = txtVoiceReIn.Text
            End If
            If cboVoiceNoInput.fnGetSelectedKey > 0 Then
                strVoiceNoInput = cboVoiceNoInput.fnGetSelectedKey
            ElseIf cboVoiceNoInput.fnGetSelectedKey = -1 Then
                strVoiceNoInput = txtVoiceNoInput.Text
            End If
            If cboVoiceNoResult.fnGetSelectedKey > 0 Then
                strVoiceNoResult = cboVoiceNoResult.fnGetSelectedKey
            ElseIf cboVoiceNoResult.fnGetSelectedKey = -1 Then
                strVoiceNoResult = txtVoiceNoResult.Text
            End If

            ' The attend update's scalar result must convert to a positive integer before anything
            ' else is written. A zero or negative result shows the generic error and skips the
            ' kiosk and app updates. A result that CInt cannot convert goes to the Catch.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_ATTEND_UPDATE", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@AttendInName", txtAttendInName.Text),
                                                New SqlParameter("@AttendOutName", txtAttendOutName.Text),
                                                New SqlParameter("@AttendEndMemberTF", chkAttendEndMemberTF.Checked),
                                                New SqlParameter("@AttendEndDayTF", chkAttendEndDayTF.Checked),
                                                New SqlParameter("@AttendOnePerDayCheckTF", chkAttendOnePerDayCheckTF.Checked),
                                                New SqlParameter("@AttendReturnCheckTF", chkAttendReturnCheckTF.Checked),
                                                New SqlParameter("@AttendStaffCheckTF", chkAttendStaffCheckTF.Checked),
                                                New SqlParameter("@VoiceIn", strVoiceIn),
                                                New SqlParameter("@VoiceOut", strVoiceOut),
                                                New SqlParameter("@VoiceOver", strVoiceOver),
                                                New SqlParameter("@VoiceDelay", strVoiceDelay),
                                                New SqlParameter("@VoiceReIn", strVoiceReIn),
                                                New SqlParameter("@VoiceNoInput", strVoiceNoInput),
                                                New SqlParameter("@VoiceNoResult", strVoiceNoResult),
                                                New SqlParameter("@VoiceSelectMemberTF", chkVoiceSelectMemberTF.Checked),
                                                New SqlParameter("@VoiceSelectProgramTF", chkVoiceSelectProgramTF.Checked),
                                                New SqlParameter("@VoiceSelectTempTF", chkVoiceSelectTempTF.Checked)})) > 0 Then
                ' The kiosk and app updates run only after the attend update succeeded, and their
                ' own results are not checked.
                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_KIOSK_UPDATE", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@KioskTitle", txtKioskTitle.Text),
                                                New SqlParameter("@OneLineNotice", txtOneLineNotice.Text),
                                                New SqlParameter("@KeypadAuthType", cboKeypadAuthType.fnGetSelectedKey),
                                                New SqlParameter("@KeypadAlign", cboKeypadAlign.fnGetSelectedKey),
                                                New SqlParameter("@KeypadPwdTF", chkKeypadPwdTF.Checked),
                                                New SqlParameter("@KeypadHiddenTF", chkKeypadHiddenTF.Checked),
                                                New SqlParameter("@KeypadColor", cboKeypadColor.fnGetSelectedKey),
                                                New SqlParameter("@ActiveBoxColor", btnActiveBoxColor.fnGetColor),
                                                New SqlParameter("@KioskBackType", cboKioskBackType.fnGetSelectedKey),
                                                New SqlParameter("@KioskBackUserFile", txtKioskBackUserFile.Text),
                                                New SqlParameter("@ColorMainText", IIf(rsColorMainText.Checked, 1, 2)),
                                                New SqlParameter("@ShowAttendTF", chkShowAttendTF.Checked),
                                                New SqlParameter("@CheckBodyTemp", chkCheckBodyTemp.Checked),
                                                New SqlParameter("@CheckCovid19", chkCheckCovid19.Checked)})
                Call DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_ATTEND_CFG_UPDATE", {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@AppNoticeText", txtAppNoticeText.Text),
                                                New SqlParameter("@AppLogo", txtAppLogo.Text)})

                ' The in/out labels are copied into the shared VARS values. Empty text falls back
                ' to fixed default labels there, while the server keeps the empty strings sent
                ' above.
                VARS_ATTEND_IN_NAME = txtAttendInName.Text
                VARS_ATTEND_OUT_NAME = txtAttendOutName.Text
                If VARS_ATTEND_IN_NAME.Length = 0 Then
                    VARS_ATTEND_IN_NAME = "입장"
                End If
                If VARS_ATTEND_OUT_NAME.Length = 0 Then
                    VARS_ATTEND_OUT_NAME = "퇴장"
                End If

                ' When blnNewAttachTF is set, sbDocUpdate runs in place of the work log, message
                ' and DialogResult below.
                If blnNewAttachTF Then
                    Call sbDocUpdate()
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "[설정] 출입 설정 변경", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("설정 정보가 변경되었습니다.", MsgBoxStyle.Information)
                    ' Setting DialogResult on a form shown with ShowDialog closes it and returns
                    ' OK to the caller.
                    Me.DialogResult = DialogResult.OK
                End If
            Else
                ' This message appears when the attend update reports no positive result, and the
                ' dialog stays open for another try.
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            ' Exceptions from any of the three updates or the steps after them land here. Updates
            ' that already ran are not undone here.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

End Class
