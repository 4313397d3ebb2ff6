' Decides which main-form menus, buttons and quick actions appear, from flags in VARS_MENUUSE,
' VARS and My.Settings, and routes menu clicks either to user controls hosted in pnlMainContainer
' or to modal dialogs. sbMenuUseInit sets every visibility and finishes by calling sbShopListInit,
' which rebuilds the shop selector; the top bar's MyPage event runs that rebuild again. Screen
' switches go through sbCallMainMenu or sbCallMemberInfo, which share CurrentForm, close certain
' owned forms, show one control and hide the others. The home, community and online routines clear
' every highlight with sbInitMenuActive before marking their own button, and the online and SMS
' entries check FUNC_SMS.fnGetServiceBlock first and log out instead of opening.
#Region " Imports "

Imports System.Net.Mail
Imports RenriLia.FUNC_MEMBER

#End Region

Partial Public Class frmMainMdi5
    Inherits Form

#Region " Function "

    ''' <summary>
    ''' Most items need both a USE flag and the matching MENU flag, and the non-member entry items
    ''' also need VARS_PERMIT_INFO_ADD_TF. Example: payment use and payment menu true but permit
    ''' false leaves btnPayment visible while mnuNonPaymentAdd is hidden. VB And on Booleans
    ''' evaluates both sides, so every flag is read each time.
    ''' </summary>
    Private Sub sbMenuUseInit()

        '----- [나의이용매뉴] 출석체크 기능 Visible 설정 -----
        UcAttendMember1.Visible = My.Settings.CONFIG_MAIN_MEMBER_LIST_TF And VARS_MENUUSE.VARS_USE_ATTEND_TF And VARS_MENUUSE.VARS_MENU_ATTEND_TF
        ' The splitter uses the same expression as the panel, so a hidden panel never leaves a
        ' stray divider behind.
        splMemberAttend.Visible = My.Settings.CONFIG_MAIN_MEMBER_LIST_TF And VARS_MENUUSE.VARS_USE_ATTEND_TF And VARS_MENUUSE.VARS_MENU_ATTEND_TF

        btnCommunity.Visible = VARS_MENUUSE.VARS_USE_BIZ_TF

        btnOnlineMember.Visible = VARS_MENUUSE.VARS_USE_NORLALIO_TF

        '----- [쪽지등록/상담등록/출석등록] 기능 활성화 -----
        mnuNonPaymentAdd.Visible = VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        mnuNonReserveAdd.Visible = VARS_MENUUSE.VARS_USE_RESERVE_TF And VARS_MENUUSE.VARS_MENU_RESERVE_TF And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        mnuNonCounselAdd.Visible = VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF And VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF

        '----- 업체 문자발송 여부 활성화 -----
        mnuNonSmsSend.Visible = VARS_MENUUSE.VARS_SMS_TF

        '----- 비회원메뉴 사용여부 활성화 -----
        btnNonMember.Visible = VARS_MENUUSE.VARS_USE_NONMEMBER_TF

        '----- 쪽지 사용여부 활성화 -----
        btnMessage.Visible = VARS_MENUUSE.VARS_USE_MSG_TF

        '----- 예약 메뉴 활성화 -----
        btnReserve.Visible = VARS_MENUUSE.VARS_USE_RESERVE_TF And VARS_MENUUSE.VARS_MENU_RESERVE_TF

        '----- 상담 메뉴 활성화 -----
        btnCounsel.Visible = VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF

        '----- 출석 메뉴 활성화 -----
        btnAttend.Visible = VARS_MENUUSE.VARS_USE_ATTEND_TF And VARS_MENUUSE.VARS_MENU_ATTEND_TF

        '----- 결제 메뉴 활성화 -----
        btnPayment.Visible = VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_PAYMENT_TF

        '----- 통계 메뉴 활성화 -----
        mnuStatusPayment.Visible = VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_PAYMENT_TF
        mnuStatusReserve.Visible = VARS_MENUUSE.VARS_USE_RESERVE_TF And VARS_MENUUSE.VARS_MENU_RESERVE_TF
        mnuStatusCounsel.Visible = VARS_MENUUSE.VARS_USE_COUNSEL_TF And VARS_MENUUSE.VARS_MENU_COUNSEL_TF
        ' Depends only on the status menu flag, so the button can show even when all three status
        ' sub-items above are hidden.
        btnStatus.Visible = (VARS_MENUUSE.VARS_MENU_STATUS_TF)

        '----- 상품 관련 메뉴 활성화 -----s
        btnProduct.Visible = VARS_MENUUSE.VARS_USE_PAYMENT_TF And (VARS_MENUUSE.VARS_MENU_PRODUCT_TF Or VARS_MENUUSE.VARS_MENU_STOCK_TF Or VARS_MENUUSE.VARS_MENU_AGENT_TF Or VARS_MENUUSE.VARS_MENU_ACCOUNT_TF)

        '----- 출석카드인식 사용여부 활성화 -----
        mnuCardAttend.Visible = VARS_MENUUSE.VARS_USE_ATTEND_TF And VARS_MENUUSE.VARS_MENU_ATTEND_TF

        '----- 회원 할부장부 활성화 -----
        mnuInstallSalePay.Visible = VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF

        '----- 포인트 적립 활성화 -----
        mnuAppPointSend.Visible = VARS_MENUUSE.VARS_USE_POINT_TF And VARS_MENUUSE.VARS_MENU_POINT_TF

        '----- 정기반품관리 사용여부 활성화 -----
        mnuAutoProductReturn.Visible = VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS.VARS_PAYMENT_RENT_COUNT > 0

        '----- [키오스크] 출석 활성화 -----
        mnuKioskAttend.Visible = (VARS_MENUUSE.VARS_USE_ATTEND_TF And VARS_MENUUSE.VARS_MENU_ATTEND_TF)
        mnuKioskReserve.Visible = (VARS_MENUUSE.VARS_USE_RESERVE_TF And VARS_MENUUSE.VARS_MENU_RESERVE_TF)
        mnuKioskPayment.Visible = (VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_PAYMENT_TF)

        '----- [액셀등록] 활성화 -----
        mnuMemberExcelAdd.Visible = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
        ' Product and agent Excel import share the product menu flag; the agent item has no flag
        ' of its own.
        mnuProductExcelAdd.Visible = VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_PRODUCT_TF
        mnuAgentExcelAdd.Visible = VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_PRODUCT_TF
        mnuPaymentExcelAdd.Visible = VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF

        '----- [액셀등록] 활성화 -----
        mnuSmsSendExcel.Visible = VARS_MENUUSE.VARS_USE_MSG_TF

        ' Staff needs the staff feature plus any one of: login user key 0, admin permission, or
        ' the staff menu flag. Example: key 0 with both menu flags false still shows the button
        ' when VARS_USE_STAFF_TF is true.
        If VARS_MENUUSE.VARS_USE_STAFF_TF And (VARS.VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Or VARS_MENUUSE.VARS_MENU_STAFF_TF) Then
            btnStaff.Visible = True
        Else
            btnStaff.Visible = False
        End If

        '----- 테스트모드 메뉴 비활성화 -----
        btnUsePlan.Enabled = Not VARS.VARS_LOGIN_TEST_MODE_TF

        '----- 엑셀등록 비활성화 -----
        mnuMemberExcelAdd.Enabled = Not VARS.VARS_LOGIN_TEST_MODE_TF
        ' Only the member and product Excel entries are disabled in test mode; the agent and
        ' payment Excel entries keep their Enabled state.
        mnuProductExcelAdd.Enabled = Not VARS.VARS_LOGIN_TEST_MODE_TF

        ' When the login user is the head user the button reads as the usage plan; any other user
        ' sees it as a top-up.
        If VARS.VARS_LOGIN_HEADUSER_KEY = VARS.VARS_LOGIN_USER_KEY Then
            btnUsePlan.fnSetText = "이용플랜"
        Else
            btnUsePlan.fnSetText = "충전"
        End If

        '----- 스팸사용자인경우 일부 메뉴 숨김 -----
        If VARS.VARS_LOGIN_SPAMWARN_TF Or VARS.VARS_LOGIN_SPAMBLOCK_TF Then
            ' Must stay after the assignment near the top of this method, which would otherwise
            ' undo this override for spam-flagged users.
            btnOnlineMember.Visible = False
        End If

        ' Runs last, so the shop selector is rebuilt after every menu visibility has been settled.
        sbShopListInit()

    End Sub

    ''' <summary>
    ''' Builds the shop selector from VARS_COMBO.dtShop. The outer check counts every row, removed
    ''' ones too, while intCount counts only rows with RemoveTF false. Example: 3 rows with 2
    ''' removed passes the check, but intCount ends at 1 and the selector is hidden. If every row is
    ''' removed, intCount is 0 and the selector is hidden as well.
    ''' </summary>
    Private Sub sbShopListInit()

        Dim intCount As Integer

        '----- 매장 리스트폼 활성화 -----
        If VARS_COMBO.dtShop.Rows.Count > 1 Then

            ' Clearing first keeps repeated calls, such as those from MyPage, from piling up
            ' duplicate entries.
            sslShopKey.DropDownItems.Clear()
            sslShopKey.Text = "전체 매장"
            sslShopKey.ForeColor = Color.DimGray
            sslShopKey.Visible = True

            intCount = 0

            Dim tempItem As New ToolStripMenuItem("전체 매장")
            ' Tag 0 marks the all-shops entry; shop entries carry their ShopKey as Tag, so 0 is
            ' read as "no single shop".
            tempItem.Tag = 0
            sslShopKey.DropDownItems.Add(tempItem)
            sslShopKey.DropDownItems.Add(New ToolStripSeparator)

            If VARS_COMBO.dtShop.Rows.Count > 0 Then
                For Each drShop As DataRow In VARS_COMBO.dtShop.Rows
                    ' RemoveTF is used directly as a Boolean, so a removed shop is skipped and
                    ' never counted.
                    If Not drShop.Item("RemoveTF") Then
                        tempItem = New ToolStripMenuItem(drShop.Item("ShopName").ToString)
                        tempItem.Tag = CInt(drShop.Item("ShopKey"))
                        sslShopKey.DropDownItems.Add(tempItem)
                        intCount += 1
                    End If
                Next
            End If

            '----- 대표 매장이 없을 경우 숨김처리 -----
            If intCount <= 1 Then
                sslShopKey.Visible = False
                sslShopKey.DropDownItems.Clear()
                ToolStripSeparator5.Visible = False
                mnuStatusPaymentForShop.Visible = False
            Else
                ToolStripSeparator5.Visible = True
                mnuStatusPaymentForShop.Visible = True
            End If
        Else
            sslShopKey.Visible = False
            sslShopKey.DropDownItems.Clear()
            ToolStripSeparator5.Visible = False
            mnuStatusPaymentForShop.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Each MyPage event from the top bar rebuilds the shop selector from VARS_COMBO.dtShop.
    ''' </summary>
    Private Sub UcMainTopNew1_MyPage() Handles UcMainTopNew1.MyPage
        sbShopListInit()
    End Sub

    ''' <summary>
    ''' Starts from the saved CONFIG_MAIN_FAST_ADD value and turns it into 0 when its feature is
    ''' off; 0 hides the button. Example: saved 3 with the counsel menu disabled becomes 0, so the
    ''' button disappears. Value 11 has no feature check, and -1 stays visible as a prompt to
    ''' configure it. The saved setting itself is never changed here.
    ''' </summary>
    Private Sub initFastButton()

        Dim intButtonType As Integer

        intButtonType = My.Settings.CONFIG_MAIN_FAST_ADD

        If VARS_MENUUSE.VARS_USE_RESERVE_TF = False Or VARS_MENUUSE.VARS_MENU_RESERVE_TF = False Then
            If intButtonType = 1 Or intButtonType = 2 Then intButtonType = 0
        End If

        If VARS_MENUUSE.VARS_USE_COUNSEL_TF = False Or VARS_MENUUSE.VARS_MENU_COUNSEL_TF = False Then
            If intButtonType = 3 Or intButtonType = 4 Then intButtonType = 0
        End If

        If VARS_MENUUSE.VARS_USE_STOCK_TF = False Or VARS_MENUUSE.VARS_MENU_STOCK_TF = False Then
            If intButtonType = 10 Then intButtonType = 0
        End If

        If VARS_MENUUSE.VARS_USE_PAYMENT_TF = False Or VARS_MENUUSE.VARS_MENU_PAYMENT_TF = False Then
            If intButtonType = 12 Then intButtonType = 0
        End If

        If intButtonType = 0 Then
            btnFastAdd.Visible = False
        Else
            btnFastAdd.Visible = True
        End If

        ' A value not listed in these cases leaves the button text as it was.
        Select Case intButtonType
            Case -1
                btnFastAdd.Text = "빠른 실행"
            Case 1, 2
                btnFastAdd.Text = "예약 등록"
            Case 3, 4
                btnFastAdd.Text = "상담 등록"
            Case 10
                btnFastAdd.Text = "품목 거래"
            Case 11
                btnFastAdd.Text = "일정 등록"
            Case 12
                btnFastAdd.Text = "회계 등록"
        End Select

    End Sub

    ''' <summary>
    ''' The Name comparison makes a call for the control already in front do nothing at all, not
    ''' even a refresh. A control already in the panel is reused and refreshed; a new one is added
    ''' instead. Errors are reported through fnErrorReport and not rethrown.
    ''' </summary>
    Private Sub sbCallMainMenu(uc As UserControl)

        Try

            fnUpdateLog("폼호출 - " & uc.Name)

            If CurrentForm Is Nothing OrElse CType(CurrentForm, UserControl).Name <> uc.Name Then

                ' 현재 열려있는 하위폼이 달력이면 클로즈
                For Each MdiLbl As Form In OwnedForms
                    If MdiLbl.Name = "frmDateTermSearch" Then MdiLbl.Close()
                    If MdiLbl.Name = "frmListViewSearch" Then MdiLbl.Close()
                Next

                ' The False argument limits the search to direct children of pnlMainContainer.
                If pnlMainContainer.Controls.Find(uc.Name, False).Count > 0 Then

                    uc.BringToFront()
                    uc.Dock = DockStyle.Fill

                    uc.Show()

                    ' Refresh goes through the form's own fields by type name; a type not listed,
                    ' such as ucOnlineList, is shown without a refresh.
                    Select Case uc.GetType().Name
                        Case "ucHome" : If Not home Is Nothing Then home.fnCallRefresh()
                        Case "ucCommunityList" : If Not community Is Nothing Then community.fnCallRefresh()
                        Case "ucReserveList" : If Not reserve Is Nothing Then reserve.fnCallRefresh()
                        Case "ucCounselList" : If Not counsel Is Nothing Then counsel.fnCallRefresh()
                        Case "ucAttendList" : If Not attend Is Nothing Then attend.fnCallRefresh()
                        Case "ucPaymentList" : If Not payment Is Nothing Then payment.fnCallRefresh()
                        Case "ucMemberList" : If Not memberList Is Nothing Then memberList.fnCallRefresh()
                    End Select

                    ' Hidden controls also lose Dock Fill, so only the chosen control stays
                    ' docked.
                    For Each ctl As Control In pnlMainContainer.Controls
                        If ctl.Name <> uc.Name AndAlso ctl.Visible Then
                            ctl.Dock = DockStyle.None
                            ctl.Visible = False
                        End If
                    Next

                Else
                    ' A newly added control is docked and brought to front; controls already in
                    ' the panel are left beneath it rather than hidden here.
                    pnlMainContainer.Controls.Add(uc)
                    uc.Dock = DockStyle.Fill
                    uc.BringToFront()
                End If

                ' Set in both branches so later F5/F7 keys and the next comparison act on this
                ' control.
                CurrentForm = uc

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Works like sbCallMainMenu for the single ucMemberInfo instance, but it refreshes the member
    ''' list on every switch. Whether or not it switched, it then hands on the member key or
    ''' keyword, so a call for the already visible screen still updates it.
    ''' </summary>
    Private Sub sbCallMemberInfo(intMemberKey As Integer, strSearchKeyword As String)

        Try

            fnUpdateLog("회원정보폼 호출")

            If CurrentForm Is Nothing OrElse Not CType(CurrentForm, UserControl).Name.Equals("ucMemberInfo") Then


                ' 현재 열려있는 하위폼이 달력이면 클로즈
                For Each MdiLbl As Form In OwnedForms
                    If MdiLbl.Name = "frmDateTermSearch" Then MdiLbl.Close()
                    If MdiLbl.Name = "frmListViewSearch" Then MdiLbl.Close()
                Next

                ' Relies on the memberInfo field being set whenever a child named ucMemberInfo
                ' exists, since the lines below use the field directly.
                If pnlMainContainer.Controls.Find("ucMemberInfo", False).Count > 0 Then

                    If memberInfo.Dock <> DockStyle.Fill Then memberInfo.Dock = DockStyle.Fill
                    If memberInfo.Visible = False Then memberInfo.Show()
                    ' Shown again (or first shown after the timer preloaded it): its list is loaded anew.
                    memberInfo.fnCallRefresh()

                    For Each ctl As Control In pnlMainContainer.Controls
                        If ctl.Name <> "ucMemberInfo" AndAlso ctl.Visible Then
                            ctl.Dock = DockStyle.None
                            ctl.Visible = False
                        End If
                    Next
                Else

                    ' The instance and its MemberPhoneCall handler are created only once, so
                    ' adding the control again never subscribes the handler twice.
                    If memberInfo Is Nothing Then
                        memberInfo = New ucMemberInfo
                        AddHandler memberInfo.MemberPhoneCall, AddressOf sbMemberPhoneCall
                    End If

                    pnlMainContainer.Controls.Add(memberInfo)
                    memberInfo.Dock = DockStyle.Fill
                    memberInfo.BringToFront()

                End If

                CurrentForm = memberInfo

            End If

            ' -100 is a reserved key that starts tutorial mode and highlights the member-info
            ' button; positive keys and non-empty keywords are passed on, and both can be set in
            ' one call.
            If intMemberKey = -100 Then
                memberInfo.fnCallTutorialMode()
                Call sbInitMenuActive()
                btnMemberInfo.fnSetActiveTF = True
            ElseIf intMemberKey > 0 Or strSearchKeyword.Length > 0 Then

                If intMemberKey > 0 Then memberInfo.fnSetMemberKey = intMemberKey
                If strSearchKeyword.Length > 0 Then memberInfo.fnSetSearchKeyword = strSearchKeyword

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' F5 and F7 go late-bound to the current control, and their exceptions are swallowed, so a
    ''' control that fails does nothing. F2, F3, F4 and F10 act through the top bar or other
    ''' routines.
    ''' </summary>
    Private Sub frmMainMdi_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        '----- 화면 리플레쉬 -----
        If Not CurrentForm Is Nothing Then
            If e.KeyData = Keys.F7 Then
                Try
                    CurrentForm.fnCallMemberInfoPopup()
                Catch Ex2 As Exception
                End Try
            ElseIf e.KeyData = Keys.F5 Then
                Try
                    CurrentForm.fnCallRefresh()
                Catch Ex2 As Exception
                End Try
            End If
        End If

        '↓ Form 컨트롤의 KeyPreview 속성이 True 이어야 함

        If e.Alt Then blnAltTF = True

        If e.KeyData = Keys.F2 Then
            UcMainTopNew1.CallMenuVisible()
        ElseIf e.KeyData = Keys.F3 Then
            UcMainTopNew1.CallMemberSearch()
        ElseIf e.KeyData = Keys.F4 Then
            sbCallInstallSale()
        ElseIf e.KeyData = Keys.F10 Then
            UcMainTopNew1.CallHeadList()
        ElseIf e.KeyData = Keys.F11 Then
            ' User key 1 or admins get window-resize shortcuts; everyone else gets My Page on F11
            ' and system settings on F12. Example: width 1200 gives height CInt(1200 / 3 * 2) =
            ' 800.
            If (VARS.VARS_LOGIN_USER_KEY = 1 Or VARS.VARS_ADMIN_TF) Then
                Me.Size = New Size(Me.Size.Width, CInt((Me.Size.Width / 3) * 2))
                FUNC_MSGBOX.ShowMsg("3:2 비율로 사이즈 조정 완료" & vbCrLf & "(" & Me.Size.Width & " × " & Me.Size.Height & ")", MsgBoxStyle.Information)
            Else
                sbCallMyPage("")
            End If
        ElseIf e.KeyData = Keys.F12 Then
            If (VARS.VARS_LOGIN_USER_KEY = 1 Or VARS.VARS_ADMIN_TF) Then
                Me.Size = New Size(1024, 768)
                FUNC_MSGBOX.ShowMsg("1024×768 사이즈 조정 완료", MsgBoxStyle.Information)
            Else
                sbCallSystem("")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the highlight on all 16 side buttons; callers then set exactly one, so a button added
    ''' to the menu must be added here too.
    ''' </summary>
    Private Sub sbInitMenuActive()
        btnHome.fnSetActiveTF = False
        btnCommunity.fnSetActiveTF = False
        btnMemberInfo.fnSetActiveTF = False
        btnMemberList.fnSetActiveTF = False
        btnOnlineMember.fnSetActiveTF = False
        btnNonMember.fnSetActiveTF = False
        btnMessage.fnSetActiveTF = False
        btnReserve.fnSetActiveTF = False
        btnCounsel.fnSetActiveTF = False
        btnAttend.fnSetActiveTF = False
        btnPayment.fnSetActiveTF = False
        btnStatus.fnSetActiveTF = False
        btnProduct.fnSetActiveTF = False
        btnStaff.fnSetActiveTF = False
        btnTool.fnSetActiveTF = False
        btnUsePlan.fnSetActiveTF = False
    End Sub

    ''' <summary>
    ''' Reads the saved setting directly rather than the value adjusted in initFastButton; a
    ''' disabled feature has already hidden the button, so its case is not reached from here.
    ''' </summary>
    Private Sub btnFastAdd_Click(sender As Object, e As EventArgs) Handles btnFastAdd.Click

        Select Case My.Settings.CONFIG_MAIN_FAST_ADD

            Case -1 ' 빠른실행
                FUNC_MSGBOX.ShowMsg("빠른 실행 버튼을 클릭시의 동작을 설정하여 주세요.", MsgBoxStyle.Exclamation)
                ' After the settings screen closes, initFastButton reapplies the possibly changed
                ' choice to the button.
                Call sbCallSystem("I")
                Call initFastButton()

            Case 1 ' 예약 등록
                ' Member key 0 here, whereas the non-member menu passes -1 to the same routine.
                FUNC_RESERVE.fnMemberReserveAdd(Me, 0, 0, "", "", "", "")

            Case 2 ' 예약 및 회원선택
                Try
                    Dim tempSearch As New frmMemberSearch("")
                    ' Cases 2 and 4 pick a member first; cancelling the search opens nothing.
                    If tempSearch.ShowDialog() = DialogResult.OK Then
                        FUNC_RESERVE.fnMemberReserveAdd(Me, tempSearch.fnGetMemberKey, 0, "", "", "", "")
                    End If
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try

            Case 3 ' 상담 등록
                FUNC_COUNSEL.fnMemberCounselAdd(Me, 0, 0)

            Case 4 ' 상담 및 회원선택
                Try
                    Dim tempSearch As New frmMemberSearch("")
                    If tempSearch.ShowDialog() = DialogResult.OK Then
                        FUNC_COUNSEL.fnMemberCounselAdd(Me, tempSearch.fnGetMemberKey, 0)
                    End If
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try

            Case 10 ' 거래 등록
                Try
                    Dim tempSearch As New frmProductSearchBarcode
                    tempSearch.blnModeSingleSearchTF = True
                    ' Single-search mode returns one product, whose key starts the stock entry.
                    If tempSearch.ShowDialog() = DialogResult.OK Then
                        Call FUNC_STOCK.fnProductStockAdd(tempSearch.fnGetProductKey, True)
                    End If
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try

            Case 11 ' 플랜 등록
                Try
                    ' The new plan starts at the current time; on OK, FUNC_PLAN.sbCheckNewPlan
                    ' runs.
                    Dim tempAdd As New frmPlanAdd(Now)
                    If tempAdd.ShowDialog = DialogResult.OK Then
                        Call FUNC_PLAN.sbCheckNewPlan()
                    End If
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try

            Case 12 ' 회계 등록
                Try
                    Dim tempAccount As New frmAccountAdd(True)
                    tempAccount.ShowDialog()
                Catch ex As Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try

        End Select

    End Sub

    Private Sub btnHome_MenuClick() Handles btnHome.MenuClick
        sbCallHome()
    End Sub

    ''' <summary>
    ''' Home and the other screens below are created lazily on first use and then reused.
    ''' </summary>
    Private Sub sbCallHome()
        If home Is Nothing Then home = New ucHome
        Call sbInitMenuActive()
        btnHome.fnSetActiveTF = True
        Call sbCallMainMenu(home)
    End Sub

    Private Sub btnCommunity_MenuClick() Handles btnCommunity.MenuClick
        Call sbCallCommunity()
    End Sub

    ''' <summary>
    ''' "BELL" selects the bell tab before switching; any other value leaves the current tab as it
    ''' was.
    ''' </summary>
    Private Sub sbCallCommunity(Optional strStartTab As String = "")

        If community Is Nothing Then community = New ucCommunityList("")

        If strStartTab = "BELL" Then
            community.TabControl1.SelectedTab = community.tabBell
        End If

        Call sbInitMenuActive()
        btnCommunity.fnSetActiveTF = True
        Call sbCallMainMenu(community)

    End Sub

    Private Sub btnOnlineMember_MenuClick() Handles btnOnlineMember.MenuClick
        Call sbCallNorlaLio()
    End Sub

    Private Sub sbCallNorlaLio()

        ' When the service is blocked the user is warned and logged out, and the online screen is
        ' never built.
        If FUNC_SMS.fnGetServiceBlock Then
            FUNC_MSGBOX.ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            Call sbCallLogout()
            Exit Sub
        End If

        If online Is Nothing Then online = New ucOnlineList
        Call sbInitMenuActive()
        btnOnlineMember.fnSetActiveTF = True
        Call sbCallMainMenu(online)

    End Sub

    Private Sub btnNonMember_MenuClick() Handles btnNonMember.MenuClick
        ' With payment, reserve and counsel all off, SMS sending is the only action left, so it
        ' opens directly instead of the menu.
        If VARS_MENUUSE.VARS_USE_PAYMENT_TF = False And VARS_MENUUSE.VARS_USE_RESERVE_TF = False And VARS_MENUUSE.VARS_USE_COUNSEL_TF = False Then
            Call sbNonSmsSend()
        Else
            ' The menu pops out at the button's right edge, 10 pixels down.
            cmsNonMember.Show(btnNonMember, New Point(btnNonMember.Width, 10))
        End If
    End Sub

    Private Sub mnuNonPaymentAdd_Click(sender As Object, e As EventArgs) Handles mnuNonPaymentAdd.Click
        ' -1 as the member key marks a non-member entry, as in the reserve and counsel items
        ' below.
        fnMemberPaymentAdd(Me, -1, 0, 0, -1)
    End Sub

    Private Sub mnuNonReserveAdd_Click(sender As Object, e As EventArgs) Handles mnuNonReserveAdd.Click
        FUNC_RESERVE.fnMemberReserveAdd(Me, -1, 0)
    End Sub

    Private Sub mnuNonCounselAdd_Click(sender As Object, e As EventArgs) Handles mnuNonCounselAdd.Click
        FUNC_COUNSEL.fnMemberCounselAdd(Me, -1, 0)
    End Sub

    Private Sub mnuNonAttendAdd_Click(sender As Object, e As EventArgs) Handles mnuNonAttendAdd.Click
        ' Non-member attendance has its own routine and is passed 0 instead of -1.
        FUNC_ATTEND.fnNonMemberAttendAdd(Me, 0)
    End Sub

    Private Sub mnuNonSmsSend_Click(sender As Object, e As EventArgs) Handles mnuNonSmsSend.Click
        Call sbNonSmsSend()
    End Sub

    Private Sub sbNonSmsSend()

        ' Same service-block check as the online screen: warn, log out and stop before the SMS
        ' dialog opens.
        If FUNC_SMS.fnGetServiceBlock Then
            FUNC_MSGBOX.ShowMsg("시스템 접속 문제가 발생하였습니다. 자동 로그아웃됩니다.", MsgBoxStyle.Critical)
            Call sbCallLogout()
            Exit Sub
        End If

        Try
            Dim tempSms As New frmSmsSendNoMember("")
            tempSms.ShowDialog()
        Catch Ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, Ex)
        End Try

    End Sub

    Private Sub mnuNonFaxSend_Click(sender As Object, e As EventArgs) Handles mnuNonFaxSend.Click
        Try
            ' The fax dialog opens with key 0 and every text field empty.
            Dim tempSms As New frmFaxSend(0, "", "", "", "", "")
            tempSms.ShowDialog()
        Catch Ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, Ex)
        End Try
    End Sub

#End Region

End Class
