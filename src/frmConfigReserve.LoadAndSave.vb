' Builds the reservation settings dialog and saves it. The constructor keeps an optional page tag.
' Load fills the eleven-item menu and every combo with fixed codes, lets update_info set the
' controls from stored values, then selects a menu item and, if a tag was given, jumps to that
' page. Choosing a menu item hides all panels, shows the one for its tag and reloads that page's
' list where it has one. btnOk_Click writes local options to My.Settings, then saves the per-user
' sections through several stored procedures, the first of which gates the rest, and finally
' copies the main values into VARS_RESERVE for the running session.
Imports RiverControl
Imports System.Data.SqlClient

Partial Public Class frmConfigReserve
	Inherits frm00ShowDialog

    ''' <summary>
    ''' SeedMenu is a menu tag ("A" to "K"). Callers open "C" for the rooms and "D" for online
    ''' booking; with none the first page is shown.
    ''' </summary>
    Public Sub New(Optional SeedMenu As String = "")
        InitializeComponent()
        ' The tag is only stored here; ViewPnlConfig needs the menu items, which exist only after
        ' Load adds them.
        strSeedMenu = SeedMenu
    End Sub

    Private Sub frmConfigReserve_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor = Cursors.WaitCursor

            ' Each Tag must match a Case in lvConfig_SelectedIndexChanged.
            lvConfig.Items.Add("예약 환경", 0).Tag = "A"
            ' All items use image index 0; only the Tag drives which panel appears.
            lvConfig.Items.Add("예약 유형 설정", 0).Tag = "B"
            lvConfig.Items.Add("예약 호실 설정", 0).Tag = "C"
            lvConfig.Items.Add("예약 연동", 0).Tag = "D"
            lvConfig.Items.Add("예약 연동 옵션", 0).Tag = "E"
            lvConfig.Items.Add("예약 상품 설정", 0).Tag = "F"
            lvConfig.Items.Add("예약 회원 정보", 0).Tag = "G"
            lvConfig.Items.Add("예약 확인 설정", 0).Tag = "H"
            lvConfig.Items.Add("예약 알림 설정", 0).Tag = "I"
            lvConfig.Items.Add("취소 사유 설정", 0).Tag = "J"
            lvConfig.Items.Add("키오스크", 0).Tag = "K"

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

        ' The combos are filled before update_info, which selects their items by the stored keys.
        update_combo()
        ' update_info must follow update_combo, or there would be no items to select by key.
        update_info()

        ' Setting Selected raises lvConfig_SelectedIndexChanged, which shows the matching panel,
        ' so the form never opens with every panel hidden.
        lvConfig.Items(intDisplayIndex).Selected = True

        If strSeedMenu IsNot Nothing AndAlso strSeedMenu.Length > 0 Then
            ' The seed page is selected after the default one, so it is the page left showing; a
            ' tag that matches no item leaves the default page in place.
            ViewPnlConfig(strSeedMenu)
        End If
    End Sub

    Private Sub update_combo()
        ' Title styles of the calendar entries, as ucReserveList draws them (0 to 7).
        cboReserveCalendarView.Items.Add(New RcCode("이름", 0))
        ' The key is the stored style code; the index only sets the display order.
        cboReserveCalendarView.Items.Add(New RcCode("시간 + 이름", 1))
        cboReserveCalendarView.Items.Add(New RcCode("시간 + 이름 + 유형", 2))
        cboReserveCalendarView.Items.Add(New RcCode("시간 + 이름 + 인원", 3))
        cboReserveCalendarView.Items.Add(New RcCode("시간 + 이름 + 담당자", 4))
        cboReserveCalendarView.Items.Add(New RcCode("시간 + 이름 + 호실", 5))
        cboReserveCalendarView.Items.Add(New RcCode("시간 + 이름 + 별명", 6))
        cboReserveCalendarView.Items.Add(New RcCode("시간 + 별명 + 유형", 7))
        ' Index 0 is only a starting value that update_info replaces with the stored key.
        cboReserveCalendarView.SelectedIndex = 0

        ' -1 is "not set", which the login falls back to a whole day for.
        cboBizHourStart.Items.Add(New RcCode("지정 안함", -1))
        cboBizHourEnd.Items.Add(New RcCode("지정 안함", -1))
        For i As Integer = 0 To 23
            ' The key is the hour itself, and the text is zero-padded, so hour 7 shows as "07시"
            ' with key 7.
            cboBizHourStart.Items.Add(New RcCode(i.ToString("00") & "시", i))
            cboBizHourEnd.Items.Add(New RcCode(i.ToString("00") & "시", i))
        Next
        cboBizHourStart.SelectedIndex = 0
        cboBizHourEnd.SelectedIndex = 0

        ' The booking window steps through each hour by this gap, so every value divides 60.
        For Each intGap As Integer In {5, 10, 15, 20, 30, 60}
            cboMinuteGap.Items.Add(New RcCode(intGap & "분", intGap))
            ' The in-house calendar and online booking keep separate gaps drawn from the same six
            ' values.
            cboOutMinuteGap.Items.Add(New RcCode(intGap & "분", intGap))
        Next
        cboMinuteGap.SelectedIndex = 0
        cboOutMinuteGap.SelectedIndex = 0

        ' Keys are days, and a month counts as 30, so "3개월" is stored as 90.
        cboOutReserveLimit.Items.Add(New RcCode("1주일", 7))
        cboOutReserveLimit.Items.Add(New RcCode("2주일", 14))
        cboOutReserveLimit.Items.Add(New RcCode("1개월", 30))
        cboOutReserveLimit.Items.Add(New RcCode("2개월", 60))
        cboOutReserveLimit.Items.Add(New RcCode("3개월", 90))
        cboOutReserveLimit.SelectedIndex = 0

        ' Key 0 allows duplicate bookings and key 1 limits them;
        ' cboOutDupliCheckTF_SelectedIndexChanged relies on these codes.
        cboOutDupliCheckTF.Items.Add(New RcCode("중복 예약 허용", 0))
        cboOutDupliCheckTF.Items.Add(New RcCode("중복 예약 제한", 1))
        cboOutDupliCheckTF.SelectedIndex = 0

        For i As Integer = 1 To 10
            ' Key n is the number of bookings allowed in the same slot, from 1 to 10.
            cboOutDupliCheckMax.Items.Add(New RcCode("동시간 " & i & "건", i))
        Next
        cboOutDupliCheckMax.SelectedIndex = 0

        For i As Integer = 1 To 20
            ' The key is the largest party size from 1 to 20 that online booking accepts when the
            ' count field is used.
            cboOutUseCountMax.Items.Add(New RcCode("최대 " & i & "명", i))
        Next
        cboOutUseCountMax.SelectedIndex = 0

        ' The only total-calculation method has key 0.
        cboTotalCalcMethod.Items.Add(New RcCode("상품 금액 합산", 0))
        cboTotalCalcMethod.SelectedIndex = 0

        ' Key 0 takes each product's running time and key 1 the value in cboFixedRunTime.
        cboTimeCalcMethod.Items.Add(New RcCode("상품 이용 시간", 0))
        cboTimeCalcMethod.Items.Add(New RcCode("고정 시간", 1))
        cboTimeCalcMethod.SelectedIndex = 0

        ' The same minute codes as a product's running time.
        cboFixedRunTime.Items.Add(New RcCode("10분", 10))
        cboFixedRunTime.Items.Add(New RcCode("20분", 20))
        cboFixedRunTime.Items.Add(New RcCode("30분", 30))
        cboFixedRunTime.Items.Add(New RcCode("40분", 40))
        cboFixedRunTime.Items.Add(New RcCode("50분", 50))
        cboFixedRunTime.Items.Add(New RcCode("1시간", 60))
        cboFixedRunTime.Items.Add(New RcCode("1시간 30분", 90))
        cboFixedRunTime.Items.Add(New RcCode("2시간", 120))
        cboFixedRunTime.Items.Add(New RcCode("2시간 30분", 150))
        cboFixedRunTime.Items.Add(New RcCode("3시간", 180))
        cboFixedRunTime.Items.Add(New RcCode("5시간", 300))
        cboFixedRunTime.SelectedIndex = 0

        ' The notice combos are filled by a shared helper, so their keys come from it rather than
        ' from this form.
        fnSetAutoComboPushReceiver(cboSmsReserveAdd, "", False)
        fnSetAutoComboPushReceiver(cboSmsReserveCancel, "", False)

        ' Both message-type combos use the same codes: 0 app push, 1 SMS, 2 LMS.
        cboSmsReserveAddType.Items.Add(New RcCode("앱 푸시", 0))
        cboSmsReserveAddType.Items.Add(New RcCode("SMS", 1))
        cboSmsReserveAddType.Items.Add(New RcCode("LMS", 2))
        cboSmsReserveAddType.SelectedIndex = 0
        cboSmsReserveCancelType.Items.Add(New RcCode("앱 푸시", 0))
        cboSmsReserveCancelType.Items.Add(New RcCode("SMS", 1))
        cboSmsReserveCancelType.Items.Add(New RcCode("LMS", 2))
        cboSmsReserveCancelType.SelectedIndex = 0

        ' The three sender combos are filled the same way; fnGetSenderNumber later reads the
        ' "SenderNumber" field of whichever item is chosen.
        fnSetAutoComboSmsSender(cboSmsReserveAddSender, "")
        fnSetAutoComboSmsSender(cboSmsReserveCancelSender, "")
        fnSetAutoComboSmsSender(cboAuthSender, "")

        ' The kiosk table and background lists use the codes of the attendance kiosk.
        cboReserveTableSize.Items.Add(New RcCode("작게", 1))
        cboReserveTableSize.Items.Add(New RcCode("보통", 2))
        cboReserveTableSize.Items.Add(New RcCode("크게", 3))
        ' Index 1 makes the medium size (key 2) the default.
        cboReserveTableSize.SelectedIndex = 1

        ' The list order is not the key order: index 0 is centre (key 2) and left (key 1) comes
        ' last, so values must be matched by key, not by index.
        cboReserveTableAlign.Items.Add(New RcCode("가운데 정렬", 2))
        cboReserveTableAlign.Items.Add(New RcCode("오른쪽 정렬", 3))
        cboReserveTableAlign.Items.Add(New RcCode("왼쪽 정렬", 1))
        cboReserveTableAlign.SelectedIndex = 0

        cboReserveTableColor.Items.Add(New RcCode("어둡게", 1))
        cboReserveTableColor.Items.Add(New RcCode("밝게", 2))
        cboReserveTableColor.SelectedIndex = 0

        ' The keys are not in list order: the default is -1, the colours are 8 and 9, and 0 (the
        ' user's own file) is placed last; cboReserveKioskBackType_SelectedIndexChanged enables
        ' the file button only for 0.
        cboReserveKioskBackType.Items.Add(New RcCode("기본", -1))
        cboReserveKioskBackType.Items.Add(New RcCode("색상_어두운 회색", 8))
        cboReserveKioskBackType.Items.Add(New RcCode("색상_밝은 회색", 9))
        cboReserveKioskBackType.Items.Add(New RcCode("기본_헤어", 6))
        cboReserveKioskBackType.Items.Add(New RcCode("기본_애견", 7))
        cboReserveKioskBackType.Items.Add(New RcCode("기본_달리기", 1))
        cboReserveKioskBackType.Items.Add(New RcCode("기본_푸쉬업", 2))
        cboReserveKioskBackType.Items.Add(New RcCode("기본_수영", 3))
        cboReserveKioskBackType.Items.Add(New RcCode("기본_요가", 4))
        cboReserveKioskBackType.Items.Add(New RcCode("기본_골프", 5))
        cboReserveKioskBackType.Items.Add(New RcCode("직접 입력", 0))
        cboReserveKioskBackType.SelectedIndex = 0
    End Sub

    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged
        ' A ListView raises this event when the old item is deselected as well as when the new one
        ' is selected; the first call sees no selection and returns.
        If lvConfig.SelectedItems.Count = 0 Then Exit Sub

        Try
            ' The tag is the value matched by the Select Case below.
            strCurrentMenuIndex = lvConfig.SelectedItems(0).Tag.ToString
            ' The type, room, product and cancel-reason lists share intKey.
            intKey = 0

            ' Every panel is hidden first so that exactly one is visible after the Select.
            pnlReserveInfo.Visible = False
            pnlReserveType.Visible = False
            pnlReserveRoom.Visible = False
            pnlMain.Visible = False
            pnlOutDetail.Visible = False
            pnlReserveProduct.Visible = False
            pnlReserveMember.Visible = False
            pnlReserveConfirm.Visible = False
            pnlOutReserveNotify.Visible = False
            pnlCancelReason.Visible = False
            pnlKiosk.Visible = False

            Select Case strCurrentMenuIndex
                Case "A"
                    pnlReserveInfo.Visible = True
                Case "B"
                    pnlReserveType.Visible = True
                    ' Only the four list pages reload on every visit; the other pages keep the
                    ' values from update_info plus any unsaved edits.
                    update_reservetype()
                Case "C"
                    pnlReserveRoom.Visible = True
                    update_reserveroom()
                Case "D"
                    pnlMain.Visible = True
                Case "E"
                    pnlOutDetail.Visible = True
                Case "F"
                    pnlReserveProduct.Visible = True
                    update_product()
                Case "G"
                    pnlReserveMember.Visible = True
                Case "H"
                    pnlReserveConfirm.Visible = True
                Case "I"
                    pnlOutReserveNotify.Visible = True
                Case "J"
                    pnlCancelReason.Visible = True
                    update_cancelreason()
                Case "K"
                    pnlKiosk.Visible = True
            End Select
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub ViewPnlConfig(ByVal ItemIndex As String)
        For Each xItem As ListViewItem In lvConfig.Items
            ' The first item whose Tag matches is selected, which raises the change event that
            ' shows its panel; an unknown tag changes nothing.
            If xItem.Tag.ToString = ItemIndex Then
                xItem.Selected = True
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The products marked for online booking, with the name, running time and picture shown
    ''' there. The Tag keeps the row, so ProductKey travels with the item.
    ''' </summary>
    Private Sub update_product()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The list procedure is called with only @UserKey.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_OUTRESERVE_SELECT_LIST", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            lvProduct.BeginUpdate()
            ' Clearing inside BeginUpdate means the list is redrawn once, at EndUpdate.
            lvProduct.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each DRO As DataRow In dt.Rows
                    Dim lvi As ListViewItem = lvProduct.Items.Add("", 0)
                    ' sbSwap reads a neighbour's ProductKey back from this RcCode through
                    ' fnCodeRow.
                    lvi.Tag = New RcCode("", DRO)
                    lvi.Text = DRO("OutProductName").ToString
                    lvi.SubItems.Add(DRO("ProductName").ToString)
                    ' A running time of 90 shows as "90분"; 0 or less shows a blank cell.
                    If CInt(DRO("RunTimeMinute")) > 0 Then
                        lvi.SubItems.Add(DRO("RunTimeMinute").ToString & "분")
                    Else
                        lvi.SubItems.Add("")
                    End If
                    ' The cell only marks whether an image is set; "있음" means one exists, and the
                    ' image itself is not loaded.
                    lvi.SubItems.Add(IIf(DRO("OutProductImage").ToString.Length > 0, "있음", "").ToString)

                    ' Reselecting by intKey keeps the same product selected after a modify or a
                    ' swap; the selection event sets intKey back to the same value.
                    If intKey = CInt(DRO("ProductKey")) Then
                        lvi.Selected = True
                        lvi.EnsureVisible()
                    End If
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate sits in the Finally so drawing resumes even when the load fails halfway.
            lvProduct.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>The selected sender number, or "" when the combo holds none.</summary>
    Private Function fnGetSenderNumber(cbo As ComboBox) As String
        If cbo.SelectedItem Is Nothing Then Return ""
        ' An item without a SenderNumber field yields "" instead of an error.
        If RcCode.fnCtype(cbo.SelectedItem).fnCodeExists("SenderNumber") = False Then Return ""
        Return RcCode.fnCtype(cbo.SelectedItem).fnCode("SenderNumber").ToString
    End Function

    ''' <summary>
    ''' Saves local options first, then each per-user section through the update that matches the
    ''' select update_info reads it with.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Key 0 is the user's own background, which must be chosen before anything is saved.
        If cboReserveKioskBackType.fnGetSelectedKey = 0 AndAlso txtReserveKioskBackUserFile.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("키오스크 배경 이미지를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            ' Switching to the kiosk page shows the user the empty file field before they press OK
            ' again.
            ViewPnlConfig("K")
            Exit Sub
        End If

        Try
            ' These options go to My.Settings rather than the database, and they are saved in
            ' their own Try, so a failure here is reported without stopping the database save.
            My.Settings.CONFIG_RESERVE_NOTIFY_TF = chkReserveNotifyTF.Checked
            My.Settings.CONFIG_RESERVE_NOTIFY_ALARM_TF = chkReserveNotifyAlarmTF.Checked
            My.Settings.CONFIG_KIOSK_AUTO_START_RESERVE = chkReserveKioskAutoStart.Checked
            My.Settings.CONFIG_KIOSK_TASKBAR_VIEW_RESERVE = chkReserveKioskTaskBar.Checked
            My.Settings.CONFIG_KIOSK_TOPMOST_RESERVE = chkReserveKioskTopMost.Checked
            My.Settings.Save()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Only this procedure's result is checked; a value of 0 or less skips every later
            ' section and keeps the dialog open.
            Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVE_UPDATE",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ReserveCalendarView", cboReserveCalendarView.fnGetSelectedKey),
                                            New SqlParameter("@BizHourStart", cboBizHourStart.fnGetSelectedKey),
                                            New SqlParameter("@BizHourEnd", cboBizHourEnd.fnGetSelectedKey),
                                            New SqlParameter("@MinuteGap", cboMinuteGap.fnGetSelectedKey),
                                            New SqlParameter("@Reserve24hourTF", chkReserve24hourTF.Checked),
                                            New SqlParameter("@EndTimeTF", chkEndTimeTF.Checked),
                                            New SqlParameter("@ReservePopupTF", chkReservePopupTF.Checked),
                                            New SqlParameter("@ReservePrePushTF", chkReservePrePushTF.Checked)))

            If intResult > 0 Then
                ' The later procedures' return values are not read, so the success message depends
                ' only on the first update.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVE_UPDATE_OUTRESERVE",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@OutReserveTF", chkOutReserveTF.Checked),
                                            New SqlParameter("@CompleteMent", txtCompleteMent.Text),
                                            New SqlParameter("@OutReserveStatusTF", rsOutReserveStatusTF.Checked),
                                            New SqlParameter("@OutReserveSunTF", chkOutReserveSunTF.Checked),
                                            New SqlParameter("@OutReserveMonTF", chkOutReserveMonTF.Checked),
                                            New SqlParameter("@OutReserveTueTF", chkOutReserveTueTF.Checked),
                                            New SqlParameter("@OutReserveWedTF", chkOutReserveWedTF.Checked),
                                            New SqlParameter("@OutReserveThuTF", chkOutReserveThuTF.Checked),
                                            New SqlParameter("@OutReserveFriTF", chkOutReserveFriTF.Checked),
                                            New SqlParameter("@OutReserveSatTF", chkOutReserveSatTF.Checked),
                                            New SqlParameter("@OutReserveLimit", cboOutReserveLimit.fnGetSelectedKey),
                                            New SqlParameter("@OutReserveTodayTF", chkOutReserveTodayTF.Checked),
                                            New SqlParameter("@OutMinuteGap", cboOutMinuteGap.fnGetSelectedKey),
                                            New SqlParameter("@Out24hourTF", chkOut24hourTF.Checked),
                                            New SqlParameter("@OutUseTypeTF", chkOutUseTypeTF.Checked),
                                            New SqlParameter("@OutUseRoomTF", chkOutUseRoomTF.Checked),
                                            New SqlParameter("@OutUseCountTF", chkOutUseCountTF.Checked),
                                            New SqlParameter("@OutUseUserTF", chkOutUseUserTF.Checked),
                                            New SqlParameter("@OutUseProductTF", chkOutUseProductTF.Checked),
                                            New SqlParameter("@OutUseProductPhotoTF", chkOutUseProductPhotoTF.Checked),
                                            New SqlParameter("@OutUseTypeName", txtOutUseTypeName.Text),
                                            New SqlParameter("@OutUseRoomName", txtOutUseRoomName.Text),
                                            New SqlParameter("@OutUseCountName", txtOutUseCountName.Text),
                                            New SqlParameter("@OutUseUserName", txtOutUseUserName.Text),
                                            New SqlParameter("@OutUseProductName", txtOutUseProductName.Text),
                                            New SqlParameter("@OutDupliCheckTF", cboOutDupliCheckTF.fnGetSelectedKey),
                                            New SqlParameter("@TotalCalcMethod", cboTotalCalcMethod.fnGetSelectedKey),
                                            New SqlParameter("@TimeCalcMethod", cboTimeCalcMethod.fnGetSelectedKey),
                                            New SqlParameter("@FixedRunTime", cboFixedRunTime.fnGetSelectedKey),
                                            New SqlParameter("@OutUseCountMax", cboOutUseCountMax.fnGetSelectedKey),
                                            New SqlParameter("@OutDupliCheckMax", cboOutDupliCheckMax.fnGetSelectedKey),
                                            New SqlParameter("@OutUseProductRequireTF", chkOutUseProductRequireTF.Checked),
                                            New SqlParameter("@SmsReserveAdd", cboSmsReserveAdd.fnGetSelectedKey),
                                            New SqlParameter("@SmsReserveAddSender", fnGetSenderNumber(cboSmsReserveAddSender)),
                                            New SqlParameter("@SmsReserveAddType", cboSmsReserveAddType.fnGetSelectedKey),
                                            New SqlParameter("@SmsReserveCancel", cboSmsReserveCancel.fnGetSelectedKey),
                                            New SqlParameter("@SmsReserveCancelSender", fnGetSenderNumber(cboSmsReserveCancelSender)),
                                            New SqlParameter("@SmsReserveCancelType", cboSmsReserveCancelType.fnGetSelectedKey))

                ' The agreement text has its own procedure, separate from the online-booking
                ' options.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVE_AGREEMENT_UPDATE",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ReserveAgreement", txtReserveAgreement.Text))

                ' The custom and description texts are sent even when their field is turned off,
                ' so they keep their last values.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVEMEMBER_UPDATE",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@MobileAuthTF", chkMobileAuthTF.Checked),
                                            New SqlParameter("@AuthSender", fnGetSenderNumber(cboAuthSender)),
                                            New SqlParameter("@NickNameTF", chkNickNameTF.Checked),
                                            New SqlParameter("@AddrTF", chkAddrTF.Checked),
                                            New SqlParameter("@RequestMentTF", chkRequestMentTF.Checked),
                                            New SqlParameter("@MemberNameCustom", txtMemberNameCustom.Text),
                                            New SqlParameter("@NickNameCustom", txtNickNameCustom.Text),
                                            New SqlParameter("@MobileCustom", txtMobileCustom.Text),
                                            New SqlParameter("@AddrCustom", txtAddrCustom.Text),
                                            New SqlParameter("@RequestMentCustom", txtRequestMentCustom.Text),
                                            New SqlParameter("@MemberNameDesc", txtMemberNameDesc.Text),
                                            New SqlParameter("@NickNameDesc", txtNickNameDesc.Text),
                                            New SqlParameter("@MobileDesc", txtMobileDesc.Text),
                                            New SqlParameter("@AddrDesc", txtAddrDesc.Text),
                                            New SqlParameter("@RequestMentDesc", txtRequestMentDesc.Text),
                                            New SqlParameter("@MemberNameUpdateTF", chkMemberNameUpdateTF.Checked),
                                            New SqlParameter("@NickNameUpdateTF", chkNickNameUpdateTF.Checked),
                                            New SqlParameter("@AddrUpdateTF", chkAddrUpdateTF.Checked))

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVECONFIRM_UPDATE",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ConfirmMent", txtConfirmMent.Text),
                                            New SqlParameter("@ConfirmStatusTF", chkConfirmStatusTF.Checked),
                                            New SqlParameter("@ConfirmTypeTF", chkConfirmTypeTF.Checked),
                                            New SqlParameter("@ConfirmRoomTF", chkConfirmRoomTF.Checked),
                                            New SqlParameter("@ConfirmGuestTF", chkConfirmGuestTF.Checked),
                                            New SqlParameter("@ConfirmUserNameTF", chkConfirmUserNameTF.Checked),
                                            New SqlParameter("@ConfirmProductTF", chkConfirmProductTF.Checked),
                                            New SqlParameter("@ConfirmRequestTF", chkConfirmRequestTF.Checked),
                                            New SqlParameter("@ConfirmCancelTF", chkConfirmCancelTF.Checked),
                                            New SqlParameter("@ConfirmCancelTodayTF", chkConfirmCancelTodayTF.Checked),
                                            New SqlParameter("@ConfirmAutoCloseTF", chkConfirmAutoCloseTF.Checked))

                ' The two colour toggles are sent as 1 or 0 through IIf; the check boxes go as
                ' booleans.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_KIOSK_RESERVE_UPDATE",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@ReserveCompanyTitle", txtReserveCompanyTitle.Text),
                                            New SqlParameter("@ReserveOneLineNotice", txtReserveOneLineNotice.Text),
                                            New SqlParameter("@ReserveKioskTitle", txtReserveKioskTitle.Text),
                                            New SqlParameter("@ReserveKioskTitleShowTF", chkReserveKioskTitleShowTF.Checked),
                                            New SqlParameter("@ReserveKioskTitleColor", IIf(rsReserveKioskTitleColor.Checked, 1, 0)),
                                            New SqlParameter("@ReserveCompanyTel", txtReserveCompanyTel.Text),
                                            New SqlParameter("@ReserveCompanyTelShowTF", chkReserveCompanyTelShowTF.Checked),
                                            New SqlParameter("@ReserveCompanyTelColor", IIf(rsReserveCompanyTelColor.Checked, 1, 0)),
                                            New SqlParameter("@ReserveTableSize", cboReserveTableSize.fnGetSelectedKey),
                                            New SqlParameter("@ReserveTableAlign", cboReserveTableAlign.fnGetSelectedKey),
                                            New SqlParameter("@ReserveTableColor", cboReserveTableColor.fnGetSelectedKey),
                                            New SqlParameter("@ShowNoTF", chkShowNoTF.Checked),
                                            New SqlParameter("@ShowTimeTF", chkShowTimeTF.Checked),
                                            New SqlParameter("@ShowTypeTF", chkShowTypeTF.Checked),
                                            New SqlParameter("@ShowNameTF", chkShowNameTF.Checked),
                                            New SqlParameter("@ShowNameMaskTF", chkShowNameMaskTF.Checked),
                                            New SqlParameter("@ShowPhoneTF", chkShowPhoneTF.Checked),
                                            New SqlParameter("@ShowPhoneMaskTF", chkShowPhoneMaskTF.Checked),
                                            New SqlParameter("@ShowPastReserveTF", chkShowPastReserveTF.Checked),
                                            New SqlParameter("@ShowMemberCountTF", chkShowMemberCountTF.Checked),
                                            New SqlParameter("@ShowProductTF", chkShowProductTF.Checked),
                                            New SqlParameter("@ShowUserTF", chkShowUserTF.Checked),
                                            New SqlParameter("@ShowWaitCountTF", chkShowWaitCountTF.Checked),
                                            New SqlParameter("@ReserveKioskBackType", cboReserveKioskBackType.fnGetSelectedKey),
                                            New SqlParameter("@ReserveKioskBackUserFile", txtReserveKioskBackUserFile.Text))

                ' The session values the login read from CS_USER_RESERVE_SELECT, with its fallbacks.
                VARS_RESERVE.VARS_RESERVE_CALENDAR_VIEW = cboReserveCalendarView.fnGetSelectedKey
                VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START = cboBizHourStart.fnGetSelectedKey
                ' Example: with the start "not set" and the end at 18, the session uses hours 0 to
                ' 18; with both unset it uses 0 to 23.
                If VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START = -1 Then VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_START = 0
                VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END = cboBizHourEnd.fnGetSelectedKey
                If VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END = -1 Then VARS_RESERVE.VARS_RESERVE_BIZ_HOUR_END = 23
                VARS_RESERVE.VARS_RESERVE_MINUTE_GAP = cboMinuteGap.fnGetSelectedKey
                VARS_RESERVE.VARS_RESERVE_24HOUR_TF = chkReserve24hourTF.Checked
                ' "HH:mm" gives 14:05, while "tt hh:mm" gives the current culture's AM/PM
                ' designator followed by 02:05.
                If VARS_RESERVE.VARS_RESERVE_24HOUR_TF = True Then
                    VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT = "HH:mm"
                Else
                    VARS_RESERVE.VARS_RESERVE_24HOUR_FORMAT = "tt hh:mm"
                End If
                VARS_RESERVE.VARS_RESERVE_END_TIME_TF = chkEndTimeTF.Checked
                VARS_RESERVE.VARS_RESERVE_POPUP_TF = chkReservePopupTF.Checked
                VARS_RESERVE.VARS_RESERVE_PREPUSH_TF = chkReservePrePushTF.Checked

                ' The work log records the change only once the first update has succeeded.
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "[설정] 예약 설정 변경", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("설정 정보가 변경되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult closes the modal form and tells the caller that settings
                ' changed.
                Me.DialogResult = DialogResult.OK
            Else
                ' Reached when the first update returns 0 or less; none of the later sections have
                ' been saved at this point.
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' The cursor set before the first procedure call is restored here on every path.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
