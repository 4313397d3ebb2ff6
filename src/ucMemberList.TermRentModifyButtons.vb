' Runs the buttons, filters and list events behind the term, rent and modify member lists of
' ucMemberList. Most handlers either pass the selected keys (intMemberKey, intMemberDataKey) to a
' shared helper or dialog, or reload the lists through update_list after a filter or data change.
' Bulk edit and bulk delete of checked members run on BackgroundWorker2 and BackgroundWorker3.
' Their click handlers reset the shared counters intWork, intWorkMax and intWorkRate and show
' pnlProgress before starting the worker. The workers read controls through Invoke and report
' percent progress, and their completion handlers hide the panel and refresh. Bulk tag and
' extension changes instead loop over the checked members on the UI thread, calling one stored
' procedure per member.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports RiverControl
Imports System.Math


Partial Public Class ucMemberList
    Inherits uc00UserControl

    '현재 사용자 정보

    ''' <summary>
    ''' 판매삭제
    ''' </summary>
    Private Sub sbPaymentRemove()
        ' A zero intMemberDataKey means no sale row is selected, so nothing can be removed and the
        ' method stops before any prompt.
        If intMemberDataKey = 0 Then
            ShowMsg("삭제할 판매 내역을 먼저 선택하여 주세요.", vbExclamation)
            Return
        End If
        ' Two separate Yes/No prompts must both be answered Yes. A No at either one returns
        ' without touching data.
        If ShowMsg("판매시 적립된 포인트는 별도로 삭제를 하여야합니다." & vbCrLf & "계속하시겠습니까?", vbQuestion + vbYesNo) = DialogResult.No Then Return
        If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", vbQuestion + vbYesNo) = DialogResult.No Then Return
        ' The key is cleared and the list reloaded only when the removal helper returns True. On
        ' False the selection and list stay as they were.
        If fnMemberPaymentRemove(intMemberKey, intMemberDataKey) Then
            ' Clearing the key keeps a later remove or return from reusing the row that was just
            ' deleted.
            intMemberDataKey = 0 'intMemberDataKey 초기화
            update_list() '목록 업데이트
        End If
    End Sub

    ''' <summary>
    ''' 7일 서비스 입력
    ''' </summary>
    Private Sub btnPaymentAdd7_Click(sender As Object, e As EventArgs) Handles btnPaymentAddTerm.Click
        ' The list is reloaded only when the helper reports True, so a cancelled or failed entry
        ' leaves the current view unchanged.
        If fnMemberPaymentServiceAdd(ParentForm, intMemberKey) = True Then
            update_list() '목록 업데이트
        End If
    End Sub

    ''' <summary>
    ''' 연장 추가
    ''' </summary>
    Private Sub btnTermsDelayAdd_Click(sender As Object, e As EventArgs) Handles btnTermsDelayAdd.Click
        ' Both the member key and the selected sale key go to the helper. The list refreshes only
        ' on a True result.
        If fnMemberPaymentDelayAdd(ParentForm, intMemberKey, intMemberDataKey) = True Then
            update_list() '목록 업데이트
        End If
    End Sub

    ''' <summary>
    ''' 기간제 서비스 사용
    ''' </summary>
    Private Sub btnServiceUse_Click(sender As Object, e As EventArgs) Handles btnServiceUse.Click
        ' The term list must have at least one row. The whole list view is then handed to the
        ' dialog together with intProductKey, and the dialog works on those rows.
        If lvMemberListTerm.Items.Count = 0 Then
            ShowMsg("차감 대상 회원이 없습니다.", vbExclamation)
            Return
        End If
        Try
            ' The dialog is created inside the Try, so a failure while building or showing it is
            ' sent to fnErrorReport instead of escaping the click handler.
            Dim frmMemberServiceUse As New frmMemberServiceUse(lvMemberListTerm, intProductKey)
            ' Only an OK result triggers a reload. Closing the dialog any other way leaves the
            ' list as shown.
            If frmMemberServiceUse.ShowDialog = DialogResult.OK Then
                update_list() '목록 업데이트
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 기간제회원 SMS 발송
    ''' </summary>
    Private Sub btnTermSms_Click(sender As Object, e As EventArgs) Handles btnTermSms.Click
        ' The term list view is passed along with the selected member key, so the helper has the
        ' listed rows as well as the current member.
        fnMemberSmsSend(ParentForm, intMemberKey, lvMemberListTerm, False)
    End Sub

    ''' <summary>
    ''' 기간제회원 리스트 엑셀 변환
    ''' </summary>
    Private Sub btnTermExcel_Click(sender As Object, e As EventArgs) Handles btnTermExcel.Click
        '기간제회원 엑셀 변환
        RcExcel.fnExcelOutput(lvMemberListTerm, "기간제 회원", My.Settings.CONFIG_EXCEL_CODEPAGE)
        '작업 로그
        fnAddWorking(WORK_RUN, "기간제 회원 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    ''' <summary>
    ''' 기간제회원 리스트 인쇄
    ''' </summary>
    Private Sub btnTermPrint_Click(sender As Object, e As EventArgs) Handles btnTermPrint.Click
        ' The print header takes the selected text of the group and user filter combos, plus the
        ' row count with a "명" suffix. For example, 12 rows print as "12명".
        Dim pdfPrint As New RcPrintV2(lvMemberListTerm, "기간제회원", "", cboMemberGroupTerm.fnGetSelectedText, cboUserNameTerm.fnGetSelectedText, lvMemberListTerm.Items.Count & "명", VARS_LOGIN_COMPANY_TITLE, True)
        pdfPrint.sbPrintDocument() '인쇄
    End Sub

    ''' <summary>
    ''' 대상자 검색 설정
    ''' </summary>
    Private Sub chkRegDateTF_CheckedChanged() Handles chkRegDateTF.CheckedChanged
        ' One checkbox enables both the target option set and the registration date picker.
        ' Changing it does not reload the list by itself.
        rsTermDiv.Enabled = chkRegDateTF.Checked
        dtpMemberListTermReg.Enabled = chkRegDateTF.Checked
    End Sub

    ''' <summary>
    ''' 기간제 만료일자 사용 체크시
    ''' </summary>
    Private Sub chkTermDiv_CheckedChanged() Handles chkTermDiv.CheckedChanged
        ' This only enables or disables the expiry date picker. The list is reloaded by the
        ' picker's own change handler.
        dtpMemberListTerm.Enabled = chkTermDiv.Checked
    End Sub

    ''' <summary>
    ''' 대상자 선택 설정 토글
    ''' </summary>
    Private Sub rsTermDiv_CheckedChanged() Handles rsTermDiv.CheckedChanged
        ' Every filter change below triggers a full update_list reload, so the list always
        ' reflects the current control states.
        update_list()
    End Sub

    ''' <summary>
    ''' 등록일 기간 설정
    ''' </summary>
    Private Sub dtpMemberListTermReg_DateValueChanged(sender As Object, e As EventArgs) Handles dtpMemberListTermReg.DateValueChanged
        update_list()
    End Sub

    ''' <summary>
    ''' 만료일 기간 설정
    ''' </summary>
    Private Sub dtpMemberListTerm_DateValueChanged(sender As Object, e As EventArgs) Handles dtpMemberListTerm.DateValueChanged
        update_list()
    End Sub
    ''' <summary>
    ''' 기간제 만료 회원 포함
    ''' </summary>
    Private Sub chkViewExpireTF_CheckedChanged() Handles chkViewExpireTF.CheckedChanged
        update_list()
    End Sub

    ''' <summary>
    ''' 대여중 회원 새로고침
    ''' </summary>
    Private Sub btnRefreshRent_Click(sender As Object, e As EventArgs) Handles btnRefreshRent.Click
        update_list()
    End Sub

    ''' <summary>
    ''' 대여중 회원 검색시
    ''' </summary>
    Private Sub txtMemberSearchRent_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberSearchRent.KeyEnter
        update_list()
    End Sub

    ''' <summary>
    ''' 대여중 회원 검색
    ''' </summary>
    Private Sub btnMemberSearchRent_Click(sender As Object, e As EventArgs) Handles btnMemberSearchRent.Click
        update_list()
    End Sub

    ''' <summary>
    ''' 대여중 회원 정보보기
    ''' </summary>
    Private Sub btnMemberInfoPopupRent_Click(sender As Object, e As EventArgs) Handles btnMemberInfoPopupRent.Click
        fnMemberPopup(ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' 더블클릭으로 회원 상세정보 표시
    ''' </summary>
    Private Sub lvMemberListRent_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListRent.DoubleClick
        ' VARS_DOUBLE_POPUP picks what a double-click does: 1 opens the edit form, 2 opens the
        ' info popup, and any other value does nothing.
        If VARS_DOUBLE_POPUP = 1 Then
            fnMemberModify(ParentForm, intMemberKey)
        ElseIf VARS_DOUBLE_POPUP = 2 Then
            fnMemberPopup(ParentForm, intMemberKey)
        End If
    End Sub

    ''' <summary>
    ''' 판매수정
    ''' </summary>
    Private Sub btnPaymentModifyRent_Click(sender As Object, e As EventArgs) Handles btnPaymentModifyRent.Click
        sbPaymentModify()
    End Sub

    ''' <summary>
    ''' 판매삭제
    ''' </summary>
    Private Sub btnPaymentRemoveRent_Click(sender As Object, e As EventArgs) Handles btnPaymentRemoveRent.Click
        sbPaymentRemove()
    End Sub

    ''' <summary>
    ''' 대여장비 반납
    ''' </summary>
    Private Sub btnPayReturn_Click(sender As Object, e As EventArgs) Handles btnPayReturn.Click
        ' A member must be selected first and then a product. Each check shows its own message and
        ' returns before the dialog opens.
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", vbExclamation)
            Return
        End If
        If intMemberDataKey = 0 Then
            ShowMsg("상품을 먼저 선택하여 주세요.", vbExclamation)
            Return
        End If

        Try
            Dim frmMemberPaymentReturn As New frmMemberPaymentReturn(intMemberKey, intMemberDataKey)
            ' The dialog result is not checked. The list is reloaded after the return dialog
            ' closes, however it was closed.
            frmMemberPaymentReturn.ShowDialog()

            update_list()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 대여중회원 SMS 발송
    ''' </summary>
    Private Sub btnRentSms_Click(sender As Object, e As EventArgs) Handles btnRentSms.Click
        fnMemberSmsSend(ParentForm, intMemberKey, lvMemberListRent, False)
    End Sub

    ''' <summary>
    ''' 대여중회원 리스트 엑셀 변환
    ''' </summary>
    Private Sub btnRentExcel_Click(sender As Object, e As EventArgs) Handles btnRentExcel.Click
        '대여중 회원 엑셀 변환
        RcExcel.fnExcelOutput(lvMemberListRent, "대여중 회원", My.Settings.CONFIG_EXCEL_CODEPAGE)
        '작업 로그
        fnAddWorking(WORK_RUN, "대여중 회원 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    ''' <summary>
    ''' 대여중회원 리스트 인쇄
    ''' </summary>
    Private Sub btnRentPrint_Click(sender As Object, e As EventArgs) Handles btnRentPrint.Click
        ' Same header layout as the term print, but built from the rent list and the rent filter
        ' combos.
        Dim pdfPrint As New RcPrintV2(lvMemberListRent, "대여중회원", "", cboMemberGroupRent.fnGetSelectedText, cboUserNameRent.fnGetSelectedText, lvMemberListRent.Items.Count & "명", VARS_LOGIN_COMPANY_TITLE, True)
        pdfPrint.sbPrintDocument() '인쇄
    End Sub

    ''' <summary>
    ''' 대여중회원 검색테이블 구분 변환시
    ''' </summary>
    Private Sub rsRentDiv_CheckedChanged() Handles rsRentDiv.CheckedChanged
        ' Changing the search table option, the date or the include-renting checkbox reloads the
        ' rent list straight away.
        update_list() '리스트 업데이트
    End Sub

    ''' <summary>
    ''' 대여중회원 검색 기간 변환시
    ''' </summary>
    Private Sub dtpMemberListRent_DateValueChanged(sender As Object, e As EventArgs) Handles dtpMemberListRent.DateValueChanged
        update_list() '리스트 업데이트
    End Sub

    ''' <summary>
    ''' 대여중 회원 포함 여부 변환시
    ''' </summary>
    Private Sub chkViewRentTF_CheckedChanged() Handles chkViewRentTF.CheckedChanged
        update_list() '리스트 업데이트
    End Sub

    ''' <summary>
    ''' 리스트 업데이트
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnModifyRefresh.Click
        update_list()
    End Sub

    ''' <summary>
    ''' 검색어 입력시 엔터입력시 리스트 업데이트
    ''' </summary>
    Private Sub txtMemberSearch_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberSearchModify.KeyEnter
        update_list()
    End Sub

    ''' <summary>
    ''' 검색 버튼 클릭시
    ''' </summary>
    Private Sub btnMemberSearch_Click(sender As Object, e As EventArgs) Handles btnMemberSearchModify.Click
        update_list()
    End Sub

    ''' <summary>
    ''' 회원정보 수정
    ''' </summary>
    Private Sub btnMemberModify_Click(sender As Object, e As EventArgs) Handles btnModifyMemberModify.Click
        fnMemberModify(ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' 회원정보 팝업
    ''' </summary>
    Private Sub btnMemberInfoPopup_Click(sender As Object, e As EventArgs) Handles btnModifyMemberInfoPopup.Click
        fnMemberPopup(ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' 더블클릭으로 회원 상세정보 표시
    ''' </summary>
    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListModify.DoubleClick
        ' Same VARS_DOUBLE_POPUP dispatch as the rent list: 1 opens the edit form, 2 opens the
        ' popup, and other values are ignored.
        If VARS_DOUBLE_POPUP = 1 Then
            fnMemberModify(ParentForm, intMemberKey)
        ElseIf VARS_DOUBLE_POPUP = 2 Then
            fnMemberPopup(ParentForm, intMemberKey)
        End If
    End Sub

    ''' <summary>
    ''' 회원정보 일괄 수정
    ''' </summary>
    Private Sub btnMemberModifyAll_Click(sender As Object, e As EventArgs) Handles btnModifyMemberModifyAll.Click
        '체크 인원체크
        If Me.lvMemberListModify.CheckedItems.Count < 2 Then
            ' Bulk edit needs at least two checked members. A single member goes through the
            ' normal edit form instead.
            ShowMsg("일괄 수정 대상 회원을 최소 2명 이상 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", vbExclamation)
            Return
        End If
        Try
            Dim frmMemberModifyAll As New frmMemberModifyAll
            ' Only an OK result starts the work. The dialog object itself is later passed to the
            ' worker so it can read the chosen fields and checkboxes.
            If frmMemberModifyAll.ShowDialog = DialogResult.OK Then
                ' These counters are shared with BackgroundWorker2_DoWork. They must be reset
                ' before RunWorkerAsync, or progress would continue from the previous run.
                intWork = 0 '실행해야할 작업 초기화
                ' intWorkMax is the checked count at start time and is the denominator for the
                ' percentage computed in the worker.
                intWorkMax = lvMemberListModify.CheckedItems.Count '실행해야할 작업 횟수 설정
                intWorkRate = 0 '작업비율
                txtRate.Text = "0"
                pnlProgress.Visible = True  '진행율 패널 보이기
                pnlProgress.BringToFront() '진행율 패널 앞으로
                ' The dialog goes in as e.Argument. Control returns at once, and the worker
                ' continues on a background thread.
                BackgroundWorker2.RunWorkerAsync(frmMemberModifyAll) '백그라운드 워커 실행
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 일괄 수정 실행
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Try
            ' The argument is the frmMemberModifyAll instance passed by the click handler.
            Dim main_od As frmMemberModifyAll = e.Argument
            ' DoWork runs off the UI thread, so the checked items are copied into an array through
            ' Me.Invoke. The loop then works on that snapshot, not on the live CheckedItems
            ' collection.
            For Each item As ListViewItem In CType(Me.Invoke(New Func(Of ListViewItem())(Function() lvMemberListModify.CheckedItems.Cast(Of ListViewItem)().ToArray())), ListViewItem())
                ' Building the parameters reads the dialog's controls and item.Tag, so it is also
                ' done through Invoke. Each field value is paired with its TF checkbox flag, so
                ' the procedure receives both which fields to change and their new values.
                Dim prm As SqlParameter() = CType(Me.Invoke(New Func(Of SqlParameter())(Function() New SqlParameter() {
                           New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), '수정자
                           New SqlParameter("@MemberKey", CInt(RcCode.fnCtype(item.Tag).fnCodeRow("MemberKey"))), '회원고유키
                           New SqlParameter("@MemberGroupTF", main_od.chkMemberGroupTF.Checked), '회원그룹 수정여부
                           New SqlParameter("@MemberGroupKey", CInt(RcCode.fnGetComboValue(main_od.cboMemberGroup))), '회원그룹
                           New SqlParameter("@UserNameTF", main_od.chkUserNameTF.Checked), '담당자 수정여부
                           New SqlParameter("@UserName", main_od.cboUserName.Text), '담당자
                           New SqlParameter("@GenderTF", main_od.chkGenderTF.Checked), '성별수정여부
                           New SqlParameter("@Gender", CInt(main_od.rsGender.fnGetValue)), '성별
                           New SqlParameter("@AgeRangeTF", main_od.chkAgeRangeTF.Checked), '연령대수정여부
                           New SqlParameter("@AgeRange", CInt(RcCode.fnGetComboValue(main_od.cboAgeRange))), '연령대
                           New SqlParameter("@CallNameTF", main_od.chkCallNameTF.Checked), '호칭여부
                           New SqlParameter("@CallName", main_od.txtCallName.Text), '호칭
                           New SqlParameter("@NickNameTF", main_od.chkNickNameTF.Checked), '닉네임여부
                           New SqlParameter("@NickName", main_od.txtNickName.Text), '닉네임
                           New SqlParameter("@TelMemoTF", main_od.chkTelMemoTF.Checked), '전화번호메모여부
                           New SqlParameter("@TelMemo", main_od.txtTelMemo.Text), '전화번호메모
                           New SqlParameter("@CompanyTitleTF", main_od.chkCompanyTitleTF.Checked), '회사명여부
                           New SqlParameter("@CompanyTitle", main_od.txtCompanyTitle.Text), '회사명
                           New SqlParameter("@JobPartTF", main_od.chkJobPartTF.Checked), '부서명여부
                           New SqlParameter("@JobPart", main_od.txtJobPart.Text), '부서명
                           New SqlParameter("@RegDateTF", main_od.chkRegDateTF.Checked), '등록일여부
                           New SqlParameter("@RegDate", main_od.dtpRegDate.Value), '등록일
                           New SqlParameter("@EndTF", main_od.chkEndTF.Checked), '종료여부
                           New SqlParameter("@End", main_od.rsEndTF.Checked), '종료여부
                           New SqlParameter("@EndDateTF", main_od.chkEndDate.Checked), '종료일자여부
                           New SqlParameter("@EndDate", main_od.dtpEndDate.Value), '종료일자
                           New SqlParameter("@EtcInfo1TF", main_od.chkEtcInfo1TF.Checked), '기타정보1여부
                           New SqlParameter("@EtcInfo1", main_od.txtEtcInfo1.Text), '기타정보1
                           New SqlParameter("@EtcInfo2TF", main_od.chkEtcInfo2TF.Checked), '기타정보2여부
                           New SqlParameter("@EtcInfo2", main_od.txtEtcInfo2.Text), '기타정보2
                           New SqlParameter("@RegReasonTF", main_od.chkRegReasonTF.Checked), '등록사유여부
                           New SqlParameter("@RegReasonKey", CInt(RcCode.fnGetComboValue(main_od.cboRegReason))), '등록사유
                           New SqlParameter("@AdverChannelTF", main_od.chkAdverChannelTF.Checked), '유입경로여부
                           New SqlParameter("@AdverChannelKey", CInt(RcCode.fnGetComboValue(main_od.cboAdverChannel))) '유입경로
                           })), SqlParameter())
                ' One stored procedure call is made per checked member, all with the same dialog
                ' values and only @MemberKey differing.
                fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_UPDATE_ALL", prm)

                intWork += 1 '작업횟수 +1
                ' The percentage is the count done over the count planned. For example, after the
                ' 3rd of 8 members it is 3 / 8 * 100 = 37.5.
                intWorkRate = (intWork / intWorkMax) * 100 '작업률 %로 환산
                If intWorkRate > ProgressBar1.Maximum Then '혹시나 해서 막아둔다. 오류 일어나면 진행율대화상자 바로 사라짐
                    intWorkRate = ProgressBar1.Maximum
                End If
                ' ReportProgress hands the value to BackgroundWorker2_ProgressChanged, which
                ' updates the bar and text on the UI thread.
                BackgroundWorker2.ReportProgress(intWorkRate) '진행율 변경
            Next
            '작업 로그
            fnAddWorking(WORK_RUN,
                             "회원 정보 일괄 수정(" & intWork & "명 / " & main_od.strModifier & ")", 0, 0, 0, 0, False)
        Catch ex As Exception
            ' An exception ends the loop early. Members already updated stay updated, and the
            ' completion handler still runs.
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 일괄 수정 백그라운드 워커
    ''' </summary>
    Private Sub BackgroundWorker2_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker2.ProgressChanged
        ' This runs on the UI thread, so it can set the bar and the rate text directly.
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub

    ''' <summary>
    ''' 일괄 수정 백그라운드 완료시
    ''' </summary>
    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        ' DoWork catches its own errors, so this runs after both full and interrupted runs. The
        ' panel is hidden and the list reloaded either way.
        pnlProgress.Visible = False '진행율 패널 감추기
        update_list() '리스트 업데이트
    End Sub

    ''' <summary>
    ''' 회원 일괄 삭제
    ''' </summary>
    Private Sub btnMemberRemoveAll_Click(sender As Object, e As EventArgs) Handles btnModifyMemberRemoveAll.Click
        '체크 인원체크
        If Me.lvMemberListModify.CheckedItems.Count < 2 Then
            ' Bulk delete needs at least two checked members, and then a password confirmation.
            ShowMsg("일괄 삭제 대상 회원을 최소 2명이상 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", vbExclamation)
            Return
        End If

        '비밀번호 체크
        Dim frmUserPwdConfirm As New frmUserPwdConfirm
        ' Only Cancel aborts here. Any other dialog result goes on to the delete options dialog.
        If frmUserPwdConfirm.ShowDialog = DialogResult.Cancel Then Return

        Dim strOption As String = ""
        Dim frmMemberRemoveAll As New frmMemberRemoveAll
        If frmMemberRemoveAll.ShowDialog = DialogResult.OK Then
            '파라메타 변환:
            '결제삭제옵션:예약삭제옵션:상담삭제옵션
            strOption = IIf(frmMemberRemoveAll.chkPayRemoveTF.Checked, "1", "0") & ":" & IIf(frmMemberRemoveAll.chkReserveRemoveTF.Checked, "1", "0") & ":" & IIf(frmMemberRemoveAll.chkCounselRemoveTF.Checked, "1", "0")

            ' The same shared counters as bulk edit are reset before the delete worker starts.
            ' intWorkMax again counts the checked rows of lvMemberListModify.
            intWork = 0 '실행해야할 작업 초기화
            intWorkMax = lvMemberListModify.CheckedItems.Count '실행해야할 작업 횟수 설정
            intWorkRate = 0 '작업비율
            txtRate.Text = "0"
            pnlProgress.Visible = True  '진행율 패널 보이기
            pnlProgress.BringToFront() '진행율 패널 앞으로
            ' The argument is "A" plus the three option flags. For example, payment and counsel
            ' removal checked with reservation unchecked gives "A:1:0:1".
            BackgroundWorker3.RunWorkerAsync("A:" & strOption) '백그라운드 워커 실행

        End If
    End Sub

    ''' <summary>
    ''' 회원 일괄 삭제 백그라운드 워커
    ''' 실행 파라메타 형식:
    ''' [리스트]:결제옵션:예약옵션:상담옵션
    ''' 리스트: A => 회원목록
    ''' 리스트: B => 개인정보목록
    ''' </summary>
    Private Sub BackgroundWorker3_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker3.DoWork
        Try
            Dim strMsg As String = e.Argument.ToString
            ' The argument is split on ":" and fields 1 to 3 are converted to Boolean, so "1"
            ' becomes True and "0" becomes False.
            Dim blPayRemoveTF As Boolean = strMsg.Split(":")(1)
            Dim blReserveRemoveTF As Boolean = strMsg.Split(":")(2)
            Dim blCounselRemoveTF As Boolean = strMsg.Split(":")(3)
            Dim lv As RiverLsitView
            ' Only "A" selects the modify list. Any other first field selects lvMemberListPrivacy.
            If strMsg.Split(":")(0).Equals("A") Then
                lv = lvMemberListModify
            Else
                lv = lvMemberListPrivacy
            End If

            ' The checked rows are copied through Invoke for the same cross-thread reason as in
            ' bulk edit.
            For Each item As ListViewItem In CType(Me.Invoke(New Func(Of ListViewItem())(Function() lv.CheckedItems.Cast(Of ListViewItem)().ToArray())), ListViewItem())
                '테스트 계정 제외
                If VARS_LOGIN_TEST_MODE_TF = True And CInt(RcCode.fnCtype(item.Tag).fnCodeRow("MemberKey")) = 1 Then Continue For
                ' The counter and progress advance only when fnMemberRemove returns True. Skipped
                ' test rows and failed removals therefore leave intWork below intWorkMax, so the
                ' bar can end under 100 and the logged count is the number actually removed.
                If fnMemberRemove(
                                    CInt(RcCode.fnCtype(item.Tag).fnCodeRow("MemberKey")),
                                    CStr(RcCode.fnCtype(item.Tag).fnCodeRow("MemberName")), '회원명
                                    blPayRemoveTF,
                                    blReserveRemoveTF,
                                    blCounselRemoveTF,
                                    False) Then
                    intWork += 1 '작업횟수 +1
                    intWorkRate = (intWork / intWorkMax) * 100 '작업률 %로 환산
                    If intWorkRate > ProgressBar1.Maximum Then '혹시나 해서 막아둔다. 오류 일어나면 진행율대화상자 바로 사라짐
                        intWorkRate = ProgressBar1.Maximum
                    End If
                    BackgroundWorker3.ReportProgress(intWorkRate) '진행율 변경
                End If
            Next
            '작업 로그
            fnAddWorking(WORK_DELETE,
                             "회원 정보 일괄 삭제(" & intWork & "명)", 0, 0, 0, 0, False)
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 일괄 삭제 백그라운드 워커
    ''' </summary>
    Private Sub BackgroundWorker3_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker3.ProgressChanged
        ' Updates the shared ProgressBar1 and txtRate exactly as the bulk edit handler does.
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub

    ''' <summary>
    ''' 일괄 삭제 백그라운드 완료시
    ''' </summary>
    Private Sub BackgroundWorker3_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker3.RunWorkerCompleted
        ' The existing reset of intMemberKey below must come before update_list, since the
        ' selected member may no longer exist.
        pnlProgress.Visible = False '진행율 패널 감추기
        intMemberKey = 0 '이 부분은 꼭 있어야함. 초기화 하지 않을 경우, 하단의 lvMemberList_SelectedIndexChanged에서 오류가 발생함.
        update_list() '리스트 업데이트
    End Sub

    ''' <summary>
    ''' 회원 태그 일괄 수정
    ''' </summary>
    Private Sub btnModifyTagModifyAll_Click(sender As Object, e As EventArgs) Handles btnModifyTagModifyAll.Click
        '체크 인원체크
        If Me.lvMemberListModify.CheckedItems.Count < 2 Then
            ShowMsg("일괄 수정 대상 회원을 최소 2명이상 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", vbExclamation)
            Return
        End If
        Try
            Dim frmMemberTagModifyAll As New frmMemberTagModifyAll
            If frmMemberTagModifyAll.ShowDialog = DialogResult.OK Then
                Try
                    ' This runs synchronously on the UI thread with no progress panel. Each
                    ' checked member is paired with each checked tag, so 5 members and 2 tags make
                    ' 10 procedure calls.
                    For Each item As ListViewItem In Me.lvMemberListModify.CheckedItems '모든 체크 항목 대상으로 실행
                        For Each ap As ListViewItem In frmMemberTagModifyAll.lvTag.CheckedItems '체크된 태그만
                            ' An strTagModifyType of "ADD" inserts the tag. Any other value
                            ' deletes it.
                            If frmMemberTagModifyAll.strTagModifyType = "ADD" Then
                                '태그 입력
                                fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_TAG_INSERT", {
                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), '수정자
                               New SqlParameter("@MemberKey", CInt(RcCode.fnCtype(item.Tag).fnCodeRow("MemberKey"))), '회원고유키
                               New SqlParameter("@TagKey", CInt(RcCode.fnCtype(ap.Tag).fnCode("TagKey"))) '태그키
                               })
                            Else
                                '태그 삭제
                                fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_TAG_DELETE", {
                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), '수정자
                               New SqlParameter("@MemberKey", CInt(RcCode.fnCtype(item.Tag).fnCodeRow("MemberKey"))), '회원고유키
                               New SqlParameter("@TagKey", CInt(RcCode.fnCtype(ap.Tag).fnCode("TagKey"))) '태그키
                               })
                            End If
                        Next
                    Next
                Catch ex As Exception
                    ' An error stops the remaining calls, but execution continues after this inner
                    ' Catch, so the log entry and the list reload below still happen.
                    fnErrorReport(Me.Text, ex)
                End Try
                '작업 로그
                fnAddWorking(WORK_RUN, "회원 태그 일괄 수정", 0, 0, 0, 0, False)
                update_list() '리스트 업데이트
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    ''' <summary>
    ''' 판매 일괄 추가
    ''' </summary>
    Private Sub btnPaymentAddAll_Click(sender As Object, e As EventArgs) Handles btnPaymentAddAll.Click
        '체크 인원체크
        If Me.lvMemberListModify.CheckedItems.Count < 2 Then
            ' The checked list view is handed to the payment dialog, which does its own work. No
            ' reload follows it here.
            ShowMsg("일괄 판매 대상 회원을 최소 2명이상 체크하여 주세요.", vbExclamation)
            Return
        End If
        Try
            Dim frmMemberPaymentAddAll As New frmMemberPaymentAddAll(lvMemberListModify)
            frmMemberPaymentAddAll.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    ''' <summary>
    ''' 연장 일괄 추가
    ''' </summary>
    Private Sub btnDelayAddAll_Click(sender As Object, e As EventArgs) Handles btnDelayAddAll.Click
        '체크 인원체크
        If Me.lvMemberListModify.CheckedItems.Count < 2 Then
            ShowMsg("일괄 연장 대상 회원을 최소 2명이상 체크하여 주세요.", vbExclamation)
            Return
        End If
        Try
            Dim frmMemberDelayAddAll As New frmMemberDelayAddAll
            If frmMemberDelayAddAll.ShowDialog = DialogResult.OK Then
                Try
                    ' One call is made per checked member, all with the same delay name, day count
                    ' and memo from the dialog.
                    For Each item As ListViewItem In Me.lvMemberListModify.CheckedItems
                        'SP 실행(연장 입력) :
                        fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_PAYMENT_DELAY_INSERT_ALL", {
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), '입력자고유키
                                                New SqlParameter("@MemberKey", CInt(RcCode.fnCtype(item.Tag).fnCodeRow("MemberKey"))), '회원고유키
                                                New SqlParameter("@DelayName", frmMemberDelayAddAll.txtDelayName.Text), '연장명
                                                New SqlParameter("@DelayDays", frmMemberDelayAddAll.nudDelayDays.Value), '추가일수
                                                New SqlParameter("@EtcMemo", frmMemberDelayAddAll.txtEtcMemo.Text) '비고
                                                })
                    Next
                Catch ex As Exception
                    ' On an error, the list is reloaded and the method returns. That skips the
                    ' work log and the completion message, while members processed before the
                    ' failure keep their extension.
                    fnErrorReport(Me.Text, ex)
                    update_list() '리스트 업데이트
                    Return
                End Try
                '작업 로그
                fnAddWorking(WORK_RUN, "회원 일괄 연장", 0, 0, 0, 0, False)
                ' The completion message and log are reached only when every checked member was
                ' processed without an exception.
                ShowMsg("회원 일괄 연장이 완료되었습니다.", vbInformation)
                update_list() '리스트 업데이트
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class
