' Adapts the member detail control to the global feature, permission and naming settings when it
' is set up. sbInitPermit reads the VARS, VARS_MENUUSE and FUNC_GIFT flags to show or hide panels,
' dispose whole tab pages and enable or disable action, export and print controls. sbInitCombo
' sets default search ranges and the shop name columns, then picks a stacked or side-by-side
' layout from My.Settings. sbInitCustomName replaces field captions with configured names and
' shrinks captions that are long. Call order matters because sbInitPermit and sbInitCombo both set
' btnExpand.Visible, and the side-by-side layout reads the pnlSummaryInfo position that
' sbInitPermit chooses.
Imports System.Text
Partial Public Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    Private Sub sbInitPermit()

        ' In the designer none of the runtime flags are applied, so every panel and tab stays as
        ' laid out.
        If Me.DesignMode = True Then Exit Sub

        ' The member key box is shown to admins and to the login user whose key is 1, and stays at
        ' its designer visibility for everyone else.
        If VARS.VARS_ADMIN_TF = True Or VARS.VARS_LOGIN_USER_KEY = 1 Then
            txtMemberKey.Visible = True
        End If

        '회사정보노출설정
        If VARS_MENUUSE.VARS_USE_COMPANY_TF = True Then
            pnlCompanyInfo.Visible = True
            ' The company panel takes 144 pixels, so the summary panel sits at Y 536 below it, or
            ' moves up to Y 392 when it is hidden.
            pnlSummaryInfo.Location = New System.Drawing.Point(200, 536)
        Else
            pnlCompanyInfo.Visible = False
            pnlSummaryInfo.Location = New System.Drawing.Point(200, 392)
        End If

        '최근내역 노출설정
        If VARS_MENUUSE.VARS_USE_PAYMENT_TF And
            VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And
            VARS_MENUUSE.VARS_MENU_RESERVE_TF And
            VARS_MENUUSE.VARS_USE_RESERVE_TF And
            VARS_MENUUSE.VARS_MENU_COUNSEL_TF And
            VARS_MENUUSE.VARS_USE_COUNSEL_TF Then
        Else
            ' The empty Then branch means the summary panel stays visible only when all six
            ' payment, reserve and counsel flags are true. Any single false flag hides it.
            pnlSummaryInfo.Visible = False
        End If

        '사진설정
        If VARS_MENUUSE.VARS_USE_PHOTO_TF Then
            pnlPhoto.Visible = True
            ' The name panel is 40 pixels tall next to the photo and grows to 48 when the no-photo
            ' panel is shown instead.
            Me.pnlMemberName.Size = New Size(192, 40)
            pnlNoPhoto.Visible = False
        Else
            pnlPhoto.Visible = False
            Me.pnlMemberName.Size = New Size(192, 48)

            pnlNoPhoto.Visible = True
        End If

        With VARS_MENUUSE.VARS_USE_LOCKER_TF
            ' Each .ToString gives "True" or "False", and VB converts that string back to the
            ' Boolean the property expects. The same pattern is used in every With block below.
            Me.txtLockerInfo.Enabled = .ToString
            btnLockerModify.Visible = .ToString
        End With

        '태그 사용 여부
        pnlMemberTagMain.Visible = VARS_MENUUSE.VARS_USE_TAG_TF

        '지인정보
        pnlMemberFriendMain.Visible = VARS_MENUUSE.VARS_USE_FRIEND_TF

        ' With tags off and friends on, the friend panel fills the space the tag panel would have
        ' used.
        If VARS_MENUUSE.VARS_USE_TAG_TF = False And VARS_MENUUSE.VARS_USE_FRIEND_TF = True Then
            pnlMemberFriendMain.Dock = DockStyle.Fill
        End If

        ' The splitter between the tag and friend panels appears only when both are shown.
        If VARS_MENUUSE.VARS_USE_TAG_TF = False Or VARS_MENUUSE.VARS_USE_FRIEND_TF = False Then
            Splitter1.Visible = False
        End If

        If VARS_MENUUSE.VARS_USE_PAYMENT_TF And VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF Then
            If VARS.VARS_PAYMENT_RENT_COUNT = 0 Then
                ' Disposing a tab page also takes it out of its TabControl, so the page disappears
                ' instead of just being disabled.
                tabMemberPayRent.Dispose()
                mnuPaymentReturn.Visible = False
            End If

            If VARS.VARS_PAYMENT_SERVICE_COUNT = 0 Then
                tabMemberPayNewService.Dispose()
                btnCouponUseList.Visible = False
                ' The payment add button moves into the hidden coupon button's place so no gap is
                ' left.
                btnMemberPaymentAdd.Location = btnCouponUseList.Location
            End If
        Else

            ' When payment is off, every payment tab is removed and the reserve-to-payment menu
            ' item is disabled and hidden.
            tabMemberPayment.Dispose()
            tabMemberPayNew.Dispose()
            tabMemberPayNewService.Dispose()
            tabMemberPayRent.Dispose()
            tabMemberPayTransaction.Dispose()
            mnuMemberReservePayAdd.Enabled = False
            mnuMemberReservePayAdd.Visible = False
        End If

        If VARS_MENUUSE.VARS_USE_MEMO_TF Then
        Else
            tabMemberMemo.Dispose()
        End If

        If VARS_MENUUSE.VARS_MENU_RESERVE_TF And VARS_MENUUSE.VARS_USE_RESERVE_TF Then
        Else
            tabMemberReserve.Dispose()
        End If

        If VARS_MENUUSE.VARS_MENU_COUNSEL_TF And VARS_MENUUSE.VARS_USE_COUNSEL_TF Then
        Else
            tabMemberCounsel.Dispose()
            txtCounselReserve.Enabled = False
            btnCounselReserveModify.Visible = False
        End If

        If VARS_MENUUSE.VARS_MENU_ATTEND_TF And VARS_MENUUSE.VARS_USE_ATTEND_TF Then
        Else
            tabMemberAttend.Dispose()

            ' Without attendance, the card number and kiosk password fields are locked and their
            ' edit and view buttons are hidden.
            txtCardNumber.Enabled = False
            txtKioskPwd.Enabled = False
            btnCardModify.Visible = False
            btnPwdView.Visible = False
        End If

        If VARS_MENUUSE.VARS_MENU_POINT_TF And VARS_MENUUSE.VARS_USE_POINT_TF Then
        Else
            txtMemberPoint.Enabled = False
            btnMemberPointAdd.Visible = False
            btnMemberPointAdd2.Enabled = False
            tabMemberPoint.Dispose()
        End If

        If VARS_MENUUSE.VARS_USE_FILE_TF Then
        Else
            tabMemberFile.Dispose()
        End If

        If VARS_MENUUSE.VARS_MENU_LOGIS_TF And VARS_MENUUSE.VARS_USE_LOGIS_TF Then
        Else
            tabMemberLogis.Dispose()
            mnuLogisAdd.Visible = False

            ' Setting the width to 0 hides the logistics columns but keeps them in their lists.
            chLogis.Width = 0
            chLogisPayNew.Width = 0
        End If

        If VARS_MENUUSE.VARS_USE_PLAN_TF Then
        Else
            tabMemberPlan.Dispose()
        End If

        '추가기능---------------------------------
        With VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            ' This block runs after the feature blocks above. For controls set in both places,
            ' such as btnMemberPointAdd2 or mnuMemberReservePayAdd, the value set here is their
            ' final Enabled state.
            btnMemberGroupModify.Visible = .ToString
            btnMsgRcvInfoModify.Visible = .ToString
            btnPayNewServiceAdd.Enabled = .ToString
            btnPayNewRentAdd.Enabled = .ToString
            btnPayNewRentReturn.Enabled = .ToString
            btnPayNewProductAdd.Enabled = .ToString
            btnPayNewProductLogisAdd.Enabled = .ToString
            btnMemberPaymentAdd.Enabled = .ToString
            mnuDelayAdd.Enabled = .ToString
            mnuPaymentReturn.Enabled = .ToString
            mnuLogisAdd.Enabled = .ToString
            mnuPaymentRefund.Enabled = .ToString
            btnMemberInfoMemoAdd.Enabled = .ToString
            btnMemberReserveAdd.Enabled = .ToString
            mnuMemberReservePayAdd.Enabled = .ToString
            mnuMemberReserveFix.Enabled = .ToString
            mnuMemberReserveCancel.Enabled = .ToString
            mnuMemberReserveNoShow.Enabled = .ToString
            mnuMemberCounselAdd.Enabled = .ToString
            mnuMemberCounselReply.Enabled = .ToString
            mnuMemberCounselAttachFile.Enabled = .ToString
            btnMemberAttendAdd.Enabled = .ToString
            btnMemberPointAdd.Enabled = .ToString
            btnMemberPointAdd2.Enabled = .ToString
            btnMemberPointInit.Enabled = .ToString
            btnMemberFileAdd.Enabled = .ToString
            btnLogisAdd.Enabled = .ToString
        End With

        '삭제기능---------------------------------
        With VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
            ' Delete actions follow their own permission flag, separate from the add permission
            ' above.
            mnuPaymentRemove.Enabled = .ToString
            btnMemberInfoMemoRemove.Enabled = .ToString
            mnuMemberReserveDelete.Enabled = .ToString
            mnuMemberCounselRemove.Enabled = .ToString
            btnMemberAttendRemove.Enabled = .ToString
            btnMemberPointDelete.Enabled = .ToString
            btnMemberFileRemove.Enabled = .ToString
            btnMemberLogisRemove.Enabled = .ToString
        End With

        '문자/알림톡---------------------------------
        btnGiftSend.Visible = VARS_MENUUSE.VARS_SMS_TF

        '선물샵---------------------------------
        btnGiftSend.Visible = FUNC_GIFT.VARS_GIFTSHOP_USE_TF

        With VARS_MENUUSE.VARS_EXCEL_TF
            ' Excel export buttons across every tab follow one flag.
            Me.btnPayNewServiceExcel.Enabled = .ToString
            Me.btnPayNewRentExcel.Enabled = .ToString
            Me.btnPayNewProductExcel.Enabled = .ToString
            Me.btnPayNewExcel.Enabled = .ToString

            Me.btnMemberPaymentExcel.Enabled = .ToString
            Me.btnMemberInfoMemoExcel.Enabled = .ToString
            Me.btnMemberPlanExcel.Enabled = .ToString
            Me.btnMemberReserveExcel.Enabled = .ToString
            Me.btnMemberCounselExcel.Enabled = .ToString
            Me.btnMemberAttendExcel.Enabled = .ToString
            Me.btnMemberPointExcel.Enabled = .ToString
            Me.btnMemberFileExcel.Enabled = .ToString
            Me.btnMemberLogisExcel.Enabled = .ToString
            Me.btnMemberTalkExcel.Enabled = .ToString
            Me.btnMemberCallExcel.Enabled = .ToString
        End With

        With VARS_MENUUSE.VARS_PRINT_TF
            ' Print buttons follow one flag, and the form-print menu item follows its own flag.
            btnPayNewServicePrint.Enabled = .ToString
            btnPayNewRentPrint.Enabled = .ToString
            btnPayNewProductPrint.Enabled = .ToString
            btnPayNewPrint.Enabled = .ToString

            btnMemberPaymentPrint.Enabled = .ToString
            btnMemberInfoMemoPrint.Enabled = .ToString
            btnMemberPlanPrint.Enabled = .ToString
            btnMemberReservePrint.Enabled = .ToString
            btnMemberCounselPrint.Enabled = .ToString
            btnMemberAttendPrint.Enabled = .ToString
            btnMemberPointPrint.Enabled = .ToString
            btnMemberFilePrint.Enabled = .ToString
            btnMemberLogisPrint.Enabled = .ToString
            btnMemberTalkPrint.Enabled = .ToString
            btnMemberCallPrint.Enabled = .ToString
        End With

        With VARS_MENUUSE.VARS_PRINT_FORM_TF
            mnuFormPrint.Enabled = .ToString
        End With

        If VAR_CID_OPEN = True Then
            ' The mobile call buttons appear only when VARS_MOBILE_MASK_INFO_TF equals 0. The
            ' phone and company phone call buttons depend only on VAR_CID_OPEN.
            If VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF = 0 Then
                btnCallMobile1.Visible = True
                btnCallMobile2.Visible = True
            End If
            btnCallTel.Visible = True
            btnCallCompanyTel.Visible = True
        End If


        ' Pay UI type 0 keeps only tabMemberPayment, and type 1 keeps the newer payment tabs and
        ' drops it. Any other value leaves whatever survived the payment permission block above.
        If VARS.VARS_PAY_UI_TYPE = 0 Then
            tabMemberPayNewService.Dispose()
            tabMemberPayNew.Dispose()
            tabMemberPayRent.Dispose()
            tabMemberPayTransaction.Dispose()
        ElseIf VARS.VARS_PAY_UI_TYPE = 1 Then
            tabMemberPayment.Dispose()
        End If

        If VARS_MENUUSE.VARS_USE_MSG_TF = False Then
            tabMemberMessage.Dispose()
            tabMemberCall.Dispose()
        End If

        ' If every tab page was disposed above, the tab area is hidden and the memo panel fills
        ' the control with an 8 pixel padding.
        If TabControl1.TabPages.Count = 0 Then
            btnExpand.Visible = False
            pnlMemberInfoDetail.Visible = False
            pnlMemberMemo.BringToFront()
            pnlMemberMemo.Dock = DockStyle.Fill
            pnlMemberMemo.Padding = New Padding(8)
        End If

    End Sub

    Private Sub sbInitCombo()
        If Me.DesignMode = True Then Exit Sub

        Call FUNC_COMBO.fnSetAutoComboProductType(cboProductType, "유형")

        ' Each search range defaults to one year back and one month ahead of the current time. Now
        ' is read again for each assignment.
        dtpMemberInfoPayment.fnSetStartDate = Now.AddYears(-1)
        dtpMemberInfoPayNew.fnSetStartDate = Now.AddYears(-1)
        dtpPayNew.fnSetStartDate = Now.AddYears(-1)
        dtpMemberInfoReserve.fnSetStartDate = Now.AddYears(-1)
        dtpMemberInfoCounsel.fnSetStartDate = Now.AddYears(-1)
        dtpMemberInfoPoint.fnSetStartDate = Now.AddYears(-1)
        dtpMemberInfoLogis.fnSetStartDate = Now.AddYears(-1)
        dtpMemberCallDate.fnSetStartDate = Now.AddYears(-1)

        dtpMemberInfoPayment.fnSetEndDate = Now.AddMonths(1)
        dtpMemberInfoPayNew.fnSetEndDate = Now.AddMonths(1)
        dtpPayNew.fnSetEndDate = Now.AddMonths(1)
        dtpMemberInfoReserve.fnSetEndDate = Now.AddMonths(1)
        dtpMemberInfoCounsel.fnSetEndDate = Now.AddMonths(1)
        dtpMemberInfoPoint.fnSetEndDate = Now.AddMonths(1)
        dtpMemberInfoLogis.fnSetEndDate = Now.AddMonths(1)
        dtpMemberCallDate.fnSetEndDate = Now.AddMonths(1)

        ' The attendance calendar starts on whatever start date dtpAttendDate already holds,
        ' because that picker is not set in this method.
        Me.calMemberAttend.setDate = Me.dtpAttendDate.fnGetStartDate

        Me.chkMemoOnlyTF.Checked = My.Settings.CONFIG_MEMBER_MEMO_ONLY_TF

        ' Shop name columns are kept only when there is more than one shop row. With zero or one
        ' row, they are taken out of their lists and disposed.
        If VARS_COMBO.dtShop.Rows.Count > 1 Then
            ' blnShopShowTF records the result so other code can tell whether the shop columns
            ' exist.
            blnShopShowTF = True
        Else
            blnShopShowTF = False
            chShopNamePay.ListView.Columns.Remove(chShopNamePay)
            chShopNameReserve.ListView.Columns.Remove(chShopNameReserve)
            chShopNamePay.Dispose()
            chShopNameReserve.Dispose()
        End If

        ' In view mode "A" the base panel is stacked on top with a resizable splitter. Its height
        ' is the saved size capped at 584, so a saved 700 gives 584 and a saved 400 stays 400.
        If My.Settings.CONFIG_MEMBERINFO_VIEW_MODE = "A" Then
            Me.pnlBase.Dock = DockStyle.Top
            Me.Splitter2.Dock = DockStyle.Top
            Me.pnlBase.Size = New Size(Me.pnlBase.Size.Width, Math.Min(584, My.Settings.CONFIG_MEMBERINFO_BASE_SIZE))
            Me.Splitter2.Enabled = True
            btnExpand.Visible = True
        Else
            ' In any other mode the base panel is docked left at a fixed width of 1016. The
            ' splitter is locked and the expand button is hidden.
            Me.pnlBase.Dock = DockStyle.Left
            Me.Splitter2.Dock = DockStyle.Left
            Me.pnlBase.Size = New Size(1016, Me.pnlBase.Size.Height)
            ' The tag and friend panels are moved out of pnlBase into pnlMemberInfo and undocked
            ' so they can be placed by coordinates.
            Me.pnlBase.Controls.Remove(Me.pnlMemberTagMain)
            Me.pnlBase.Controls.Remove(Me.pnlMemberFriendMain)
            Me.pnlMemberInfo.Controls.Add(Me.pnlMemberTagMain)
            Me.pnlMemberInfo.Controls.Add(Me.pnlMemberFriendMain)
            Me.pnlMemberTagMain.Dock = DockStyle.None
            Me.pnlMemberFriendMain.Dock = DockStyle.None
            ' The tag panel sits right under the summary panel, 8 pixels in from its left edge and
            ' 16 pixels narrower. The friend panel goes 8 pixels below it, and both are 160 tall.
            ' For example, with the summary at (200, 392) and height H, the tag panel goes to
            ' (208, 392+H) and the friend panel to (208, 560+H). These positions use the summary
            ' location at call time, which sbInitPermit sets from the company flag.
            Me.pnlMemberTagMain.Location = New Point(Me.pnlSummaryInfo.Location.X + 8, Me.pnlSummaryInfo.Location.Y + Me.pnlSummaryInfo.Height)
            Me.pnlMemberTagMain.Size = New Size(Me.pnlSummaryInfo.Width - 16, 160)
            Me.pnlMemberFriendMain.Location = New Point(Me.pnlMemberTagMain.Location.X, Me.pnlMemberTagMain.Location.Y + Me.pnlMemberTagMain.Height + 8)
            Me.pnlMemberFriendMain.Size = New Size(Me.pnlMemberTagMain.Width, 160)
            Me.Splitter2.Enabled = False
            btnExpand.Visible = False
        End If
    End Sub

    Private Sub sbInitCustomName()
        ' Without custom names set, every caption keeps its designer text. This method has no
        ' design mode check.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            lblMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            lblNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            lblMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            lblAgeRange.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            lblUserName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            lblRegReason.Text = VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON
            lblAdverChannel.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL
            lblMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            lblMobile2.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2
            lblTel.Text = VARS_CUSTOMNAME.CUSTOM_NAME_TELNUM
            lblFax.Text = VARS_CUSTOMNAME.CUSTOM_NAME_FAXNUM
            lblTelMemo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_TELMEMO
            lblCarName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_CARNAME
            lblBirth.Text = VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH
            lblWedding.Text = VARS_CUSTOMNAME.CUSTOM_NAME_WEDDING
            lblMemberPoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT
            lblEtc1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC1
            lblEtc2.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC2

            ' The user name columns in the product, memo, reserve and counsel lists share the user
            ' name caption.
            chUserNameProduct.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chUserNameMemo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chUserNameReserve.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chUserNameCounsel.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME

            ' This single 8-point font in the control's font family is shared by every label that
            ' needs shrinking.
            Dim sngFont9 As New Font(Me.Font.Name, 8)

            ' The length test counts bytes in the system default encoding, not characters. Where a
            ' character takes two bytes, five characters make 10 bytes and shrink the label, while
            ' nine single-byte characters stay at full size. A custom name of Nothing makes
            ' GetByteCount throw.
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO) > 9 Then
                lblMemberNo.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME) > 9 Then
                lblNickName.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP) > 9 Then
                lblMemberGroup.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE) > 9 Then
                lblAgeRange.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME) > 9 Then
                lblUserName.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON) > 9 Then
                lblRegReason.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL) > 9 Then
                lblAdverChannel.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1) > 9 Then
                lblMobile1.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2) > 9 Then
                lblMobile2.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_TELNUM) > 9 Then
                lblTel.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_FAXNUM) > 9 Then
                lblFax.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_TELMEMO) > 9 Then
                lblTelMemo.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_CARNAME) > 9 Then
                lblCarName.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_BIRTH) > 9 Then
                lblBirth.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_WEDDING) > 9 Then
                lblWedding.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT) > 9 Then
                lblMemberPoint.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_ETC1) > 9 Then
                lblEtc1.Font = sngFont9
            End If
            If Encoding.Default.GetByteCount(VARS_CUSTOMNAME.CUSTOM_NAME_ETC2) > 9 Then
                ' The last caption uses the same 9-byte limit as all the others.
                lblEtc2.Font = sngFont9
            End If
        End If
    End Sub

End Class
