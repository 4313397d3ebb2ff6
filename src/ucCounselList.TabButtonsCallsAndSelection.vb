' Handles the buttons, list views and date pickers on every tab of the counsel list: in-progress,
' scheduled, monthly, item status, answer statistics, photo gallery, and the call buttons. The
' list-view selection handlers write the class-wide fields intMemberKey and intCounselKey (and,
' for two lists, the member name, mobile and fax), and nearly every action handler reads those
' fields, so a row must be selected before an action applies to it. Status changes, edits,
' removals and detail entry are passed to shared sb routines of the class, and most filter or
' refresh events simply re-run update_list. Call buttons check the selection and the masking flag,
' and then sbKtCall normalizes the number and raises MemberPhoneCall for whoever handles the
' event.
Partial Public Class ucCounselList
    Inherits uc00UserControl

    ' 멤버 선택시

    ' 상담 선택시

    Public Delegate Sub MemberPhoneCallEventHandler(intMemberKey As Integer, strPhoneNumber As String)

#Region "01. 상담중"

#Region "btn≫ ModifyComplete Click"
    ''' <summary>
    ''' With two or more rows selected, each selected counsel is marked complete directly and the
    ''' list is reloaded once; with one row or none, the work goes to sbCounselModifyComplete, which
    ''' relies on the shared selection fields instead.
    ''' </summary>
    Private Sub btnCounselingModifyComplete_Click(sender As Object, e As EventArgs) Handles btnCounselingModifyComplete.Click
        If lvCounselCounseling.SelectedItems.Count > 1 Then
            ' This local shadows the class field intCounselKey, so the loop leaves the shared
            ' counsel key unchanged, but it assigns the shared intMemberKey, which afterwards
            ' holds the member of the last row iterated.
            Dim intCounselKey As Integer = 0

            For Each SelectedItem As ListViewItem In lvCounselCounseling.SelectedItems
                ' Each row's Tag carries its record, and fnCodeRow reads the member and counsel
                ' keys from it, so the loop does not depend on the selection-change handlers.
                intMemberKey = RiverControl.RcCode.fnCtype(SelectedItem.Tag).fnCodeRow("MemberKey")
                intCounselKey = RiverControl.RcCode.fnCtype(SelectedItem.Tag).fnCodeRow("CounselKey")

                ' A work-log entry is written only when the status change returns True; a row that
                ' fails is skipped without a message, and the remaining rows are still processed.
                If FUNC_COUNSEL.fnMemberCounselComplete(intCounselKey, "처리완료") Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "상담 상태 변경(처리완료)", intMemberKey, 0, 0, intCounselKey, False)
                End If
            Next

            ' One reload after the whole batch, rather than one per row, so the list reflects
            ' every row's new status at once.
            update_list()

        Else
            sbCounselModifyComplete()
        End If
    End Sub
#End Region

#Region "btn≫ ModifyCancel Click"
    ''' <summary>
    ''' Same batch-or-single split as the complete button, but it passes the cancel status text and
    ''' logs a cancel entry per successful row.
    ''' </summary>
    Private Sub btnCounselingModifyCancel_Click(sender As Object, e As EventArgs) Handles btnCounselingModifyCancel.Click
        If lvCounselCounseling.SelectedItems.Count > 1 Then
            Dim intCounselKey As Integer = 0

            For Each SelectedItem As ListViewItem In lvCounselCounseling.SelectedItems
                intMemberKey = RiverControl.RcCode.fnCtype(SelectedItem.Tag).fnCodeRow("MemberKey")
                intCounselKey = RiverControl.RcCode.fnCtype(SelectedItem.Tag).fnCodeRow("CounselKey")

                If FUNC_COUNSEL.fnMemberCounselComplete(intCounselKey, "취소") Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "상담 상태 변경(취소)", intMemberKey, 0, 0, intCounselKey, False)
                End If
            Next

            update_list()

        Else
            sbCounselModifyCancel()
        End If
    End Sub
#End Region

#Region "btn≫ TextCounselling Click"
    ''' <summary>
    ''' Shared by two buttons; shows the strReserveText value in a modal frmReserveText. Any
    ''' exception raised while opening is caught and ignored, so the user sees nothing in that case.
    ''' </summary>
    Private Sub btnCounselTextCounselling_Click(sender As Object, e As EventArgs) Handles btnCounselTextCounselling.Click, btnCounselText.Click
        Try
            Dim frmSHOW = New frmReserveText(strReserveText, False)
            frmSHOW.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "btn≫ Msg Click"
    Private Sub btnCounselingSms_Click(sender As Object, e As EventArgs) Handles btnCounselingSms.Click
        ' Sends SMS for the member key from the last selection and passes the in-progress list
        ' view along with it.
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvCounselCounseling, False)
    End Sub
#End Region

#Region "btn≫ Excel Click"
    Private Sub btnCounselingExcel_Click(sender As Object, e As EventArgs) Handles btnCounselingExcel.Click
        ' Exports the list view's visible contents under the given sheet title, using the code
        ' page from the settings, and then logs a WORK_RUN entry with all keys zero because no
        ' single record is involved.
        RiverControl.RcExcel.fnExcelOutput(lvCounselCounseling, "상담중현황", My.Settings.CONFIG_EXCEL_CODEPAGE)

        '로그등록
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "상담중 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub
#End Region

#Region "btn≫ FormPrint Click"
    Private Sub btnCounselingFormPrint_Click(sender As Object, e As EventArgs) Handles btnCounselingFormPrint.Click, btnCounselFormPrint.Click
        ' The member check comes first, so if both keys are 0 the user is told to pick a member
        ' before a counsel.
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        If intCounselKey = 0 Then
            FUNC_MSGBOX.ShowMsg("상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Only the lvCounselMember and lvCounselCounseling selection handlers fill strMemberName,
        ' strMemberMobile and strMemberFax, so after selecting in another list these values may
        ' still belong to an earlier selection.
        FUNC_MEMBER.fnMemberFormPrint(Me.ParentForm, intMemberKey, strMemberName, strMemberMobile, strMemberFax, 0, intCounselKey, 0)
    End Sub
#End Region

#End Region

#Region "02. 상담예정"

#Region "dtp≫ Date Value Changed"
    ''' <summary>
    ''' The refresh button, date change, Enter in the keyword box and the search button on this tab
    ''' all just reload through update_list, so a new filter value takes effect only through that
    ''' call.
    ''' </summary>
    Private Sub btnReserveRefresh_Click(sender As Object, e As EventArgs) Handles btnReserveRefresh.Click
        update_list()
    End Sub

    Private Sub dtpReserveCounselDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpReserveCounselDate.DateValueChanged
        update_list()
    End Sub
#End Region

#Region "txt≫ Reserve Search Keyword KeyEnter"
    Private Sub txtReserveSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtReserveSearchKeyword.KeyEnter
        update_list()
    End Sub
#End Region

#Region "btn≫ Reserve Search Keyword Click"
    Private Sub btnReserveSearchKeyword_Click(sender As Object, e As EventArgs) Handles btnReserveSearchKeyword.Click
        update_list()
    End Sub
#End Region

#Region "btn≫ Member Popup Click"
    Private Sub btnReserveMemberPopup_Click(sender As Object, e As EventArgs) Handles btnReserveMemberPopup.Click
        ' Opens the member popup for whichever member the last selection on any list left in
        ' intMemberKey.
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub
#End Region

#Region "btn≫ Reserve Counsel Add Click"

    ''' <summary>
    ''' The button refuses to add when no member is chosen. The double-click path below reaches
    ''' sbReserveAdd without this check.
    ''' </summary>
    Private Sub btnReserveCounselAdd_Click(sender As Object, e As EventArgs) Handles btnReserveCounselAdd.Click
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("상담 등록할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        sbReserveAdd()
    End Sub

#End Region

#Region "lv≫ Reserve Counsel DoubleClick"

    Private Sub lvReserveCounsel_DoubleClick(sender As Object, e As EventArgs) Handles lvReserveCounsel.DoubleClick
        sbReserveAdd()
    End Sub

#End Region

#Region "Func≫ sbReserveAdd"

    Private Sub sbReserveAdd()
        ' A new counsel is added for the current member with 0 as the last argument, and the list
        ' is reloaded only when the add dialog reports True, so a cancelled dialog leaves the view
        ' as it is.
        If FUNC_COUNSEL.fnMemberCounselAdd(Me.ParentForm, intMemberKey, 0) = True Then
            update_list()
        End If
    End Sub

#End Region

#Region "btn≫ Reserve Counsel Detail Click"

    Private Sub btnReserveCounselDetail_Click(sender As Object, e As EventArgs) Handles btnReserveCounselDetail.Click
        sbCounselDetail()
    End Sub

#End Region

#Region "btn≫ Reserve Counsel Date Modify Click"
    Private Sub btnReserveCounselDateModify_Click(sender As Object, e As EventArgs) Handles btnReserveCounselDateModify.Click
        ' Changes the reserved date for the current member and reloads only on a True result.
        If FUNC_COUNSEL.fnMemberCounselReserveModify(intMemberKey) = True Then
            update_list()
        End If
    End Sub
#End Region

#Region "btn≫ Msg Click"
    Private Sub btnReserveSms_Click(sender As Object, e As EventArgs) Handles btnReserveSms.Click
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvReserveCounsel, False)
    End Sub
#End Region

#Region "btn≫ Excel Click"
    Private Sub btnReserveExcel_Click(sender As Object, e As EventArgs) Handles btnReserveExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvReserveCounsel, "상담예정현황", My.Settings.CONFIG_EXCEL_CODEPAGE)

        '로그등록
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "상담예정현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub
#End Region

#End Region

#Region "03. 월 현황"

#Region "dtp≫ Date Value Changed"
    ''' <summary>
    ''' Refresh, date change, Enter and the search button on the monthly tab all re-run update_list.
    ''' </summary>
    Private Sub btnMonthlyRefresh_Click(sender As Object, e As EventArgs) Handles btnMonthlyRefresh.Click
        update_list()
    End Sub
    Private Sub dtpMonthlyDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpMonthlyDate.DateValueChanged
        update_list()
    End Sub
#End Region

#Region "txt≫ Monthly Member Search KeyEnter"
    Private Sub txtMonthlyMemberSearch_KeyEnter(sender As Object, e As EventArgs) Handles txtMonthlyMemberSearch.KeyEnter
        update_list()
    End Sub
#End Region

#Region "btn≫ Monthly Member Search Click"
    Private Sub btnMonthlyMemberSearch_Click(sender As Object, e As EventArgs) Handles btnMonthlyMemberSearch.Click
        update_list()
    End Sub
#End Region

#Region "btn≫ Member Popup Click"
    Private Sub btnMonthlyMemberPopup_Click(sender As Object, e As EventArgs) Handles btnMonthlyMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub
#End Region

#Region "lv≫ Monthly DoubleClick"
    Private Sub lvMonthly_DoubleClick(sender As Object, e As EventArgs) Handles lvCounselMonthly.DoubleClick
        ' The VARS_DOUBLE_COUNSEL setting picks the double-click action: 0 runs modify, 1 runs
        ' reply registration and 2 runs detail entry. Any other value makes the double-click do
        ' nothing. The item-status and answer-statistics lists use the same mapping.
        Select Case VARS.VARS_DOUBLE_COUNSEL
            Case 0
                '상담수정
                sbMemberCounselModify()
            Case 1
                '답변등록
                sbCounselReply()
            Case 2
                '상세등록
                sbCounselDetail()
        End Select
    End Sub
#End Region

#Region "btn≫ Monthly Add Click"
    ''' <summary>
    ''' Same guard as the scheduled-tab add button, and then the same sbReserveAdd, so both tabs add
    ''' counsels the same way.
    ''' </summary>
    Private Sub btnMonthlyAdd_Click(sender As Object, e As EventArgs) Handles btnMonthlyAdd.Click
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("상담 등록할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        sbReserveAdd()
    End Sub
#End Region

#Region "btn≫ Monthly Detail Click"

    Private Sub btnMonthlyDetail_Click(sender As Object, e As EventArgs) Handles btnMonthlyDetail.Click
        sbCounselDetail()
    End Sub

#End Region

#Region "btn≫ Monthly Modify Click"
    Private Sub btnMonthlyModify_Click(sender As Object, e As EventArgs) Handles btnMonthlyModify.Click
        sbMemberCounselModify()
    End Sub
#End Region

#Region "btn≫ Monthly Remove Click"
    Private Sub btnMonthlyRemove_Click(sender As Object, e As EventArgs) Handles btnMonthlyRemove.Click
        ' Removal needs at least one selected row. Only the first selected row's AttachImage code
        ' is read, while the counsel itself is identified by the shared selection fields.
        If lvCounselMonthly.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        ' The AttachImage value is turned into a string before it is passed to
        ' sbMemberCounselRemove, which then has the image code along with the record to delete.
        Dim strImageCode As String = RiverControl.RcCode.fnCtype(lvCounselMonthly.SelectedItems(0).Tag).fnCode("AttachImage").ToString
        sbMemberCounselRemove(strImageCode)
    End Sub
#End Region

#Region "btn≫ Monthly AttachFile Click"
    Private Sub btnMonthlyAttachFile_Click(sender As Object, e As EventArgs) Handles btnMonthlyAttachFile.Click
        ' The list view is passed so that sbAttachFile can work against this tab's list; the
        ' item-status and statistics tabs pass their own lists.
        sbAttachFile(lvCounselMonthly)
    End Sub
#End Region

#Region "btn≫ Monthly ModifyReceipt Click"
    ''' <summary>
    ''' Receipt, process, complete and cancel on the monthly tab always use the single-record
    ''' routines, unlike the in-progress tab's batch handling of multi-selection.
    ''' </summary>
    Private Sub btnMonthlyModifyReceipt_Click(sender As Object, e As EventArgs) Handles btnMonthlyModifyReceipt.Click
        sbCounselModifyReceipt()
    End Sub
#End Region

#Region "btn≫ Monthly ModifyProcess Click"
    Private Sub btnMonthlyModifyProcess_Click(sender As Object, e As EventArgs) Handles btnMonthlyModifyProcess.Click
        sbCounselModifyProcess()
    End Sub
#End Region

#Region "btn≫ Monthly ModifyComplete Click"
    Private Sub btnMonthlyModifyComplete_Click(sender As Object, e As EventArgs) Handles btnMonthlyModifyComplete.Click
        sbCounselModifyComplete()
    End Sub
#End Region

#Region "btn≫ Monthly ModifyCancel Click"
    Private Sub btnMonthlyModifyCancel_Click(sender As Object, e As EventArgs) Handles btnMonthlyModifyCancel.Click
        sbCounselModifyCancel()
    End Sub
#End Region

#Region "btn≫ Msg Click"
    Private Sub btnMonthlySms_Click(sender As Object, e As EventArgs) Handles btnMonthlySms.Click
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvCounselMonthly, False)
    End Sub
#End Region

#Region "btn≫ Excel Click"
    Private Sub btnMonthlyExcel_Click(sender As Object, e As EventArgs) Handles btnMonthlyExcel.Click
        ' Same export-and-log pattern as the other tabs, with a title and log text that identify
        ' the monthly list.
        RiverControl.RcExcel.fnExcelOutput(lvCounselMonthly, "월별상담현황", My.Settings.CONFIG_EXCEL_CODEPAGE)

        '로그등록
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "월별 상담 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub
#End Region

#End Region

#Region "04. 상담항목현황"

#Region "btn≫ Refresh / DateValueChanged Click"
    ''' <summary>
    ''' The item-status tab's refresh and date change reload through update_list, as do its search
    ''' handlers below.
    ''' </summary>
    Private Sub btnQuesListRefresh_Click(sender As Object, e As EventArgs) Handles btnQuesListRefresh.Click
        update_list()
    End Sub
    Private Sub dtpCounselDateQues_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCounselDateQues.DateValueChanged
        update_list()
    End Sub
#End Region

#Region "txt≫ Ques Member Search KeyEnter"
    Private Sub txtQuesListMemberSearch_KeyEnter(sender As Object, e As EventArgs) Handles txtQuesListMemberSearch.KeyEnter
        update_list()
    End Sub
#End Region

#Region "btn≫ Ques Member Search Click"
    Private Sub btnQuesListMemberSearch_Click(sender As Object, e As EventArgs) Handles btnQuesListMemberSearch.Click
        update_list()
    End Sub
#End Region

#Region "btn≫ Member Popup Click"
    Private Sub btnQuesListMemberPopup_Click(sender As Object, e As EventArgs) Handles btnQuesListMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub
#End Region

#Region "lv≫ QuesList DoubleClick"
    ''' <summary>
    ''' Uses the same VARS_DOUBLE_COUNSEL mapping as the monthly list.
    ''' </summary>
    Private Sub lvCounselMemberQues_DoubleClick(sender As Object, e As EventArgs) Handles lvCounselMemberQues.DoubleClick
        Select Case VARS.VARS_DOUBLE_COUNSEL
            Case 0
                '상담수정
                sbMemberCounselModify()
            Case 1
                '답변등록
                sbCounselReply()
            Case 2
                '상세등록
                sbCounselDetail()
        End Select
    End Sub
#End Region

#Region "btn≫ Detail Click"
    Private Sub btnQuesListDetail_Click(sender As Object, e As EventArgs) Handles btnQuesListDetail.Click
        sbCounselDetail()
    End Sub
#End Region

#Region "btn≫ Modify Click"
    Private Sub btnQuesListModify_Click(sender As Object, e As EventArgs) Handles btnQuesListModify.Click
        sbMemberCounselModify()
    End Sub
#End Region

#Region "btn≫ Attach File Click"
    Private Sub btnQuesListAttachFile_Click(sender As Object, e As EventArgs) Handles btnQuesListAttachFile.Click
        sbAttachFile(lvCounselMemberQues)
    End Sub
#End Region

#Region "btn≫ Remove Click"
    Private Sub btnQuesListRemove_Click(sender As Object, e As EventArgs) Handles btnQuesListRemove.Click
        ' Same removal pattern as the monthly tab: the image code comes from the first selected
        ' row of this tab's list.
        If lvCounselMemberQues.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Dim strImageCode As String = RiverControl.RcCode.fnCtype(lvCounselMemberQues.SelectedItems(0).Tag).fnCode("AttachImage").ToString
        sbMemberCounselRemove(strImageCode)
    End Sub
#End Region

#Region "btn≫ ModifyReceipt Click"
    ''' <summary>
    ''' These four status buttons also go through the single-record routines that act on the shared
    ''' intCounselKey.
    ''' </summary>
    Private Sub btnQuesListReceipt_Click(sender As Object, e As EventArgs) Handles btnQuesListReceipt.Click
        sbCounselModifyReceipt()
    End Sub
#End Region

#Region "btn≫ ModifyProcess Click"
    Private Sub btnQuesListProcess_Click(sender As Object, e As EventArgs) Handles btnQuesListProcess.Click
        sbCounselModifyProcess()
    End Sub
#End Region

#Region "btn≫ ModifyComplete Click"
    Private Sub btnQuesListComplete_Click(sender As Object, e As EventArgs) Handles btnQuesListComplete.Click
        sbCounselModifyComplete()
    End Sub
#End Region

#Region "btn≫ ModifyCancel Click"
    Private Sub btnQuesListCancel_Click(sender As Object, e As EventArgs) Handles btnQuesListCancel.Click
        sbCounselModifyCancel()
    End Sub
#End Region

#Region "btn≫ Msg Click"
    Private Sub btnQuesListSms_Click(sender As Object, e As EventArgs) Handles btnQuesListSms.Click
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvCounselMemberQues, False)
    End Sub
#End Region

#Region "btn≫ Excel Click"
    Private Sub btnQuesListExcel_Click(sender As Object, e As EventArgs) Handles btnQuesListExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvCounselMemberQues, "상담항목현황", My.Settings.CONFIG_EXCEL_CODEPAGE)

        '로그등록
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "상담 항목 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub
#End Region

#End Region

#Region "05. 답변통계"

#Region "btn≫ Refresh / DateValueChanged Click"
    ''' <summary>
    ''' The answer-statistics tab reloads on refresh and on a date change; its member list is filled
    ''' by UpdateList_CounselQues when an answer is picked.
    ''' </summary>
    Private Sub btnQuesRefresh_Click(sender As Object, e As EventArgs) Handles btnQuesRefresh.Click
        update_list()
    End Sub
    Private Sub dtpQuesDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpQuesDate.DateValueChanged
        update_list()
    End Sub
#End Region

#Region "btn≫ Ques Member Popup Click"
    Private Sub btnCounselQuesMemberPopup_Click(sender As Object, e As EventArgs) Handles btnCounselQuesMemberPopup.Click
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub
#End Region

#Region "lv≫ Ques DoubleClick"
    ''' <summary>
    ''' Despite its name, this handler is bound to lvCounselQuesMember, the member list shown for a
    ''' chosen answer.
    ''' </summary>
    Private Sub lvCounselQues_DoubleClick(sender As Object, e As EventArgs) Handles lvCounselQuesMember.DoubleClick
        Select Case VARS.VARS_DOUBLE_COUNSEL
            Case 0
                '상담수정
                sbMemberCounselModify()
            Case 1
                '답변등록
                sbCounselReply()
            Case 2
                '상세등록
                sbCounselDetail()
        End Select
    End Sub
#End Region

#Region "btn≫ Detail Click"
    Private Sub btnQuesDetail_Click(sender As Object, e As EventArgs) Handles btnQuesDetail.Click
        sbCounselDetail()
    End Sub
#End Region

#Region "btn≫ Modify Click"
    Private Sub btnQuesModify_Click(sender As Object, e As EventArgs) Handles btnQuesModify.Click
        sbMemberCounselModify()
    End Sub
#End Region

#Region "btn≫ Remove Click"
    Private Sub btnQuesRemove_Click(sender As Object, e As EventArgs) Handles btnQuesRemove.Click
        ' Checks the selection and reads the first selected row's image code from
        ' lvCounselQuesMember before removal.
        If lvCounselQuesMember.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Dim strImageCode As String = RiverControl.RcCode.fnCtype(lvCounselQuesMember.SelectedItems(0).Tag).fnCode("AttachImage").ToString
        sbMemberCounselRemove(strImageCode)
    End Sub
#End Region

#Region "btn≫ Attach File Click"
    Private Sub btnQuesAttachFile_Click(sender As Object, e As EventArgs) Handles btnQuesAttachFile.Click
        sbAttachFile(lvCounselQuesMember)
    End Sub
#End Region

#Region "btn≫ Msg Click"
    Private Sub btnQuesSms_Click(sender As Object, e As EventArgs) Handles btnQuesSms.Click
        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, lvCounselQuesMember, False)
    End Sub
#End Region

#Region "btn≫ Excel Click"
    Private Sub btnQuesExcel_Click(sender As Object, e As EventArgs) Handles btnQuesExcel.Click
        ' Exports the answer-statistics member list and logs the export with zero keys.
        RiverControl.RcExcel.fnExcelOutput(lvCounselQuesMember, "상담항목통계", My.Settings.CONFIG_EXCEL_CODEPAGE)

        '로그등록
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "상담 항목 통계 엑셀 변환", 0, 0, 0, 0, False)
    End Sub
#End Region

#End Region

#Region "사진첩"
    ''' <summary>
    ''' Called with a gallery item's control name and keys. It stores the keys in the shared fields,
    ''' takes the highlight off the previously selected item, puts it on the new one and remembers
    ''' the new name.
    ''' </summary>
    Private Sub CounselSelected(ByVal CounselName As String, ByVal MemberKey As Integer, ByVal CounselKey As Integer)
        ' 선택된 컨트롤
        intMemberKey = MemberKey
        intCounselKey = CounselKey

        If strSelectedCounsel.Length > 0 Then
            ' Controls.Find with False searches only direct children of pnlGallery, and the first
            ' match is cast to ucCounselItem, so item names must be unique and the previous item
            ' must still be in the panel.
            CType(pnlGallery.Controls.Find(strSelectedCounsel, False)(0), ucCounselItem).fnSetSelectTF(False)
        End If

        ' With an empty CounselName the old item is unhighlighted but strSelectedCounsel keeps its
        ' name, so the next call tries to unhighlight that same item again.
        If CounselName.Length > 0 Then
            CType(pnlGallery.Controls.Find(CounselName, False)(0), ucCounselItem).fnSetSelectTF(True)
            strSelectedCounsel = CounselName
        End If
    End Sub


#Region "dtp≫ Date Value Changed"
    ''' <summary>
    ''' The gallery tab reloads on a date change or the refresh button.
    ''' </summary>
    Private Sub dtpCounselDateGallery_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCounselDateGallery.DateValueChanged
        update_list()
    End Sub
#End Region
#Region "btn≫ Refresh Click"
    Private Sub btnRefreshGallery_Click(sender As Object, e As EventArgs) Handles btnRefreshGallery.Click
        update_list()
    End Sub
#End Region

#Region "btn≫ Member Popup Click"
    Private Sub btnMemberPopupGallery_Click(sender As Object, e As EventArgs) Handles btnMemberPopupGallery.Click
        FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub
#End Region

#Region "btn≫ Gallery Detail Click"

    ''' <summary>
    ''' Detail and modify on the gallery act on the keys that CounselSelected last stored.
    ''' </summary>
    Private Sub btnGalleryDetail_Click(sender As Object, e As EventArgs) Handles btnGalleryDetail.Click
        sbCounselDetail()
    End Sub

#End Region

#Region "btn≫ Modify Click"
    Private Sub btnCounselModifyGallery_Click(sender As Object, e As EventArgs) Handles btnCounselModifyGallery.Click
        sbMemberCounselModify()
    End Sub
#End Region


#Region "btn≫ Photo Click"

    ''' <summary>
    ''' Asks for a folder and saves every gallery item's background image there as a JPEG, then
    ''' reports success and opens the folder.
    ''' </summary>
    Private Sub btnPhotoSaveAll_Click(sender As Object, e As EventArgs) Handles btnPhotoSaveAll.Click
        Try
            Dim fbdPhoto As FolderBrowserDialog = New FolderBrowserDialog()

            If fbdPhoto.ShowDialog = DialogResult.OK Then
                ' The counter starts at 1 and follows the order of pnlGallery.Controls, so file
                ' numbers reflect the panel order and not any record key.
                Dim i As Integer = 1
                For Each ctlControl As Control In pnlGallery.Controls
                    ' Each panel child is cast to ucCounselItem, so the panel is expected to hold
                    ' only those items.
                    Dim ucItem As ucCounselItem = CType(ctlControl, ucCounselItem)

                    ' The name is a three-digit zero-padded index, the photo date formatted with
                    ' "yyyyMMdd" and the member name. For example, item 7 gets a name starting
                    ' "007_" and item 12 "012_", while PadLeft leaves 1000 as "1000". Items with
                    ' the same index, date and name would overwrite each other only if the index
                    ' repeated, which it never does within one run.
                    ucItem.pnlAttachImage.BackgroundImage.Save(fbdPhoto.SelectedPath & String.Format("\{0}_{1}_{2}.jpg", i.ToString.PadLeft(3, "0"c), ucItem.dtpPhotoRegDate.ToString("yyyyMMdd"), ucItem.txtMemberName.Text), System.Drawing.Imaging.ImageFormat.Jpeg)

                    i += 1
                Next

                FUNC_MSGBOX.ShowMsg("사진이 저장되었습니다.", MsgBoxStyle.Information)

                ' Opens the chosen folder through the shell so the saved files are shown right
                ' away.
                Process.Start(fbdPhoto.SelectedPath)
            End If
        Catch ex As Exception
            ' Any failure, such as an item with no background image, ends the loop at that point;
            ' files already written stay in the folder and the error goes to fnErrorReport.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region

#Region "btn≫ Msg Click"
    Private Sub btnGallerySms_Click(sender As Object, e As EventArgs) Handles btnGallerySms.Click
        ' The gallery has no list view to pass, so it checks the member key itself and passes an
        ' empty string in place of the list.
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        FUNC_MEMBER.fnMemberSmsSend(Me.ParentForm, intMemberKey, "", False)
    End Sub
#End Region

#End Region

#Region "회원 목록 전화걸기 탭"

#Region "btn≫ Call Click"
    ''' <summary>
    ''' Each call button follows the same order: require a selected row, refuse when
    ''' VARS_MOBILE_MASK_INFO_TF is above 0, then dial the Mobile1 value of the first selected row.
    ''' </summary>
    Private Sub btnCounselingCall_Click(sender As Object, e As EventArgs) Handles btnCounselingCall.Click
        If lvCounselCounseling.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("상담 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        Else
            ' The numbers are masked when this flag is set, so calling is blocked before any
            ' number is read.
            If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
                FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
                Return
            End If
        End If

        '-- 전화걸기
        sbKtCall(RiverControl.RcCode.fnCtype(lvCounselCounseling.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Rejects an empty number, removes dots, underscores, hyphens and spaces, and raises
    ''' MemberPhoneCall. For example, "02.123 4567" becomes "021234567".
    ''' </summary>
    Private Sub sbKtCall(ByVal strPhoneNumber As String)
        If strPhoneNumber.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("전화번호가 없습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            strPhoneNumber = strPhoneNumber.Replace(".", "")
            strPhoneNumber = strPhoneNumber.Replace("_", "")
            strPhoneNumber = strPhoneNumber.Replace("-", "")
            strPhoneNumber = strPhoneNumber.Replace(" ", "")

            ' The member key sent with the event is the shared intMemberKey from the last
            ' selection, which is not read from the row that supplied the number.
            RaiseEvent MemberPhoneCall(intMemberKey, strPhoneNumber)
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same checks as the in-progress call button, applied to the member list lvCounselMember.
    ''' </summary>
    Private Sub btnCounselCall_Click(sender As Object, e As EventArgs) Handles btnCounselCall.Click
        If lvCounselMember.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("상담 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        Else
            If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
                FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
                Return
            End If
        End If

        '-- 전화걸기
        sbKtCall(RiverControl.RcCode.fnCtype(lvCounselMember.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Scheduled-tab variant; the number comes from the first selected row of lvReserveCounsel.
    ''' </summary>
    Private Sub btnReserveCall_Click(sender As Object, e As EventArgs) Handles btnReserveCall.Click
        If lvReserveCounsel.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("상담 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        Else
            If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
                FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
                Return
            End If
        End If

        '-- 전화걸기
        sbKtCall(RiverControl.RcCode.fnCtype(lvReserveCounsel.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Monthly-tab variant of the same call sequence.
    ''' </summary>
    Private Sub btnMonthlyCall_Click(sender As Object, e As EventArgs) Handles btnMonthlyCall.Click
        If lvCounselMonthly.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("상담 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        Else
            If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
                FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
                Return
            End If
        End If

        '-- 전화걸기
        sbKtCall(RiverControl.RcCode.fnCtype(lvCounselMonthly.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub

    ''' <summary>
    ''' Item-status-tab variant of the same call sequence.
    ''' </summary>
    Private Sub btnQuesListCall_Click(sender As Object, e As EventArgs) Handles btnQuesListCall.Click
        If lvCounselMemberQues.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("상담 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        Else
            If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF > 0 Then
                FUNC_MSGBOX.ShowMsg("마스킹된 번호로 전화를 걸 수 없습니다.", MsgBoxStyle.Exclamation)
                Return
            End If
        End If

        '-- 전화걸기
        sbKtCall(RiverControl.RcCode.fnCtype(lvCounselMemberQues.SelectedItems(0).Tag).fnCode("Mobile1"))
    End Sub
#End Region

#End Region

#Region " 리스트박스 선택[ListView SelectedIndexChanged] "

    ''' <summary>
    ''' fnSelectKey reads each value from the current selection of the list. This list and the
    ''' in-progress list fill all five fields that form printing needs.
    ''' </summary>
    Private Sub lvMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCounselMember.SelectedIndexChanged
        intMemberKey = lvCounselMember.fnSelectKey("MemberKey")
        strMemberName = lvCounselMember.fnSelectKey("MemberName")
        strMemberMobile = lvCounselMember.fnSelectKey("Mobile1")
        strMemberFax = lvCounselMember.fnSelectKey("FaxNum")
        intCounselKey = lvCounselMember.fnSelectKey("CounselKey")
    End Sub

    ''' <summary>
    ''' Fills the same five fields as the member list, so form printing and calls on the in-progress
    ''' tab use this row's data.
    ''' </summary>
    Private Sub lvCounseling_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCounselCounseling.SelectedIndexChanged
        intMemberKey = lvCounselCounseling.fnSelectKey("MemberKey")
        strMemberName = lvCounselCounseling.fnSelectKey("MemberName")
        strMemberMobile = lvCounselCounseling.fnSelectKey("Mobile1")
        strMemberFax = lvCounselCounseling.fnSelectKey("FaxNum")
        intCounselKey = lvCounselCounseling.fnSelectKey("CounselKey")
    End Sub

    ''' <summary>
    ''' Only the member key is set here, so intCounselKey keeps whatever an earlier selection left,
    ''' and counsel actions taken after a scheduled-tab selection act on that older key.
    ''' </summary>
    Private Sub lvReserveCounsel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvReserveCounsel.SelectedIndexChanged
        intMemberKey = lvReserveCounsel.fnSelectKey("MemberKey")
    End Sub

    ''' <summary>
    ''' The monthly list sets both keys but leaves the name, mobile and fax fields unchanged.
    ''' </summary>
    Private Sub lvMonthly_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCounselMonthly.SelectedIndexChanged
        intMemberKey = lvCounselMonthly.fnSelectKey("MemberKey")
        intCounselKey = lvCounselMonthly.fnSelectKey("CounselKey")
    End Sub

    ''' <summary>
    ''' The item-status list sets both keys, as the monthly list does.
    ''' </summary>
    Private Sub lvCounselMemberQues_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCounselMemberQues.SelectedIndexChanged
        intMemberKey = lvCounselMemberQues.fnSelectKey("MemberKey")
        intCounselKey = lvCounselMemberQues.fnSelectKey("CounselKey")
    End Sub

    Private Sub cboCounselQues_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCounselQues.SelectedIndexChanged
        ' Skips the reload while the combo box has no items.
        If cboCounselQues.Items.Count = 0 Then
            Exit Sub
        End If

        ' 상담항목에 대한 답변항목 출력
        UpdateList_CounselAnswer()
    End Sub

    Private Sub lvAnswer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCounselQuesAnswer.SelectedIndexChanged
        ' When the answer selection is cleared, the member list below is left as it was rather
        ' than being reloaded empty.
        If lvCounselQuesAnswer.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        ' 답변을 선택한 경우 해당 상담목록 출력
        UpdateList_CounselQues()
    End Sub

    ''' <summary>
    ''' The answer-statistics member list sets both shared keys so that detail, modify, remove and
    ''' call act on the chosen row.
    ''' </summary>
    Private Sub lvCounselQues_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCounselQuesMember.SelectedIndexChanged
        intMemberKey = lvCounselQuesMember.fnSelectKey("MemberKey")
        intCounselKey = lvCounselQuesMember.fnSelectKey("CounselKey")
    End Sub


#End Region

End Class
