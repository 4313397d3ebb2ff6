' Builds a reservation-statistics screen: on load it fills and copies its combo boxes, preselects
' entries, then draws the list for the selected tab. Every refresh, whether from load, a tab
' change or fnCallRefresh, goes through update_list, which starts BackgroundWorker1 or, if it is
' busy, asks it to cancel and sets blnRefreshPending. RunWorkerCompleted hides the progress panel
' and starts one rerun when that flag is set. DoWork hands the whole tab-specific fill back to the
' UI thread, so the worker thread only waits for it.
Imports RiverControl
Imports System.ComponentModel

Partial Public Class ucStatusReserve
    Inherits RenriLia.uc00UserControl

    Public WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents btnReserveUserRefresh As RiverControl.RiverButtonTop
    Public WithEvents Panel9 As System.Windows.Forms.Panel
    Public WithEvents Panel10 As System.Windows.Forms.Panel
    Public WithEvents btnCancelReasonRefresh As RiverControl.RiverButtonTop
    ''' <summary>
    ''' Set when a refresh is requested during a run and consumed in RunWorkerCompleted, so several
    ''' requests during one run collapse into a single rerun.
    ''' </summary>
    Private blnRefreshPending As Boolean = False

    Private Sub ucStatusReserve_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '=====================================================================
        ' ucStatusReserve 화면 Load 시 설정 사항
        '=====================================================================

        'VARSET 커스터 설정
        sbInitCustomName()

        'cbo 통계구분
        cboStatusDiv.Items.Add(New RcCode("일별 예약 현황", 0))
        cboStatusDiv.Items.Add(New RcCode("월별 예약 현황", 1))
        cboStatusDiv.Items.Add(New RcCode("시간별 예약 현황", 2))
        cboStatusDiv.Items.Add(New RcCode("요일별 예약 현황", 3))
        ' Index 0 selects the daily view; the RcCode values 0 to 3 follow the order in which the
        ' items are added.
        cboStatusDiv.SelectedIndex = 0

        'cbo 차트 구분
        cboChartDivDaily.Items.Add(New RcCode("곡선 차트", 0))
        cboChartDivDaily.Items.Add(New RcCode("막대 차트", 1))
        cboChartDivDaily.Items.Add(New RcCode("꺾은선 차트", 2))
        cboChartDivDaily.SelectedIndex = 0

        '공통코드 : 예약 유형
        FUNC_COMBO.fnSetAutoComboReserveType(cboReserveType, "예약 유형")

        '예약 호실
        FUNC_COMBO.fnSetAutoComboReserveRoom(cboReserveRoom, "예약 호실")

        '사용자 자동구성
        FUNC_COMBO.fnSetAutoComboLoginUserName(cboReserveUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", True)

        '======================================
        '취소사유통계 복사
        RcCode.fnSetComboCopy(cboReserveType, cboReserveTypeCancel)
        ' Each copy reads a source combo filled just above, so the fill calls must run before
        ' these copies or the targets receive incomplete lists.
        RcCode.fnSetComboCopy(cboReserveRoom, cboReserveRoomCancel)
        RcCode.fnSetComboCopy(cboReserveUserName, cboReserveUserNameCancel)

        '======================================

        '예약 유형
        FUNC_COMBO.fnSetAutoComboReserveType(cboReserveType1, "")
        ' Combo 1 gets an empty title while combo 2 gets a titled list, and combos 3 to 5 are
        ' copied from combo 2, so they share its item layout.
        FUNC_COMBO.fnSetAutoComboReserveType(cboReserveType2, "예약 유형")
        RcCode.fnSetComboCopy(cboReserveType2, cboReserveType3)
        RcCode.fnSetComboCopy(cboReserveType2, cboReserveType4)
        RcCode.fnSetComboCopy(cboReserveType2, cboReserveType5)

        '예약 호실
        FUNC_COMBO.fnSetAutoComboReserveRoom(cboReserveRoom1, "")
        FUNC_COMBO.fnSetAutoComboReserveRoom(cboReserveRoom2, "예약 호실")
        RcCode.fnSetComboCopy(cboReserveRoom2, cboReserveRoom3)
        RcCode.fnSetComboCopy(cboReserveRoom2, cboReserveRoom4)
        RcCode.fnSetComboCopy(cboReserveRoom2, cboReserveRoom5)

        '사용자
        FUNC_COMBO.fnSetAutoComboLoginUserName(cboReserveUser1, "", False)
        FUNC_COMBO.fnSetAutoComboLoginUserName(cboReserveUser2, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", False)
        RcCode.fnSetComboCopy(cboReserveUser2, cboReserveUser3)
        RcCode.fnSetComboCopy(cboReserveUser2, cboReserveUser4)
        RcCode.fnSetComboCopy(cboReserveUser2, cboReserveUser5)

        '"전체"로 바인딩
        Try
            '예약 유형
            If cboReserveType2.Items.Count > 2 Then
                ' The index to select grows with the combo number, and each is guarded by Count
                ' being greater than that index; for example, a list of 4 items sets combos 2 and
                ' 3 but leaves combos 4 and 5 on their current selection.
                cboReserveType2.SelectedIndex = 2
            End If
            If cboReserveType3.Items.Count > 3 Then
                cboReserveType3.SelectedIndex = 3
            End If
            If cboReserveType4.Items.Count > 4 Then
                cboReserveType4.SelectedIndex = 4
            End If
            If cboReserveType5.Items.Count > 5 Then
                cboReserveType5.SelectedIndex = 5
            End If

        Catch ex As Exception
        End Try
        ' Each group has its own Try, so an exception in one group does not skip the groups after
        ' it; exceptions here are dropped without any report.
        Try
            '예약 호실
            If cboReserveRoom2.Items.Count > 2 Then
                cboReserveRoom2.SelectedIndex = 2
            End If
            If cboReserveRoom3.Items.Count > 3 Then
                cboReserveRoom3.SelectedIndex = 3
            End If
            If cboReserveRoom4.Items.Count > 4 Then
                cboReserveRoom4.SelectedIndex = 4
            End If
            If cboReserveRoom5.Items.Count > 5 Then
                cboReserveRoom5.SelectedIndex = 5
            End If
        Catch ex As Exception
        End Try
        Try
            '사용자
            If cboReserveUser2.Items.Count > 2 Then
                cboReserveUser2.SelectedIndex = 2
            End If
            If cboReserveUser3.Items.Count > 3 Then
                cboReserveUser3.SelectedIndex = 3
            End If
            If cboReserveUser4.Items.Count > 4 Then
                cboReserveUser4.SelectedIndex = 4
            End If
            If cboReserveUser5.Items.Count > 5 Then
                cboReserveUser5.SelectedIndex = 5
            End If
        Catch ex As Exception
        End Try

        '======================================
        '취소사유통계 : 날짜 설정
        dtpCancelReason.fnSetDateThisMonth()

        '======================================
        FORM_LOAD_COMPLETE_TF = True

        '최초 리스트 출력
        update_list()

    End Sub

    Private Sub sbInitCustomName()
        ' The tab title is built from the customizable user-name label, so it follows whatever
        ' VARS_CUSTOMNAME holds at load time.
        tabStatusUser.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 통계"
    End Sub


    '=============================================================================================================================
    Public Sub fnCallRefresh()
        ' This is the public way to refresh the view, and it takes the same path and guards as a
        ' tab change.
        update_list()
    End Sub

    Public Sub fnCallMemberInfoPopup()
    End Sub
    '=============================================================================================================================

    Private Sub update_list()

        ' Calls made before Load sets FORM_LOAD_COMPLETE_TF do nothing, so events raised while
        ' combos are being filled cannot start the worker early.
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        '이미처리중이면 Refresh 한다.
        If BackgroundWorker1.IsBusy Then
            ' This asks the running worker to stop and marks a new run to start once it completes.
            blnRefreshPending = True
            ' DoWork, as written, never checks CancellationPending, so the current fill runs to
            ' its end and the queued rerun starts from RunWorkerCompleted.
            BackgroundWorker1.CancelAsync()
        Else
            ' Counters and the rate text go back to 0 before every new run, so a rerun does not
            ' show the previous run's progress.
            intWork = 0
            intWorkRate = 0
            txtRate.Text = "0"

            '완료표시 Visible
            pnlProgress.Visible = True
            ' BringToFront keeps the panel above the tab content for the length of the run;
            ' RunWorkerCompleted hides it again.
            pnlProgress.BringToFront()

            BackgroundWorker1.RunWorkerAsync()
        End If

    End Sub

    ''' <summary>
    ''' Invoke blocks the worker thread until the delegate finishes on the UI thread, so the fill
    ''' itself runs on the UI thread and the worker only waits.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The lists are filled on the UI thread: Mono does not survive controls filled from the worker's own.
        Invoke(New MethodInvoker(Sub()
        '관리 컴포넌트 출력 
        Try
            ' The dispatch is by tab name. A tab not listed here draws nothing, and a null
            ' SelectedTab raises an error that the Catch below reports.
            Select Case TabControl1.SelectedTab.Name
                Case tabReserveDaily.Name
                    UpdateList_Daily()
                Case tabStatusType.Name
                    UpdateList_ReserveType()
                Case tabStatusRoom.Name
                    UpdateList_ReserveRoom()
                Case tabStatusUser.Name
                    UpdateList_ReserveUser()
                Case tabStatusCancel.Name
                    UpdateList_CancelReason()
            End Select
        Catch ex As Exception
            ' The error is reported under this control's Text and is not rethrown, so the run
            ' still completes normally and RunWorkerCompleted still hides the panel.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
                                 End Sub))
    End Sub


    Private Sub BackgroundWorker1_ProgressChanged(sender As System.Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' Assigning Value throws if the percentage lies outside the bar's Minimum to Maximum
        ' range; the text mirrors the value the bar accepted.
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub


    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        pnlProgress.Visible = False

        ' The worker is no longer busy at this point, so update_list takes its start branch, and
        ' clearing the flag first limits a pending request to one new run.
        If blnRefreshPending Then
            blnRefreshPending = False
            update_list()
        End If

    End Sub


    ''' <summary>
    ''' If a run is active when the tab changes, the queued rerun reads the selected tab at the
    ''' moment it starts, not the one that was current when it was requested.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged

        'show chosen category
        update_list()
    End Sub


End Class
