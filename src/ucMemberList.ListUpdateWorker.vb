Imports System.Windows
Imports System.Windows.Forms

Partial Public Class ucMemberList : Inherits uc00UserControl

    Private blnReloadPending As Boolean = False

    ''' <summary>
    ''' 멤버정보 조회
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub fnCallMemberInfoPopup()
        ' A key of 0 means no member is selected, so no popup opens.
        If intMemberKey > 0 Then FUNC_MEMBER.fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' 활성화된 탭 확인 후 순번에 따라 해당 데이터 리스트 업데이트
    ''' 탭 변경의 경우 변경이벤트
    ''' 검색(새로고침)의 경우 버튼 클릭 이벤트
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub update_list()
        ' Skip the tab-change events raised while the form is still loading.
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub
        ''백그라운드 작업중 다시 클릭할 경우 작업취소
        If BackgroundWorker1.IsBusy Then
            ' A second click while loading requests cancellation and exits, as RunWorkerAsync on
            ' a busy worker would throw. The selected tab is loaded when that run completes.
            blnReloadPending = True
            BackgroundWorker1.CancelAsync()
            Exit Sub
        End If

        ' The album tab loads directly on the UI thread with no progress panel.
        If TabControl1.SelectedTab.Name = tabAlbumList.Name Then

            '회원별 사진앨범 요청시 회원상세정보로 이동*20221005
            If chkPhotoAlbumDiv.Checked = True Then
                UpdateList_AlbumReg()
            Else
                UpdateList_Album()
            End If
            Exit Sub
        End If

        intWork = 0
        intWorkRate = 0
        txtRate.Text = "0"
        pnlProgress.Visible = True : pnlProgress.BringToFront()
        ''탭 변경
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' 새로운 스레드
    ''' 쿼리 및 개체 생성
    ''' 화면과 직접 연관된 개체는 불가
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Try
            ' Tab names not matched here load nothing and the progress panel just closes. The lists
            ' are filled on the UI thread: Mono hangs when a scrolled list is cleared from the worker's.
            Invoke(Sub()
            Select Case TabControl1.SelectedTab.Name
                Case tabMemberListAll.Name : UpdateList_MemberListAll()
                Case tabMemberListTerm.Name : UpdateList_MemberListTerm()
                Case tabMemberListRent.Name : UpdateList_MemberListRent()
                Case tabMemberListModify.Name : UpdateList_MemberAllModify()
                Case tabMemberListAddr.Name : UpdateList_MemberAddr()
                Case tabMemberListTag.Name : UpdateList_MemberListTag()
                Case tabMemberPrivacy.Name : UpdateList_Privacy()

                Case tabCompanyList.Name : UpdateList_Company()
                Case tabMemberMemo.Name : UpdateList_Memo()
                Case tabMemberDoc.Name : UpdateList_File()
                Case tabMemberDelay.Name : UpdateList_Delay()
                Case tabBankList.Name : UpdateList_Bank()
                Case tabLockerList.Name : UpdateList_LockerList()

                Case tabAnniDay.Name : UpdateList_Event()
            End Select
                   End Sub)
        Catch ex As Exception
            ' Errors are reported here instead of reaching RunWorkerCompleted, so the progress
            ' panel is still hidden.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ''작업완료
        pnlProgress.Visible = False

        If blnReloadPending = True Then
            blnReloadPending = False
            update_list()
        End If
    End Sub

    ''' <summary>
    ''' 탭 변경 시 start
    ''' 상세정보창 클리어*
    ''' 데이터 작업 진행
    ''' 활성화된 탭 기준 디폴트값 저장
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Clear the keys of the previous tab's selection so the member popup cannot open a member
        ' picked on another tab.
        intProductKey = 0
        intMemberKey = 0
        intMemberDataKey = 0

        ' The tab choice is saved even when the list is not loaded; at 1000 or more members the
        ' tab opens without reloading.
        My.Settings.DEFAULT_TAB_MEMBERLIST = TabControl1.SelectedTab.Name

        ''* 목록 over  (약 1000여건) = 리스트를 미출력
        If VARS.VARS_MEMBER_COUNT < 1000 Then update_list()
    End Sub

End Class
