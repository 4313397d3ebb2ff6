' Applies feature switches and user permissions to the member list control once, hiding or
' disposing tab pages, collapsing grid columns and toggling buttons. Feature flags in VARS_MENUUSE
' decide what exists or shows (tab pages, column widths, Visible). The VARS_PERMIT_* flags decide
' what is usable (Enabled), so a button can be visible yet disabled. Several features need both a
' global use flag and a menu flag before their controls appear. The separator labels are set last,
' from the Visible state left by the earlier blocks, so those checks must stay after every Visible
' assignment.
Imports System.Windows.Forms

Imports RiverControl
Imports RiverSchedule

Partial Public Class ucMemberList
    Inherits uc00UserControl

    ''' <summary>
    ''' Declared WithEvents so handlers in the class can attach through Handles clauses; each one's
    ''' Enabled state is set from a flag in the method below.
    ''' </summary>
    Public WithEvents btnFilePrint As RiverControl.RiverButtonTop
    Public WithEvents btnFileSms As RiverControl.RiverButtonTop
    Public WithEvents btnFileExcel As RiverControl.RiverButtonTop
    Public WithEvents btnTagSet As RiverControl.RiverButtonTop
    Public WithEvents btnModifyTagModifyAll As RiverControl.RiverButtonTop

    ''' <summary>
    ''' Skips all work in the designer, so neither settings nor feature flags are applied while the
    ''' control is being laid out.
    ''' </summary>
    Private Sub sbInitPermit()
        If Me.DesignMode Then Exit Sub

        Dim iSetIndex As Integer

        '-- Set Index
        ''''''''''''''''''''''''''''''''''''''''''''
        If My.Settings.DEFAULT_TAB_MEMBERLIST.Length > 0 Then
            ' Scans page indexes for the page whose Name equals the saved setting. FirstOrDefault
            ' over Integers yields 0 when nothing matches: with pages named A, B and C, a setting
            ' of C gives 2 and an unknown name gives 0, the first page.
            iSetIndex = (From x In Enumerable.Range(0, TabControl1.TabPages.Count)
            Where TabControl1.TabPages(x).Name.Equals(My.Settings.DEFAULT_TAB_MEMBERLIST)
            ).FirstOrDefault

            ' This index is resolved against the full page list, before any pages are disposed
            ' further down.
            Me.TabControl1.SelectedIndex = iSetIndex
        End If


        '-- 업체
        ''''''''''''''''''''''''''''''''''''''''''''
        If (Not VARS_MENUUSE.VARS_USE_COMPANY_TF) Then tabCompanyList.Dispose()

        '-- 앨범
        ''''''''''''''''''''''''''''''''''''''''''''
        If (Not VARS_MENUUSE.VARS_USE_PHOTO_TF) Then tabAlbumList.Dispose()

        '-- 사물함
        ''''''''''''''''''''''''''''''''''''''''''''
        If (Not VARS_MENUUSE.VARS_USE_LOCKER_TF) Then tabLockerList.Dispose()


        '-- 결제
        ''''''''''''''''''''''''''''''''''''''''''''
        Dim bPayment As Boolean = VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF

        ' Payment controls exist only when both the global use flag and the member-menu flag are
        ' on. Otherwise every payment column is collapsed, the payment buttons are hidden, and the
        ' term, rent and delay tabs are disposed, which removes them from the TabControl.
        If (VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF = False) Or (VARS_MENUUSE.VARS_USE_PAYMENT_TF = False) Then

            ' Columns stay in the list at zero width instead of being removed, so their positions
            ' do not change.
            chLastPayment.Width = 0
            chLastPayPrice.Width = 0
            chLastPayDate.Width = 0
            chLastPayType.Width = 0

            chLastPayRemain.Width = 0
            chProductPriceTerm.Width = 0
            chProductPriceRent.Width = 0
            chPayPriceTerm.Width = 0

            btnPaymentAdd.Visible = False
            btnPaymentAddService.Visible = False
            btnPaymentAddTerm.Visible = False

            tabMemberListTerm.Dispose()
            tabMemberListRent.Dispose()
            tabMemberDelay.Dispose()
        Else
            '-- 대여 사용 TF
            If (VARS.VARS_PAYMENT_RENT_COUNT = 0) Then
                ' With payment on, the rent tab still needs at least one rent product; a count of
                ' 0 disposes it.
                tabMemberListRent.Dispose()
            End If

            '-- 대여 및 서비스 사용 TF
            If (VARS.VARS_PAYMENT_SERVICE_COUNT > 0) Then
                ' This branch is reached only when both payment flags are true, so bPayment is
                ' True here. Its string form "True" is converted back to Boolean by the implicit
                ' conversion this assignment relies on.
                btnPaymentAddService.Visible = bPayment.ToString
            Else
                btnPaymentAddService.Visible = False
                ' Without service products, the term and delay tabs are disposed as well; the rent
                ' tab depends only on the rent count above.
                tabMemberListTerm.Dispose()
                tabMemberDelay.Dispose()
            End If
        End If

        '-- 메모 사용 TF
        ''''''''''''''''''''''''''''''''''''''''''''
        If (VARS_MENUUSE.VARS_USE_MEMO_TF = False) Then tabMemberMemo.Dispose()

        '-- 예약 사용 TF
        ''''''''''''''''''''''''''''''''''''''''''''
        Dim bReserve As Boolean = VARS_MENUUSE.VARS_USE_RESERVE_TF And VARS_MENUUSE.VARS_MENU_RESERVE_TF
        ' Reserve and counsel buttons appear only when both the use flag and the menu flag are
        ' set. The Boolean goes through ToString and back the same way as the payment button.
        btnReserveAdd.Visible = bReserve.ToString

        '-- 상담 사용 TF
        ''''''''''''''''''''''''''''''''''''''''''''
        Dim bCounsel As Boolean = VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF
        btnCounselAdd.Visible = bCounsel.ToString

        ' One combined attendance flag drives both attendance columns and the attendance button.
        Dim bAttend As Boolean = VARS_MENUUSE.VARS_USE_ATTEND_TF And VARS_MENUUSE.VARS_MENU_ATTEND_TF

        '-- 출결
        ''''''''''''''''''''''''''''''''''''''''''''
        chAttendToday.Width = IIf(bAttend.ToString, 60, 0)
        ' IIf takes the string "True" or "False" as its condition, giving width 60 when attendance
        ' is on and 0 otherwise. Its Object result is converted to the Integer width.
        chAttendLast.Width = IIf(bAttend.ToString, 60, 0)
        btnMemberAttend.Visible = bAttend.ToString

        '-- 포인트
        ''''''''''''''''''''''''''''''''''''''''''''
        Dim bPoint As Boolean = VARS_MENUUSE.VARS_USE_POINT_TF And VARS_MENUUSE.VARS_MENU_POINT_TF

        ' Point columns use width 80 instead of 60 but follow the same on/off rule.
        chMemberPointAll.Width = IIf(bPoint.ToString, 80, 0)
        chMemberPointModify.Width = IIf(bPoint.ToString, 80, 0)

        ' The point and point-reset buttons are shown together. Each is enabled separately by the
        ' info-add permission below.
        btnMemberPoint.Visible = bPoint.ToString
        btnMemberPointInit.Visible = bPoint.ToString

        '-- 문서
        ''''''''''''''''''''''''''''''''''''''''''''
        If (VARS_MENUUSE.VARS_USE_FILE_TF = False) Then tabMemberDoc.Dispose()

        '-- 태그
        ''''''''''''''''''''''''''''''''''''''''''''
        If (VARS_MENUUSE.VARS_USE_TAG_TF = False) Then
            ' With tags off, the tag button is hidden along with the tag tab, which also feeds the
            ' separator check for the add-info group below.
            btnTagSet.Visible = False
            tabMemberListTag.Dispose()
        End If


        '-- 회원 추가
        Dim bMemberAdd As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF

        ' From here on, Enabled is driven by permissions. Visible values set above are left alone,
        ' so a hidden button stays hidden whatever its permission.
        btnMemberAddAll.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF '- 회원추가

        btnModifyMemberModifyAll.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF '- 수정 > 회원수정

        ' Tag modification falls under the member-add permission, not the info-add one.
        btnModifyTagModifyAll.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF '- 수정 > 태그수정

        '-- 회원 삭제
        Dim bMemberRemove As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF

        ' The member-remove permission covers removal buttons across several tabs at once.
        btnMemberRemoveAll.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF
        btnAddrMemberRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF
        btnMemberRemoveTag.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF

        btnModifyMemberRemoveAll.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF '- 수정 > 회원삭제

        btnPrivacyMemberRemoveAll.Enabled = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF

        '-- 정보 추가
        Dim bInfoAdd As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

        ' The info-add permission enables every add-style action here, delay and refund included.
        btnPaymentAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnReserveAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnCounselAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnMemberAttend.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnMemberPoint.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnTagSet.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

        btnPaymentAddTerm.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnTermsDelayAdd.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF '- 연기
        btnPayReturn.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF '- 환불

        btnDelayAddAll.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnMemberPointInit.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnTagSetTeg.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

        '-- 정보 삭제
        Dim bInfoRemove As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

        ' Removing payment, memo, file and delay records needs the separate info-remove
        ' permission.
        btnPaymentRemoveTerm.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
        btnPaymentRemoveRent.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
        btnMemoRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
        btnFileRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
        btnDelayRemove.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF


        Dim bMsg_Use As Boolean = VARS_MENUUSE.VARS_USE_MSG_TF
        Dim bMsg_Tf As Boolean = VARS_MENUUSE.VARS_SMS_TF


        '-- 문자
        btnAllSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        ' Every SMS button, the one above included, needs both the messaging use flag and the SMS
        ' flag. Either flag being false disables all twelve.
        btnTermSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnRentSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnAddrSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnSmsTag.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnCompanySms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnMemoSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnFileSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnDelaySms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnBankSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnLockerSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF
        btnEventSms.Enabled = VARS_MENUUSE.VARS_USE_MSG_TF And VARS_MENUUSE.VARS_SMS_TF

        '-- 엑셀
        Dim bExcel As Boolean = VARS_MENUUSE.VARS_EXCEL_TF
        ' Excel export follows a single flag with no extra menu check; printing below works the
        ' same way.
        btnAllExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnTermExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnRentExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnModifyExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnAddrExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnExcelTag.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnPrivacyExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnCompanyExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnMemoExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnFileExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnDelayExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnBankExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnLockerExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnEventExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF

        '-- 프린트
        Dim bPrint As Boolean = VARS_MENUUSE.VARS_PRINT_TF
        btnAllPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnTermPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnRentPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnPrintTag.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnModifyPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnAddrLabelPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnPrivacyPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnCompanyPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnMemoPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnFilePrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnDelayPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnBankPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnLockerPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnEventPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF

        '-- 서식 > 전체
        Dim bPrintForm As Boolean = VARS_MENUUSE.VARS_PRINT_FORM_TF
        ' Only the all-members form print has its own flag, separate from plain printing.
        btnAllFormPrint.Enabled = VARS_MENUUSE.VARS_PRINT_FORM_TF


        '-- Line 1
        '-- 전체 > 회원추가 / 회원수정 / 회원삭제
        If btnMemberAddAll.Visible = True Or btnMemberModifyAll.Visible = True Or btnMemberRemoveAll.Visible = True Then
            ' Shown if any of the add, modify or remove member buttons is visible. This method
            ' never changes their Visible state, so the result depends on how they were set before
            ' it runs.
            lblLine1.Visible = True
        Else
            lblLine1.Visible = False
        End If

        '-- Line 2
        If btnPaymentAddService.Visible = True _
        Or btnPaymentAdd.Visible = True _
        Or btnReserveAdd.Visible = True _
        Or btnCounselAdd.Visible = True _
        Or btnMemberAttend.Visible = True _
        Or btnMemberPoint.Visible = True _
        Or btnTagSet.Visible = True Then
            ' Evaluated after the payment, reserve, counsel, attendance, point and tag blocks, so
            ' it reflects every hide made above. Enabled plays no part in this check.
            lblLine2.Visible = True
        Else
            lblLine2.Visible = False
        End If

        Dim bUseCid As Boolean = VARS_CID.VAR_CID_OPEN

        '-- 수신콜
        btnAllCall.Enabled = VARS_CID.VAR_CID_OPEN
        ' The incoming-call button is both shown and enabled only when the CID flag is open.
        btnAllCall.Visible = VARS_CID.VAR_CID_OPEN

        If (VARS.VARS_KAKAO_SENDER_KEY.Length = 0) Or (VARS.VARS_LOGIN_TEST_MODE_TF) Then

        End If


    End Sub


End Class
