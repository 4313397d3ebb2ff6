' Handles the staff screen's events: loading the work log, adding, editing and deleting staff,
' opening the attendance, holiday, salary, pay and permission dialogs, phone calls, gifts, Excel
' export and printing. intLoginKey holds the selected staff key, and each handler that acts on one
' staff member warns and stops when it is 0. Data-changing dialogs are shown modally, and the
' follow-up calls such as update_list, update_info or update_info_detail run only when the dialog
' returns OK. Both deletes call a stored procedure on DBCONN.SV_MAIN scoped by
' VARS.VARS_LOGIN_USER_KEY, treat a scalar result above 0 as success, and log a WORK_DELETE entry
' before refreshing. intMemberDataKey is shared by the attendance and holiday lists, and whichever
' list last changed its selection overwrites it.
Partial Public Class ucStaffList
    Inherits uc00UserControl

#Region " 전체목록 업데이트 "
    Private Sub UpdateList_Staff_WorkLog()
        ' Does nothing until FORM_LOAD_COMPLETE_TF is set, so control events raised while the form
        ' is still loading do not start a query.
        If FORM_LOAD_COMPLETE_TF Then
            Try
                Me.Cursor = Cursors.WaitCursor

                ' Fills the shared dtData field from CS_USER_WORKLOG_SELECT for the selected staff
                ' member and the picker's date range. Every percent sign is stripped from the
                ' keyword first, so typed text "a%b" is sent as "ab".
                dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, _
                                                   "CS_USER_WORKLOG_SELECT", _
                                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                   New SqlClient.SqlParameter("@WorkLoginKey", intLoginKey), _
                                                   New SqlClient.SqlParameter("@StartDate", dtpWorkDate.fnGetStartDate), _
                                                   New SqlClient.SqlParameter("@EndDate", dtpWorkDate.fnGetEndDate), _
                                                   New SqlClient.SqlParameter("@SearchKeyword", txtWorkLogKeyword.Text.Replace("%", "")))

                ' BeginUpdate is paired with the EndUpdate in Finally. This keeps repainting
                ' suspended while rows are added and restores it even if a row throws.
                lvWorkLog.BeginUpdate()
                lvWorkLog.Items.Clear()

                Dim lvItem As ListViewItem
                Dim lvSubItem As ListViewItem.ListViewSubItem

                If dtData.Rows.Count > 0 Then
                    For Each dr As DataRow In dtData.Rows
                        lvItem = lvWorkLog.Items.Add("", 0)
                        ' Without this, WinForms draws every subitem in the item's own style and
                        ' ignores the ForeColor values set below.
                        lvItem.UseItemStyleForSubItems = False
                        ' Each row keeps an RcCode built from its DataRow in Tag, so later code
                        ' can read the row's columns from the item.
                        lvItem.Tag = New RiverControl.RcCode("", dr)

                        lvItem.Text = RiverControl.RcUserLib.fnFormatDate(dr("WorkDate"))
                        ' Column order per row is date, time of day, work type, log text, member
                        ' name, then APP/PC. For example, a WorkDate of 14:05:09 shows "14:05:09"
                        ' in this column.
                        lvItem.SubItems.Add(CDate(dr("WorkDate")).ToString("HH:mm:ss"))


                        ' Maps the numeric WorkDiv to a coloured label. An unmatched value still
                        ' adds an empty cell, so the later columns keep their positions.
                        Select Case CInt(dr("WorkDiv"))
                            Case FUNC_WORKLOG.WORK_RUN
                                lvSubItem = lvItem.SubItems.Add("작업")
                                lvSubItem.ForeColor = Color.MediumSeaGreen

                            Case FUNC_WORKLOG.WORK_INSERT
                                lvSubItem = lvItem.SubItems.Add("입력")
                                lvSubItem.ForeColor = Color.DodgerBlue

                            Case FUNC_WORKLOG.WORK_UPDATE
                                lvSubItem = lvItem.SubItems.Add("수정")
                                lvSubItem.ForeColor = Color.SteelBlue

                            Case FUNC_WORKLOG.WORK_DELETE
                                lvSubItem = lvItem.SubItems.Add("삭제")
                                lvSubItem.ForeColor = Color.OrangeRed

                            Case FUNC_WORKLOG.WORK_WINDOW
                                lvSubItem = lvItem.SubItems.Add("실행")
                                lvSubItem.ForeColor = Color.Silver

                            Case Else
                                lvSubItem = lvItem.SubItems.Add("")
                        End Select
                        lvItem.SubItems.Add(dr("WorkLog"))

                        lvItem.SubItems.Add(dr("MemberName"))

                        ' MobileTF chooses the source column: true shows APP in blue, and anything
                        ' else shows PC in orange-red.
                        If dr("MobileTF") Then
                            lvSubItem = lvItem.SubItems.Add("APP")
                            lvSubItem.ForeColor = Color.DodgerBlue
                        Else
                            lvSubItem = lvItem.SubItems.Add("PC")
                            lvSubItem.ForeColor = Color.OrangeRed
                        End If

                        lvItem = Nothing

                    Next

                End If

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Finally
                ' Runs on success and on error alike, so the list is redrawn and the wait cursor
                ' cleared even after fnErrorReport has run.
                lvWorkLog.EndUpdate()

                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub


    ''' <summary>
    ''' The refresh button, both keyword boxes on Enter, and the keyword search button all go
    ''' through update_list.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        update_list()
    End Sub

    Private Sub txtSearchKeywordName_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeywordName.KeyEnter
        update_list()
    End Sub
    Private Sub txtSearchKeywordAll_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeywordAll.KeyEnter
        update_list()
    End Sub

    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        update_list()
    End Sub
#End Region

    Private Sub btnCallMobile_Click(sender As Object, e As EventArgs) Handles btnCallMobile.Click
        sbKtCall(txtLoginMobile.Text)
    End Sub
    Private Sub btnCallTel_Click(sender As Object, e As EventArgs) Handles btnCallTel.Click
        sbKtCall(txtStaffTel.Text)
    End Sub
    ''' <summary>
    ''' Shared by the mobile and telephone buttons. An empty number returns without raising
    ''' MemberPhoneCall.
    ''' </summary>
    Private Sub sbKtCall(ByVal strPhoneNumber As String)
        If strPhoneNumber.Length = 0 Then
            Exit Sub
        End If
        Try
            ' Strips dots, underscores, hyphens and spaces, so "010-1234 5678" becomes
            ' "01012345678" before the event is raised.
            strPhoneNumber = strPhoneNumber.Replace(".", "")
            strPhoneNumber = strPhoneNumber.Replace("_", "")
            strPhoneNumber = strPhoneNumber.Replace("-", "")
            strPhoneNumber = strPhoneNumber.Replace(" ", "")

            ' The call itself is left to whoever handles MemberPhoneCall. The first argument is
            ' always 0 from this method.
            RaiseEvent MemberPhoneCall(0, strPhoneNumber)

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    Private Sub btnMapView_Click(sender As Object, e As EventArgs) Handles btnMapView.Click
        ' Passes the text stored in the button's Tag. The Tag must be set before the button is
        ' clicked, because a Nothing Tag would throw here, outside any Try.
        RiverControl.RcUserLib.fnShowWebMap(btnMapView.Tag.ToString)
    End Sub


    '#############################################################################################
    '#############################################################################################
    '#############################################################################################
    Private Sub btnStaffAdd_Click(sender As Object, e As EventArgs) Handles btnStaffAdd.Click
        Try

            ' Built with no key, so frmStaffAdd starts an empty entry. sbStaffModify passes
            ' intLoginKey to the same form instead.
            Dim frmChildObj As New frmStaffAdd()

            Dim DialogResult As DialogResult = frmChildObj.ShowDialog()

            If DialogResult = Windows.Forms.DialogResult.OK Then
                ' Both the list and the login-user data are reloaded, but only on OK. A cancelled
                ' dialog leaves the screen unchanged.
                update_list()
                update_loginuser_modify()
            Else

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnStaffModify_Click(sender As Object, e As EventArgs) Handles btnStaffModify.Click
        sbStaffModify()
    End Sub
    Private Sub lvStaff_DoubleClick(sender As Object, e As EventArgs) Handles lvStaff.DoubleClick
        sbStaffModify()
    End Sub
    ''' <summary>
    ''' Shared by the modify button and a double-click on the staff list. It requires a selected
    ''' staff key.
    ''' </summary>
    Private Sub sbStaffModify()
        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else

            Try

                Dim frmChildObj As New frmStaffAdd(intLoginKey)

                Dim DialogResult As DialogResult = frmChildObj.ShowDialog()

                If DialogResult = Windows.Forms.DialogResult.OK Then
                    update_list()
                    update_loginuser_modify()
                Else

                End If

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

        End If
    End Sub

    Private Sub btnStaffRemove_Click(sender As Object, e As EventArgs) Handles btnStaffRemove.Click
        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            ' Proceeds on any answer other than No, so only an explicit No cancels the delete.
            If Windows.Forms.DialogResult.No <> FUNC_MSGBOX.ShowMsg("선택한 직원을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) Then
                Try
                    Me.Cursor = Cursors.WaitCursor

                    Dim iResult As Integer

                    ' The scalar returned by CS_USER_LOGINUSER_DELETE decides success. Any value
                    ' above 0 counts as deleted, and 0 or less shows the generic error message.
                    iResult = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, _
                                                        "CS_USER_LOGINUSER_DELETE", _
                                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                        New SqlClient.SqlParameter("@LoginKey", intLoginKey))
                    If iResult > 0 Then
                        ' The key is cleared before the refresh calls, so handlers that check
                        ' intLoginKey see no selection until the user picks another row.
                        intLoginKey = 0

                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, _
                                                  "[설정] 직원 삭제", _
                                                  0, 0, 0, 0, False)


                        FUNC_MSGBOX.ShowMsg("선택한 직원이 삭제되었습니다.", MsgBoxStyle.Information)

                        update_list()
                        update_loginuser_modify()

                    Else
                        FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

                    End If

                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                Finally
                    Me.Cursor = Cursors.Default
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changing the status filter or the member date reloads the detail area through
    ''' update_info_detail.
    ''' </summary>
    Private Sub cboStatusDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStatusDiv.SelectedIndexChanged
        update_info_detail()
    End Sub
    Private Sub dtpMemberDate_DateValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpMemberDate.DateValueChanged
        update_info_detail()
    End Sub


#Region "근태추가"

    Private Sub btnStaffAttend_Click(sender As Object, e As EventArgs) Handles btnStaffAttend.Click
        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try

                ' The second argument 0 opens the attendance dialog for a new record.
                ' sbMemberAttendModify passes the selected AttendKey instead.
                Dim frmChildObj As New frmStaffAttendAdd(intLoginKey, 0)

                Dim DialogResult As DialogResult = frmChildObj.ShowDialog()

                If DialogResult = Windows.Forms.DialogResult.OK Then
                    update_info_detail()
                Else

                End If

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
    Private Sub btnStaffHoliday_Click(sender As Object, e As EventArgs) Handles btnStaffHoliday.Click
        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try

                ' The holiday dialog is also opened with 0 as its second key, and OK reloads the
                ' detail area.
                Dim frmChildObj As New frmStaffHolidayAdd(intLoginKey, 0)

                Dim DialogResult As DialogResult = frmChildObj.ShowDialog()

                If DialogResult = Windows.Forms.DialogResult.OK Then
                    update_info_detail()
                Else

                End If

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
    Private Sub btnStaffAttendRule_Click(sender As Object, e As EventArgs) Handles btnStaffAttendRule.Click
        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try

                Dim frmChildObj As New frmStaffAttendRule(intLoginKey)

                ' The dialog result is ignored, so nothing on this screen is reloaded after the
                ' attendance-rule dialog closes.
                frmChildObj.ShowDialog()

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnStaffSalary_Click(sender As Object, e As EventArgs) Handles btnStaffSalary.Click
        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try

                ' The salary dialog takes the selected staff key and 0, and on OK only the detail
                ' area is reloaded.
                Dim frmChildObj As New frmStaffSalaryAdd(intLoginKey, 0)
                Dim DialogResult As DialogResult = frmChildObj.ShowDialog()

                If DialogResult = Windows.Forms.DialogResult.OK Then
                    update_info_detail()
                Else

                End If

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
    Private Sub btnStaffMemberGroupPermit_Click(sender As Object, e As EventArgs) Handles btnStaffMemberGroupPermit.Click
        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try

                Dim frmChildObj As New frmStaffMemberGroupPermit(intLoginKey)


                Dim DialogResult As DialogResult = frmChildObj.ShowDialog()

                If DialogResult = Windows.Forms.DialogResult.OK Then
                    ' This dialog is followed by update_info rather than update_info_detail.
                    update_info()
                Else

                End If
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Unlike the other dialog buttons, this one needs no selected staff, and frmStaffPayAdd is
    ''' opened with both keys at 0.
    ''' </summary>
    Private Sub btnStaffPayAdd_Click(sender As Object, e As EventArgs) Handles btnStaffPayAdd.Click

        Try

            Dim frmChildObj As New frmStaffPayAdd(0, 0)
            Dim DialogResult As DialogResult = frmChildObj.ShowDialog()
            If DialogResult = Windows.Forms.DialogResult.OK Then
                ' A TranKey above 0 after OK opens the transfer result dialog with that key and
                ' ErpRegNo. With 0, only the detail reload runs.
                If frmChildObj.TranKey > 0 Then
                    Dim frmChildResultObj As New frmBaroErpTranResult
                    frmChildResultObj.TranKey = frmChildObj.TranKey
                    frmChildResultObj.ErpRegNo = frmChildObj.ErpRegNo
                    frmChildResultObj.ShowDialog()
                End If

                update_info_detail()
            Else

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

#End Region

    Private Sub btnGiftSend_Click(sender As Object, e As EventArgs) Handles btnGiftSend.Click

        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            ' Sends the selected staff member's name and mobile number as shown in the text boxes,
            ' with -1 as the last argument.
            FUNC_GIFT.sbSendGift(intLoginKey, txtLoginName.Text, txtLoginMobile.Text, -1)
        End If
    End Sub

    Private Sub btnStaffExcel_Click(sender As Object, e As EventArgs) Handles btnStaffExcel.Click
        ' When the list shows fewer items than dtStaff has rows (say 50 of 200), the user is asked
        ' whether to load them all. Answering No exports only the 50 already shown.
        If lvStaff.Items.Count < dtStaff.Rows.Count Then
            If Windows.Forms.DialogResult.Yes = FUNC_MSGBOX.ShowMsg("목록에 모든 직원을 불러옵니다. 회원 수에 따라서 수분의 시간이 소요될 수 있습니다." & vbCrLf & "계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) Then
                update_listview(True)
            End If
        End If
        ' The export always reads lvStaff as it stands after the optional reload, and the run is
        ' then logged as WORK_RUN.
        RiverControl.RcExcel.fnExcelOutput(lvStaff, "직원정보", My.Settings.CONFIG_EXCEL_CODEPAGE)

        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "직원 정보 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnStaffPrint_Click(sender As Object, e As EventArgs) Handles btnStaffPrint.Click
        Dim frmChildObj As New frmStaffPrint()
        Dim DialogResult As DialogResult = frmChildObj.ShowDialog()

        If DialogResult = Windows.Forms.DialogResult.OK Then
            ' Print type 1 prints the whole staff list. Every other type needs a selected row and
            ' prints a document for the first selected staff member.
            Dim iPrintType As Integer = frmChildObj.fnGetPrintType

            Select Case iPrintType
                Case 1
                    ' The header uses the current group and work-type combo texts and the item
                    ' count, for example "12명" for twelve rows.
                    Dim rcPrint As New RiverControl.RcPrintV2(lvStaff, "직원목록", "", cboLoginGroupKey.fnGetSelectedText, cboWorkTypeKey.fnGetSelectedText, lvStaff.Items.Count & "명", VARS.VARS_LOGIN_COMPANY_TITLE, True)
                    rcPrint.sbPrintDocument()
                Case Else
                    ' Checked before the type is examined again, so types 2 and 3 never read
                    ' SelectedItems(0) on an empty selection.
                    If lvStaff.SelectedItems.Count = 0 Then
                        FUNC_MSGBOX.ShowMsg("출력 대상 직원을 선택하신 후 출력물을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                    Dim iChildPrintType As Integer = frmChildObj.fnGetPrintType

                    ' Only 2 and 3 open a form. Any other value ends here with nothing printed.
                    Select Case iChildPrintType
                        Case 2
                            Dim frmPrint As New RiverControl.frmEmploymentCertificatePublish(My.Resources.vitamin_icon)
                            ' Staff details come from the RcCode stored in the selected item's
                            ' Tag, which must carry the LoginName, LoginMobile, Birth*, StaffZip,
                            ' StaffAddr, group, grade and date columns used below.
                            Dim rcCode As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvStaff.SelectedItems(0).Tag)
                            frmPrint.fnSetStaffName = RiverControl.RcUserLib.fnFormatSpaceAdd(rcCode.fnCode("LoginName"), " ")
                            frmPrint.fnSetStaffMobile = RiverControl.RcUserLib.fnFormatPhoneNumber(rcCode.fnCode("LoginMobile"))
                            frmPrint.fnSetStaffSsn = RiverControl.RcUserLib.fnFormatBirthday(rcCode.fnCode("BirthYear"), rcCode.fnCode("BirthMonth"), rcCode.fnCode("BirthDay"), False)
                            frmPrint.fnSetStaffZip = rcCode.fnCode("StaffZip")
                            frmPrint.fnSetStaffAddress = rcCode.fnCode("StaffAddr")
                            frmPrint.fnSetStaffGroup = rcCode.fnCode("LoginGroupName")
                            frmPrint.fnSetStaffGrade = rcCode.fnCode("LoginGradeName")
                            frmPrint.fnSetStartDate = rcCode.fnCode("StartDate")

                            ' A set EndTF uses the stored EndDate. Otherwise the certificate runs
                            ' up to the current moment.
                            If rcCode.fnCode("EndTF") Then
                                frmPrint.fnSetEndDate = rcCode.fnCode("EndDate")
                            Else
                                frmPrint.fnSetEndDate = Now
                            End If
                            frmPrint.fnSetCompanyTitle = VARS.VARS_LOGIN_COMPANY_TITLE
                            ' The seal image path ends in image/(user key Mod 10)/dojang_(user
                            ' key).jpg, because Mod binds tighter than &. A user key of 1234 gives
                            ' image/4/dojang_1234.jpg.
                            frmPrint.fnSetCompanyDojang = RiverControl.RcUserLib.fnGetUrlImage(fnFilesUrl("http://service.example/Service/RenriLia/") & "image/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/dojang_" & VARS.VARS_LOGIN_USER_KEY & ".jpg")

                            frmPrint.ShowDialog()

                        Case 3

                            ' This form takes the same name, mobile, birthday and address fields
                            ' as the certificate, but no group, grade or dates.
                            Dim frmPrint As New RiverControl.frmPrivacyAgreementPublish(My.Resources.vitamin_icon)

                            Dim rcCode As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvStaff.SelectedItems(0).Tag)
                            frmPrint.fnSetStaffName = RiverControl.RcUserLib.fnFormatSpaceAdd(rcCode.fnCode("LoginName"), " ")
                            frmPrint.fnSetStaffMobile = RiverControl.RcUserLib.fnFormatPhoneNumber(rcCode.fnCode("LoginMobile"))
                            frmPrint.fnSetStaffSsn = RiverControl.RcUserLib.fnFormatBirthday(rcCode.fnCode("BirthYear"), rcCode.fnCode("BirthMonth"), rcCode.fnCode("BirthDay"), False)
                            frmPrint.fnSetStaffZip = rcCode.fnCode("StaffZip")
                            frmPrint.fnSetStaffAddress = rcCode.fnCode("StaffAddr")
                            frmPrint.fnSetCompanyTitle = VARS.VARS_LOGIN_COMPANY_TITLE

                            frmPrint.ShowDialog()

                    End Select
            End Select
        End If
    End Sub


#Region "직원 근태 관련"
    Private Sub lvMemberAttend_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStaffAttend.SelectedIndexChanged
        ' Selecting an attendance row stores its AttendKey in intMemberDataKey. The holiday list
        ' writes the same field with its HolidayKey.
        intMemberDataKey = lvStaffAttend.fnSelectKey("AttendKey")
    End Sub

    Private Sub dtpAttendDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpAttendDate.DateValueChanged
        update_info_detail()
    End Sub
    Private Sub rsAttendView_CheckedChanged() Handles rsAttendView.CheckedChanged
        ' Checked shows the attendance list and stStaffAttend and hides the calendar; unchecked
        ' does the reverse. The detail area is then reloaded for the new view.
        calStaffAttend.Visible = Not rsAttendView.Checked
        stStaffAttend.Visible = rsAttendView.Checked
        lvStaffAttend.Visible = rsAttendView.Checked

        update_info_detail()
    End Sub

    Private Sub btnMemberAttendModify_Click(sender As Object, e As EventArgs) Handles btnMemberAttendModify.Click
        sbMemberAttendModify()
    End Sub
    Private Sub lvStaffAttend_DoubleClick(sender As Object, e As EventArgs) Handles lvStaffAttend.DoubleClick
        sbMemberAttendModify()
    End Sub
    Private Sub sbMemberAttendModify()
        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Reads the key from the list's current selection rather than from intMemberDataKey. A
        ' value of 0 means nothing is selected.
        Dim intAttendKey As Integer = lvStaffAttend.fnSelectKey("AttendKey")
        If intAttendKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 근대 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else
            Try
                Dim frmChildObj As New frmStaffAttendAdd(intLoginKey, intAttendKey)

                Dim DialogResult As DialogResult = frmChildObj.ShowDialog()

                If DialogResult = Windows.Forms.DialogResult.OK Then
                    update_info_detail()
                Else

                End If

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnMemberAttendRemove_Click(sender As Object, e As EventArgs) Handles btnMemberAttendRemove.Click
        If intLoginKey = 0 Then
            FUNC_MSGBOX.ShowMsg("직원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim intAttendKey As Integer = lvStaffAttend.fnSelectKey("AttendKey")
        If intAttendKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 근태 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        Else

            If Windows.Forms.DialogResult.No <> FUNC_MSGBOX.ShowMsg("선택한 근태 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) Then
                Try
                    Dim iResult As Integer

                    ' Deletes by AttendKey under the logged-in user key. As with the staff delete,
                    ' a scalar above 0 counts as success.
                    iResult = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, _
                                                        "CS_LOGINUSER_ATTEND_DELETE", _
                                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                        New SqlClient.SqlParameter("@AttendKey", intAttendKey))
                    If iResult > 0 Then
                        ' The shared selection key is cleared before update_info_detail runs,
                        ' because the deleted row will no longer be in the list.
                        intMemberDataKey = 0

                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, _
                                                  "직원 근태 삭제", _
                                                  0, 0, 0, 0, False)

                        update_info_detail()
                    Else
                        FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try
            End If
        End If
    End Sub
    Private Sub btnMemberAttendExcel_Click(sender As Object, e As EventArgs) Handles btnMemberAttendExcel.Click
        ' The Excel sheet is named from the staff name box plus "_근태", so an empty name box gives
        ' just "_근태".
        RiverControl.RcExcel.fnExcelOutput(lvStaffAttend, txtLoginName.Text & "_근태", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnMemberAttendPrint_Click(sender As Object, e As EventArgs) Handles btnMemberAttendPrint.Click
        ' The header uses the staff name, the attendance picker's print-date text and the row
        ' count, for example "8건" for eight rows.
        Dim rcPrint As New RiverControl.RcPrintV2(lvStaffAttend, "근태", txtLoginName.Text, dtpAttendDate.fnGetPrintDate, "", lvStaffAttend.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        rcPrint.sbPrintDocument()
    End Sub

#End Region


#Region "직원 휴무 관련"

    Private Sub lvStaffHoliday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvStaffHoliday.SelectedIndexChanged
        ' Overwrites the same intMemberDataKey that the attendance list uses, so the field holds
        ' whichever list's selection changed last.
        intMemberDataKey = lvStaffHoliday.fnSelectKey("HolidayKey")
    End Sub

    Private Sub dtpStaffHoliday_DateValueChanged(sender As Object, e As EventArgs) Handles dtpStaffHoliday.DateValueChanged
        update_info_detail()
    End Sub
#End Region

End Class
