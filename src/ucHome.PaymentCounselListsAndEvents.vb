' Fills the home screen's payment and counsel lists from stored procedures and routes clicks,
' double-clicks and calendar events to the matching dialogs. Each button that picks a calendar
' mode saves a one-letter code in My.Settings.CONFIG_HOME_DEFAULT. The calendar handlers below
' branch on that same code to decide which dialog opens for a date or an appointment. Both list
' loaders write their query result into the shared dt field, so each call replaces the previous
' table. Resizing the layout or moving the splitter recomputes list column widths and label fonts,
' and a moved splitter's width is also saved to settings.
Imports System.Data.SqlClient
Imports RiverControl
Imports RiverSchedule
Imports RiverSchedule.Events

Partial Public Class ucHome
    Inherits uc00UserControl

    ''' <summary>
    ''' Loads the payments for the single day held in dtpYes into lvPayment and shows their sum in
    ''' txtPayCount. Nothing runs, and the list is left untouched, when the payment menu flag is
    ''' off.
    ''' </summary>
    Private Sub UpdateList_Payment()

        If VARS_MENUUSE.VARS_MENU_PAYMENT_TF Then
            Try
                Cursor = Cursors.WaitCursor

                ' The end bound is one minute before the next day. For example, if dtpYes is 00:00
                ' on a day, the range runs from 00:00 to 23:59 of that same day.
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_LIST",
                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                            New SqlParameter("@StartDate", dtpYes),
                            New SqlParameter("@EndDate", dtpYes.AddDays(1).AddMinutes(-1)))

                ' BeginUpdate here pairs with EndUpdate in Finally, so the list repaints again
                ' even if the query or a row throws partway through.
                lvPayment.BeginUpdate()
                lvPayment.Items.Clear()

                Dim lngTotal As Long = 0

                If dt.Rows.Count > 0 Then
                    With dt
                        For Each dr As DataRow In dt.Rows
                            ' The item starts with an empty caption and image index 0, and its
                            ' real text is set a few lines below. The whole row is wrapped in an
                            ' RcCode tag, so the selection and double-click handlers can read
                            ' MemberKey back from it.
                            Dim lvi As ListViewItem = lvPayment.Items.Add("", 0)
                            lvi.UseItemStyleForSubItems = False
                            lvi.Tag = New RcCode("", dr)

                            ' The caption joins the member name from fnGetName, the product name
                            ' and the price passed through fnFormatComma in parentheses. Trim
                            ' strips the outer spaces when the name comes back empty.
                            lvi.Text = (FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName")) & " " & dr("ProductName").ToString & "(" & RcUserLib.fnFormatComma(dr("PayPrice").ToString) & ")").Trim

                            ' Each row's PayPrice is converted to Integer before it is added to
                            ' the Long running total. For example, rows of 30000 and 50000 give a
                            ' total of 80000, which is then formatted for the label.
                            lngTotal += CType(dr("PayPrice"), Integer)

                        Next
                    End With
                End If

                ' With no rows the total stays 0, so the label still shows a zero sum instead of
                ' keeping an old value.
                txtPayCount.Text = "합계 " & RcUserLib.fnFormatComma(lngTotal.ToString) & "원"
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                lvPayment.EndUpdate()
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads counsel entries with status 1 from a window that starts intListCounselDay days before
    ''' now and ends one day after now. The count label is taken from the row count, not from the
    ''' list items.
    ''' </summary>
    Private Sub UpdateList_Counsel()

        If VARS_MENUUSE.VARS_MENU_COUNSEL_TF Then
            Try
                Cursor = Cursors.WaitCursor

                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                New SqlParameter("@StartDate", Now.AddDays(intListCounselDay * -1)),
                                                New SqlParameter("@EndDate", Now.AddDays(1)),
                                                New SqlParameter("@StatusDoing", 1))

                lvCounsel.BeginUpdate()
                lvCounsel.Items.Clear()

                If dt.Rows.Count > 0 Then
                    With dt
                        For Each dr As DataRow In dt.Rows
                            ' The image index depends on Gender: 1 picks image 10, 0 picks image
                            ' 9, and any other value picks image 0.
                            With lvCounsel.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                                .UseItemStyleForSubItems = False
                                .Tag = New RcCode("", dr)

                                .Text = (FUNC_MEMBER.fnGetName(dr("MemberKey"), dr("MemberName")) & " " & dr("CounselDivName").ToString).Trim
                            End With
                        Next
                    End With
                End If

                txtCounselCount.Text = "인원 " & dt.Rows.Count & "명"
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                lvCounsel.EndUpdate()
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reloads every home list in a fixed order. The payment and counsel loaders each skip
    ''' themselves when their menu flag is off.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        UpdateList_Sms()
        UpdateList_MonthPay()
        UpdateList_NewMember()
        UpdateList_Reserve()
        UpdateList_Notice()
        UpdateList_Payment()
        UpdateList_Counsel()
    End Sub

    ''' <summary>
    ''' Moves the calendar back one month and reloads only the month view. The other lists do not
    ''' depend on dtpCalendar.
    ''' </summary>
    Private Sub btnPrevMonth_Click(sender As System.Object, e As System.EventArgs) Handles btnPrevMonth.Click
        dtpCalendar = dtpCalendar.AddMonths(-1)
        UpdateList_MonthPay()
    End Sub

    Private Sub btnNextMonth_Click(sender As System.Object, e As System.EventArgs) Handles btnNextMonth.Click
        dtpCalendar = dtpCalendar.AddMonths(1)
        UpdateList_MonthPay()
    End Sub

    ''' <summary>
    ''' Each of the mode buttons below saves its letter to settings before reloading the month view.
    ''' The same letter then controls what calendar clicks open: A for payment detail, B for
    ''' reserve, C for counsel, D for plan and F for the member popup. E has no branch in the
    ''' calendar handlers.
    ''' </summary>
    Private Sub btnPay_Click(sender As Object, e As EventArgs) Handles btnPay.Click

        My.Settings.CONFIG_HOME_DEFAULT = "A"
        My.Settings.Save()

        UpdateList_MonthPay()

    End Sub

    Private Sub btnMember_Click(sender As Object, e As EventArgs) Handles btnMember.Click

        My.Settings.CONFIG_HOME_DEFAULT = "F"
        My.Settings.Save()

        UpdateList_MonthPay()

    End Sub

    Private Sub btnReserve_Click(sender As System.Object, e As System.EventArgs) Handles btnReserve.Click

        My.Settings.CONFIG_HOME_DEFAULT = "B"
        My.Settings.Save()

        UpdateList_MonthPay()

    End Sub

    Private Sub btnCounsel_Click(sender As Object, e As EventArgs) Handles btnCounsel.Click

        My.Settings.CONFIG_HOME_DEFAULT = "C"
        My.Settings.Save()

        UpdateList_MonthPay()

    End Sub

    Private Sub btnAttend_Click(sender As Object, e As EventArgs) Handles btnAttend.Click

        My.Settings.CONFIG_HOME_DEFAULT = "E"
        My.Settings.Save()

        UpdateList_MonthPay()

    End Sub

    Private Sub btnSchedule_Click(sender As System.Object, e As System.EventArgs) Handles btnSchedule.Click

        My.Settings.CONFIG_HOME_DEFAULT = "D"
        My.Settings.Save()

        UpdateList_MonthPay()

    End Sub


    ''' <summary>
    ''' Builds the date from the displayed calendar's year and month plus the clicked day. It acts
    ''' only in mode A, so header double-clicks do nothing in any other mode.
    ''' </summary>
    Private Sub calPayment_CarHeaderDoubleClick(CarDay As Integer)

        If My.Settings.CONFIG_HOME_DEFAULT = "A" Then
            Dim dtp As DateTime = New DateTime(dtpCalendar.Year, dtpCalendar.Month, CarDay)
            Dim frm As New frmStatusPaymentDetail(dtp)
            frm.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Opens an external help page in the browser.
    ''' </summary>
    Private Sub btnManual_Click(sender As Object, e As EventArgs) Handles btnManual.Click

        RcUserLib.fnShowWebPage("http://manual.example/PostList?categoryNo=27")

    End Sub

    Private Sub btnKakaoTalk_Click(sender As Object, e As EventArgs) Handles btnKakaoTalk.Click

        RcUserLib.fnShowWebPage("http://plus.kakao.com/home/@samplechannel")

    End Sub

    ''' <summary>
    ''' Reloads lists only when the config dialog returns OK. UpdateList_HomeConfig runs before the
    ''' list loaders.
    ''' </summary>
    Private Sub btnHomeConfig_Click(sender As Object, e As EventArgs) Handles btnHomeConfig.Click
        Try
            Dim frm As New frmHomeConfig
            If frm.ShowDialog() = DialogResult.OK Then

                UpdateList_HomeConfig()

                UpdateList_Sms()

                UpdateList_MonthPay()
                UpdateList_NewMember()
                UpdateList_Reserve()
                UpdateList_Notice()
                UpdateList_Payment()
                UpdateList_Counsel()

            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The SMS section is reloaded only when the plan payment call reports success.
    ''' </summary>
    Private Sub btnUsePlanPay_Click(sender As Object, e As EventArgs) Handles btnUsePlanPay.Click
        If sbCallUsePlanPay() Then UpdateList_Sms()
    End Sub

    ''' <summary>
    ''' The arguments 0 and an empty string are passed as they stand. The SMS section is refreshed
    ''' only on a True result.
    ''' </summary>
    Private Sub btnSmsRecharge_Click(sender As Object, e As EventArgs) Handles btnSmsRecharge.Click
        Try
            If sbSmsPayReq(0, "") Then
                UpdateList_Sms()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only appointments whose Tag is a String equal to "MORE" open the day detail. The dialog
    ''' opens for the appointment's start date with its share, member and complete flags all set to
    ''' True. Appointments tagged with other types are ignored here.
    ''' </summary>
    Private Sub UcCalendar1_PlanSelected(sender As Object, e As AppointmentEditEventArgs) Handles UcCalendar1.PlanSelected

        If e.Appointment.Tag.GetType().ToString().Equals("System.String") Then
            If e.Appointment.Tag.ToString().Equals("MORE") Then
                Try
                    Dim frm As New frmPlanDayDetail
                    frm.dtpPlanDate = e.Appointment.DateStart
                    frm.blnShareTF = True
                    frm.blnMemberTF = True
                    frm.blnCompleteTF = True
                    frm.ShowDialog()
                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles a click on an empty calendar slot. Nothing happens when no date is supplied, and
    ''' modes other than A to D fall through with no action.
    ''' </summary>
    Private Sub UcCalendar1_PlanAdd(sender As Object, e As AppointmentCreateEventArgs) Handles UcCalendar1.PlanAdd

        If e.Date Is Nothing = False Then
            ' The date is turned into a fixed "yyyy-MM-dd HH:mm:ss" string because the reserve and
            ' plan helpers take it as text. Mode A converts it back with CDate.
            Dim strSeedDate As String = e.Date.Value.ToString("yyyy-MM-dd HH:mm:ss")
            If My.Settings.CONFIG_HOME_DEFAULT = "A" Then
                Try
                    Dim frm As New frmStatusPaymentDetail(CDate(strSeedDate))
                    frm.ShowDialog()
                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                End Try
            ElseIf My.Settings.CONFIG_HOME_DEFAULT = "B" Then
                Try
                    Dim frm As New frmMemberReserveAddMemberDiv
                    ' This dialog's result picks the path: OK searches for an existing member, Yes
                    ' creates a reservation with member key 0, and any other result does nothing.
                    Dim result As DialogResult = frm.ShowDialog()
                    If result = Windows.Forms.DialogResult.OK Then
                        sbMemberReserveAdd(strSeedDate, VARS.VARS_LOGIN_USER_NAME, "")
                    ElseIf result = Windows.Forms.DialogResult.Yes Then
                        sbNewMemberReserveAdd(strSeedDate, VARS.VARS_LOGIN_USER_NAME, "")
                    End If
                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                End Try
            ElseIf My.Settings.CONFIG_HOME_DEFAULT = "C" Then
                Try
                    Dim frm As New frmMemberSearch("")
                    If frm.ShowDialog() = DialogResult.OK Then
                        ' The counsel key 0 is passed for a new counsel, and the month view
                        ' reloads only when the add reports success.
                        If FUNC_COUNSEL.fnMemberCounselAdd(Me.ParentForm, frm.fnGetMemberKey, 0) Then
                            UpdateList_MonthPay()
                        End If
                    End If
                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                End Try
            ElseIf My.Settings.CONFIG_HOME_DEFAULT = "D" Then
                Try
                    Dim frm As New frmPlanAdd(0, strSeedDate)
                    If frm.ShowDialog() = DialogResult.OK Then
                        UpdateList_MonthPay()
                    End If
                Catch ex As Exception
                    fnErrorReport(Me.Text, ex)
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Asks for a member and, if one is picked, passes that member's key with reserve key 0 and the
    ''' seed date to the reserve helper. The month view refreshes only on success.
    ''' </summary>
    Private Sub sbMemberReserveAdd(strSeedDate As String, strUserName As String, strRoomName As String)
        Try
            Dim frm As New frmMemberSearch("")
            If frm.ShowDialog() = DialogResult.OK Then
                If FUNC_RESERVE.fnMemberReserveAdd(Me.ParentForm, frm.fnGetMemberKey, 0, strSeedDate, "", strUserName, strRoomName) Then
                    UpdateList_MonthPay()
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same as sbMemberReserveAdd but with member key 0 and no search dialog, so the reservation
    ''' starts without a chosen member.
    ''' </summary>
    Private Sub sbNewMemberReserveAdd(strSeedDate As String, strUserName As String, strRoomName As String)
        If FUNC_RESERVE.fnMemberReserveAdd(Me.ParentForm, 0, 0, strSeedDate, "", strUserName, strRoomName) Then
            UpdateList_MonthPay()
        End If
    End Sub

    ''' <summary>
    ''' Opens the editor for an existing appointment. In every mode except A, the appointment's Tag
    ''' must be a DataRow containing the key column that mode uses: ReserveKey, CounselKey, PlanKey
    ''' or MemberKey.
    ''' </summary>
    Private Sub UcCalendar1_PlanEdit(sender As Object, e As AppointmentEditEventArgs) Handles UcCalendar1.PlanEdit

        Dim intKey As Integer = 0

        If My.Settings.CONFIG_HOME_DEFAULT = "A" Then
            Dim frm As New frmStatusPaymentDetail(e.Appointment.DateStart)
            frm.ShowDialog()
        ElseIf My.Settings.CONFIG_HOME_DEFAULT = "B" Then
            intKey = CType(e.Appointment.Tag, DataRow).Item("ReserveKey")
            If FUNC_RESERVE.fnMemberReserveAdd(Me.ParentForm, 0, intKey, "", "", "", "") Then
                UpdateList_MonthPay()
            End If
        ElseIf My.Settings.CONFIG_HOME_DEFAULT = "C" Then
            intKey = CType(e.Appointment.Tag, DataRow).Item("CounselKey")
            ' In mode C, unlike modes B and D, the month view is not reloaded after the counsel
            ' dialog closes.
            Dim frm As New frmMemberCounselAdd(0, intKey)
            frm.ShowDialog()
        ElseIf My.Settings.CONFIG_HOME_DEFAULT = "D" Then
            intKey = CType(e.Appointment.Tag, DataRow).Item("PlanKey")
            Dim frm As New frmPlanAdd(intKey, "")
            If frm.ShowDialog() = DialogResult.OK Then
                UpdateList_MonthPay()
            End If
        ElseIf My.Settings.CONFIG_HOME_DEFAULT = "F" Then
            intKey = CType(e.Appointment.Tag, DataRow).Item("MemberKey")
            FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intKey)
        End If

    End Sub

    ''' <summary>
    ''' Reads NoticeKey from the selected item's RcCode row and opens the notice form. The project
    ''' key and user key are set before ShowDialog.
    ''' </summary>
    Private Sub lvNotice_DoubleClick(sender As Object, e As EventArgs) Handles lvNotice.DoubleClick
        If lvNotice.SelectedItems.Count = 0 Then Exit Sub
        Try
            Dim intKey As Integer = 0

            intKey = RcCode.fnCtype(lvNotice.SelectedItems(0).Tag).fnCodeRow.Item("NoticeKey")

            Dim frm As New RiverControl.frmNotice(intKey, My.Resources.vitamin_icon)
            frm.intProjectKey = cs00ProgramDiv.RenriLia
            frm.intUserKey = VARS.VARS_LOGIN_USER_KEY
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Passes both keys from the selected row to the reserve helper, so an existing reservation is
    ''' edited. Only the reserve list reloads on success.
    ''' </summary>
    Private Sub lvReserve_DoubleClick(sender As Object, e As EventArgs) Handles lvReserve.DoubleClick
        If lvReserve.SelectedItems().Count = 0 Then Exit Sub

        Try

            Dim intMemberKey As Integer = 0
            Dim intReserveKey As Integer = 0

            intMemberKey = RcCode.fnCtype(lvReserve.SelectedItems(0).Tag).fnCodeRow.Item("MemberKey")
            intReserveKey = RcCode.fnCtype(lvReserve.SelectedItems(0).Tag).fnCodeRow.Item("ReserveKey")

            If FUNC_RESERVE.fnMemberReserveAdd(Me.ParentForm, intMemberKey, intReserveKey, "", "", "", "") Then
                UpdateList_Reserve()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the selected counsel row by member and counsel key, and reloads only the counsel list
    ''' on success.
    ''' </summary>
    Private Sub lvCounsel_DoubleClick(sender As Object, e As EventArgs) Handles lvCounsel.DoubleClick
        If lvCounsel.SelectedItems().Count = 0 Then Exit Sub

        Try

            Dim intMemberKey As Integer = 0
            Dim intCounselKey As Integer = 0

            intMemberKey = RcCode.fnCtype(lvCounsel.SelectedItems(0).Tag).fnCodeRow.Item("MemberKey")
            intCounselKey = RcCode.fnCtype(lvCounsel.SelectedItems(0).Tag).fnCodeRow.Item("CounselKey")

            If FUNC_COUNSEL.fnMemberCounselAdd(Me.ParentForm, intMemberKey, intCounselKey) Then
                UpdateList_Counsel()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to btnInnoPayReg. It opens the service config form
    ''' with the code "S".
    ''' </summary>
    Private Sub btnKsNetReg_Click(sender As Object, e As EventArgs) Handles btnInnoPayReg.Click
        Try
            Dim frm As New frmConfigService("S")
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the app store pages for the mobile apps.
    ''' </summary>
    Private Sub btnMobileAppAndroid_Click(sender As Object, e As EventArgs) Handles btnMobileAppAndroid.Click
        RcUserLib.fnShowWebPage("https://play.google.com/store/apps/dev?id=0000000000000000000")
    End Sub
    Private Sub btnMobileAppIOS_Click(sender As Object, e As EventArgs) Handles btnMobileAppIOS.Click
        RcUserLib.fnShowWebPage("https://apps.apple.com/kr/developer/sample-developer/id0000000000")
    End Sub

    ''' <summary>
    ''' Shared by lvPayment and lvMemberNew. It relies on intMemberKey, which the
    ''' SelectedIndexChanged handler below sets before the double-click arrives.
    ''' </summary>
    Private Sub lvMemberSecede_DoubleClick(sender As Object, e As EventArgs) Handles lvPayment.DoubleClick, lvMemberNew.DoubleClick
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' Keeps intMemberKey in step with the list selection. With no selection, intMemberKey is reset
    ''' to 0, so a later double-click never reuses an old member.
    ''' </summary>
    Private Sub lvMemberSecede_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPayment.SelectedIndexChanged, lvMemberNew.SelectedIndexChanged
        If CType(sender, ListView).SelectedItems.Count = 0 Then
            intMemberKey = 0
            Exit Sub
        End If

        Try
            intMemberKey = RcCode.fnCtype(CType(sender, ListView).SelectedItems(0).Tag).fnCodeRow.Item("MemberKey")
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the font most recently given to the section labels, so the next resize can dispose of
    ''' it.
    ''' </summary>
    Private fntLabel As Font

    Private Sub TableLayoutPanel1_SizeChanged(sender As Object, e As EventArgs) Handles TableLayoutPanel1.SizeChanged
        sbListSizeChanged()
    End Sub

    ''' <summary>
    ''' Sizes each list's single column to the list width minus 22 and switches the label font size
    ''' based on lvCounsel's width. For example, a width of 200 gives a 178 column and 14 point
    ''' labels, while a width of 170 gives 10 point labels.
    ''' </summary>
    Private Sub sbListSizeChanged()
        lvCounsel.GridLines = False
        chCounsel.Width = lvCounsel.Width - 22

        lvReserve.GridLines = False
        chReserve.Width = lvReserve.Width - 22

        lvNotice.GridLines = False
        chNotice.Width = lvNotice.Width - 22

        lvPayment.GridLines = False
        chPayment.Width = lvPayment.Width - 22

        lvMemberNew.GridLines = False
        chMemberNew.Width = lvMemberNew.Width - 22

        If lvCounsel.Size.Width < 180 Then
            ' The new font is given to every label before the previous one is disposed, so no
            ' label is ever left holding a disposed font.
            Dim fntReg = New Font(lblCounsel.Font.Name, 10, FontStyle.Bold)
            lblCounsel.Font = fntReg
            lblReserve.Font = fntReg
            lblNotice.Font = fntReg
            lblPayment.Font = fntReg
            lblNewMember.Font = fntReg
            lblUseInfo.Font = fntReg
            If fntLabel IsNot Nothing Then fntLabel.Dispose()
            fntLabel = fntReg
        Else
            Dim fntReg = New Font(lblCounsel.Font.Name, 14, FontStyle.Bold)
            lblCounsel.Font = fntReg
            lblReserve.Font = fntReg
            lblNotice.Font = fntReg
            lblPayment.Font = fntReg
            lblNewMember.Font = fntReg
            lblUseInfo.Font = fntReg
            If fntLabel IsNot Nothing Then fntLabel.Dispose()
            fntLabel = fntReg
        End If

    End Sub

    Private Sub Splitter1_MouseEnter(sender As Object, e As EventArgs) Handles Splitter1.MouseEnter
        Splitter1.BackColor = Color.OrangeRed
    End Sub

    Private Sub Splitter1_MouseLeave(sender As Object, e As EventArgs) Handles Splitter1.MouseLeave
        Splitter1.BackColor = Color.FromArgb(180, 180, 180)
    End Sub

    ''' <summary>
    ''' The panel width is saved, and the lists resized, only once FORM_LOAD_COMPLETE_TF is set.
    ''' Splitter moves before that point leave the stored size unchanged.
    ''' </summary>
    Private Sub Splitter1_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles Splitter1.SplitterMoved
        If FORM_LOAD_COMPLETE_TF Then
            My.Settings.CONFIG_HOMECALENDAR_BASE_SIZE = Me.TableLayoutPanel1.Size.Width
            My.Settings.Save()

            sbListSizeChanged()
        End If
    End Sub

End Class
