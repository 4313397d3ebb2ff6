' Handles the main window's menu buttons, context-menu items and top-bar events, and routes each
' one to a modal dialog, a modeless form, or a user control shown in the main panel through
' sbCallMainMenu. Most list screens follow one sequence. First they check fnGetServiceBlock and
' log out if it returns True. Then they create their user control on first use and wire its
' MemberPhoneCall event to sbMemberPhoneCall, clear menu highlights with sbInitMenuActive, mark
' the clicked button and show the control. The controls live in form fields, so returning to a
' menu reuses the same instance and keeps its state. The usage-plan actions highlight btnUsePlan
' only while their call runs and refresh usage info when that call returns True.
Imports RiverControl.MainForm
Imports RiverControl
Imports RiverControl.Controls
Imports RiverControl.Kiosk

Partial Public Class frmMainMdi5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the non-member payment list modally; any exception from constructing or showing it is
    ''' passed to fnErrorReport with the window title instead of escaping the click handler.
    ''' </summary>
    Private Sub mnuNonMemberPayment_Click(sender As Object, e As EventArgs) Handles mnuNonMemberPayment.Click
        Try
            Dim frm As New frmNonMemberPaymentList
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Modal non-member edit dialog, with the same error reporting as the payment list.
    ''' </summary>
    Private Sub mnuNoMemberModify_Click(sender As Object, e As EventArgs) Handles mnuNoMemberModify.Click
        Try
            Dim frm As New frmNonMemberModify
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemberInfo_MenuClick() Handles btnMemberInfo.MenuClick '회원정보 버튼 클릭
        ' The service-block check runs before any menu state changes, and Return stops the handler
        ' after logout so no screen is opened for a session that has just been ended.
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        sbInitMenuActive()
        btnMemberInfo.fnSetActiveTF = True

        ' Passes member key 0 and an empty string; the tutorial below calls the same routine with
        ' -100, so the first argument is what separates the two calls.
        sbCallMemberInfo(0, "")
    End Sub

    Private Sub btnMemberList_MenuClick() Handles btnMemberList.MenuClick '회원리스트 버튼 클릭
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        ' The control is built only on the first click, and the handler is attached inside this
        ' block, so later clicks reuse the instance without subscribing sbMemberPhoneCall to it a
        ' second time.
        If memberList Is Nothing Then
            memberList = New ucMemberList
            AddHandler memberList.MemberPhoneCall, AddressOf sbMemberPhoneCall
        End If
        ' The reset comes before the highlight so that it cannot clear the flag set on the next
        ' line.
        sbInitMenuActive()
        btnMemberList.fnSetActiveTF = True
        sbCallMainMenu(memberList)
    End Sub

    ''' <summary>
    ''' Each call creates a new window, so several member popups can be open at once; setting Owner
    ''' keeps them above the main form and closes them with it.
    ''' </summary>
    Private Sub sbMemberInfoPopup(intMemberKey As Integer) '회원정보 조회 화면
        Try
            Dim tFrm As Form = New frmMemberInfo(intMemberKey) '고객정보
            tFrm.Owner = Me
            tFrm.Show()
            tFrm.BringToFront()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub UcMainTopNew1_Add() Handles UcMainTopNew1.Add

        ' Uses the add mode from application settings, with key 0 and an empty string as the
        ' starting values.
        fnMemberAdd(Me, My.Settings.CONFIG_MEMBER_ADD_MODE, 0, "")

    End Sub

    Private Sub UcMainTopNew1_Search() Handles UcMainTopNew1.Search
        Try
            ' The search dialog starts with empty search text; only an OK result opens the chosen
            ' member's popup, so cancelling leaves the screen unchanged.
            Dim frm As New frmMemberSearch("")
            If frm.ShowDialog() = DialogResult.OK Then
                sbMemberInfoPopup(frm.fnGetMemberKey())
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMessage_MenuClick() Handles btnMessage.MenuClick    '메시지 버튼 클릭
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        ' Same single creation and single event subscription as the member list, applied to the
        ' message screen.
        If sms Is Nothing Then
            sms = New ucSms
            AddHandler sms.MemberPhoneCall, AddressOf sbMemberPhoneCall
        End If
        sbInitMenuActive()
        btnMessage.fnSetActiveTF = True
        sbCallMainMenu(sms)
    End Sub

    Private Sub btnReserve_MenuClick() Handles btnReserve.MenuClick '예약 버튼 클릭
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        ' Reservation list follows the same pattern; its phone-call event also goes to
        ' sbMemberPhoneCall.
        If reserve Is Nothing Then
            reserve = New ucReserveList
            AddHandler reserve.MemberPhoneCall, AddressOf sbMemberPhoneCall
        End If
        sbInitMenuActive()
        btnReserve.fnSetActiveTF = True
        sbCallMainMenu(reserve)
    End Sub

    Private Sub btnCounsel_MenuClick() Handles btnCounsel.MenuClick '상담이력 버튼 클릭
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        ' Counsel list, created once and reused like the other list screens.
        If counsel Is Nothing Then
            counsel = New ucCounselList
            AddHandler counsel.MemberPhoneCall, AddressOf sbMemberPhoneCall
        End If
        sbInitMenuActive()
        btnCounsel.fnSetActiveTF = True
        sbCallMainMenu(counsel)
    End Sub

    Private Sub btnAttend_MenuClick() Handles btnAttend.MenuClick '출결이력 버튼 클릭
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        ' Attendance list, created once and reused like the other list screens.
        If attend Is Nothing Then
            attend = New ucAttendList
            AddHandler attend.MemberPhoneCall, AddressOf sbMemberPhoneCall
        End If
        sbInitMenuActive()
        btnAttend.fnSetActiveTF = True
        sbCallMainMenu(attend)
    End Sub

    Private Sub btnPayment_MenuClick() Handles btnPayment.MenuClick '결제이력 버튼 클릭
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        ' Payment list, created once and reused like the other list screens.
        If payment Is Nothing Then
            payment = New ucPaymentList
            AddHandler payment.MemberPhoneCall, AddressOf sbMemberPhoneCall
        End If
        sbInitMenuActive()
        btnPayment.fnSetActiveTF = True
        sbCallMainMenu(payment)
    End Sub

    Private Sub btnStatus_MenuClick() Handles btnStatus.MenuClick   '현황
        ' This button opens a context menu and does not switch screens itself; the point is
        ' relative to the button, so the menu opens at its right edge, 10 pixels below its top.
        cmsStatus.Show(btnStatus, New Point(btnStatus.Width, 10))
    End Sub

    Private Sub mnuStatusMember_Click(sender As Object, e As EventArgs) Handles mnuStatusMember.Click
        ' The status screens skip the service-block check and the phone-call wiring used by the
        ' list screens. All of them highlight btnStatus because they are reached from its menu.
        If statusMember Is Nothing Then statusMember = New ucStatusMember

        sbInitMenuActive()
        btnStatus.fnSetActiveTF = True
        sbCallMainMenu(statusMember)
    End Sub

    Private Sub mnuStatusPayment_Click(sender As Object, e As EventArgs) Handles mnuStatusPayment.Click
        If statusPayment Is Nothing Then statusPayment = New ucStatusPayment

        sbInitMenuActive()
        btnStatus.fnSetActiveTF = True
        sbCallMainMenu(statusPayment)
    End Sub

    Private Sub mnuStatusReserve_Click(sender As Object, e As EventArgs) Handles mnuStatusReserve.Click
        If statusReserve Is Nothing Then statusReserve = New ucStatusReserve

        sbInitMenuActive()
        btnStatus.fnSetActiveTF = True
        sbCallMainMenu(statusReserve)
    End Sub

    Private Sub mnuStatusCounsel_Click(sender As Object, e As EventArgs) Handles mnuStatusCounsel.Click
        If statusCounsel Is Nothing Then statusCounsel = New ucStatusCounsel

        sbInitMenuActive()
        btnStatus.fnSetActiveTF = True
        sbCallMainMenu(statusCounsel)
    End Sub

    Private Sub mnuStatusPaymentForShop_Click(sender As Object, e As EventArgs) Handles mnuStatusPaymentForShop.Click
        ' Created on first use and kept in statusPaymentShop for later visits, like the other
        ' status screens.
        If statusPaymentShop Is Nothing Then
            statusPaymentShop = New ucStatusPaymentForShop
        End If
        sbInitMenuActive()
        btnStatus.fnSetActiveTF = True

        sbCallMainMenu(statusPaymentShop)
    End Sub

    Private Sub btnProduct_MenuClick() Handles btnProduct.MenuClick  '상품
        sbProduct()
    End Sub

    ''' <summary>
    ''' The product screen has no service-block check and no phone-call event, unlike the
    ''' member-facing lists.
    ''' </summary>
    Private Sub sbProduct()   '상품
        If product Is Nothing Then product = New ucProductList

        sbInitMenuActive()
        btnProduct.fnSetActiveTF = True

        sbCallMainMenu(product)
    End Sub

    Private Sub btnStaff_MenuClick() Handles btnStaff.MenuClick     '직원 정보
        ' The staff list wires the phone-call event but opens without a service-block check.
        If staff Is Nothing Then
            staff = New ucStaffList()
            AddHandler staff.MemberPhoneCall, AddressOf sbMemberPhoneCall
        End If
        sbInitMenuActive()
        btnStaff.fnSetActiveTF = True

        sbCallMainMenu(staff)
    End Sub

    Private Sub btnTool_MenuClick() Handles btnTool.MenuClick '도구 버튼 클릭
        cmsTool.Show(btnTool, New Point(btnTool.Width, 10))
        ' Each separator is shown only when at least one item in its group is visible. Separator 4
        ' also requires mnuSmsSendExcel, so it appears only when it has visible items on both
        ' sides. Example: with only mnuProductExcelAdd and mnuSmsSendExcel visible it shows;
        ' hiding mnuSmsSendExcel hides it.
        ToolStripSeparator8.Visible = mnuCardAttend.Visible Or mnuInstallSalePay.Visible Or mnuAppPointSend.Visible Or mnuAutoProductReturn.Visible '또는 조건을 체크하여 알맞게 '-' 바를 표시하거나 숨기는 코드 Visible속성 설정
        ToolStripSeparator2.Visible = mnuKioskAttend.Visible Or mnuKioskReserve.Visible Or mnuKioskPayment.Visible
        ToolStripSeparator4.Visible = (mnuMemberExcelAdd.Visible Or mnuProductExcelAdd.Visible Or mnuAgentExcelAdd.Visible Or mnuPaymentExcelAdd.Visible) And mnuSmsSendExcel.Visible
    End Sub
    Private Sub mnuCardAttend_Click(sender As Object, e As EventArgs) Handles mnuCardAttend.Click
        ' frmAutoAttendCheck is the form's default instance, so repeated clicks reuse one window;
        ' Activate brings it forward if it is already open.
        frmAutoAttendCheck.Show()
        frmAutoAttendCheck.Owner = Me
        frmAutoAttendCheck.Activate()
    End Sub

    Private Sub UcMainTopNew1_InstallSale() Handles UcMainTopNew1.InstallSale
        ' The top-bar event and the tool-menu item both go through sbCallInstallSale, so the
        ' service-block check and the choice of screen stay in one place.
        sbCallInstallSale()
    End Sub

    Private Sub mnuInstallSalePay_Click(sender As Object, e As EventArgs) Handles mnuInstallSalePay.Click
        sbCallInstallSale()
    End Sub
    Private Sub sbCallInstallSale()
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        ' When the setting is True, the installment-sale screen is hosted in the main panel as a
        ' reused control. When it is False, the default-instance form opens as a separate window.
        ' In the panel case no button is highlighted after the reset.
        If My.Settings.CONFIG_INSTALLSALE_POPUP_TF Then '팝업창인 경우 기존 앱에서 새로 띄우도록
            If installSale Is Nothing Then
                installSale = New ucInstallSalePay
            End If

            sbInitMenuActive()
            sbCallMainMenu(installSale)
        Else
            frmInstallSalePay.Show()
            frmInstallSalePay.Activate()
        End If
    End Sub

    Private Sub mnuAutoProductReturn_Click(sender As Object, e As EventArgs) Handles mnuAutoProductReturn.Click
        ' The default instance is reused across clicks, and Activate brings it forward if it is
        ' already shown.
        frmAutoProductReturn.Show()
        frmAutoProductReturn.Activate()
    End Sub

    Private Sub mnuKioskAttend_Click(sender As Object, e As EventArgs) Handles mnuKioskAttend.Click
        ' The kiosk attendance, reservation and payment screens are each a default-instance form,
        ' shown and activated in the same way.
        frmKiosk.Show()
        frmKiosk.Activate()
    End Sub

    Private Sub mnuKioskReserve_Click(sender As Object, e As EventArgs) Handles mnuKioskReserve.Click
        frmKioskReserve.Show()
        frmKioskReserve.Activate()
    End Sub

    Private Sub mnuKioskPayment_Click(sender As Object, e As EventArgs) Handles mnuKioskPayment.Click
        frmKioskPayment.Show()
        frmKioskPayment.Activate()
    End Sub

    Private Sub mnuAppPointSend_Click(sender As Object, e As EventArgs) Handles mnuAppPointSend.Click       'Action Point 적립 화면 표시

        ' A closed form is disposed and cannot be shown again, so a fresh instance replaces it
        ' before use. The same applies to frmAppPoint below.
        If VARS_FORM.frmAppPointMin.IsDisposed = True Then  '창이 닫혔으면 다시 만듬(화면을 위해 창을 숨김으로 할경우 다시 열면 저부 초기화하는 문제가 있음)
            VARS_FORM.frmAppPointMin = New frmAppPointMinButton
        End If

        If VARS_FORM.frmAppPointMin Is Nothing Then
            VARS_FORM.frmAppPointMin = New frmAppPointMinButton
        End If

        If VARS_FORM.frmAppPoint.IsDisposed = True Then  '창이 닫혔으면 다시 만듬(화면을 위해 창을 숨김으로 할경우 다시 열면 저부 초기화하는 문제가 있음)
            VARS_FORM.frmAppPoint = New frmAppPointSend
        End If
        If VARS_FORM.frmAppPoint Is Nothing Then
            VARS_FORM.frmAppPoint = New frmAppPointSend
        End If

        ' Both forms are owned by the main window; the minimized-button form is hidden while the
        ' full send form is shown and brought to the front.
        VARS_FORM.frmAppPointMin.Owner = Me
        VARS_FORM.frmAppPointMin.Hide()
        VARS_FORM.frmAppPoint.Owner = Me
        VARS_FORM.frmAppPoint.Show()
        VARS_FORM.frmAppPoint.Activate()

    End Sub


    Private Sub mnuBaroErpTransfer_Click(sender As Object, e As EventArgs) Handles mnuBaroErpTransfer.Click
        Try
            Dim frm As New frmBaroErpTransfer()
            ' Only an OK result opens the result dialog. It receives the transfer key and
            ' registration number from the first dialog, whose properties can still be read
            ' because a form closed from ShowDialog is hidden, not disposed.
            If frm.ShowDialog() = DialogResult.OK Then
                Dim res As New frmBaroErpTranResult()
                res.TranKey = frm.TranKey '전송건 키값
                res.ErpRegNo = frm.ErpRegNo
                res.ShowDialog()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuBaroErpTranCheck_Click(sender As Object, e As EventArgs) Handles mnuBaroErpTranCheck.Click
        Try
            ' Modal dialog for checking the transfer; exceptions go to fnErrorReport.
            Dim frm As New frmBaroErpTranCheck()
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub mnuBlackList_Click(sender As Object, e As EventArgs) Handles mnuBlackList.Click
        Try
            ' Black list dialog, opened modally with the same error reporting.
            Dim frm As New frmBlackList()
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuHolidayList_Click(sender As Object, e As EventArgs) Handles mnuHolidayList.Click
        Try
            ' Holiday list dialog, opened modally with the same error reporting.
            Dim frm As New frmHolidayList()
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuMemberExcelAdd_Click(sender As Object, e As EventArgs) Handles mnuMemberExcelAdd.Click
        ' Member Excel import is the only Excel import here that checks fnGetServiceBlock first;
        ' the product, agent and payment imports open their dialogs directly.
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        fnMemberAddExcel()
    End Sub

    Private Sub mnuProductExcelAdd_Click(sender As Object, e As EventArgs) Handles mnuProductExcelAdd.Click
        Try
            ' The empty string is passed to the import dialog's constructor; the agent and payment
            ' imports below do the same.
            Dim frm As New frmProductAddByExcel("")
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuAgentExcelAdd_Click(sender As Object, e As EventArgs) Handles mnuAgentExcelAdd.Click
        Try
            Dim frm As New frmAgentAddByExcel("")
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuPaymentExcelAdd_Click(sender As Object, e As EventArgs) Handles mnuPaymentExcelAdd.Click
        Try
            Dim f2 As New frmPaymentAddByExcel("")
            ' The result dialog is built from the import dialog's success and fail results, and
            ' only when the import returned OK.
            If f2.ShowDialog() = DialogResult.OK Then '정상적으로 실행된 경우에만 추가로 실행되도록
                Dim f3 As New frmPaymentAddByExcelResult(f2.fnGetSuccessResult, f2.fnGetFailResult)
                f3.ShowDialog()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub mnuSmsSendExcel_Click(sender As Object, e As EventArgs) Handles mnuSmsSendExcel.Click
        Try
            ' Bulk SMS send from an Excel upload, opened modally.
            Dim frm As New frmSmsSendExcel() 'Form : SMS 대량 발송 엑셀 업로드
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnUsePlan_MenuClick() Handles btnUsePlan.MenuClick '이용요금
        ' When the head-user key equals the logged-in user key, the plan menu is shown. Any other
        ' user goes straight to recharge. Example: keys 5 and 5 open the menu; 5 and 8 open
        ' recharge.
        If VARS_LOGIN_HEADUSER_KEY = VARS_LOGIN_USER_KEY Then
            cmsUsePlan.Show(btnUsePlan, New Point(btnUsePlan.Width, 10))
        Else
            sbCallSmsRecharge()
        End If
    End Sub

    Private Sub mnuUsePlanPay_Click(sender As Object, e As EventArgs) Handles mnuUsePlanPay.Click
        ' The menu item delegates to sbUsePlanPay, which holds the service-block check and the
        ' highlight handling.
        sbUsePlanPay()
    End Sub
    Private Sub sbUsePlanPay()
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        Try
            ' btnUsePlan is highlighted only while the payment call runs. Finally clears the
            ' highlight on success, on a False result and on an exception. sbUpdateUseInfo runs
            ' only when the call returns True.
            sbInitMenuActive()
            btnUsePlan.fnSetActiveTF = True
            If sbCallUsePlanPay() Then
                sbUpdateUseInfo()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            btnUsePlan.fnSetActiveTF = False
        End Try
    End Sub

    Private Sub mnuMoneyRecharge_Click(sender As Object, e As EventArgs) Handles mnuMoneyRecharge.Click
        sbCallSmsRecharge()
    End Sub

    Private Sub mnuUsePlanUpgrade_Click(sender As Object, e As EventArgs) Handles mnuUsePlanUpgrade.Click
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        Try
            sbInitMenuActive()
            btnUsePlan.fnSetActiveTF = True
            ' This entry and mnuUseMemberLimit differ only in the Boolean passed to
            ' sbCallUsePlanUpgrade: False here, True there.
            If sbCallUsePlanUpgrade(False) Then
                sbUpdateUseInfo()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            btnUsePlan.fnSetActiveTF = False
        End Try
    End Sub

    Private Sub mnuUseMemberLimit_Click(sender As Object, e As EventArgs) Handles mnuUseMemberLimit.Click
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        Try
            sbInitMenuActive()
            btnUsePlan.fnSetActiveTF = True
            ' Same highlight and refresh handling as the upgrade entry, with True passed to
            ' sbCallUsePlanUpgrade.
            If sbCallUsePlanUpgrade(True) Then
                sbUpdateUseInfo()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            btnUsePlan.fnSetActiveTF = False
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the recharge menu item and by non-head users clicking btnUsePlan. The button stays
    ''' highlighted only while sbSmsPayReq runs, and usage info is refreshed only when it returns
    ''' True.
    ''' </summary>
    Private Sub sbCallSmsRecharge()
        If fnGetServiceBlock() Then
            ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            sbCallLogout()
            Return
        End If
        Try
            sbInitMenuActive()
            btnUsePlan.fnSetActiveTF = True
            ' Called with 0 and an empty string, the same argument pattern as the member screens.
            If sbSmsPayReq(0, "") Then
                sbUpdateUseInfo()
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            btnUsePlan.fnSetActiveTF = False
        End Try
    End Sub

    ''' <summary>
    ''' Modal service list dialog, with errors reported through fnErrorReport.
    ''' </summary>
    Private Sub btnService_MenuClick() '서비스
        Try
            Dim frm As New frmServiceList
            frm.ShowDialog()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub UcMainTopNew1_CustomerBoard() Handles UcMainTopNew1.CustomerBoard
        ' The customer center opens in the main panel without sbInitMenuActive, so whichever menu
        ' button was highlighted stays highlighted.
        If customerCenter Is Nothing Then customerCenter = New ucCustomerCenter

        sbCallMainMenu(customerCenter)
    End Sub

    Private Sub UcMainTopNew1_Tutorial() Handles UcMainTopNew1.Tutorial
        sbCallTutorial()
    End Sub
    Private Sub sbCallTutorial()
        '튜토리얼
        Dim frm As New frmTutorialMessage
        '홈 버튼 설명     
        If btnHome.Visible Then
            ' One message form is reused for every step, which works because ShowDialog hides the
            ' form on close instead of disposing it. Each step runs only if its button is visible,
            ' and the button is in tutorial mode only while the modal message is open.
            btnHome.fnSetTutorialTF = True
            frm.fnSetMessage("[홈] 화면은 당월 및 전일의 요약 정보를 제공하는 화면입니다. 비타민CRM 시작시 항상 표시되는 화면입니다.")
            ' The message is placed at x 124 and the button's y in the menu panel's coordinates,
            ' then converted to screen coordinates. Example: a button at Y 200 gives panel point
            ' (124, 200), which is offset by the panel's screen position.
            frm.Location = pnlMainMenu.PointToScreen(New Point(124, btnHome.Location.Y))
            frm.ShowDialog()
            btnHome.fnSetTutorialTF = False
        End If

        If btnCommunity.Visible Then
            '업무 영역 버튼 설명
            btnCommunity.fnSetTutorialTF = True
            frm.fnSetMessage("[업무]에서 각 매장 및 회사에서 일정, 메모, 업무일지등의 운영에 필요한 기능을 간단하게 제공하고 있습니다.")
            frm.Location = pnlMainMenu.PointToScreen(New Point(124, btnCommunity.Location.Y))
            frm.ShowDialog()
            btnCommunity.fnSetTutorialTF = False
        End If

        If btnMemberInfo.Visible Then
            '회원 정보
            btnMemberInfo.fnSetTutorialTF = True
            frm.fnSetMessage("[회원 정보]는 회원 등록 및 회원 상세 정보 조회가 가능하며, 판매, 예약, 상담 등의 정보를 입력할 수 있습니다.")
            frm.Location = pnlMainMenu.PointToScreen(New Point(124, btnMemberInfo.Location.Y))
            frm.ShowDialog()
            btnMemberInfo.fnSetTutorialTF = False
        End If

        If btnMemberList.Visible Then
            '회원 조회
            btnMemberList.fnSetTutorialTF = True
            frm.fnSetMessage("[회원 조회]는 등록한 회원을 리스트 형태로 조회할 수 있습니다.")
            frm.Location = pnlMainMenu.PointToScreen(New Point(124, btnMemberList.Location.Y))
            frm.ShowDialog()
            btnMemberList.fnSetTutorialTF = False
        End If

        If btnOnlineMember.Visible Then
            '비타 라이프
            btnOnlineMember.fnSetTutorialTF = True
            frm.fnSetMessage("[비타라이프]는 회원용 앱서비스로 등록한 회원이 매장 정보를 확인하고, 등록된 정보를 확인할 수 있습니다.")
            frm.Location = pnlMainMenu.PointToScreen(New Point(124, btnOnlineMember.Location.Y))
            frm.ShowDialog()
            btnOnlineMember.fnSetTutorialTF = False
        End If

        If btnMessage.Visible Then
            '메시지
            btnMessage.fnSetTutorialTF = True
            frm.fnSetMessage("[메시지]에서 문자를 전송하고, 메시지 전송 현황 확인 및 통화 내역을 확인할 수 있습니다.")
            frm.Location = pnlMainMenu.PointToScreen(New Point(124, btnMessage.Location.Y))
            frm.ShowDialog()
            btnMessage.fnSetTutorialTF = False
        End If

        ' The four history buttons share one message, which is always placed at btnReserve's row
        ' even if only another of them is visible.
        If btnReserve.Visible Or btnCounsel.Visible() Or btnAttend.Visible Or btnPayment.Visible() Then
            '예약 / 상담 / 출입 / 회계
            btnReserve.fnSetTutorialTF = True
            btnCounsel.fnSetTutorialTF = True
            btnAttend.fnSetTutorialTF = True
            btnPayment.fnSetTutorialTF = True
            frm.fnSetMessage("회원 정보에서 등록한 예약, 상담, 출입, 회계의 내용은 각 메뉴에서 보다 다양한 형태로 조회할 수 있습니다.")
            frm.Location = pnlMainMenu.PointToScreen(New Point(124, btnReserve.Location.Y))
            frm.ShowDialog()
            btnReserve.fnSetTutorialTF = False
            btnCounsel.fnSetTutorialTF = False
            btnAttend.fnSetTutorialTF = False
            btnPayment.fnSetTutorialTF = False
        End If

        If btnProduct.Visible Then
            '상품
            btnProduct.fnSetTutorialTF = True
            frm.fnSetMessage("[상품]에서 판매할 상품을 등록하고, 거래처 및 재고 관리를 할 수 있습니다.")
            frm.Location = pnlMainMenu.PointToScreen(New Point(124, btnProduct.Location.Y))
            frm.ShowDialog()
            btnProduct.fnSetTutorialTF = False
        End If

        If btnTool.Visible Then
            '도구 설명
            btnTool.fnSetTutorialTF = True
            frm.fnSetMessage("[도구]에는 자동 출결을 위한 키오스크 기능 및 엑셀을 이용한 일괄 회원 등록 기능이 포함되어 있습니다.")
            frm.Location = pnlMainMenu.PointToScreen(New Point(124, btnTool.Location.Y))
            frm.ShowDialog()
            btnTool.fnSetTutorialTF = False
        End If

        If btnUsePlan.Visible Then
            '충전
            btnUsePlan.fnSetTutorialTF = True
            frm.fnSetMessage("서비스 이용료 결제 및 메시지 발송을 위한 잔액을 충전할 수 있습니다.")
            frm.Location = pnlMainMenu.PointToScreen(New Point(124, btnUsePlan.Location.Y))
            frm.ShowDialog()
            btnUsePlan.fnSetTutorialTF = False
        End If

        ' The tour ends by opening member info with key -100 while btnMemberInfo is in tutorial
        ' mode; the flag is cleared only after sbCallMemberInfo returns.
        If btnMemberInfo.Visible() Then
            btnMemberInfo.fnSetTutorialTF = True
            sbCallMemberInfo(-100, "")
            btnMemberInfo.fnSetTutorialTF = False
        End If

    End Sub

    Private Sub UcMainTopNew1_MenuVisibleChange() Handles UcMainTopNew1.MenuVisibleChange
        ' Each event flips the menu panel's visibility, so two events in a row restore the
        ' original state.
        pnlMainMenu.Visible = Not pnlMainMenu.Visible
    End Sub

End Class
