' Sets up a dialog for adding or editing one reservation for a member, and fills it from keys and
' seed values given to the constructor. The constructor only stores those values, and the Load
' handler does the work in order: it fills the combo and list controls, applies permissions, sets
' up the product selector, then shows either a new-member entry panel or the member side panel.
' Seed values are applied after that, and they override the defaults set earlier. The load flag is
' then set, and a deleted-member check may close the dialog. When the new-member panel finds a
' mobile number that already exists, that member is adopted and the dialog switches to member
' mode.
Imports RenriLia.FUNC_COMBO
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_COMMON
Imports RiverControl
Imports RenriLia.Vars

Partial Public Class frmMemberReserveAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Zero means no member is known yet; if the reservation key is also zero, Load shows the
    ''' new-member panel. The value is replaced when a duplicate mobile number is reported.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' A positive value means an existing reservation is being edited: its reservation and
    ''' transaction data are loaded, and the save-continue and save-loop buttons are hidden.
    ''' </summary>
    Private intMemberReserveKey As Integer = 0
    Private intReserveGroupKey As Integer = 0
    Private intTransactionKey As Integer = 0
    ''' <summary>
    ''' Seed values are applied by update_seed after loading finishes; an empty string leaves that
    ''' control at its default.
    ''' </summary>
    Private strSeedDate As String = ""
    Private strSeedPhone As String = ""
    Private strSeedUser As String = ""
    Private strSeedRoom As String = ""

    Private intModifyShopKey As Integer = 0
    Private strModifyReserveStatus As String = ""
    Private dtpModifyReserveDate As Date = Now
    Private dtpModifyReserveEnd As Date = Now
    Private intModifyGuestCount As Integer = 0
    Private intModifyReserveMoney As Integer = 0
    Private strModifyReserveUserName As String = ""
    Private dtpRegDate As Date = Now
    Private strReserveStatus As String = "예약중"

    ''' <summary>
    ''' Becomes True only after combos, member info and seed values have been applied, so it stays
    ''' False while Load is still changing control values.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' Only stores the keys and seeds; every control is set up later in Load, so the order there is
    ''' what matters.
    ''' </summary>
    Public Sub New(MemberKey As Integer, MemberReserveKey As Integer, SeedDate As String, SeedPhone As String, SeedUser As String, SeedRoom As String)

        InitializeComponent()

        intMemberKey = MemberKey
        intMemberReserveKey = MemberReserveKey
        strSeedDate = SeedDate
        strSeedPhone = SeedPhone
        strSeedUser = SeedUser
        strSeedRoom = SeedRoom

    End Sub

    Private Sub frmMemberReseveAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblUserName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
        chUserName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME

        sbInitCombo()
        sbInitPermit()

        ' The quick-date button shows the day of the month two days ahead; on Jan 30 it reads 01
        ' followed by the day suffix, because the date rolls into Feb 1.
        btnDate3.Text = Now.AddDays(2).ToString("dd" & "일")

        txtReserveProduct.Text = ""
        txtReserveProduct.Tag = 0

        ' The product selector is tied to this reservation key; for an existing reservation its
        ' products are loaded right away.
        fProduct = New frmMemberReserveProductSelect(intMemberReserveKey)

        If intMemberReserveKey > 0 Then
            fProduct.update_reserve_product()
        End If

        ' With both keys zero there is no member to show, so the new-member panel is shown and
        ' told it is being used from a reservation.
        If intMemberKey = 0 And intMemberReserveKey = 0 Then
            UcSideMemberInfo1.Visible = False
            UcMemberAdd1.Visible = True
            UcMemberAdd1.strCallType = "예약"
        Else
            UpdateInfo_MemberInfo()
        End If

        ' Runs after UpdateInfo_MemberInfo and sbInitCombo so the seeded user and room replace the
        ' login user name set there.
        update_seed()

        FORM_LOAD_COMPLETE_TF = True

        ' The side panel reports -2 for a deleted member; the dialog then returns Cancel and
        ' closes.
        If UcSideMemberInfo1.fnGetMemberKey = -2 Then
            ShowMsg("선택한 회원은 삭제되었습니다. 이 창을 종료합니다.", MsgBoxStyle.Exclamation)
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If

        ' Called last so it sees the seeded date and time.
        sbReserveDateChanged()
    End Sub

    Private Sub frmMemberCounselAdd_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' When the form is shown with Show instead of ShowDialog, the modal marker is hidden and a
        ' message box takes its place.
        If Not Modal Then
            rsModal.Visible = False
            txtModalMsg.Visible = True
        End If
    End Sub

    Private Sub sbInitPermit()

        ' Skipped in the designer so it does not read global settings at design time; only the
        ' four buttons set below change.
        If Not DesignMode Then
            Dim tfMemberAdd As Boolean = VARS_ADMIN_TF
            Dim tfMemberRemove As Boolean
            Dim tfInfoAdd As Boolean
            Dim tfInfoRemove As Boolean

            tfMemberAdd = VARS_LOGIN_LOGINUSER_KEY > 0 And VARS_ADMIN_PERMIT_TF = False
            tfMemberAdd = VARS_USE_COMPANY_TF
            tfMemberRemove = VARS_USE_COMPANY_TF
            tfMemberAdd = VARS_USE_LOCKER_TF
            tfMemberRemove = VARS_USE_LOCKER_TF
            tfMemberAdd = VARS_USE_PAYMENT_TF
            tfMemberAdd = VARS_MENU_MEMBER_PAYMENT_TF
            tfMemberAdd = VARS_MENU_MEMBER_PAYMENT_TF And VARS_USE_PAYMENT_TF
            tfMemberAdd = VARS_PAYMENT_RENT_COUNT
            tfMemberAdd = VARS_PAYMENT_SERVICE_COUNT
            tfMemberAdd = VARS_USE_MEMO_TF
            tfMemberAdd = VARS_USE_MEMO_TF
            tfMemberAdd = VARS_USE_RESERVE_TF
            tfMemberAdd = VARS_MENU_RESERVE_TF
            tfMemberAdd = VARS_USE_COUNSEL_TF
            tfMemberAdd = VARS_MENU_COUNSEL_TF
            tfMemberAdd = VARS_USE_ATTEND_TF
            tfMemberAdd = VARS_MENU_ATTEND_TF
            tfMemberAdd = VARS_USE_POINT_TF
            tfMemberAdd = VARS_MENU_POINT_TF
            tfMemberAdd = VARS_USE_FILE_TF
            tfMemberAdd = VARS_MENU_FILE_TF
            tfMemberAdd = VARS_USE_FILE_TF
            tfMemberAdd = VARS_USE_LOGIS_TF
            tfMemberAdd = VARS_MENU_LOGIS_TF
            tfMemberAdd = VARS_USE_LOGIS_TF And VARS_MENU_LOGIS_TF
            tfMemberAdd = VARS_PERMIT_MEMBER_ADD_TF
            tfMemberAdd = VARS_PERMIT_MEMBER_REMOVE_TF
            tfMemberAdd = VARS_PERMIT_INFO_ADD_TF

            ' Without info-add permission the OK button is hidden, and duplicate check and product
            ' selection are disabled.
            btnOk.Enabled = VARS_PERMIT_INFO_ADD_TF
            btnOk.Visible = VARS_PERMIT_INFO_ADD_TF
            btnDupliCheck.Enabled = VARS_PERMIT_INFO_ADD_TF
            btnProductSelect.Enabled = VARS_PERMIT_INFO_ADD_TF

            tfInfoRemove = VARS_PERMIT_INFO_REMOVE_TF
            tfInfoAdd = VARS_SMS_TF
            tfInfoRemove = VARS_EXCEL_TF
            tfInfoAdd = VARS_PRINT_TF
            tfInfoRemove = VARS_PRINT_FORM_TF

            ' The print-form button is shown and enabled only when the print-form setting is on.
            btnPrintForm.Enabled = VARS_PRINT_FORM_TF
            btnPrintForm.Visible = VARS_PRINT_FORM_TF

            tfInfoAdd = VARS_MENU_PAYMENT_TF
            tfInfoRemove = VARS_MENU_STATUS_TF
            tfInfoAdd = VARS_MENU_PRODUCT_TF
            tfInfoRemove = VARS_USE_STOCK_TF
            tfInfoAdd = VARS_MENU_STOCK_TF
            tfInfoAdd = VARS_USE_AGENT_TF
            tfInfoAdd = VARS_MENU_AGENT_TF
            tfInfoAdd = VARS_MENU_ACCOUNT_TF

            tfInfoAdd = VARS_USE_NONMEMBER_TF
            tfInfoAdd = VAR_CID_OPEN
            tfInfoAdd = VARS_KAKAO_SENDER_KEY.Length > 0

            tfInfoRemove = VARS_LOGIN_TEST_MODE_TF

        End If

    End Sub

    Private Sub sbInitCombo()

        fnSetAutoComboShop(cboShopKey, "")
        ' The shop picker is shown in place of the form title only when its list has more than one
        ' item, and it preselects the current shop when that key is positive.
        If cboShopKey.Items.Count > 1 Then
            If VARS_SHOP_KEY > 0 Then
                cboShopKey.fnSetKey("") = VARS_SHOP_KEY
            End If
            lblShopKey.Visible = True
            cboShopKey.Visible = True
            lblFormTitle.Visible = False
        End If

        fnSetAutoComboReserveType(cboReserveType, "예약 유형")
        fnSetAutoComboReserveRoom(cboReserveRoom, "예약 호실")
        ' The list includes an unassigned entry, but it starts on the logged-in user's name.
        fnSetAutoComboLoginUserName(cboReserveUserName, "미지정", True)
        cboReserveUserName.Text = VARS_LOGIN_USER_NAME

        Dim i As Integer
        ' Business hours are used only when both ends are positive, so a start of 0 falls back to
        ' the full 0–23 range. For example, start 9 and end 20 in 12-hour mode give morning 09
        ' through afternoon 12, then afternoon 01 through 08. Each item's value is always the
        ' 24-hour hour.
        If VARS_RESERVE_BIZ_HOUR_START > 0 And VARS_RESERVE_BIZ_HOUR_END > 0 Then
            For i = VARS_RESERVE_BIZ_HOUR_START To VARS_RESERVE_BIZ_HOUR_END
                If VARS_RESERVE_24HOUR_TF Then

                    lbReserveTimeHour.Items.Add(New RcCode(i.ToString.PadLeft(2, "0"c) & "시", i))
                    lbReserveEndHour.Items.Add(New RcCode(i.ToString.PadLeft(2, "0"c) & "시", i))

                Else
                    If i < 12 Then

                        lbReserveTimeHour.Items.Add(New RcCode("오전" & i.ToString.PadLeft(2, "0"c) & "시", i))
                        lbReserveEndHour.Items.Add(New RcCode("오전" & i.ToString.PadLeft(2, "0"c) & "시", i))

                    ElseIf i = 12 Then

                        lbReserveTimeHour.Items.Add(New RcCode("오후12시", i))
                        lbReserveEndHour.Items.Add(New RcCode("오후12시", i))

                    Else

                        lbReserveTimeHour.Items.Add(New RcCode("오후" & (i - 12).ToString.PadLeft(2, "0"c) & "시", i))
                        lbReserveEndHour.Items.Add(New RcCode("오후" & (i - 12).ToString.PadLeft(2, "0"c) & "시", i))

                    End If
                End If

            Next
        Else

            For i = 0 To 23
                If VARS_RESERVE_24HOUR_TF Then

                    lbReserveTimeHour.Items.Add(New RcCode(i.ToString.PadLeft(2, "0"c) & "시", i))
                    lbReserveEndHour.Items.Add(New RcCode(i.ToString.PadLeft(2, "0"c) & "시", i))

                Else
                    If i < 12 Then

                        lbReserveTimeHour.Items.Add(New RcCode("오전" & i.ToString.PadLeft(2, "0"c) & "시", i))
                        lbReserveEndHour.Items.Add(New RcCode("오전" & i.ToString.PadLeft(2, "0"c) & "시", i))

                    ElseIf i = 12 Then

                        lbReserveTimeHour.Items.Add(New RcCode("오후12시", i))
                        lbReserveEndHour.Items.Add(New RcCode("오후12시", i))
                    Else

                        lbReserveTimeHour.Items.Add(New RcCode("오후" & (i - 12).ToString.PadLeft(2, "0"c) & "시", i))
                        lbReserveEndHour.Items.Add(New RcCode("오후" & (i - 12).ToString.PadLeft(2, "0"c) & "시", i))

                    End If
                End If

            Next
        End If

        ' Minutes step by the configured gap; for example, a gap of 15 gives 00, 15, 30 and 45.
        For i = 0 To 59 Step VARS_RESERVE_MINUTE_GAP
            lbReserveTimeMinute.Items.Add(New RcCode(i.ToString.PadLeft(2, "0"c) & "분", i))
            lbReserveEndMinute.Items.Add(New RcCode(i.ToString.PadLeft(2, "0"c) & "분", i))
        Next

        ' Selecting the first entries means a time is always selected, even when there is no seed
        ' date.
        lbReserveTimeHour.SelectedIndex = 0
        lbReserveTimeMinute.SelectedIndex = 0
        lbReserveEndHour.SelectedIndex = 0
        lbReserveEndMinute.SelectedIndex = 0

        ' With end times turned off, the end pickers and the duplicate-check button are hidden.
        ' sbInitPermit only sets the button's Enabled state.
        If Not VARS_RESERVE_END_TIME_TF Then
            lblReserveTimeTindle.Visible = False
            lbReserveEndHour.Visible = False
            lbReserveEndMinute.Visible = False
            btnDupliCheck.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Hour and minute are chosen by matching each item's code value. If the seed is off the grid,
    ''' for example 10:07 with a 15-minute gap, the minute stays at index 0, and an hour outside
    ''' business hours does the same. Exceptions are reported so that Load can continue.
    ''' </summary>
    Private Sub update_seed()

        Try

            If strSeedDate.Length > 0 AndAlso IsDate(strSeedDate) Then

                ' The implicit string-to-date conversion is guarded by the IsDate check above.
                Dim dtpDate As Date = strSeedDate

                dtpReserveDate.Value = dtpDate

                For i = 0 To (lbReserveTimeHour.Items.Count - 1)
                    If RcCode.fnCtype(lbReserveTimeHour.Items.Item(i)).fnCode(0) = dtpDate.Hour Then
                        lbReserveTimeHour.SelectedIndex = i
                        Exit For
                    End If
                Next
                For i = 0 To (lbReserveTimeMinute.Items.Count - 1)
                    If RcCode.fnCtype(lbReserveTimeMinute.Items.Item(i)).fnCode(0) = dtpDate.Minute Then
                        lbReserveTimeMinute.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If

            If strSeedPhone.Length > 0 Then
                ' The phone number only matters to the new-member panel, which is visible only
                ' when no member key was given.
                UcMemberAdd1.strSeedPhone = strSeedPhone
            End If

            If strSeedUser.Length > 0 Then
                cboReserveUserName.Text = strSeedUser
            End If

            If strSeedRoom.Length > 0 Then
                cboReserveRoom.Text = strSeedRoom
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub UpdateInfo_MemberInfo()

        ' Reservation and transaction data are loaded before the member panel is filled, and only
        ' for an existing reservation.
        If intMemberReserveKey > 0 Then
            update_reserve()
            update_transaction()
        End If

        UcSideMemberInfo1.sbSetMemberInfo("B", intMemberKey)
        UcSideMemberInfo1.Visible = True
        UcMemberAdd1.Visible = False

        ' Edit mode hides the repeat-save buttons, while a new reservation disables the work log.
        ' The two modes also use different SMS notice titles.
        If intMemberReserveKey > 0 Then
            UcSideMemberInfo1.sbSetSmsSend("예약 수정 알림", True)
            btnSaveContinue.Enabled = False
            btnSaveContinue.Visible = False
            btnSaveLoop.Enabled = False
            btnSaveLoop.Visible = False
        Else
            UcSideMemberInfo1.sbSetSmsSend("예약 등록 알림", True)
            btnWorkLog.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The parameter shadows the field, hence Me. The new-member panel raises this event for a
    ''' mobile number that already exists, so the dialog takes that member and switches to the side
    ''' panel.
    ''' </summary>
    Private Sub UcMemberAdd1_DuplicateMobile(intMemberKey As Integer) Handles UcMemberAdd1.DuplicateMobile
        Me.intMemberKey = intMemberKey
        UpdateInfo_MemberInfo()


    End Sub

End Class
