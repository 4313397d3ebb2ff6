' Event handlers for a member list panel with a detail pane beside it, covering column sorting,
' search triggers, member action buttons, Excel export, per-user column layout, paged list
' loading, delayed detail loading and splitter sizing. The selected member lives in intMemberKey,
' which the action buttons read and which is pushed into UcMemberInfoDetail1. Sort state in
' strSort, strAscDsc and strSortText is built here before update_listview runs, and dt holds the
' full result set against which the list pages. Selection changes only stamp a time; Timer1 later
' loads the detail, so fast scrolling does not load every row.
Imports RiverControl

Partial Public Class ucMemberInfo
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Same column clicked again flips the direction, and a new column starts ascending. Example:
    ''' Tag "chMemberNo" becomes "MemberNo" and then "MemberNoInt", so the first click gives
    ''' "MemberNoInt ASC, MemberNo ASC" and the second gives "MemberNoInt DESC, MemberNo DESC".
    ''' </summary>
    Private Sub lvMember_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvMember.ColumnClick
        Try
            ' intCurIndex goes back to 0 and the items are cleared so the reload at the end starts
            ' from an empty list in the new order.
            intCurIndex = 0
            lvMember.Items.Clear()

            ' Drops the first two characters of the column Tag. A Tag shorter than two characters
            ' or Nothing throws, and the Catch reports it while the old sort state stays in place.
            Dim strTempText = lvMember.Columns(e.Column).Tag.ToString.Substring(2)

            ' Column names that differ from the sort key are mapped to the key used for ordering.
            If strTempText = "MemberNo" Then strTempText = "MemberNoInt"
            If strTempText = "Mobile" Then strTempText = "Mobile1"
            If strTempText = "Point" Then strTempText = "MemberPoint"
            If strTempText = "MemberGroup" Then strTempText = "GroupName"
            If strTempText = "Attend" Then strTempText = "AttendDate"
            If strTempText = "CarNumberModify" Then strTempText = "CarName"

            If strSort = strTempText Then
                Dim strCurrentAscDsc = strAscDsc.Trim()

                ' A blank direction means no direction has been chosen yet, so it is treated like
                ' ascending and flips to DESC.
                If strCurrentAscDsc = "" Then

                    strAscDsc = " DESC"

                ElseIf strCurrentAscDsc = "ASC" Then

                    strAscDsc = " DESC"

                Else

                    strAscDsc = " ASC"

                End If

            Else
                strSort = strTempText

                strAscDsc = " ASC"

            End If

            ' Member number and car columns get a secondary key in the same direction so rows with
            ' equal primary values keep a stable order.
            If strTempText = "MemberNoInt" Then

                strSortText = strSort & strAscDsc & ", MemberNo" & strAscDsc

            ElseIf strTempText = "CarName" Then

                strSortText = strSort & strAscDsc & ", CarNumber" & strAscDsc

            Else

                strSortText = strSort & strAscDsc

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

        ' Sits outside the Try, so the list reloads even when building the sort text failed.
        Call update_listview(False)
    End Sub
    Private Sub update_info()
        ' A zero key leaves the detail pane as it is rather than blanking it.
        If intMemberKey > 0 Then UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
    End Sub

    Private Sub txtSearchKeywordName_KeyEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchKeywordName.KeyEnter
        ' The seed keyword is cleared before every fresh search, whether it starts from either
        ' keyword box, the search button, the detail dialog or refresh.
        strSeedKeyword = ""
        update_list()
    End Sub

    Private Sub txtSearchKeyword_KeyEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSearchKeywordAll.KeyEnter
        strSeedKeyword = ""
        update_list()
    End Sub

    Private Sub btnKeywordSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKeywordSearch.Click
        strSeedKeyword = ""
        update_list()
    End Sub

    Private Sub btnMemberSearchDetailAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMemberSearchDetailAll.Click
        ' Cancelling the detail search dialog leaves the current list untouched.
        If frmSearchDetail.ShowDialog = Windows.Forms.DialogResult.OK Then
            strSeedKeyword = ""
            update_list()
        End If
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        strSeedKeyword = ""
        update_list()

        ' Refresh reloads both the list and the detail pane of the selected member.
        update_info()
    End Sub

    Private Sub btnMemberInfoPopup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberInfoPopup.Click
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnMemberAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMemberAdd.Click
        Dim intMemberKeyNew As Integer = 0

        ' A positive return is the new member's key; it becomes the selection before the list
        ' reloads, and zero or less changes nothing.
        intMemberKeyNew = FUNC_MEMBER.fnMemberAdd(Me.ParentForm, My.Settings.CONFIG_MEMBER_ADD_MODE, 0, "")

        If intMemberKeyNew > 0 Then
            intMemberKey = intMemberKeyNew
            update_list()
        End If
    End Sub

    Private Sub btnMemberModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberModify.Click
        ' Only a confirmed edit reloads the list and the detail pane.
        If FUNC_MEMBER.fnMemberModify(Me.ParentForm, intMemberKey) Then
            update_list()

            UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
        End If
    End Sub

    Private Sub lvMember_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvMember.DoubleClick
        If lvMember.SelectedItems.Count > 0 Then
            ' The item's Tag is converted through RcCode.fnCtype to read MemberKey.
            ' VARS_DOUBLE_POPUP 1 opens the edit dialog, 2 opens the popup, and any other value
            ' only updates the selection.
            intMemberKey = RcCode.fnCtype(lvMember.SelectedItems(0).Tag).fnCodeRow("MemberKey")

            If VARS.VARS_DOUBLE_POPUP = 1 Then

                If FUNC_MEMBER.fnMemberModify(Me.ParentForm, intMemberKey) Then
                    update_list()

                    UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)
                End If

            ElseIf VARS.VARS_DOUBLE_POPUP = 2 Then

                FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
            End If
        End If

    End Sub

    Private Sub btnMemberRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberRemove.Click
        sbMemberDel()
    End Sub

    Private Sub sbMemberDel()

        ' Zero means no member is selected, so there is nothing to delete.
        If intMemberKey = 0 Then

            FUNC_MSGBOX.ShowMsg("삭제할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        ' In test login mode, the member with key 1 is protected from deletion.
        If VARS.VARS_LOGIN_TEST_MODE_TF AndAlso intMemberKey = 1 Then
            FUNC_MSGBOX.ShowMsg("선택한 테스트용 회원 정보는 삭제할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Using frm As frmMemberRemove = New frmMemberRemove(intMemberKey)

                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' After a confirmed removal the key is cleared first, so neither the reloaded
                    ' list nor the blanked detail pane points at the deleted member.
                    intMemberKey = 0
                    update_list()
                    UcMemberInfoDetail1.fnSetMemberKey(0)
                End If

            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPaymentAddService_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPaymentAddService.Click
        ' Each add button follows the same pattern: open the dialog for the selected member and
        ' refresh only the detail pane when it returns True.
        If FUNC_MEMBER.fnMemberPaymentServiceAdd(Me.ParentForm, intMemberKey) Then
            update_info()
        End If
    End Sub

    Private Sub btnPaymentAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPaymentAdd.Click
        If FUNC_MEMBER.fnMemberPaymentAdd(Me.ParentForm, intMemberKey, 0, 0, -1) Then
            update_info()
        End If
    End Sub

    Private Sub btnMemberAttend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMemberAttend.Click
        If FUNC_ATTEND.fnMemberAttendAdd(Me.ParentForm, intMemberKey, 0) Then
            update_info()
        End If
    End Sub

    Private Sub btnMemberPoint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMemberPoint.Click
        If FUNC_POINT.fnMemberPointAdd(Me.ParentForm, intMemberKey, 0) Then
            update_info()
        End If
    End Sub

    Private Sub btnReserveAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReserveAdd.Click
        If FUNC_RESERVE.fnMemberReserveAdd(Me.ParentForm, intMemberKey, 0) Then
            update_info()
        End If
    End Sub

    Private Sub btnCounselAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCounselAdd.Click
        If FUNC_COUNSEL.fnMemberCounselAdd(ParentForm, intMemberKey, 0) Then
            update_info()
        End If
    End Sub

    Private Sub btnSmsSend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSmsSend.Click
        FUNC_MEMBER.fnMemberSmsSend(ParentForm, intMemberKey, lvMember, False)
    End Sub

    Private Sub btnMemberAuth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberAuth.Click
        FUNC_MEMBER.fnMemberAuth(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcel.Click

        ' dt can hold more rows than the list has loaded. Answering Yes loads the rest through
        ' update_listview(True) before exporting.
        If lvMember.Items.Count < dt.Rows.Count Then

            If FUNC_MSGBOX.ShowMsg("목록에 모든 회원을 불러옵니다. 회원 수에 따라서 수분의 시간이 소요될 수 있습니다." & vbCrLf & "계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.Yes Then

                update_listview(True)
            Else
                ' dt 변수에는 전체대상자 , listview 에는 최초로드시 설정된 행 수 존재 
                ' 해당 경우는 회원 수에 따라서 수분의 시간이 소요될 수 있어 , 현재 listview에 존재하는 회원만을 대상으로 엑셀 변환한다.
            End If

        End If

        ' Export and the work-log entry run whichever answer was given, and also when every row is
        ' already loaded.
        RiverControl.RcExcel.fnExcelOutput(lvMember, "회원정보", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원 정보 엑셀 변환", 0, 0, 0, 0, False)

    End Sub

    Private Sub btnCouponSmsSend_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCouponSmsSend.Click
        ' Name and mobile numbers come from the detail pane, which shows the member last loaded
        ' into it.
        If FUNC_COUPON.fnCouponPub(False, intMemberKey, UcMemberInfoDetail1.fnGetMemberName, UcMemberInfoDetail1.fnGetMemberMobile1, UcMemberInfoDetail1.fnGetMemberMobile2) > 0 Then
            update_info()
        End If
    End Sub

    Private Sub btnFormPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFormPrint.Click
        ' Printing needs a selected member, whereas several other buttons pass intMemberKey
        ' through even when it is zero.
        If intMemberKey = 0 Then

            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        FUNC_MEMBER.fnMemberFormPrint(Me.ParentForm, intMemberKey, UcMemberInfoDetail1.fnGetMemberName, UcMemberInfoDetail1.fnGetMemberMobile1, UcMemberInfoDetail1.fnGetMemberFax, 0, 0, 0)
    End Sub

    Private Sub btnEmailSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmailSend.Click
        FUNC_MEMBER.fnMemberEmailSend(Me.ParentForm, intMemberKey, lvMember)
    End Sub

    Private Sub btnMemberExcelAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMemberExcelAdd.Click
        sbMemberExcelAdd()
    End Sub

    Private Sub txtMemberExcelAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtMemberExcelAdd.Click
        sbMemberExcelAdd()
    End Sub

    Private Sub sbMemberExcelAdd()
        ' The list reloads after the import dialog whatever its outcome.
        FUNC_MEMBER.fnMemberAddExcel()

        update_list()
    End Sub

    Private Sub btnListColumnModify_Click(sender As Object, e As EventArgs) Handles btnListColumnModify.Click
        sbListColumnModify()
    End Sub

    Private Sub txtListColumnModify_Click(sender As Object, e As EventArgs) Handles txtListColumnModify.Click
        sbListColumnModify()
    End Sub

    Private Sub sbListColumnModify()
        Try

            Using frmColumnModify As frmListColumnModify = New frmListColumnModify()

                ' Column layout is reapplied only when the settings dialog returns OK.
                If frmColumnModify.ShowDialog = Windows.Forms.DialogResult.OK Then

                    Call fnSetListViewColumnItem()

                End If

            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the user's saved column layout. Rows are taken in the returned order, and each is
    ''' matched to a header by Tag to set its position, width and visibility. ViewTF False hides a
    ''' column by giving it width 0.
    ''' </summary>
    Private Sub fnSetListViewColumnItem()
        Try

            Me.Cursor = Cursors.WaitCursor

            Dim intColumnCount As Integer = 0
            Dim dtListColumn As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_VITAMIN_LISTCOLUMN_USERSET_SELECT", New SqlClient.SqlParameter() _
                                                                         {
                                                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                                                            }
                                                                              )

            If dtListColumn.Rows.Count > 0 Then

                For Each drListColumn As DataRow In dtListColumn.Rows

                    ' The first header whose Tag matches wins, and Exit For stops the search for
                    ' that row.
                    For Each objColumnHeader As ColumnHeader In lvMember.Columns

                        If objColumnHeader.Tag.ToString = drListColumn("ColumnName").ToString Then

                            ' A column is only ever moved forward to the row's position, never
                            ' pushed back.
                            If objColumnHeader.DisplayIndex >= intColumnCount Then objColumnHeader.DisplayIndex = intColumnCount

                            Select Case drListColumn("ColumnName").ToString

                                Case "chReserveInfo"

                                    ' The visibility of the reserve and attend columns is also
                                    ' kept in flags.
                                    blnColumnReserveTF = CBool(drListColumn("ViewTF"))

                                Case "chAttend"

                                    blnColumnAttendTF = CBool(drListColumn("ViewTF"))

                            End Select

                            If CBool(drListColumn("ViewTF")) = False Then

                                objColumnHeader.Width = 0

                            Else

                                objColumnHeader.Width = CInt(drListColumn("ColumnWidth"))

                            End If

                            Exit For
                        End If

                    Next

                    ' Counts every row, matched or not. Example: with rows A, B and C where B has
                    ' no header, A goes to position 0 and C to position 2.
                    intColumnCount += 1

                Next

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after an error too, so the cursor never stays on the wait cursor.
            lvMember.Refresh()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub UcMemberInfoDetail1_MemberPhoneCall(ByVal intMemberKey As Integer, ByVal strPhoneNumber As String) Handles UcMemberInfoDetail1.MemberPhoneCall
        ' Passes the detail pane's call request on to this control's own listeners.
        RaiseEvent MemberPhoneCall(intMemberKey, strPhoneNumber)
    End Sub

    Private Sub UcMemberInfoDetail1_MemberLoadComplete(ByVal intDisplayKey As Integer) Handles UcMemberInfoDetail1.MemberLoadComplete
        ' If the detail pane finished loading a member other than the current selection, the
        ' selection changed during the load, so the current member is loaded again.
        If intDisplayKey <> intMemberKey Then Call sbMemberInfoDetail()
    End Sub

    Private Sub lvMember_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvMember.SelectedIndexChanged
        ' Stamps the time as an HHmmssfff integer, for example 14:03:25.120 becomes 140325120, and
        ' leaves the actual load to Timer1.
        intSelectedTime = CInt(Now.ToString("HHmmssfff"))
    End Sub

    Private Sub lvMember_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lvMember.KeyDown
        ' While a key is held, Timer1 does not load the detail, so holding an arrow key does not
        ' load each row it passes.
        blnKeyPressTF = True
    End Sub

    Private Sub lvMember_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lvMember.KeyUp
        blnKeyPressTF = False
        ' Keys.Next is Page Down; only downward keys can reach the unloaded rows.
        If e.KeyCode = Keys.Next Or e.KeyCode = Keys.Down Then
            sbLoadMoreList()
        End If
    End Sub

    Private Sub lvMember_MouseWheel(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lvMember.MouseWheel
        sbLoadMoreList()
    End Sub

    Private Sub lvMember_ItemMouseHover(sender As Object, e As System.Windows.Forms.ListViewItemMouseHoverEventArgs) Handles lvMember.ItemMouseHover
        sbLoadMoreList()
    End Sub

    Private Sub sbLoadMoreList()
        ' dt holds every matching member; the next page loads once the top visible row nears the
        ' end of the rows loaded so far. A list emptied for a reload has no top item.
        If Me.lvMember.Items.Count < dt.Rows.Count Then
            ' Height / 12 stands for the number of visible rows. Example: at 600 pixels the
            ' threshold is 50, so with 100 rows loaded the next page loads once the top index
            ' passes 50.
            If Me.lvMember.TopItem IsNot Nothing AndAlso Me.lvMember.TopItem.Index > Me.lvMember.Items.Count - CInt(Me.lvMember.Size.Height / 12) Then
                update_listview(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the detail once the selection stamp is at least intDelay units older than now and no
    ''' key is held. Resetting the stamp to 0 makes it fire once per selection.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If blnKeyPressTF = False Then

            If intSelectedTime > 0 And intSelectedTime <= (CInt(Now.ToString("HHmmssfff")) - intDelay) Then

                Call sbMemberInfoDetail()
                intSelectedTime = 0
            End If
        End If
    End Sub

    Private Sub sbMemberInfoDetail()
        ' With nothing selected, the detail pane and intMemberKey are both cleared.
        If lvMember.SelectedItems.Count = 0 Then

            UcMemberInfoDetail1.fnSetMemberKey(0)
            intMemberKey = 0

        Else
            Try

                ' The same Tag conversion as on double-click. A failure is reported and leaves
                ' intMemberKey at its previous value.
                intMemberKey = RcCode.fnCtype(lvMember.SelectedItems(0).Tag).fnCodeRow("MemberKey")

                UcMemberInfoDetail1.fnSetMemberKey(intMemberKey)

            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub Splitter1_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles Splitter1.SplitterMoved
        ' The flag keeps the panel width from being saved while the form is still laying itself
        ' out.
        If FORM_LOAD_COMPLETE_TF = True Then
            My.Settings.CONFIG_MEMBERINFO_LIST_SIZE = pnlListSize.Size.Width
            My.Settings.Save()
        End If
    End Sub

    Private Sub Splitter1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter1.MouseEnter
        ' Highlights the splitter while the mouse is over it, and MouseLeave restores the grey.
        Splitter1.BackColor = Color.OrangeRed

    End Sub

    Private Sub Splitter1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter1.MouseLeave
        Splitter1.BackColor = Color.FromArgb(180, 180, 180)

    End Sub

    Private Sub btnExpand_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExpand.Click
        ' Toggles between a 240-pixel list and 80% of the control's width. Example: on a
        ' 1000-pixel-wide control the list widens to 800, and a list already at 800 or more
        ' collapses to 240.
        Dim intSizeUI As Integer = CInt(Me.Size.Width * 0.8)

        If pnlListSize.Size.Width >= intSizeUI Then
            pnlListSize.Size = New Size(240, pnlListSize.Size.Height)
            btnExpand.ImageIndex = 1

        Else
            pnlListSize.Size = New Size(intSizeUI, pnlListSize.Size.Height)
            btnExpand.ImageIndex = 0

        End If

    End Sub

    ''' <summary>
    ''' Signature of the MemberPhoneCall event that is re-raised from the detail pane.
    ''' </summary>
    Public Delegate Sub MemberPhoneCallEventHandler(ByVal intMemberKey As Integer, ByVal strPhoneNumber As String)
End Class
