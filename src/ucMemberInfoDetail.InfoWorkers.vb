' Loads one member's record and related data into the detail control and adjusts the layout
' afterwards. Both DoWork handlers re-invoke themselves on the UI thread and return, so all
' database calls and control updates run on the UI thread while the worker thread waits on Invoke.
' BackgroundWorker2 fills the main profile from the detail query keyed by intMemberKey and sets
' that key to -2 when no row comes back. BackgroundWorker3 then fills card, recent plan and locker
' fields for the same intMemberKey. Its completion handler reads the plan text it left behind to
' move and resize the memo panels.
Imports System.Windows.Forms
Imports System.ComponentModel


Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverControl.RcUserLib

Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Fills the profile fields, status badges, button states and photo from the detail query,
    ''' using intMemberKey as set by the caller.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        ' DoWork starts on a worker thread, so the first call marshals the whole handler to the UI
        ' thread with the same arguments; the synchronous Invoke keeps the worker busy until the
        ' UI work ends, and Return stops the worker-thread pass from running the body a second
        ' time.
        If Me.InvokeRequired Then
            Me.Invoke(New DoWorkEventHandler(AddressOf BackgroundWorker2_DoWork), sender, e)
            Return
        End If
        Try
            ' The wait cursor is restored in Finally, so an exception cannot leave it showing.
            Cursor = Cursors.WaitCursor

            dtMember = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", _
                        {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey)})

            Dim strMsgRcvInfo As String = ""
            ' An empty result takes the Else branch below, which treats the member as deleted.
            If dtMember.Rows.Count > 0 Then

                ' Panels may still be disabled from an earlier load that found no row, so they are
                ' switched back on before any field is filled.
                If pnlBase.Enabled = False Then
                    pnlBase.Enabled = True
                    pnlDetail.Enabled = True
                    pnlMemberMemo.Enabled = True
                End If

                For Each row As DataRow In dtMember.Rows
                    ' intDisplayKey records which member the fields now show.
                    intDisplayKey = intMemberKey

                    txtMemberKey.Text = intMemberKey
                    ' Removing every CR first and then turning each LF into CRLF makes LF-only and
                    ' CRLF text end up with the same CRLF breaks in the multiline box.
                    txtMemberMemo.Text = row.Item("EtcMemo").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)
                    ' Loading a member clears the memo edit flag and status text, and the outline
                    ' and gradient colors are reset so no edit state carries over from the
                    ' previous member.
                    blnMemberMemoModifyTF = False
                    txtMemoStatus.Text = ""

                    If Not pnlMemberMemo.fnSetOutLineColor = Color.SteelBlue Then
                        pnlMemberMemo.fnSetOutLineColor = Color.SteelBlue
                    End If
                    If Not pnlMemberMemoModify.fnSetOutLineColor = Color.SteelBlue Then
                        pnlMemberMemoModify.fnSetOutLineColor = Color.SteelBlue
                    End If
                    If Not pnlMemberMemoModify.fnSetGradientColor = Color.LightCyan Then
                        pnlMemberMemoModify.fnSetGradientColor = Color.LightCyan
                    End If

                    ' The branch order sets priority: ending today beats already ended, both beat
                    ' the postponed flag, and only a member who is none of these gets the
                    ' registered badge. In that last case the main badge is sent behind other
                    ' controls instead of being given text.
                    If CBool(row.Item("EndTF")) = True And CDate(row.Item("EndDate")).ToString("yyyy-MM-dd") = Now.ToString("yyyy-MM-dd") Then
                        txtMemberStatus.Text = "오늘 만기"
                        txtMemberStatus.BackColor = Color.Orange
                        txtMemberStatus.BringToFront()

                        txtMemberStatus2.Text = "오늘 만기"
                        txtMemberStatus2.BackColor = Color.Orange

                    ElseIf CBool(row.Item("EndTF")) = True And row.Item("EndDate") < Now.ToString("yyyy-MM-dd") Then
                        txtMemberStatus.Text = "만기 회원"
                        txtMemberStatus.BackColor = Color.OrangeRed
                        txtMemberStatus.BringToFront()

                        txtMemberStatus2.Text = "만기 회원"
                        txtMemberStatus2.BackColor = Color.OrangeRed

                    ElseIf CBool(row.Item("MemberDelayTF")) Then
                        txtMemberStatus.Text = "연기 회원"
                        txtMemberStatus.BackColor = Color.Gold
                        txtMemberStatus.BringToFront()

                        txtMemberStatus2.Text = "연기 회원"
                        txtMemberStatus2.BackColor = Color.Gold
                    Else
                        txtMemberStatus.SendToBack()

                        txtMemberStatus2.Text = "등록 회원"
                        txtMemberStatus2.BackColor = Color.MediumSeaGreen
                    End If

                    txtMemberNo.Text = row.Item("MemberNo").ToString

                    ' With the photo feature on, the displayed name is the formatted member name
                    ' followed by CallName, and trimming removes the space when either part is
                    ' empty; when both are empty the placeholder is used.
                    If VARS_MENUUSE.VARS_USE_PHOTO_TF = True Then
                        If row.Item("MemberName").ToString.Length > 0 Or row.Item("CallName").ToString.Length > 0 Then
                            txtMemberName.Text = (fnGetName(row.Item("MemberKey"), row.Item("MemberName")) + " " + (row.Item("CallName").ToString)).Trim
                        ElseIf row.Item("MemberName").ToString.Length = 0 Then
                            txtMemberName.Text = "(모름)"
                        End If
                    Else
                        If row.Item("MemberName").ToString.Length > 0 Then
                            txtMemberName.Text = fnGetName(row.Item("MemberKey"), row.Item("MemberName"))
                        ElseIf row.Item("MemberName").ToString.Length = 0 Then
                            txtMemberName.Text = "(모름)"
                        End If
                    End If

                    ' Longer names get a smaller font so they fit the box: fewer than 8 characters
                    ' gives 16pt, 8 to 10 gives 12pt, and 11 or more gives 9pt. A 9-character name
                    ' therefore shows at 12pt.
                    If txtMemberName.Text.Length < 8 Then
                        txtMemberName.Font = New Font(txtMemberName.Font.Name, 16.0F, FontStyle.Bold)
                    ElseIf txtMemberName.Text.Length < 11 Then
                        txtMemberName.Font = New Font(txtMemberName.Font.Name, 12.0F, FontStyle.Bold)
                    Else
                        txtMemberName.Font = New Font(txtMemberName.Font.Name, 9.0F, FontStyle.Bold)
                    End If

                    txtCallName.Text = row.Item("CallName").ToString

                    ' Gender codes 0 and 1 color the name box pink and blue; any other value gets
                    ' silver.
                    Select Case CType(row.Item("Gender"), Integer)
                        Case 0
                            txtMemberName.BackColor = Color.FromArgb(246, 146, 216) '핑크
                        Case 1
                            txtMemberName.BackColor = Color.FromArgb(70, 146, 216) '파랑
                        Case Else
                            txtMemberName.BackColor = Color.Silver
                    End Select

                    ' Age is worked out by the library from the separate year, month and day
                    ' columns.
                    txtAge.Text = RcUserLib.fnCalcAge(CType(row.Item("BirthYear"), Integer), CType(row.Item("BirthMonth"), Integer), CType(row.Item("BirthDay"), Integer))
                    txtAgeRangeName.Text = row.Item("AgeRangeName").ToString
                    ' Text colors come from integer ARGB values stored with the record, so the
                    ' database decides these colors.
                    txtAgeRangeName.ForeColor = Color.FromArgb(CType(row.Item("AgeRangeTextColor"), Integer))
                    txtNickName.Text = row.Item("NickName").ToString
                    txtMemberGroup.Text = row.Item("GroupName").ToString
                    If row.Item("UserName").ToString.Length = 0 Then
                        txtUserName.Text = "미지정"
                    Else
                        txtUserName.Text = row.Item("UserName").ToString
                    End If

                    txtRegReason.Text = row.Item("RegReason").ToString
                    txtRegReason.ForeColor = Color.FromArgb(CType(row.Item("RegReasonTextColor"), Integer))
                    txtAdverChannel.Text = row.Item("AdverChannel").ToString
                    txtAdverChannel.ForeColor = Color.FromArgb(CType(row.Item("AdverChannelTextColor"), Integer))

                    txtBankNickname.Text = row.Item("BankNickname").ToString
                    txtBankName.Text = row.Item("BankName").ToString
                    txtBankOwner.Text = row.Item("BankOwner").ToString
                    txtAccountNumber.Text = row.Item("AccountNumber").ToString
                    ' The copy button is enabled only when an account number exists.
                    If row.Item("AccountNumber").ToString.Length > 0 Then
                        btnCopyAccount.Enabled = True
                    Else
                        btnCopyAccount.Enabled = False
                    End If

                    ' Mobile numbers are formatted with the info-screen mask flag, while the plain
                    ' phone and fax numbers below are formatted without a mask argument.
                    txtMobile1.Text = RcUserLib.fnFormatPhoneNumber(row.Item("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                    txtMobile2.Text = RcUserLib.fnFormatPhoneNumber(row.Item("Mobile2").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                    txtTelNum.Text = RcUserLib.fnFormatPhoneNumber(row.Item("TelNum").ToString)
                    txtFaxNum.Text = RcUserLib.fnFormatPhoneNumber(row.Item("FaxNum").ToString)
                    txtTelMemo.Text = row.Item("TelMemo").ToString

                    txtEtcInfo1.Text = row.Item("EtcInfo1").ToString
                    txtEtcInfo2.Text = row.Item("EtcInfo2").ToString

                    ' Car name and number are joined with a space and trimmed, so a missing part
                    ' leaves no stray space.
                    txtCarInfo.Text = (row.Item("CarName").ToString + " " + row.Item("CarNumber").ToString).Trim

                    txtMemberPoint.Text = RcUserLib.fnFormatComma(row.Item("MemberPoint").ToString)

                    txtEmail.Text = row.Item("Email").ToString
                    txtHomepage.Text = row.Item("Homepage").ToString
                    ' The button Tag holds the homepage text for the view button's handler; an
                    ' empty value disables the button and blanks the Tag.
                    If row.Item("Homepage").ToString.Length > 0 Then
                        btnHomepageView.Tag = row.Item("Homepage").ToString
                        btnHomepageView.Enabled = True
                    Else
                        btnHomepageView.Tag = ""
                        btnHomepageView.Enabled = False
                    End If

                    txtRegDate.Text = RcUserLib.fnFormatDate(CDate(row.Item("RegDate")))
                    If CBool(row.Item("EndTF")) = True Then
                        ' An end date on or before today shows in OrangeRed and a later one in
                        ' green; the text is the same either way, and it is blank when EndTF is
                        ' false.
                        If row.Item("EndDate") <= Now.ToString("yyyy-MM-dd") Then
                            txtEndDate.Text = RcUserLib.fnFormatDate(CDate(row.Item("EndDate")))
                            txtEndDate.ForeColor = Color.OrangeRed
                        Else
                            txtEndDate.Text = RcUserLib.fnFormatDate(CDate(row.Item("EndDate")))
                            txtEndDate.ForeColor = Color.MediumSeaGreen
                        End If
                    Else
                        txtEndDate.Text = ""
                    End If

                    If CBool(row.Item("CounselTF")) = True Then
                        ' A counsel reservation uses the same on-or-before-today rule, shown with
                        ' hours and minutes.
                        If row.Item("CounselReserve") <= Now.ToString("yyyy-MM-dd") Then
                            txtCounselReserve.Text = RcUserLib.fnFormatDateTime(CDate(row.Item("CounselReserve")), "yyyy-MM-dd HH:mm")
                            txtCounselReserve.ForeColor = Color.OrangeRed
                        Else
                            txtCounselReserve.Text = RcUserLib.fnFormatDateTime(CDate(row.Item("CounselReserve")), "yyyy-MM-dd HH:mm")
                            txtCounselReserve.ForeColor = Color.MediumSeaGreen
                        End If
                    Else
                        txtCounselReserve.Text = ""
                    End If

                    ' The zip code is put in parentheses ahead of the address only when one
                    ' exists; the map button depends on the address alone.
                    If row.Item("MemberZip").ToString.Length > 0 Then
                        txtMemberAddr.Text = "(" + row.Item("MemberZip").ToString + ") " + row.Item("MemberAddr").ToString
                    Else
                        txtMemberAddr.Text = row.Item("MemberAddr").ToString
                    End If

                    If row.Item("MemberAddr").ToString.Length > 0 Then
                        btnMapView.Tag = row.Item("MemberAddr").ToString
                        btnMapView.Enabled = True
                    Else
                        btnMapView.Tag = ""
                        btnMapView.Enabled = False
                    End If

                    txtLastSmsMessage.Text = row.Item("LastSmsMessage").ToString
                    txtBirthday.Text = RcUserLib.fnFormatBirthday(CType(row.Item("BirthYear"), Integer), CType(row.Item("BirthMonth"), Integer), CType(row.Item("BirthDay"), Integer), CBool(row.Item("LunarTF")))
                    txtWeddingDay.Text = RcUserLib.fnFormatBirthday(CType(row.Item("WeddingYear"), Integer), CType(row.Item("WeddingMonth"), Integer), CType(row.Item("WeddingDay"), Integer))

                    ' Company fields are written only when the company feature is on; otherwise
                    ' they keep their earlier contents. Company phone and fax use the list-screen
                    ' mask flag, not the info one.
                    If VARS_MENUUSE.VARS_USE_COMPANY_TF = True Then
                        txtJobName.Text = row.Item("JobName").ToString
                        txtCompanyTitle.Text = row.Item("CompanyTitle").ToString
                        txtCompanyNum.Text = row.Item("CompanyNum").ToString
                        txtCompanyOwner.Text = row.Item("CompanyOwner").ToString
                        txtMajorTask.Text = row.Item("MajorTask").ToString
                        txtJobPart.Text = row.Item("JobPart").ToString
                        txtJobPosition.Text = row.Item("JobPosition").ToString
                        txtCompanyTel.Text = RcUserLib.fnFormatPhoneNumber(row.Item("CompanyTel").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF)
                        txtCompanyFax.Text = RcUserLib.fnFormatPhoneNumber(row.Item("CompanyFax").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF)
                        txtCompanyAddr.Text = row.Item("CompanyAddr").ToString

                        If row.Item("CompanyAddr").ToString.Length > 0 Then
                            btnMapViewCompany.Tag = row.Item("CompanyAddr").ToString
                            btnMapViewCompany.Enabled = True
                        Else
                            btnMapViewCompany.Tag = ""
                            btnMapViewCompany.Enabled = False
                        End If
                    End If

                    ' Each enabled channel adds its label plus ", ", and the trailing separator is
                    ' then removed. With SMS and email on, the text becomes the two labels joined
                    ' by ", "; with none on, it stays empty.
                    If CBool(row.Item("SmsTF")) = True Then strMsgRcvInfo += "문자, "
                    If CBool(row.Item("PushTF")) = True Then strMsgRcvInfo += "카톡, "
                    If CBool(row.Item("EmailTF")) = True Then strMsgRcvInfo += "이메일, "
                    strMsgRcvInfo = strMsgRcvInfo.Trim.TrimEnd(",")
                    txtMsgRcvInfo.Text = strMsgRcvInfo

                    ' Edit buttons follow the user's permission flags; the locker button also
                    ' needs the locker feature to be enabled.
                    btnMemberGroupModify.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
                    btnMsgRcvInfoModify.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
                    btnMemberPointAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

                    btnCardModify.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
                    btnLockerModify.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF And VARS_MENUUSE.VARS_USE_LOCKER_TF
                    btnCounselReserveModify.Enabled = True

                    ' Dial and fax buttons are enabled from the formatted text, so a number that
                    ' formats to an empty string leaves its button disabled.
                    btnCallMobile1.Enabled = txtMobile1.Text.Length > 0
                    btnCallMobile2.Enabled = txtMobile2.Text.Length > 0
                    btnCallTel.Enabled = txtTelNum.Text.Length > 0
                    btnFaxSend.Enabled = txtFaxNum.Text.Length > 0

                    ' The company buttons read the company boxes even when the company feature is
                    ' off, so they reflect whatever text those boxes already hold.
                    btnCallCompanyTel.Enabled = txtCompanyTel.Text.Length > 0
                    btnFaxSendCompany.Enabled = txtCompanyFax.Text.Length > 0

                    ' The photo control gets the key, photo flag and photo date so it can load or
                    ' clear the member photo.
                    Call UcMemberPhoto1.fnSetMemberPhoto(row.Item("MemberKey"), row.Item("PhotoTF"), row.Item("PhotoRegDate"))
                Next
            Else
                ' With no row, the key is set to -2 and the name box shows the deleted-member
                ' text; panels are disabled and the photo is cleared, so nothing can be edited.
                intMemberKey = -2
                txtMemberName.Text = "삭제된 회원"

                pnlBase.Enabled = False
                pnlDetail.Enabled = False
                pnlMemberMemo.Enabled = False
                UcMemberPhoto1.fnInitMemberPhoto()
            End If
        Catch ex As Exception
            ' Errors are reported under the control's Text and not rethrown, so the worker still
            ' finishes normally.
            Call fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills card, recent plan and locker details for intMemberKey, then clears the count and sum
    ''' fields.
    ''' </summary>
    Private Sub BackgroundWorker3_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        ' As in the profile worker, the body runs on the UI thread through a synchronous Invoke,
        ' so the plan text is in place before RunWorkerCompleted reads it.
        If Me.InvokeRequired Then
            Me.Invoke(New DoWorkEventHandler(AddressOf BackgroundWorker3_DoWork), sender, e)
            Return
        End If
        Try
            ' dtMemberSub is reused for each of the three queries below, and each assignment
            ' replaces the previous table.
            dtMemberSub = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_CARD_SELECT", _
                        {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey)})
            If dtMemberSub.Rows.Count > 0 Then
                For Each row As DataRow In dtMemberSub.Rows
                    ' An empty card number shows a gray not-registered label instead of a blank
                    ' box.
                    If row.Item("CardNumber").ToString.Length > 0 Then
                        txtCardNumber.Text = row.Item("CardNumber").ToString
                        txtCardNumber.ForeColor = Color.Green
                    Else
                        txtCardNumber.Text = "미등록"
                        txtCardNumber.ForeColor = Color.Gray
                    End If
                    txtKioskPwd.Text = row.Item("KioskPwd").ToString
                Next
            End If

            ' If several plan rows come back, each iteration overwrites the text and Tag, so the
            ' last row is what stays on screen.
            dtMemberSub = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PLAN_MEMBER_SELECT_MEMBER_RECENT", _
                        {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey)})
            If dtMemberSub.Rows.Count > 0 Then
                For Each row As DataRow In dtMemberSub.Rows
                    Dim strPlanInfo As String = ""
                    ' All-day plans show only the date in brackets; timed plans add hours and
                    ' minutes. A plan titled Yoga at Hall A becomes the bracketed date, a space,
                    ' then Yoga (Hall A).
                    If CBool(row.Item("DayAllTF")) = True Then
                        strPlanInfo = "[" & RcUserLib.fnFormatDate(row.Item("PlanDate")) & "] "
                    Else
                        strPlanInfo = "[" + RcUserLib.fnFormatDateTime(row.Item("PlanDate"), "yyyy-MM-dd HH:mm") + "] "
                    End If

                    strPlanInfo += row.Item("PlanTitle").ToString
                    If row.Item("PlanPlace").ToString.Length > 0 Then
                        strPlanInfo += " (" + row.Item("PlanPlace").ToString + ")"
                    End If

                    txtMemberPlan.Text = strPlanInfo
                    ' The plan key is kept in the detail button's Tag for that button's handler.
                    btnMemberPlanDetail.Tag = CType(row.Item("PlanKey"), Integer)
                Next
            Else
                ' Clearing the text here is what tells the completion handler to hide the plan
                ' panel.
                txtMemberPlan.Text = ""
            End If

            ' The locker query runs only when the locker feature is on.
            If VARS_MENUUSE.VARS_USE_LOCKER_TF = True Then
                dtMemberSub = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_LOCKER_SELECT", _
                                            {New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlParameter("@MemberKey", intMemberKey)})
                If dtMemberSub.Rows.Count > 0 Then
                    For Each row As DataRow In dtMemberSub.Rows
                        If CBool(row.Item("LockerTF")) = True Then
                            ' LockerGender 0, 1 and 2 get shared, male and female labels with
                            ' their own colors; any other value matches no case and leaves the
                            ' previous text unchanged.
                            Select Case CType(row.Item("LockerGender"), Integer)
                                Case Is = 0
                                    txtLockerInfo.Text = "공용 " + row.Item("LockerNumber").ToString
                                    txtLockerInfo.ForeColor = Color.MediumSeaGreen
                                Case Is = 1
                                    txtLockerInfo.Text = "남 " + row.Item("LockerNumber").ToString
                                    txtLockerInfo.ForeColor = Color.DodgerBlue
                                Case Is = 2
                                    txtLockerInfo.Text = "여 " + row.Item("LockerNumber").ToString
                                    txtLockerInfo.ForeColor = Color.OrangeRed
                            End Select
                        Else
                            txtLockerInfo.Text = "미등록"
                            txtLockerInfo.ForeColor = Color.Gray
                        End If
                    Next
                End If
            End If

            ' The payment, reservation and counsel count fields are emptied at the end of each
            ' load.
            txtMemberPayCnt.Text = ""
            txtMemberPaySum.Text = ""
            txtMemberReserveCnt.Text = ""
            txtMemberReserveNoShow.Text = ""
            txtMemberCounselCnt.Text = ""
            txtMemberCounselDoing.Text = ""
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after BackgroundWorker3 ends and places the memo panels above or below
    ''' the plan panel.
    ''' </summary>
    Private Sub BackgroundWorker3_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker3.RunWorkerCompleted
        '======================================
        '-- 7-2. 남은 영역에 메모 표시
        '--    pnlMemberPlan 영역 유무에 따라 위치 변경
        '======================================
        If txtMemberPlan.Text.Length > 0 Then
            ' Layout changes only when the plan panel's visibility actually flips, so loading
            ' several members in a row with the same plan state moves nothing.
            If pnlMemberPlan.Visible = False Then
                pnlMemberPlan.Visible = True

                ' The top of the memo panels is 224 with a plan shown and 184 without, minus 56
                ' when the photo feature is off. With a plan and no photo, for example, y is 168
                ' and the edit panel's height is the control height minus 176.
                pnlMemberMemoModify.Location = New Point(8, 224 - IIf(VARS_MENUUSE.VARS_USE_PHOTO_TF = True, 0, 56))
                pnlMemberMemoModify.Size = New Size(456, Me.Size.Height - pnlMemberMemoModify.Location.Y - 8)

                pnlMemberMemo.Location = New Point(8, 224 - IIf(VARS_MENUUSE.VARS_USE_PHOTO_TF = True, 0, 56))
                ' The read-only memo panel is sized from pnlBase's height, while the edit panel
                ' above is sized from the whole control's height, both keeping an 8-pixel bottom
                ' margin.
                pnlMemberMemo.Size = New Size(192, pnlBase.Height - pnlMemberMemo.Location.Y - 8)
            End If
        Else
            If pnlMemberPlan.Visible = True Then
                pnlMemberPlan.Visible = False
                ' Hiding the plan moves both memo panels up 40 pixels compared with the shown case
                ' and stretches them to fill the freed space.
                pnlMemberMemoModify.Location = New Point(8, 184 - IIf(VARS_MENUUSE.VARS_USE_PHOTO_TF = True, 0, 56))
                pnlMemberMemoModify.Size = New Size(456, Me.Size.Height - pnlMemberMemoModify.Location.Y - 8)

                pnlMemberMemo.Location = New Point(8, 184 - IIf(VARS_MENUUSE.VARS_USE_PHOTO_TF = True, 0, 56))
                pnlMemberMemo.Size = New Size(192, pnlBase.Height - pnlMemberMemo.Location.Y - 8)
            End If
        End If
    End Sub
End Class
