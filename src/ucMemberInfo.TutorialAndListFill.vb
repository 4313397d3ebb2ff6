' Lists the members that match the current filters and runs a guided tour of the member screen's
' buttons. update_list starts BackgroundWorkerList only after the form has finished loading and
' only when no fill is running; DoWork marshals its whole body to the UI thread, picks one of four
' stored procedures and fetches the rows into dt. RunWorkerCompleted then calls
' update_listview(False), which adds the first 200 rows in strSortText order; later calls with the
' same dt and sort continue from intCurIndex. The tour shows one reused message dialog per button
' group, highlighting each group with fnHelpButton.
Imports RiverControl
Imports System.Data.SqlClient

Partial Public Class ucMemberInfo
    Inherits System.Windows.Forms.UserControl

    '튜토리얼 모드 실행시 호출
    Public Sub fnCallTutorialMode()
        ' One dialog instance is reused; fnSetMessage and Location are reset before each
        ' ShowDialog. ShowDialog is modal, so each step waits until the user closes the dialog.
        Dim objMsg As New frmTutorialMessage

        ' Each group is flagged with fnHelpButton only while its message is open and unflagged
        ' right after, so at most one group is flagged at a time.
        Me.btnMemberAdd.fnHelpButton = True
        Me.btnMemberModify.fnHelpButton = True
        Me.btnMemberRemove.fnHelpButton = True
        objMsg.fnSetMessage("이 버튼은 새로운 회원을 등록하고, 선택한 회원을 수정, 삭제할 수 있습니다.")
        objMsg.Location = Me.PointToScreen(New Point(160, 44))
        objMsg.ShowDialog()
        Me.btnMemberAdd.fnHelpButton = False
        Me.btnMemberModify.fnHelpButton = False
        Me.btnMemberRemove.fnHelpButton = False

        Me.btnPaymentAddService.fnHelpButton = True
        Me.btnPaymentAdd.fnHelpButton = True
        Me.btnReserveAdd.fnHelpButton = True
        Me.btnCounselAdd.fnHelpButton = True
        Me.btnMemberAttend.fnHelpButton = True
        Me.btnMemberPoint.fnHelpButton = True
        objMsg.fnSetMessage("이 버튼들은 회원을 선택하고, 선택한 회원에게 상품 판매 또는 예약, 상담, 출입 등의 정보를 등록하는 작업을 합니다.")
        objMsg.Location = Me.PointToScreen(New Point(416, 44))
        objMsg.ShowDialog()
        Me.btnPaymentAddService.fnHelpButton = False
        Me.btnPaymentAdd.fnHelpButton = False
        Me.btnReserveAdd.fnHelpButton = False
        Me.btnCounselAdd.fnHelpButton = False
        Me.btnMemberAttend.fnHelpButton = False
        Me.btnMemberPoint.fnHelpButton = False

        ' The message and mail buttons are explained only when they are both visible and enabled
        ' for this user.
        If Me.btnSmsSend.Visible = True And Me.btnSmsSend.Enabled = True Then
            Me.btnSmsSend.fnHelpButton = True
            objMsg.fnSetMessage("비타민CRM의 모든 창에서 [메시지] 버튼을 클릭하면, 해당 리스트의 회원에게 메시지를 보낼 수 있습니다.")
            objMsg.Location = Me.PointToScreen(New Point(Me.btnSmsSend.Location.X, 44))
            objMsg.ShowDialog()
            Me.btnSmsSend.fnHelpButton = False
        End If

        Me.btnExcel.fnHelpButton = True
        objMsg.fnSetMessage("비타민CRM의 모든 창에서 [엑셀] 버튼을 클릭하면, 해당 리스트를 엑셀 파일로 저장할 수 있습니다." & vbCrLf & "예를 들어 주소록에서 엑셀로 저장시 주소 정보가 저장되며, 예약 목록에서 저장시 예약 정보가 엑셀 파일로 저장됩니다.")
        objMsg.Location = Me.PointToScreen(New Point(Me.btnExcel.Location.X, 44))
        objMsg.ShowDialog()
        Me.btnExcel.fnHelpButton = False

        Me.btnMemberInfoPopup.fnHelpButton = True
        objMsg.fnSetMessage("이 버튼은 회원이 표시되는 모든 창에서 있으며, [회원정보] 버튼을 클릭하면, 회원 정보를 새 창으로 표시합니다. 어떤 화면에서든 이 버튼을 클릭하여 회원 정보를 팝업으로 확인할 수가 있습니다.")
        objMsg.Location = Me.PointToScreen(New Point(Me.btnMemberInfoPopup.Location.X, 44))
        objMsg.ShowDialog()
        Me.btnMemberInfoPopup.fnHelpButton = False

        ' The tour ends by opening member registration. PerformClick runs the button's click
        ' handler before the detail panel's own tour starts at the next step.
        If Me.btnMemberAdd.Visible = True And Me.btnMemberAdd.Enabled = True Then
            Me.btnMemberAdd.fnHelpButton = True
            objMsg.fnSetMessage("이제 회원 등록 버튼을 클릭하여, 새로운 회원을 등록해 보겠습니다.")
            objMsg.Location = Me.PointToScreen(New Point(Me.btnMemberAdd.Location.X, 44))
            objMsg.ShowDialog()
            Me.btnMemberAdd.fnHelpButton = False
            Me.btnMemberAdd.PerformClick()
        End If

        Me.UcMemberInfoDetail1.fnCallTutorialMode()

    End Sub

    Private Sub update_list()
        ' Calls made before the form finishes loading do nothing.
        If FORM_LOAD_COMPLETE_TF = False Then

        Else
            ' A status key of 0 is replaced by key 1 before searching.
            If Me.cboMemberStatus.fnGetSelectedKey = 0 Then Me.cboMemberStatus.fnSetKey("") = 1
            ' A request made while a fill is running is dropped, not queued.
            If BackgroundWorkerList.IsBusy <> True Then BackgroundWorkerList.RunWorkerAsync()
        End If
    End Sub

    Private Sub BackgroundWorkerList_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorkerList.DoWork
        ' The list is filled on the UI thread: Mono does not survive controls filled from the worker's own.
        Invoke(New MethodInvoker(Sub()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' A keyword preset in strSeedKeyword is used once in place of the search box text. It
            ' is cleared only after a successful fetch.
            If strSeedKeyword.Length = 0 Then strSeedKeyword = txtSearchKeywordAll.Text

            Dim ProductGroupKey As Integer = 0
            Dim ProductKey As Integer = 0

            ' A product entry with PType "P" filters by a single product, and one with "G" filters
            ' by a product group. Any other type leaves both keys at 0, meaning no product filter.
            If cboProduct.fnGetSelectedRcCode.fnCode("PType") = "P" Then
                ProductGroupKey = 0
                ProductKey = cboProduct.fnGetSelectedKey
            ElseIf cboProduct.fnGetSelectedRcCode.fnCode("PType") = "G" Then
                ProductGroupKey = cboProduct.fnGetSelectedKey
                ProductKey = 0
            End If

            Dim strSQL_PROC As String = "CS_MEMBER_SELECT_LIST"

            ' The branches cover every case. Both extra columns on gives the full procedure. Both
            ' off with no product filter and status -1, 1, 2, 4, 5 or 6 gives SIMPLE_ALL. Any
            ' other case with attend off gives SIMPLE_ATTEND, for example both off with status 3
            ' or a ProductKey of 7. Attend on with reserve off gives SIMPLE_RESERVE.
            If blnColumnReserveTF = True And blnColumnAttendTF = True Then
                strSQL_PROC = "CS_MEMBER_SELECT_LIST"
            ElseIf blnColumnReserveTF = False And blnColumnAttendTF = False And ProductGroupKey = 0 And ProductKey = 0 And (cboMemberStatus.fnGetSelectedKey = -1 Or cboMemberStatus.fnGetSelectedKey = 1 Or cboMemberStatus.fnGetSelectedKey = 2 Or cboMemberStatus.fnGetSelectedKey = 4 Or cboMemberStatus.fnGetSelectedKey = 5 Or cboMemberStatus.fnGetSelectedKey = 6) Then
                strSQL_PROC = "CS_MEMBER_SELECT_LIST_SIMPLE_ALL"
            ElseIf blnColumnAttendTF = False Then
                strSQL_PROC = "CS_MEMBER_SELECT_LIST_SIMPLE_ATTEND"
            ElseIf blnColumnReserveTF = False Then
                strSQL_PROC = "CS_MEMBER_SELECT_LIST_SIMPLE_RESERVE"
            End If

            ' Each date range is sent only when its checkbox on frmSearchDetail is ticked;
            ' otherwise both ends are DBNull. Both keyword parameters have "%" removed before they
            ' are sent.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, strSQL_PROC,
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@MemberStatus", cboMemberStatus.fnGetSelectedKey),
                                            New SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserName)),
                                            New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroup)),
                                            New SqlParameter("@MemberTagKey", RcCode.fnGetComboValue(cboMemberTag)),
                                            New SqlParameter("@AgeRange", RcCode.fnGetComboValue(frmSearchDetail.cboAgeRange)),
                                            New SqlParameter("@Gender", RcCode.fnGetComboValue(frmSearchDetail.cboGender)),
                                            New SqlParameter("@RegReasonKey", RcCode.fnGetComboValue(frmSearchDetail.cboRegReason)),
                                            New SqlParameter("@AdverChannelKey", RcCode.fnGetComboValue(frmSearchDetail.cboAdverChannel)),
                                            New SqlParameter("@ProductGroupKey", ProductGroupKey),
                                            New SqlParameter("@ProductKey", ProductKey),
                                            New SqlParameter("@MemberArea", cboMemberArea.fnGetSelectedText),
                                                   New SqlParameter("@RegStart", IIf(frmSearchDetail.chkRegDateTF.Checked = True, frmSearchDetail.dtpRegDate.fnGetStartDate, DBNull.Value)),
                                                   New SqlParameter("@RegEnd", IIf(frmSearchDetail.chkRegDateTF.Checked = True, frmSearchDetail.dtpRegDate.fnGetEndDate, DBNull.Value)),
                                                   New SqlParameter("@EndStart", IIf(frmSearchDetail.chkEndDateTF.Checked = True, frmSearchDetail.dtpEndDate.fnGetStartDate, DBNull.Value)),
                                                   New SqlParameter("@EndEnd", IIf(frmSearchDetail.chkEndDateTF.Checked = True, frmSearchDetail.dtpEndDate.fnGetEndDate, DBNull.Value)),
                                                   New SqlParameter("@PayStart", IIf(frmSearchDetail.chkPayDateTF.Checked = True, frmSearchDetail.dtpPayDate.fnGetStartDate, DBNull.Value)),
                                                   New SqlParameter("@PayEnd", IIf(frmSearchDetail.chkPayDateTF.Checked = True, frmSearchDetail.dtpPayDate.fnGetEndDate, DBNull.Value)),
                                                   New SqlParameter("@ReserveStart", IIf(frmSearchDetail.chkReserveDateTF.Checked = True, frmSearchDetail.dtpReserveDate.fnGetStartDate, DBNull.Value)),
                                                   New SqlParameter("@ReserveEnd", IIf(frmSearchDetail.chkReserveDateTF.Checked = True, frmSearchDetail.dtpReserveDate.fnGetEndDate, DBNull.Value)),
                                                   New SqlParameter("@CounselStart", IIf(frmSearchDetail.chkCounselDateTF.Checked = True, frmSearchDetail.dtpCounselDate.fnGetStartDate, DBNull.Value)),
                                                   New SqlParameter("@CounselEnd", IIf(frmSearchDetail.chkCounselDateTF.Checked = True, frmSearchDetail.dtpCounselDate.fnGetEndDate, DBNull.Value)),
                                                   New SqlParameter("@AttendStart", IIf(frmSearchDetail.chkAttendDateTF.Checked = True, frmSearchDetail.dtpAttendDate.fnGetStartDate, DBNull.Value)),
                                                   New SqlParameter("@AttendEnd", IIf(frmSearchDetail.chkAttendDateTF.Checked = True, frmSearchDetail.dtpAttendDate.fnGetEndDate, DBNull.Value)),
                                                   New SqlParameter("@BirthStart", IIf(frmSearchDetail.chkBirthDateTF.Checked = True, frmSearchDetail.dtpBirthDate.fnGetStartDate, DBNull.Value)),
                                                   New SqlParameter("@BirthEnd", IIf(frmSearchDetail.chkBirthDateTF.Checked = True, frmSearchDetail.dtpBirthDate.fnGetEndDate, DBNull.Value)),
                                                   New SqlParameter("@EventStart", IIf(frmSearchDetail.chkEventDateTF.Checked = True, frmSearchDetail.dtpEventDate.fnGetStartDate, DBNull.Value)),
                                                   New SqlParameter("@EventEnd", IIf(frmSearchDetail.chkEventDateTF.Checked = True, frmSearchDetail.dtpEventDate.fnGetEndDate, DBNull.Value)),
                                            New SqlParameter("@SearchKeywordName", txtSearchKeywordName.Text.Replace("%", "")),
                                            New SqlParameter("@SearchKeywordAll", strSeedKeyword.Replace("%", "")))

            dv = New DataView(dt)

            strSeedKeyword = ""

            ' These reset steps make the completed handler's update_listview(False) list the new
            ' result from its first row.
            intCurIndex = 0
            lvMember.Items.Clear()

        Catch ex As Exception
            ' Errors are reported rather than rethrown, and the Finally block restores the cursor.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
                                 End Sub))
    End Sub

    Private Sub BackgroundWorkerList_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorkerList.RunWorkerCompleted
        ' Only the first page of 200 rows is listed after a search.
        update_listview(False)
    End Sub

    ''' <summary>
    ''' Adds the rows of dt after the ones already listed, in the current sort: 200 at a time, or all
    ''' that remain when blnLoadAllTF is True. Whoever changes dt or the sort clears the list and sets
    ''' intCurIndex to 0 first.
    ''' </summary>
    Private Sub update_listview(ByVal blnLoadAllTF As Boolean)
        Try
            Me.Cursor = Cursors.WaitCursor
            lvMember.BeginUpdate()

            Dim intCur As Integer = 0

            ' The view is rebuilt on every call with the current sort, so row intCurIndex refers
            ' to the same row from one page to the next. For example, with 450 rows, successive
            ' calls list 0–199, 200–399 and then 400–449, and after that they add nothing.
            dv = New DataView(dt)
            dv.Sort = strSortText

            For intIndex As Integer = intCurIndex To dv.Count - 1
                Dim dr As DataRowView = dv.Item(intIndex)

                ' The SIMPLE procedures leave out the reserve and attend columns, so a column the
                ' answer lacks shows empty.
                Dim fnCol As Func(Of String, Object) = Function(strName As String) If(dv.Table.Columns.Contains(strName), dr(strName), "")

                With lvMember.Items.Add("", 0)
                    ' Must be False for the colours set on single columns below.
                    .UseItemStyleForSubItems = False
                    .Tag = New RcCode("", dr.Row)

                    ' Sub-items follow the designer's column order, chMemberNo to chEndDate.
                    .Text = fnCol("MemberNo").ToString
                    If fnCol("MemberName").ToString.Length > 0 Then
                        ' MemberKey is read directly, here and in the selection check, so every
                        ' procedure's result must include it. If it is absent, the exception goes
                        ' to the Catch and the rest of the page is not listed.
                        .SubItems.Add(FUNC_MEMBER.fnGetName(CInt(dr("MemberKey")), dr("MemberName").ToString))
                    Else
                        .SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If
                    .SubItems.Add(fnCol("CallName").ToString)
                    .SubItems.Add(fnCol("NickName").ToString)
                    ' Colour columns hold packed ARGB integers; for example, -16777216 (FF000000)
                    ' is opaque black.
                    .SubItems.Add(fnCol("GroupName").ToString).BackColor = Color.FromArgb(CInt(Val(fnCol("GroupBackColor").ToString)))
                    ' Val takes the number at the start of the text, so "0" and "1" choose the
                    ' first two labels and any other number falls to the third.
                    Select Case CInt(Val(fnCol("Gender").ToString))
                        Case 0 : .SubItems.Add("여").ForeColor = Color.OrangeRed
                        Case 1 : .SubItems.Add("남").ForeColor = Color.DodgerBlue
                        Case Else : .SubItems.Add("모름").ForeColor = Color.Silver
                    End Select
                    .SubItems.Add(fnCol("AgeRangeName").ToString).ForeColor = Color.FromArgb(CInt(Val(fnCol("AgeRangeTextColor").ToString)))
                    ' Only the mobile number gets the list masking flag; the landline is formatted
                    ' without it.
                    .SubItems.Add(RcUserLib.fnFormatPhoneNumber(fnCol("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                    .SubItems.Add(RcUserLib.fnFormatPhoneNumber(fnCol("TelNum").ToString))
                    .SubItems.Add(fnCol("Email").ToString)
                    .SubItems.Add(fnCol("TelMemo").ToString)
                    .SubItems.Add(fnCol("MemberAddr").ToString)
                    .SubItems.Add(fnCol("EtcInfo1").ToString)
                    .SubItems.Add(fnCol("EtcInfo2").ToString)
                    .SubItems.Add(fnCol("UserName").ToString)
                    .SubItems.Add(fnCol("CompanyTitle").ToString)
                    .SubItems.Add(fnCol("JobPart").ToString)
                    .SubItems.Add(fnCol("JobPosition").ToString)
                    .SubItems.Add(fnCol("ReserveInfo").ToString)
                    .SubItems.Add(fnCol("ProductName").ToString)
                    .SubItems.Add(RcUserLib.fnFormatDate(fnCol("PayDate")))
                    .SubItems.Add(RcUserLib.fnFormatDate(fnCol("AttendDate")))
                    .SubItems.Add(RcUserLib.fnFormatComma(fnCol("MemberPoint")))
                    .SubItems.Add(fnCol("CarNumber").ToString)
                    .SubItems.Add(fnCol("RegReason").ToString).ForeColor = Color.FromArgb(CInt(Val(fnCol("RegReasonTextColor").ToString)))
                    .SubItems.Add(fnCol("AdverChannel").ToString).ForeColor = Color.FromArgb(CInt(Val(fnCol("AdverChannelTextColor").ToString)))
                    .SubItems.Add(RcUserLib.fnFormatDate(fnCol("RegDate")))
                    ' A Boolean's ToString is "True", so the end date is shown only when EndTF is
                    ' set. DBNull or a missing column leaves the cell empty.
                    If fnCol("EndTF").ToString = "True" Then
                        .SubItems.Add(RcUserLib.fnFormatDate(fnCol("EndDate")))
                    Else
                        .SubItems.Add("")
                    End If

                    ' The member shown in the detail panel stays selected across pages and sorts.
                    If intMemberKey = CInt(dr("MemberKey")) Then
                        .Selected = True
                        .EnsureVisible()
                    End If
                End With

                ' intCurIndex advances once per listed row, so the next call resumes after the
                ' last row added, even if this call stops early.
                intCurIndex += 1

                If blnLoadAllTF = False Then
                    intCur += 1
                    ' intCur counts only the rows added by this call, so each page is at most 200
                    ' rows.
                    If intCur = 200 Then Exit For
                End If
            Next

            ' The count of every member found, not of the rows listed so far.
            txtMemberCount.Text = RcUserLib.fnFormatComma(dt.Rows.Count) & "명"
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate is in the Finally block so the list paints again even when a row throws.
            lvMember.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
