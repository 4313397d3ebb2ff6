' Drives the counsel screen's answer-based member list, the gallery of counsel cards and the
' buttons that add, edit, delete, change status of, reply to, export and download attachments for
' counsel records. Both list builders call the CS_MEMBER_COUNSEL_SELECT procedure with the login
' user's scope flags plus their own filters. They rebuild their control from the rows placed in
' the shared dt table. The single-record status and delete handlers act on the shared
' intCounselKey and intMemberKey, refuse to act while intCounselKey is 0, write a work-log entry
' on success and then call update_list. Filter controls and refresh buttons only call update_list.
Option Explicit On

Imports System
Imports System.Runtime.InteropServices
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Drawing.Rectangle
Imports System.Windows.Forms

Imports RiverControl
Imports RenriLia.FUNC_COMMON
Imports RenriLia.VARS
Imports RenriLia.VARS_MENUUSE
Imports RenriLia.FUNC_COUNSEL
Imports RenriLia.FUNC_MEMBER
Imports RenriLia.FUNC_WORKLOG
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.DBCONN
Imports RenriLia.VARS_FTP

Partial Public Class ucCounselList
    Inherits RenriLia.uc00UserControl

    ' 설문 - 질문 리스트
    Private Sub UpdateList_CounselQues()
        ' An empty answer list and an answer list with no selection both clear the member list and
        ' stop, because the query below needs the selected answer's Tag for @QuesAnswer.
        If lvCounselQuesAnswer.Items.Count = 0 Then
            lvCounselQuesMember.Items.Clear()
            Return
        End If
        If lvCounselQuesAnswer.SelectedItems.Count = 0 Then
            lvCounselQuesMember.Items.Clear()
            Return
        End If
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            ' Narrows counsels by the question in cboCounselQues, the dtpQuesDate range and the
            ' selected answer, alongside the login user's member and group visibility flags; the
            ' result replaces whatever dt held before.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_COUNSEL_SELECT",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                     New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                     New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                     New SqlParameter("@StartDate", dtpQuesDate.fnGetStartDate()),
                                     New SqlParameter("@EndDate", dtpQuesDate.fnGetEndDate()),
                                     New SqlParameter("@QuesKey", cboCounselQues.fnGetSelectedKey()),
                                     New SqlParameter("@QuesAnswer", lvCounselQuesAnswer.SelectedItems(0).Tag.ToString()))

            ' BeginUpdate suppresses repainting while rows are added; the matching EndUpdate sits
            ' in Finally so the list is redrawn even if a row conversion throws partway through.
            lvCounselQuesMember.BeginUpdate()

            lvCounselQuesMember.Items.Clear()
            ' The status strip is cleared together with the list so a stale member count is not
            ' left beside the new rows.
            stCounselQues.fnClear()

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    Dim lvItem As System.Windows.Forms.ListViewItem = lvCounselQuesMember.Items.Add("", 0)
                    ' Must be False, or the per-cell ForeColor and BackColor values set below
                    ' would be overridden by the row's style.
                    lvItem.UseItemStyleForSubItems = False
                    ' Wraps the whole DataRow in an RcCode on the Tag so its fields can be read
                    ' back later from the item.
                    lvItem.Tag = New RcCode("", row)

                    lvItem.Text = row("MemberNo").ToString
                    ' A non-empty name goes through fnGetName and is grayed when MemberKey is -1;
                    ' an empty name shows "(모름)". The ElseIf is the exact complement, so exactly
                    ' one name cell is added and the columns stay aligned.
                    If row("MemberName").ToString.Length > 0 Then
                        lvItem.SubItems.Add(fnGetName(CInt(row("MemberKey")), CStr(row("MemberName")))).ForeColor = IIf(row("MemberKey") = -1, Color.LightGray, Color.Black)
                    ElseIf row("MemberName").ToString.Length = 0 Then
                        lvItem.SubItems.Add("(모름)").ForeColor = Color.LightGray
                    End If
                    lvItem.SubItems.Add(row("CallName").ToString)
                    lvItem.SubItems.Add(row("NickName").ToString)
                    ' GroupBackColor is a packed ARGB integer; for example -1 (0xFFFFFFFF) gives
                    ' opaque white.
                    lvItem.SubItems.Add(row("GroupName").ToString).BackColor = Color.FromArgb(CInt(row("GroupBackColor")))
                    ' Gender 0 shows "여", 1 shows "남" and any other value shows "모름", so every row
                    ' gets a gender cell.
                    Select Case CInt(row("Gender"))
                        Case 0
                            lvItem.SubItems.Add("여").ForeColor = Color.OrangeRed
                        Case 1
                            lvItem.SubItems.Add("남").ForeColor = Color.DodgerBlue
                        Case Else
                            lvItem.SubItems.Add("모름").ForeColor = Color.Silver

                    End Select
                    lvItem.SubItems.Add(row("AgeRangeName").ToString).ForeColor = Color.FromArgb(CInt(row("AgeRangeTextColor")))
                    lvItem.SubItems.Add(RcUserLib.fnFormatPhoneNumber(row("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                    lvItem.SubItems.Add(RcUserLib.fnFormatDateTime(CDate(row("RegDate")), "yyyy-MM-dd HH:mm"))
                    ' "접수" and "접수완료" both display as "접수". A CounselStatus outside the five
                    ' listed cases adds no cell, so the later columns of that row move one place
                    ' left.
                    Select Case row("CounselStatus").ToString
                        Case "요청"
                            lvItem.SubItems.Add("요청").ForeColor = Color.DodgerBlue
                        Case "접수", "접수완료"
                            lvItem.SubItems.Add("접수").ForeColor = Color.OrangeRed
                        Case "처리중"
                            lvItem.SubItems.Add("처리중").ForeColor = Color.MediumSeaGreen
                        Case "처리완료"
                            lvItem.SubItems.Add("처리완료").ForeColor = Color.Gray
                        Case "취소"
                            lvItem.SubItems.Add("취소").ForeColor = Color.Gray
                    End Select
                    lvItem.SubItems.Add(row("CounselDivName").ToString)
                    lvItem.SubItems.Add(row("CounselMethod").ToString)
                    lvItem.SubItems.Add(row("CounselContents").ToString)
                    ' A non-empty AttachImage shows "@"; the blank cell in the other branch keeps
                    ' the following columns aligned.
                    If row("AttachImage").ToString.Length > 0 Then
                        lvItem.SubItems.Add("@").ForeColor = Color.MediumSeaGreen
                    Else
                        lvItem.SubItems.Add("")
                    End If
                    If CBool(row("ImportantTF")) Then
                        lvItem.SubItems.Add("중요").ForeColor = Color.OrangeRed
                    Else
                        lvItem.SubItems.Add("")
                    End If
                    lvItem.SubItems.Add(row("CounselUserName").ToString)
                    ' CounselReserve is only converted when CounselTF is true; otherwise the
                    ' reservation column is left blank.
                    If CBool(row("CounselTF")) Then
                        lvItem.SubItems.Add(RcUserLib.fnFormatDateTime(CDate(row("CounselReserve")), "yyyy-MM-dd HH:mm"))
                    Else
                        lvItem.SubItems.Add("")
                    End If

                    lvItem = Nothing
                Next
            End If

            ' The count is taken from dt, so an empty result shows a count of 0 members.
            stCounselQues.fnSetText1("회원 " & RcUserLib.fnFormatComma(CStr(dt.Rows.Count)) & "명")

        Catch ex As Exception
            ' Errors are reported under this control's title; rows added before the failure stay
            ' in the list.
            fnErrorReport(Me.Text, ex)
        Finally
            lvCounselQuesMember.EndUpdate()
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

    End Sub

    ' 상담 카드뉴스
    Private Sub UpdateList_Gallery()
        ' Builds one ucCounselItem card per returned counsel, filtered by the gallery tab's own
        ' group, division, counselor, date and keyword controls.
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            ' @AttachImageTF = 1, @MobileTF = 0 and @ImportantTF = -1 are fixed on every call;
            ' only the combo, date and keyword filters vary.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_COUNSEL_SELECT",
                                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                     New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                     New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                     New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                     New SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupGallery)),
                                     New SqlParameter("@CounselDivName", RcCode.fnGetComboTextValue(cboCounselDivGallery)),
                                     New SqlParameter("@CounselUserName", RcCode.fnGetComboTextValue(cboCounselUserNameGallery)),
                                     New SqlParameter("@StartDate", dtpCounselDateGallery.fnGetStartDate),
                                     New SqlParameter("@EndDate", dtpCounselDateGallery.fnGetEndDate),
                                     New SqlParameter("@SearchKeyword", txtSearchKeywordGallery.Text),
                                     New SqlParameter("@AttachImageTF", 1),
                                     New SqlParameter("@MobileTF", 0),
                                     New SqlParameter("@ImportantTF", -1))

            ' The panel is hidden while its children are replaced so it does not repaint for each
            ' card; Finally shows it again even after an error.
            pnlGallery.Visible = False
            pnlGallery.Controls.Clear()
            ' Any previously selected card has just been removed, so the selection string is
            ' reset.
            strSelectedCounsel = ""

            Dim ucItem As ucCounselItem
            Dim iNum As Integer = 0
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    ucItem = New ucCounselItem
                    ' iNum gives the cards the unique names Counsel_0, Counsel_1, … and a tab
                    ' order that follows the row order; each card is fixed at 320×240.
                    ucItem.Name = "Counsel_" & CStr(iNum)
                    ucItem.Size = New System.Drawing.Size(320, 240)
                    ucItem.fnSetCounsel(CInt(row("MemberKey")), CInt(row("CounselKey")))
                    ucItem.fnSetCounselText(row("MemberNo").ToString, fnGetName(CInt(row("MemberKey")), CStr(row("MemberName"))), row("NickName").ToString, row("CounselContents").ToString)
                    ucItem.TabIndex = iNum
                    ' Each new card gets its own handler, so clicking it raises Selected into
                    ' CounselSelected.
                    AddHandler ucItem.Selected, AddressOf CounselSelected
                    pnlGallery.Controls.Add(ucItem)
                    iNum = iNum + 1
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlGallery.Visible = True
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' This and the other refresh, date and keyword handlers, including the gallery's keyword box
    ''' and button, only trigger a full reload.
    ''' </summary>
    Private Sub btnCounselRefresh_Click(sender As Object, e As EventArgs) Handles btnCounselRefresh.Click
        update_list()
    End Sub

    Private Sub dtpCounselDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCounselDate.DateValueChanged
        update_list()
    End Sub

    Private Sub txtSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword.KeyEnter, txtSearchKeywordGallery.KeyEnter
        update_list()
    End Sub

    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click, btnKeywordSearchGallery.Click
        update_list()
    End Sub

    ''' <summary>
    ''' Shared by three member-filter buttons whose Tag holds the chosen member key, with 0 meaning
    ''' no filter. With Tag 0, a search dialog picks a member and the button shows the member's name
    ''' in braces. Otherwise the click clears the button back to 0 and the "회원선택" look. update_list
    ''' runs in both cases, including after a cancelled dialog.
    ''' </summary>
    Private Sub btnPushSearchMember_Click(sender As Object, e As EventArgs) Handles btnCounselSearchMember.Click,
                                                                                    btnKeywordSearchMember2.Click,
                                                                                    btnCounselSearchMemberQues.Click
        Try
            If sender.Tag = 0 Then
                Dim frm As New frmMemberSearch("")
                If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    sender.Tag = frm.fnGetMemberKey()
                    sender.Text = "{" & frm.fnGetMemberName() & "}"
                    sender.ForeColor = Color.SteelBlue
                    sender.Image = My.Resources.user_suit
                End If
            Else
                sender.Tag = 0
                sender.Text = "회원선택"
                sender.ForeColor = Color.Silver
                sender.Image = My.Resources.user_gray
            End If
            update_list()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemberPopup_Click(sender As Object, e As EventArgs) Handles btnMemberPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvCounselMember.DoubleClick
        ' VARS_DOUBLE_COUNSEL selects the double-click action: 0 edits, 1 replies and 2 opens the
        ' detail; any other value does nothing.
        Select Case VARS.VARS_DOUBLE_COUNSEL
            Case 0
                sbMemberCounselModify()
            Case 1
                sbCounselReply()
            Case 2
                sbCounselDetail()
        End Select
    End Sub

    ' 상담 팝업
    Private Sub btnCounselDetail_Click(sender As Object, e As EventArgs) Handles btnCounselDetail.Click
        sbCounselDetail()
    End Sub

    Private Sub btnCounselModify_Click(sender As Object, e As EventArgs) Handles btnCounselModify.Click
        sbMemberCounselModify()
    End Sub

    Private Sub sbMemberCounselModify()
        ' A counsel must be selected; the lists reload only when fnMemberCounselAdd returns True
        ' for the existing member and counsel keys.
        If intCounselKey = 0 Then
            ShowMsg("수정할 상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        If fnMemberCounselAdd(Me.ParentForm, intMemberKey, intCounselKey) Then
            update_list()
        End If
    End Sub

    Private Sub btnCounselRemove_Click(sender As Object, e As EventArgs) Handles btnCounselRemove.Click
        ' Without check boxes the list is in single-delete mode. The attachment name comes from
        ' the selected row while the deleted key is intCounselKey, so both are expected to
        ' describe the same row. After btnCounselRemoveAll turns check boxes on, the checked rows
        ' are deleted as a batch instead.
        If lvCounselMember.CheckBoxes = False Then
            If lvCounselMember.SelectedItems.Count = 0 Then
                ShowMsg("삭제할 상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return
            End If
            Dim strAttachFile As String = CType(lvCounselMember.SelectedItems(0).Tag, RcCode).fnCode("AttachImage").ToString
            sbMemberCounselRemove(strAttachFile)
        Else
            If lvCounselMember.CheckedItems.Count = 0 Then
                ShowMsg("삭제할 상담 내역을 먼저 체크하여 주세요.", MsgBoxStyle.Exclamation)
                Return
            End If
            ' A batch delete needs a Yes answer and then the password dialog; only Cancel on the
            ' password dialog aborts, and any other result continues.
            If ShowMsg("체크한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Return
            Dim pwdDialog As New RenriLia.frmUserPwdConfirm
            If pwdDialog.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return

            Dim rc As RcCode
            ' iTotal counts only the removals that fnMemberCounselRemove reports as successful;
            ' for example, 5 checked rows with 1 failure log and report 4.
            Dim iTotal As Integer = 0
            For Each item As ListViewItem In lvCounselMember.CheckedItems
                rc = CType(item.Tag, RcCode)
                If fnMemberCounselRemove(CInt(rc.fnCode("CounselKey")), CStr(rc.fnCode("AttachImage"))) Then
                    iTotal = iTotal + 1
                End If
                rc = Nothing
            Next
            ' One work-log entry covers the whole batch, with all keys 0.
            fnAddWorking(WORK_DELETE, "상담 일괄 삭제(" & CStr(iTotal) & "건)", 0, 0, 0, 0, False)
            ShowMsg(CStr(iTotal) & "건의 상담이 삭제되었습니다.", MsgBoxStyle.Information)

            ' Cleared because the selected record may have been deleted. CheckBoxes stays True, so
            ' the next remove click is again a batch delete.
            intCounselKey = 0
            update_list()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the intCounselKey record and the given attachment name after one confirmation; the
    ''' log entry and the reset of intCounselKey happen only when the removal succeeds.
    ''' </summary>
    Private Sub sbMemberCounselRemove(ByVal strAttachFile As String)
        If intCounselKey = 0 Then
            ShowMsg("삭제할 상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then Return
        If fnMemberCounselRemove(intCounselKey, strAttachFile) Then
            fnAddWorking(WORK_DELETE, "회원 상담 내역 삭제", intMemberKey, 0, 0, intCounselKey, False)
            intCounselKey = 0
            update_list()
        End If
    End Sub

    ''' <summary>
    ''' Only switches the member list into batch mode; nothing is deleted until the remove button is
    ''' clicked.
    ''' </summary>
    Private Sub btnCounselRemoveAll_Click(sender As Object, e As EventArgs) Handles btnCounselRemoveAll.Click
        lvCounselMember.CheckBoxes = True
        lvCounselMember.MultiSelect = True
        ShowMsg("삭제할 내역을 체크하고, [삭제] 버튼을 클릭하세요.", MsgBoxStyle.Information)
    End Sub

    Private Sub btnAttachFile_Click(sender As Object, e As EventArgs) Handles btnCounselAttachFile.Click
        sbAttachFile(lvCounselMember)
    End Sub

    Private Sub sbAttachFile(ByVal lvList As ListView)
        ' VB's Or evaluates both sides; either a zero key or no selected row stops here.
        If intCounselKey = 0 Or lvList.SelectedItems.Count = 0 Then
            ShowMsg("상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' The AttachImage field only decides whether an attachment exists and supplies the
            ' default save name; the image itself is fetched by intCounselKey.
            Dim strFileName As String = CType(lvList.SelectedItems(0).Tag, RcCode).fnCode("AttachImage").ToString
            If strFileName.Length = 0 Then
                ShowMsg("첨부파일이 없는 상담 내역입니다.", MsgBoxStyle.Exclamation)
                Return
            End If

            ' The path bucket is VARS_LOGIN_USER_KEY Mod 10, so user key 1234 gives
            ' counsel/4/1234/c_<counsel key>.jpg under FtpWorkDir. A Nothing result is treated as
            ' no attachment.
            Dim bmp As Image = RcUserLib.fnGetUrlImage(fnFilesUrl("http://attach.example") & VARS_FTP.FtpWorkDir & "counsel/" & CStr(VARS_LOGIN_USER_KEY Mod 10) & "/" & VARS_LOGIN_USER_KEY & "/c_" & intCounselKey & ".jpg")
            If bmp Is Nothing Then
                ShowMsg("첨부파일이 없는 상담 내역입니다.", MsgBoxStyle.Exclamation)
                Return
            End If

            Dim dlg As New SaveFileDialog
            dlg.FileName = strFileName
            If dlg.ShowDialog() = DialogResult.OK Then
                ' The image is written to the chosen path and then opened by the shell's default
                ' handler; the work-log entry is written only when the dialog returns OK.
                bmp.Save(dlg.FileName)
                Process.Start(dlg.FileName)
                fnAddWorking(WORK_RUN, "회원 상담 첨부 파일 저장", intMemberKey, 0, 0, intCounselKey, False)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCounselModifyReceipt_Click(sender As Object, e As EventArgs) Handles btnCounselModifyReceipt.Click
        sbCounselModifyReceipt()
    End Sub

    ''' <summary>
    ''' Sets the status "접수", which both "접수" labels in the question member list display as; the
    ''' three handlers that follow differ only in the status string and log text.
    ''' </summary>
    Private Sub sbCounselModifyReceipt()
        If intCounselKey = 0 Then
            ShowMsg("상담 상태를 변경할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        If fnMemberCounselComplete(intCounselKey, "접수") Then
            fnAddWorking(WORK_UPDATE, "상담 상태 변경(접수)", intMemberKey, 0, 0, intCounselKey, False)
            update_list()
        End If
    End Sub

    Private Sub btnCounselModifyProcess_Click(sender As Object, e As EventArgs) Handles btnCounselModifyProcess.Click
        sbCounselModifyProcess()
    End Sub

    ''' <summary>
    ''' Sets "처리중"; btnCounselingModifyProcess_Click also falls back to this when at most one row is
    ''' selected.
    ''' </summary>
    Private Sub sbCounselModifyProcess()
        If intCounselKey = 0 Then
            ShowMsg("상담 상태를 변경할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        If fnMemberCounselComplete(intCounselKey, "처리중") Then
            fnAddWorking(WORK_UPDATE, "상담 상태 변경(처리중)", intMemberKey, 0, 0, intCounselKey, False)
            update_list()
        End If
    End Sub

    Private Sub btnCounselModifyComplete_Click(sender As Object, e As EventArgs) Handles btnCounselModifyComplete.Click
        sbCounselModifyComplete()
    End Sub

    ''' <summary>
    ''' Sets "처리완료", which the question member list shows in gray.
    ''' </summary>
    Private Sub sbCounselModifyComplete()
        If intCounselKey = 0 Then
            ShowMsg("상담 상태를 변경할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        If fnMemberCounselComplete(intCounselKey, "처리완료") Then
            fnAddWorking(WORK_UPDATE, "상담 상태 변경(처리완료)", intMemberKey, 0, 0, intCounselKey, False)
            update_list()
        End If
    End Sub

    Private Sub btnCounselModifyCancel_Click(sender As Object, e As EventArgs) Handles btnCounselModifyCancel.Click
        sbCounselModifyCancel()
    End Sub

    ''' <summary>
    ''' Sets "취소", which the question member list also shows in gray.
    ''' </summary>
    Private Sub sbCounselModifyCancel()
        If intCounselKey = 0 Then
            ShowMsg("상담 상태를 변경할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        If fnMemberCounselComplete(intCounselKey, "취소") Then
            fnAddWorking(WORK_UPDATE, "상담 상태 변경(취소)", intMemberKey, 0, 0, intCounselKey, False)
            update_list()
        End If
    End Sub

    Private Sub btnCounselSms_Click(sender As Object, e As EventArgs) Handles btnCounselSms.Click
        fnMemberSmsSend(Me.ParentForm, intMemberKey, lvCounselMember, False)
    End Sub

    Private Sub btnCounselExcel_Click(sender As Object, e As EventArgs) Handles btnCounselExcel.Click
        ' Exports the member list's current rows to Excel using the configured code page, logged
        ' with all keys 0.
        RcExcel.fnExcelOutput(lvCounselMember, "상담현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "상담 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub dtpCounselDate2_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCounselDate2.DateValueChanged
        update_list()
    End Sub

    Private Sub btnCounselingRefresh_Click(sender As Object, e As EventArgs) Handles btnCounselingRefresh.Click
        update_list()
    End Sub

    Private Sub txtSearchKeyword2_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeyword2.KeyEnter
        update_list()
    End Sub

    Private Sub btnKeywordSearch2_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch2.Click
        update_list()
    End Sub

    ' 상담
    Private Sub btnCounselingMemberPopup_Click(sender As Object, e As EventArgs) Handles btnCounselingMemberPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub lvCounseling_DoubleClick(sender As Object, e As EventArgs) Handles lvCounselCounseling.DoubleClick
        Select Case VARS.VARS_DOUBLE_COUNSEL
            Case 0
                sbMemberCounselModify()
            Case 1
                sbCounselReply()
            Case 2
                sbCounselDetail()
        End Select
    End Sub

    Private Sub btnCounselingDetail_Click(sender As Object, e As EventArgs) Handles btnCounselingDetail.Click
        sbCounselDetail()
    End Sub

    ''' <summary>
    ''' Has no intCounselKey check; fnMemberCounselDetail receives only the member key.
    ''' </summary>
    Private Sub sbCounselDetail()
        If fnMemberCounselDetail(Me.ParentForm, intMemberKey) Then
            update_list()
        End If
    End Sub

    ''' <summary>
    ''' A member must be picked first, and cancelling the search adds nothing; the counsel key
    ''' passed is 0, unlike sbMemberCounselModify.
    ''' </summary>
    Private Sub btnCounsellingCounselAdd_Click(sender As Object, e As EventArgs) Handles btnCounsellingCounselAdd.Click
        Try
            Dim frm As New frmMemberSearch("")
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If fnMemberCounselAdd(Me.ParentForm, frm.fnGetMemberKey(), 0) Then
                    update_list()
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCounsellingCounselAddNew_Click(sender As Object, e As EventArgs) Handles btnCounsellingCounselAddNew.Click
        ' Both keys are 0, so no member is chosen beforehand.
        If fnMemberCounselAdd(Me.ParentForm, 0, 0) Then
            update_list()
        End If
    End Sub

    Private Sub btnCounselingModify_Click(sender As Object, e As EventArgs) Handles btnCounselingModify.Click
        sbMemberCounselModify()
    End Sub

    Private Sub btnCounselingRemove_Click(sender As Object, e As EventArgs) Handles btnCounselingRemove.Click
        ' Counseling-tab delete follows the single-delete path only; this list has no batch mode.
        If lvCounselCounseling.SelectedItems.Count = 0 Then
            ShowMsg("삭제할 상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Dim strAttachFile As String = CType(lvCounselCounseling.SelectedItems(0).Tag, RcCode).fnCode("AttachImage").ToString
        sbMemberCounselRemove(strAttachFile)
    End Sub

    Private Sub btnCounselReply_Click(sender As Object, e As EventArgs) Handles btnCounselReply.Click
        sbCounselReply()
    End Sub

    Private Sub sbCounselReply()
        ' Passes both shared keys without a zero check; the lists reload only when the reply
        ' helper returns True.
        If fnMemberCounselReply(Me.ParentForm, intMemberKey, intCounselKey) Then
            update_list()
        End If
    End Sub

    Private Sub btnCounselingModifyProcess_Click(sender As Object, e As EventArgs) Handles btnCounselingModifyProcess.Click
        ' With more than one row selected, each row's own MemberKey and CounselKey are read from
        ' its Tag, set to "처리중" and logged per success, and update_list runs once after the loop.
        ' intMemberKey is left holding the last row's member. With one or no rows selected, the
        ' single-record path on intCounselKey is used instead.
        If lvCounselCounseling.SelectedItems.Count > 1 Then
            Dim iCounselKey As Integer = 0
            For Each itemSelected As ListViewItem In lvCounselCounseling.SelectedItems
                intMemberKey = CInt(RcCode.fnCtype(itemSelected.Tag).fnCodeRow("MemberKey"))
                iCounselKey = CInt(RcCode.fnCtype(itemSelected.Tag).fnCodeRow("CounselKey"))
                If fnMemberCounselComplete(iCounselKey, "처리중") Then
                    fnAddWorking(WORK_UPDATE, "상담 상태 변경(처리중)", intMemberKey, 0, 0, iCounselKey, False)
                End If

            Next
            update_list()
        Else
            sbCounselModifyProcess()
        End If
    End Sub

End Class
