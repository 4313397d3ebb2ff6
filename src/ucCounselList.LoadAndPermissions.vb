' Prepares the counsel list control when it loads. The load handler runs the custom-name, combo
' and permission setup in that order, then raises FORM_LOAD_COMPLETE_TF, then fills the list only
' for smaller member counts. The permission routine selects the saved default tab and then sets
' each action button's Enabled state from global permission and feature flags, one flag per button
' group.
Imports Interop.LGUBASEOPENAPILib
Imports RiverControl
Imports RiverControl.Win32API
Imports WMPLib
Partial Public Class ucCounselList
    Inherits uc00UserControl

    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents btnPhotoSaveAll As RiverControl.RiverButtonTop
    Public WithEvents btnCounselRemoveAll As RiverControl.RiverButtonTop

    ' 회원정보
    ' 범주 : 회원정보
    ' 기능 : 회원정보_FORM_LOAD 입력종료
    Private Sub ucReserveList_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call sbInitCustomName()
        Call sbInitCombo()
        Call sbInitPermit()

        ' The flag is raised before the list refresh, so update_list already runs with
        ' FORM_LOAD_COMPLETE_TF True.
        FORM_LOAD_COMPLETE_TF = True

        ' The list fills automatically only when VARS_MEMBER_COUNT is below 1000: at 999 members
        ' update_list runs, and at 1000 or more it is skipped.
        If VARS.VARS_MEMBER_COUNT < 1000 Then Call update_list()
    End Sub

    Private Sub sbInitPermit()
        ' In the designer the whole routine returns early, so no tab is selected and no button's
        ' Enabled state is changed.
        If DesignMode = True Then Return
        If VARS_ADMIN_TF = True Then
        End If

        ' AndAlso checks the saved name for emptiness before looking it up. SelectTab is reached
        ' only when a page with that key exists; otherwise the tab chosen in the designer stays
        ' selected.
        If My.Settings.DEFAULT_TAB_COUNSEL.Length > 0 AndAlso Me.TabControl1.TabPages.ContainsKey(My.Settings.DEFAULT_TAB_COUNSEL) Then
            Me.TabControl1.SelectTab(My.Settings.DEFAULT_TAB_COUNSEL)
        End If

        ' 공통메뉴
        ' 범주 : 공통메뉴
        ' 기능 : 공통메뉴_[수정],[삭제]버튼 활성화 처리
        If VARS_PERMIT_INFO_ADD_TF = True Then
        End If
        ' Each button is assigned the flag's value directly, so every call sets both the enabled
        ' and the disabled state. Every add and modify-status button on every tab follows
        ' VARS_PERMIT_INFO_ADD_TF.
        Me.btnCounselingModifyProcess.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnCounselingModifyComplete.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnCounselingModifyCancel.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnCounselModifyReceipt.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnCounselModifyProcess.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnCounselModifyComplete.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnCounselModifyCancel.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnReserveCounselAdd.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnMonthlyAdd.Enabled = VARS_PERMIT_INFO_ADD_TF

        Me.btnMonthlyModifyReceipt.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnMonthlyModifyProcess.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnMonthlyModifyComplete.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnMonthlyModifyCancel.Enabled = VARS_PERMIT_INFO_ADD_TF

        Me.btnQuesListReceipt.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnQuesListProcess.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnQuesListComplete.Enabled = VARS_PERMIT_INFO_ADD_TF
        Me.btnQuesListCancel.Enabled = VARS_PERMIT_INFO_ADD_TF

        If VARS_PERMIT_INFO_REMOVE_TF = True Then
        End If
        ' The delete buttons on every tab follow only VARS_PERMIT_INFO_REMOVE_TF.
        Me.btnCounselRemove.Enabled = VARS_PERMIT_INFO_REMOVE_TF
        Me.btnCounselingRemove.Enabled = VARS_PERMIT_INFO_REMOVE_TF
        Me.btnMonthlyRemove.Enabled = VARS_PERMIT_INFO_REMOVE_TF
        Me.btnQuesListRemove.Enabled = VARS_PERMIT_INFO_REMOVE_TF
        Me.btnQuesRemove.Enabled = VARS_PERMIT_INFO_REMOVE_TF

        ' 메세지사용 승인되고 메세지권한이 있는경우만 버튼활성화
        If VARS_USE_MSG_TF = True Then
            If VARS_SMS_TF = True Then
            End If
        End If
        ' Both flags must be True. For example, VARS_USE_MSG_TF True with VARS_SMS_TF False leaves
        ' every SMS button disabled.
        Me.btnCounselSms.Enabled = VARS_USE_MSG_TF And VARS_SMS_TF
        Me.btnCounselingSms.Enabled = VARS_USE_MSG_TF And VARS_SMS_TF
        Me.btnReserveSms.Enabled = VARS_USE_MSG_TF And VARS_SMS_TF
        Me.btnMonthlySms.Enabled = VARS_USE_MSG_TF And VARS_SMS_TF
        Me.btnQuesListSms.Enabled = VARS_USE_MSG_TF And VARS_SMS_TF
        Me.btnQuesSms.Enabled = VARS_USE_MSG_TF And VARS_SMS_TF
        Me.btnGallerySms.Enabled = VARS_USE_MSG_TF And VARS_SMS_TF

        If VARS_EXCEL_TF = True Then
        End If
        ' The export buttons follow only VARS_EXCEL_TF.
        Me.btnCounselExcel.Enabled = VARS_EXCEL_TF
        Me.btnCounselingExcel.Enabled = VARS_EXCEL_TF
        Me.btnReserveExcel.Enabled = VARS_EXCEL_TF
        Me.btnMonthlyExcel.Enabled = VARS_EXCEL_TF
        Me.btnQuesListExcel.Enabled = VARS_EXCEL_TF
        Me.btnQuesExcel.Enabled = VARS_EXCEL_TF
        ' 공통메뉴
        ' 범주 : 공통메뉴
        ' 기능 : 버튼이미지 및 버튼기능 설정
        If VARS_PRINT_TF = True Then
        End If
        If VARS_PRINT_FORM_TF = True Then
        End If

        ' The two form-print buttons follow only VARS_PRINT_FORM_TF.
        Me.btnCounselingFormPrint.Enabled = VARS_PRINT_FORM_TF
        Me.btnCounselFormPrint.Enabled = VARS_PRINT_FORM_TF

        ' CID 프로그램 사용가능상태
        ' ▶0 : CLOSE, ▶1 : OPEN
        If VAR_CID_OPEN = True Then
        End If
        ' The call buttons follow the caller-ID open state.
        Me.btnCounselingCall.Enabled = VAR_CID_OPEN
        Me.btnCounselCall.Enabled = VAR_CID_OPEN
        Me.btnReserveCall.Enabled = VAR_CID_OPEN
        Me.btnMonthlyCall.Enabled = VAR_CID_OPEN
        Me.btnQuesListCall.Enabled = VAR_CID_OPEN



        If VARS_KAKAO_SENDER_KEY.Length > 0 Then
        End If
        If VARS_LOGIN_TEST_MODE_TF = True Then
        End If
    End Sub

End Class
