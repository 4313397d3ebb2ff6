' Drives a staff list screen with a filtered list, a detail panel and per-tab detail views. On
' load it fills the filter combos, applies permission flags and the saved list width, then starts
' a background worker that queries the staff list. The completion handler fills the list view in
' pages of 200 rows, and scrolling, hovering or paging keys add further pages. Shared state ties
' this together: dtStaff holds the query result, intCurIndex is the next row of the sorted view to
' add, strSortText is the sort built by column clicks, and FORM_LOAD_COMPLETE_TF blocks list and
' detail queries until loading finishes. intLoginKey selects the staff member whose detail panel
' and tab data are loaded, and errors go to FUNC_COMMON.fnErrorReport with the control's Text.
Imports System.ComponentModel

Partial Public Class ucStaffList
    Inherits RenriLia.uc00UserControl

    ''' <summary>
    ''' The order matters: the combos must exist before update_list, because the query reads their
    ''' selected keys. FORM_LOAD_COMPLETE_TF is set just before update_list, since update_list does
    ''' nothing while the flag is False.
    ''' </summary>
    Private Sub ucMemberInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sbInitCustomName()
            sbInitCombo()
            sbInitPermit()

            ' Only the width comes from settings; the panel keeps its current height.
            pnlListSize.Size = New Size(My.Settings.CONFIG_MEMBERINFO_LIST_SIZE, pnlListSize.Size.Height)

            FORM_LOAD_COMPLETE_TF = True
            update_list()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' In design mode nothing here runs, so the runtime globals are never read. In test login mode
    ''' Panel1 is disabled, and the gift button is shown only when the gift shop flag is set.
    ''' </summary>
    Private Sub sbInitPermit()
        If Me.DesignMode = False Then
            If VARS.VARS_LOGIN_TEST_MODE_TF = True Then
                Me.Panel1.Enabled = False
            End If
            btnGiftSend.Visible = FUNC_GIFT.VARS_GIFTSHOP_USE_TF
        End If
    End Sub

    Private Sub sbInitCombo()
        ' Each RcCode pairs a label with a key, and fnGetSelectedKey returns that key as
        ' @LoginAbleDiv. Index 0, key 0, is the heading entry, and it is selected by default.
        Me.cboLoginAbleDiv.Items.Add(New RiverControl.RcCode("로그인 여부", 0))
        Me.cboLoginAbleDiv.Items.Add(New RiverControl.RcCode("로그인 가능", 1))
        Me.cboLoginAbleDiv.Items.Add(New RiverControl.RcCode("아이디 발급", 2))
        Me.cboLoginAbleDiv.Items.Add(New RiverControl.RcCode("아이디 미발급", 3))
        Me.cboLoginAbleDiv.SelectedIndex = 0

        Me.cboStaffStatus.Items.Add(New RiverControl.RcCode("등록 상태", -1))
        Me.cboStaffStatus.Items.Add(New RiverControl.RcCode("재직", 0))
        Me.cboStaffStatus.Items.Add(New RiverControl.RcCode("퇴사", 1))
        ' Index 1 is the entry with key 0, so the first query is filtered on staff status 0 rather
        ' than the -1 heading entry.
        Me.cboStaffStatus.SelectedIndex = 1

        ' The attendance calendar starts at the start date of dtpAttendDate.
        Me.calStaffAttend.setDate = dtpAttendDate.fnGetStartDate

        FUNC_COMBO_STAFF.fnSetAutoComboLoginGroup(Me.cboLoginGroupKey, "부서 선택")
        FUNC_COMBO_STAFF.fnSetAutoComboWorkType(Me.cboWorkTypeKey, "고용형태 선택")

        ' Status items are added only for enabled menus, but each keeps a fixed key (1, 2 or 3).
        ' Index 0 therefore need not be key 1: with payment off and reserve on, index 0 has key 2.
        If VARS_MENUUSE.VARS_USE_PAYMENT_TF = True Then
            Me.cboStatusDiv.Items.Add(New RiverControl.RcCode("판매", 1))
        End If

        If VARS_MENUUSE.VARS_USE_RESERVE_TF = True Then
            Me.cboStatusDiv.Items.Add(New RiverControl.RcCode("예약", 2))
        End If

        If VARS_MENUUSE.VARS_USE_COUNSEL_TF = True Then
            Me.cboStatusDiv.Items.Add(New RiverControl.RcCode("상담", 3))
        End If

        ' If no menu adds an item, the combo is disabled and has no selection.
        If Me.cboStatusDiv.Items.Count > 0 Then
            Me.cboStatusDiv.SelectedIndex = 0
        Else
            Me.cboStatusDiv.Enabled = False
        End If
    End Sub

    Private Sub sbInitCustomName()
    End Sub

    Private Sub update_list()
        ' A request made while the worker is busy is ignored, not queued.
        If FORM_LOAD_COMPLETE_TF = True AndAlso Me.BackgroundWorkerList.IsBusy = False Then
            Me.BackgroundWorkerList.RunWorkerAsync()
        End If
    End Sub

    Private Sub update_loginuser_modify()
        Dim strProcName As String
        Dim params() As SqlClient.SqlParameter

        Try
            Me.Cursor = Cursors.WaitCursor

            ReDim params(0)
            params(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)

            VARS_COMBO.dtUserNameAll = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_SELECT_COMBO", params)

            ReDim params(3)
            params(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            params(1) = New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF)
            params(2) = New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF)
            params(3) = New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY)

            strProcName = "CS_USER_LOGINUSER_SELECT_COMBO"
            VARS_COMBO.dtUserName = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, strProcName, params)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#Region "BackgroundWorkerList.DoWork"
    ''' <summary>
    ''' Me.Invoke blocks the worker thread until the delegate finishes. So by the time
    ''' RunWorkerCompleted calls update_listview, dtStaff has already been replaced and the list
    ''' cleared.
    ''' </summary>
    Private Sub BackgroundWorkerList_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerList.DoWork
        Dim strProcName As String
        Dim params() As SqlClient.SqlParameter

        ' The filters and the cursor belong to the UI thread, so the query runs there.
        Me.Invoke(New MethodInvoker(Sub()
        Try
            Me.Cursor = Cursors.WaitCursor

            strProcName = "CS_LOGINUSER_SELECT_LIST"

            ReDim params(6)
            params(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            params(1) = New SqlClient.SqlParameter("@LoginAbleDiv", Me.cboLoginAbleDiv.fnGetSelectedKey)
            params(2) = New SqlClient.SqlParameter("@StaffStatus", Me.cboStaffStatus.fnGetSelectedKey)
            params(3) = New SqlClient.SqlParameter("@LoginGroupKey", Me.cboLoginGroupKey.fnGetSelectedKey)
            params(4) = New SqlClient.SqlParameter("@WorkTypeKey", Me.cboWorkTypeKey.fnGetSelectedKey)
            ' Every % is removed from the keyword text before it is sent, so "Kim%" is sent as
            ' "Kim".
            params(5) = New SqlClient.SqlParameter("@SearchKeywordName", Me.txtSearchKeywordName.Text.Replace("%", ""))
            params(6) = New SqlClient.SqlParameter("@SearchKeywordAll", Me.txtSearchKeywordAll.Text.Replace("%", ""))

            dtStaff = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, strProcName, params)

            ' Resetting intCurIndex and clearing the list makes the next update_listview start at
            ' row 0 of the new result. The inner Invoke runs at once, because this code is already
            ' on the UI thread.
            intCurIndex = 0
            Me.Invoke(Sub() Me.lvStaff.Items.Clear())
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
                                    End Sub))
    End Sub
#End Region

#Region "BackgroundWorkerList.RunWorkerCompleted"
    Private Sub BackgroundWorkerList_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerList.RunWorkerCompleted
        update_listview()
    End Sub
#End Region

    ''' <summary>
    ''' Adds rows from a view sorted by strSortText, starting at intCurIndex, up to 200 per call
    ''' unless blnLoadAllTF is True. intCurIndex advances with each row, so later calls continue
    ''' where the last one stopped: 450 rows load as 0–199, 200–399, then 400–449. The view is
    ''' rebuilt on every call, so a sort change needs intCurIndex reset and the list cleared first,
    ''' as the column click handler does.
    ''' </summary>
    Private Sub update_listview(Optional blnLoadAllTF As Boolean = False)
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.lvStaff.BeginUpdate()

            Dim intCur As Integer = 0
            Dim intRow As Integer = 0

            dv = New DataView(dtStaff)
            dv.Sort = strSortText

            If dv.Count > 0 Then
                Dim dvList As DataRowView

                For intIndex = intCurIndex To dv.Count - 1

                    dvList = dv.Item(intIndex)

                    With Me.lvStaff
                        Dim lvItem As ListViewItem = .Items.Add("", 0)
                        ' Turning this off lets a single subitem, such as the name, have its own
                        ' colour.
                        lvItem.UseItemStyleForSubItems = False
                        ' The Tag keeps the underlying DataRow, wrapped in an RcCode with an empty
                        ' label.
                        lvItem.Tag = New RiverControl.RcCode("", dvList.Row)

                        '회원코드
                        lvItem.Text = dvList.Item("StaffCode").ToString

                        '이름
                        If CBool(dvList("EndTF")) = False Then
                            lvItem.SubItems.Add(dvList.Item("LoginName").ToString)
                        Else
                            ' Rows with EndTF set show the name in OrangeRed; all other columns
                            ' keep the default style.
                            lvItem.SubItems.Add(dvList.Item("LoginName").ToString).ForeColor = Color.OrangeRed
                        End If

                        '아이디
                        lvItem.SubItems.Add(dvList.Item("LoginId").ToString)

                        '부서
                        lvItem.SubItems.Add(dvList.Item("LoginGroupName").ToString)

                        '직책
                        lvItem.SubItems.Add(dvList.Item("LoginPositionName").ToString)

                        '직급
                        lvItem.SubItems.Add(dvList.Item("LoginGradeName").ToString)

                        '고용형태
                        lvItem.SubItems.Add(dvList.Item("WorkTypeName").ToString)

                        '휴대폰번호
                        lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dvList.Item("LoginMobile").ToString))

                        '이메일 주소
                        lvItem.SubItems.Add(dvList.Item("LoginEmail").ToString)

                        '성별/나이
                        lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatBirthday(dvList.Item("BirthYear"), dvList.Item("BirthMonth"), dvList.Item("BirthDay"), dvList.Item("LunarTF")))

                        '비고1
                        lvItem.SubItems.Add(dvList.Item("EtcInfo1").ToString)

                        '비고2
                        lvItem.SubItems.Add(dvList.Item("EtcInfo2").ToString)

                        '입사일
                        lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatDate(CDate(dvList.Item("StartDate"))))

                        '퇴사일
                        If CBool(dvList("EndTF")) = True Then
                            ' EndDate is read only when EndTF is set. Otherwise an empty subitem
                            ' is added, so every row has the same number of columns.
                            lvItem.SubItems.Add(RiverControl.RcUserLib.fnFormatDate(CDate(dvList.Item("EndDate"))))
                        Else
                            lvItem.SubItems.Add("")
                        End If

                        ' The row matching intLoginKey is reselected and scrolled into view after
                        ' a reload or re-sort. A row beyond the pages loaded so far is not
                        ' selected until its page loads.
                        If intLoginKey = CInt(dvList.Item("LoginKey")) Then
                            lvItem.Selected = True
                            lvItem.EnsureVisible()
                        End If

                    End With

                    intCurIndex += 1

                    If blnLoadAllTF = False Then
                        intCur += 1
                        ' intCur counts only this call's rows: entering with intCurIndex 200 adds
                        ' rows 200–399 and then stops.
                        If intCur = 200 Then Exit For
                    End If
                Next
            End If

            ' The count shows every row in dtStaff, not just the loaded rows, followed by "명".
            txtMemberCount.Text = RiverControl.RcUserLib.fnFormatComma(dtStaff.Rows.Count) & "명"
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate sits in Finally to pair with BeginUpdate, so the list redraws even after
            ' an error.
            Me.lvStaff.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The mouse wheel, item hover and Page Down or Down keys all lead to sbLoadMoreList, which
    ''' decides whether another page is due.
    ''' </summary>
    Private Sub lvStaff_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lvStaff.MouseWheel
        sbLoadMoreList()
    End Sub

    Private Sub lvStaff_ItemMouseHover(sender As Object, e As System.Windows.Forms.ListViewItemMouseHoverEventArgs) Handles lvStaff.ItemMouseHover
        sbLoadMoreList()
    End Sub

    Private Sub lvStaff_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lvStaff.KeyUp
        If e.KeyCode = Keys.Next Or e.KeyCode = Keys.Down Then
            sbLoadMoreList()
        End If
    End Sub

    Private Sub sbLoadMoreList()
        ' Once every row of dtStaff is in the list, no further pages load.
        If Me.lvStaff.Items.Count < dtStaff.Rows.Count Then
            ' Loads the next page once the top visible row passes the loaded count minus an
            ' estimate of the visible rows, taken as the list height divided by 12 pixels per row.
            ' For example, a height of 480 gives 40 rows, so with 200 rows loaded the next page
            ' loads once TopItem.Index exceeds 160. A list emptied for a reload has no top item.
            If Me.lvStaff.TopItem IsNot Nothing AndAlso Me.lvStaff.TopItem.Index > Me.lvStaff.Items.Count - CInt(Me.lvStaff.Size.Height / 12) Then
                Me.update_listview()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the list and resets intCurIndex, so update_listview rebuilds from row 0 in the new
    ''' order. The column Tag is the column name after two leading characters, so a Tag of
    ''' "xxLoginName" sorts on LoginName. If the Tag is missing, the error is reported and
    ''' update_listview still runs with the previous sort.
    ''' </summary>
    Private Sub lvStaff_ColumnClick(sender As Object, e As System.Windows.Forms.ColumnClickEventArgs) Handles lvStaff.ColumnClick
        Dim strColumn As String
        Dim strOrder As String

        Try
            intCurIndex = 0
            Me.Invoke(Sub() Me.lvStaff.Items.Clear())

            strColumn = Me.lvStaff.Columns(e.Column).Tag.ToString.Substring(2)

            ' Clicking the same column again flips the order: blank or ASC becomes DESC, anything
            ' else becomes ASC. A new column starts at ASC. strAscDsc keeps a leading space so it
            ' can be appended directly.
            If strSort = strColumn Then
                strOrder = strAscDsc.Trim
                If strOrder = "" OrElse strOrder = "ASC" Then
                    strAscDsc = " DESC"
                Else
                    strAscDsc = " ASC"
                End If
            Else
                strSort = strColumn
                strAscDsc = " ASC"
            End If

            ' A birthday sort with " DESC" becomes "BirthYear DESC, BirthMonth DESC, BirthDay
            ' DESC". An end-date sort orders by EndTF first, so rows without an end date stay
            ' together.
            If strColumn = "BirthYear" Then
                strSortText = strSort & strAscDsc & ", " & "BirthMonth" & strAscDsc & ", " & "BirthDay" & strAscDsc
            ElseIf strColumn = "EndDate" Then
                strSortText = String.Format("EndTF {0}, EndDate {1}", strAscDsc, strAscDsc)
            Else
                strSortText = strSort & strAscDsc
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

        ' This runs outside the Try, so the list reloads even when building the sort fails.
        update_listview()
    End Sub

    ''' <summary>
    ''' Blanks the detail fields, resets intMemberDataKey, and clears and disables the map and call
    ''' buttons. The permission switches are left as they are.
    ''' </summary>
    Private Sub init_info()
        Try
            intMemberDataKey = 0

            txtStaffCode.Text = ""
            txtLoginGroup.Text = ""
            txtLoginPosition.Text = ""
            txtLoginGrade.Text = ""
            txtMajorTask.Text = ""
            txtWorkType.Text = ""

            txtStartDate.Text = ""
            txtEndDate.Text = ""

            txtStaffTel.Text = ""
            txtBirthday.Text = ""
            txtGenderAge.Text = ""
            txtStaffAddr.Text = ""

            btnMapView.Tag = ""
            btnMapView.Enabled = False

            txtBankName.Text = ""
            txtAccountNumber.Text = ""
            txtEtcInfo1.Text = ""
            txtEtcInfo2.Text = ""

            txtLoginId.Text = ""
            txtLoginName.Text = ""
            txtLoginMobile.Text = ""
            txtLoginEmail.Text = ""
            txtLoginEtcMemo.Text = ""

            btnCallMobile.Enabled = False
            btnCallTel.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the detail panel for intLoginKey, or clears it through init_info when the key is 0.
    ''' Each row overwrites the same fields, so if the query returns several rows the last one's
    ''' values remain.
    ''' </summary>
    Private Sub update_info()
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        If intLoginKey = 0 Then
            init_info()
            Exit Sub
        End If

        Dim strProcName As String = Nothing
        Dim params() As SqlClient.SqlParameter

        Try
            Me.Cursor = Cursors.WaitCursor

            strProcName = "CS_LOGINUSER_SELECT_DETAIL"
            ReDim params(1)
            params(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            params(1) = New SqlClient.SqlParameter("@LoginKey", intLoginKey)
            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, strProcName, params)

            If dtData.Rows.Count > 0 Then
                For Each drData As DataRow In dtData.Rows

                    txtStaffCode.Text = drData("StaffCode").ToString

                    txtLoginGroup.Text = drData("LoginGroupName")
                    txtLoginPosition.Text = drData("LoginPositionName")
                    txtLoginGrade.Text = drData("LoginGradeName")
                    txtMajorTask.Text = drData("MajorTask").ToString

                    txtWorkType.Text = drData("WorkTypeName")
                    txtStartDate.Text = RiverControl.RcUserLib.fnFormatDate(drData("StartDate"))
                    If CBool(drData("EndTF")) = True Then
                        txtEndDate.Text = RiverControl.RcUserLib.fnFormatDate(drData("EndDate"))
                    Else
                        txtEndDate.Text = ""
                    End If

                    txtStaffTel.Text = drData("StaffTel").ToString
                    txtBirthday.Text = RiverControl.RcUserLib.fnFormatBirthday(drData("BirthYear"), drData("BirthMonth"), drData("BirthDay"), drData("LunarTF"))
                    txtGenderAge.Text = RiverControl.RcUserLib.fnCalcAge(drData("BirthYear"), drData("BirthMonth"), drData("BirthDay"))

                    ' The zip code is put in front of the address only when present, for example
                    ' "(12345) " followed by the address.
                    If drData("StaffZip").ToString.Length > 0 Then
                        txtStaffAddr.Text = "(" & drData("StaffZip").ToString & ") " & drData("StaffAddr").ToString
                    Else
                        txtStaffAddr.Text = drData("StaffAddr").ToString
                    End If

                    ' The map button's Tag holds the address without the zip code, and the button
                    ' is enabled only when an address exists.
                    If drData("StaffAddr").ToString.Length > 0 Then
                        Me.btnMapView.Tag = drData("StaffAddr").ToString
                        Me.btnMapView.Enabled = True
                    Else
                        Me.btnMapView.Tag = ""
                        Me.btnMapView.Enabled = False
                    End If

                    txtBankName.Text = drData("BankName").ToString
                    txtAccountNumber.Text = drData("AccountNumber").ToString

                    txtEtcInfo1.Text = drData("EtcInfo1").ToString
                    txtEtcInfo2.Text = drData("EtcInfo2").ToString

                    ' Without a login ID the field shows a placeholder in OrangeRed. The
                    ' permission switches below are then forced off rather than read from the row.
                    If drData("LoginId").ToString.Length > 0 Then
                        txtLoginId.Text = drData("LoginId")
                        txtLoginId.ForeColor = Color.Black
                    Else
                        txtLoginId.Text = "아이디 없음"
                        txtLoginId.ForeColor = Color.OrangeRed
                    End If

                    txtLoginName.Text = drData("LoginName")
                    txtLoginMobile.Text = drData("LoginMobile").ToString
                    txtLoginEmail.Text = drData("LoginEmail").ToString
                    txtLoginEtcMemo.Text = drData("LoginEtcMemo").ToString

                    If drData("LoginId").ToString.Length > 0 Then
                        chkAdminPermitTF.SetOnOff = CBool(drData("AdminPermitTF"))
                        chkAllMemberShowTF.SetOnOff = CBool(drData("AllMemberShowTF"))
                        chkAllGroupShowTF.SetOnOff = CBool(drData("AllGroupShowTF"))
                        chkMasterTF.SetOnOff = CBool(drData("MasterTF"))
                        chkOutReserveTF.SetOnOff = CBool(drData("OutReserveTF"))
                        chkSmsTF.SetOnOff = CBool(drData("SmsTF"))
                        chkExcelTF.SetOnOff = CBool(drData("ExcelTF"))
                        chkPrintTF.SetOnOff = CBool(drData("PrintTF"))
                    Else
                        chkAdminPermitTF.SetOnOff = False
                        chkAllMemberShowTF.SetOnOff = False
                        chkAllGroupShowTF.SetOnOff = False
                        chkMasterTF.SetOnOff = False
                        chkOutReserveTF.SetOnOff = False
                        chkSmsTF.SetOnOff = False
                        chkExcelTF.SetOnOff = False
                        chkPrintTF.SetOnOff = False
                    End If

                    ' The call buttons follow the text just written, so an empty number leaves its
                    ' button disabled.
                    btnCallMobile.Enabled = txtLoginMobile.Text.Length > 0
                    btnCallTel.Enabled = txtStaffTel.Text.Length > 0

                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Only the newly selected tab is reloaded.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        '탭이 바뀌면, 해당 직원가능 목록을 클리어한다.
        intMemberDataKey = 0

        update_info_detail()
    End Sub

    ''' <summary>
    ''' Picks the loader by the selected tab's Name. A tab not listed here loads nothing, and
    ''' nothing runs until loading has finished and a staff member is selected.
    ''' </summary>
    Private Sub update_info_detail()
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub
        If intLoginKey = 0 Then Exit Sub

        Select Case TabControl1.SelectedTab.Name
            Case Me.tabMember.Name
                UpdateList_Staff_Member()
            Case Me.tabStaffAttend.Name
                UpdateList_Staff_Attend()
            Case Me.tabStaffHoliday.Name
                UpdateList_Staff_Holiday()
            Case Me.tabStaffPay.Name
                UpdateList_Staff_Pay()
            Case Me.tabStaffSalary.Name
                UpdateList_Staff_Salary()
            Case Me.tabStaffFile.Name
                UpdateList_Staff_File()
            Case Me.tabWorkLog.Name
                UpdateList_Staff_WorkLog()
        End Select
    End Sub

    ''' <summary>
    ''' Draws a monthly chart for the selected staff member over the dtpMemberDate range. Series1
    ''' gets DataCount for each month, labelled from DataMonth (3 becomes "3월"). Series2 gets
    ''' DataSum only when status key 1 is selected.
    ''' </summary>
    Private Sub UpdateList_Staff_Member()
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        Dim strProcName As String = Nothing
        Dim params() As SqlClient.SqlParameter

        Try
            Me.Cursor = Cursors.WaitCursor

            strProcName = "CS_LOGINUSER_SELECT_MEMBER_STATUS"
            ReDim params(4)
            params(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            params(1) = New SqlClient.SqlParameter("@LoginKey", intLoginKey)
            params(2) = New SqlClient.SqlParameter("@ChartDiv", cboStatusDiv.fnGetSelectedKey)
            params(3) = New SqlClient.SqlParameter("@StartDate", dtpMemberDate.fnGetStartDate)
            params(4) = New SqlClient.SqlParameter("@EndDate", dtpMemberDate.fnGetEndDate)
            dtData = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, strProcName, params)

            chartMemberData.BeginInit()
            ' The series are cleared only after the query returns, so points from the previous
            ' staff member never mix with new ones. If the query fails, the previous chart stays.
            chartMemberData.Series("Series1").Points.Clear()
            chartMemberData.Series("Series2").Points.Clear()

            If dtData.Rows.Count > 0 Then
                For Each drData As DataRow In dtData.Rows
                    chartMemberData.Series("Series1").Points.AddXY((drData("DataMonth") & "월"), {drData("DataCount")})
                    If cboStatusDiv.fnGetSelectedKey = 1 Then
                        chartMemberData.Series("Series2").Points.AddXY((drData("DataMonth") & "월"), {drData("DataSum")})
                    End If
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            chartMemberData.EndInit()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
