' Loads the reservation settings of the logged-in user into this dialog's controls and fills three
' list views: reservation types, rooms and cancel reasons. Each routine calls
' DBCONN.fnGetExecProcSelect on DBCONN.SV_MAIN with a single @UserKey parameter taken from
' VARS_LOGIN_USER_KEY. It then either copies columns onto controls or builds ListViewItems whose
' Tag holds an RcCode wrapping the source row. update_info and update_cancelreason both write the
' shared field dt, so each query replaces the table left there before, while types and rooms keep
' their own tables in dtReserveType and dtReserveRoom. Every routine shows the wait cursor while
' it runs and sends any exception to fnErrorReport with the form caption.
Imports RiverControl
Imports System.Data.SqlClient

Partial Public Class frmConfigReserve
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Fills the settings controls from five stored procedures, run one after another into dt, plus
    ''' local My.Settings values read between the first two. Each result replaces dt, so a section's
    ''' loop must finish reading before the next query runs. A procedure that returns no rows leaves
    ''' its controls with whatever they already held, except the kiosk section, which seeds two
    ''' defaults.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Kiosk display settings. When more than one row comes back, the loop writes the same
            ' controls once per row, so the last row's values are the ones left on screen.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_KIOSK_RESERVE_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each DRO As DataRow In dt.Rows
                    Me.txtReserveCompanyTitle.Text = DRO("ReserveCompanyTitle").ToString()                          '예약매장명
                    Me.txtReserveOneLineNotice.Text = DRO("ReserveOneLineNotice").ToString()
                    Me.txtReserveKioskTitle.Text = DRO("ReserveKioskTitle").ToString()                              '예약타이틀명
                    Me.chkReserveKioskTitleShowTF.Checked = DRO("ReserveKioskTitleShowTF")                          '예약타이틀노출여부
                    ' The stored color is an integer flag: 1 checks the radio control and any
                    ' other value, such as 0, leaves it unchecked.
                    Me.rsReserveKioskTitleColor.Checked = IIf(CInt(DRO("ReserveKioskTitleColor")) = 1, True, False) '예약타이틀색상(1흰색, 0검은색)
                    Me.txtReserveCompanyTel.Text = DRO("ReserveCompanyTel").ToString()                              '예약문의
                    Me.chkReserveCompanyTelShowTF.Checked = DRO("ReserveCompanyTelShowTF")                          '예약문의노출여부
                    Me.rsReserveCompanyTelColor.Checked = IIf(CInt(DRO("ReserveCompanyTelColor")) = 1, True, False) '예약문의색상(1흰색, 0검은색)

                    ' Integer codes go to each combo through its fnSetKey property with an empty
                    ' first argument, after CInt converts the column value.
                    Me.cboReserveTableSize.fnSetKey("") = CInt(DRO("ReserveTableSize"))
                    Me.cboReserveTableAlign.fnSetKey("") = CInt(DRO("ReserveTableAlign"))
                    Me.cboReserveTableColor.fnSetKey("") = CInt(DRO("ReserveTableColor"))

                    Me.chkShowNoTF.Checked = DRO("ShowNoTF")
                    Me.chkShowTimeTF.Checked = DRO("ShowTimeTF")                                                    '시간
                    Me.chkShowTypeTF.Checked = DRO("ShowTypeTF")                                                    '구분
                    Me.chkShowNameTF.Checked = DRO("ShowNameTF")                                                    '이름
                    Me.chkShowNameMaskTF.Checked = DRO("ShowNameMaskTF")                                            '이름세로표기여부
                    Me.chkShowPhoneTF.Checked = DRO("ShowPhoneTF")                                                  '연락처
                    Me.chkShowPhoneMaskTF.Checked = DRO("ShowPhoneMaskTF")                                          '연락처세로표기여부
                    Me.chkShowPastReserveTF.Checked = DRO("ShowPastReserveTF")
                    Me.chkShowMemberCountTF.Checked = DRO("ShowMemberCountTF")
                    Me.chkShowProductTF.Checked = DRO("ShowProductTF")
                    Me.chkShowUserTF.Checked = DRO("ShowUserTF")
                    Me.chkShowWaitCountTF.Checked = DRO("ShowWaitCountTF")

                    Me.cboReserveKioskBackType.fnSetKey("") = CInt(DRO("ReserveKioskBackType"))                     '유저접근시 배경화면 업로드 종류(0단색, 1그라데이션)
                    Me.txtReserveKioskBackUserFile.Text = DRO("ReserveKioskBackUserFile").ToString()                '유저접근시 배경화면(uploadfile파일키)
                Next
            Else
                ' No kiosk row exists yet, so the title gets fixed default text and the contact
                ' line is built from a fixed prefix plus the logged-in user's phone number in
                ' VARS_LOGIN_USER_TEL.
                Me.txtReserveCompanyTitle.Text = "예약현황"
                Me.txtReserveCompanyTel.Text = "예약문의 " & VARS_LOGIN_USER_TEL
            End If

            ' These five options come from the application's local settings rather than the
            ' database, so they are loaded whether or not the kiosk query returned rows.
            Me.chkReserveNotifyTF.Checked = My.Settings.CONFIG_RESERVE_NOTIFY_TF
            Me.chkReserveNotifyAlarmTF.Checked = My.Settings.CONFIG_RESERVE_NOTIFY_ALARM_TF
            Me.chkReserveKioskAutoStart.Checked = My.Settings.CONFIG_KIOSK_AUTO_START_RESERVE
            Me.chkReserveKioskTaskBar.Checked = My.Settings.CONFIG_KIOSK_TASKBAR_VIEW_RESERVE
            Me.chkReserveKioskTopMost.Checked = My.Settings.CONFIG_KIOSK_TOPMOST_RESERVE

            ' Calendar view, business hours and time step. With no rows, these combos and check
            ' boxes keep their current state.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each DRO As DataRow In dt.Rows
                    Me.cboReserveCalendarView.fnSetKey("") = CInt(DRO("ReserveCalendarView"))               '기본뷰
                    Me.cboBizHourStart.fnSetKey("") = CInt(DRO("BizHourStart"))                             '영업시작시간
                    Me.cboBizHourEnd.fnSetKey("") = CInt(DRO("BizHourEnd"))                                 '영업종료시간
                    Me.cboMinuteGap.fnSetKey("") = CInt(DRO("MinuteGap"))                                   '시간간격
                    Me.chkReserve24hourTF.Checked = DRO("Reserve24hourTF")                                  '24시간
                    Me.chkEndTimeTF.Checked = DRO("EndTimeTF")                                              '종료시간사용
                    Me.chkReservePopupTF.Checked = DRO("ReservePopupTF")                                    '현황화면에서도 계속 보여주기
                    Me.chkReservePrePushTF.Checked = DRO("ReservePrePushTF")
                Next
            End If

            ' Online reservation settings in one row: day-of-week switches, booking limits, field
            ' labels, calculation methods and SMS options.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_SELECT_OUTRESERVE", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each DRO As DataRow In dt.Rows
                    Me.chkOutReserveTF.Checked = DRO("OutReserveTF")                                '인터넷예약사용
                    Me.txtCompleteMent.Text = DRO("CompleteMent").ToString()                        '인터넷예약신청완료멘트
                    ' An empty stored message is replaced by a fixed default. Because
                    ' DBNull.ToString returns an empty string, a null column also falls back to
                    ' the default.
                    If DRO("CompleteMent").ToString().Length = 0 Then
                        Me.txtCompleteMent.Text = "요청된 예약은 완료시 확정 알림을 드리겠습니다. 감사합니다."
                    End If
                    Me.rsOutReserveStatusTF.Checked = DRO("OutReserveStatusTF")                     '예약중확표시
                    Me.chkOutReserveSunTF.Checked = DRO("OutReserveSunTF")                          '일요일사용
                    Me.chkOutReserveMonTF.Checked = DRO("OutReserveMonTF")                          '월요일사용
                    Me.chkOutReserveTueTF.Checked = DRO("OutReserveTueTF")                          '화요일사용
                    Me.chkOutReserveWedTF.Checked = DRO("OutReserveWedTF")                          '수요일사용
                    Me.chkOutReserveThuTF.Checked = DRO("OutReserveThuTF")                          '목요일사용
                    Me.chkOutReserveFriTF.Checked = DRO("OutReserveFriTF")                          '금요일사용
                    Me.chkOutReserveSatTF.Checked = DRO("OutReserveSatTF")                          '토요일사용
                    ' These two combos receive the raw column value without CInt, unlike the other
                    ' fnSetKey calls.
                    Me.cboOutReserveLimit.fnSetKey("") = DRO("OutReserveLimit")                     '예약가능일
                    Me.chkOutReserveTodayTF.Checked = DRO("OutReserveTodayTF")                      '당일예약사용
                    Me.cboOutMinuteGap.fnSetKey("") = DRO("OutMinuteGap")                           '시간간격
                    Me.chkOut24hourTF.Checked = DRO("Out24hourTF")                                  '24시간
                    Me.chkOutUseTypeTF.Checked = DRO("OutUseTypeTF")
                    Me.chkOutUseRoomTF.Checked = DRO("OutUseRoomTF")
                    Me.chkOutUseCountTF.Checked = DRO("OutUseCountTF")
                    Me.chkOutUseUserTF.Checked = DRO("OutUseUserTF")                                '직원사용
                    Me.chkOutUseProductTF.Checked = DRO("OutUseProductTF")                          '상품사용
                    Me.chkOutUseProductPhotoTF.Checked = DRO("OutUseProductPhotoTF")                '상품이미지사용
                    ' Label texts are assigned from the column objects directly, relying on Visual
                    ' Basic's implicit conversion to String rather than ToString.
                    Me.txtOutUseTypeName.Text = DRO("OutUseTypeName")                               '구분명
                    Me.txtOutUseRoomName.Text = DRO("OutUseRoomName")                               '룸명
                    Me.txtOutUseCountName.Text = DRO("OutUseCountName")                             '인원명
                    Me.txtOutUseUserName.Text = DRO("OutUseUserName")                               '담당자명
                    Me.txtOutUseProductName.Text = DRO("OutUseProductName")                         '상품명
                    Me.cboOutDupliCheckTF.fnSetKey("") = CInt(DRO("OutDupliCheckTF"))
                    Me.cboTotalCalcMethod.fnSetKey("") = CInt(DRO("TotalCalcMethod"))
                    Me.cboTimeCalcMethod.fnSetKey("") = CInt(DRO("TimeCalcMethod"))
                    Me.cboFixedRunTime.fnSetKey("") = CInt(DRO("FixedRunTime"))
                    Me.cboOutUseCountMax.fnSetKey("") = CInt(DRO("OutUseCountMax"))
                    Me.cboOutDupliCheckMax.fnSetKey("") = CInt(DRO("OutDupliCheckMax"))
                    Me.chkOutUseProductRequireTF.Checked = DRO("OutUseProductRequireTF")

                    Me.cboSmsReserveAdd.fnSetKey("") = CInt(DRO("SmsReserveAdd"))
                    ' Sender combos are set through RcCode.fnSetComboValue, which receives the
                    ' stored sender as text and the name SenderNumber as its third argument.
                    RiverControl.RcCode.fnSetComboValue(Me.cboSmsReserveAddSender, DRO("SmsReserveAddSender").ToString(), "SenderNumber")
                    Me.cboSmsReserveAddType.fnSetKey("") = CInt(DRO("SmsReserveAddType"))
                    Me.cboSmsReserveCancel.fnSetKey("") = CInt(DRO("SmsReserveCancel"))
                    RiverControl.RcCode.fnSetComboValue(Me.cboSmsReserveCancelSender, DRO("SmsReserveCancelSender").ToString(), "SenderNumber")
                    Me.cboSmsReserveCancelType.fnSetKey("") = CInt(DRO("SmsReserveCancelType"))

                Next
            End If

            ' Consent text has its own procedure. With several rows, the last one is kept.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVE_AGREEMENT_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each DRO As DataRow In dt.Rows
                    Me.txtReserveAgreement.Text = DRO("ReserveAgreement").ToString() '개인정보이용동의
                Next
            End If

            ' Member form options: a switch per field, custom labels, descriptions, and whether
            ' each field may be edited.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVEMEMBER_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each DRO As DataRow In dt.Rows
                    Me.chkMobileAuthTF.Checked = DRO("MobileAuthTF")                    '모바일인증사용
                    RiverControl.RcCode.fnSetComboValue(Me.cboAuthSender, DRO("AuthSender").ToString(), "SenderNumber")
                    Me.chkNickNameTF.Checked = DRO("NickNameTF")                        '별명사용
                    Me.chkAddrTF.Checked = DRO("AddrTF")                                '주소사용
                    Me.chkRequestMentTF.Checked = DRO("RequestMentTF")                  '요청사항사용

                    Me.txtMemberNameCustom.Text = DRO("MemberNameCustom")               '성명명
                    Me.txtNickNameCustom.Text = DRO("NickNameCustom")                   '별명명
                    Me.txtMobileCustom.Text = DRO("MobileCustom")                       '모바일명
                    Me.txtAddrCustom.Text = DRO("AddrCustom")                           '주소명
                    Me.txtRequestMentCustom.Text = DRO("RequestMentCustom")             '요청사항명

                    Me.txtMemberNameDesc.Text = DRO("MemberNameDesc")                   '성명설명
                    Me.txtNickNameDesc.Text = DRO("NickNameDesc")                       '별명설명
                    Me.txtMobileDesc.Text = DRO("MobileDesc")                           '모바일설명
                    Me.txtAddrDesc.Text = DRO("AddrDesc")                               '주소설명
                    Me.txtRequestMentDesc.Text = DRO("RequestMentDesc")                 '요청사항설명

                    Me.chkMemberNameUpdateTF.Checked = DRO("MemberNameUpdateTF")        '성명수정가능
                    Me.chkNickNameUpdateTF.Checked = DRO("NickNameUpdateTF")            '별명수정가능
                    Me.chkAddrUpdateTF.Checked = DRO("AddrUpdateTF")                    '주소수정가능
                Next
            End If

            ' Confirmation screen options and cancel rules, read the same way as the sections
            ' above.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVECONFIRM_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each DRO As DataRow In dt.Rows
                    Me.txtConfirmMent.Text = DRO("ConfirmMent").ToString()                  '예약완료멘트
                    Me.chkConfirmStatusTF.Checked = DRO("ConfirmStatusTF")                  '예약상황사용
                    Me.chkConfirmTypeTF.Checked = DRO("ConfirmTypeTF")                      '구분사용
                    Me.chkConfirmRoomTF.Checked = DRO("ConfirmRoomTF")                      '룸사용
                    Me.chkConfirmGuestTF.Checked = DRO("ConfirmGuestTF")                    '인원사용
                    Me.chkConfirmUserNameTF.Checked = DRO("ConfirmUserNameTF")              '담당자사용
                    Me.chkConfirmProductTF.Checked = DRO("ConfirmProductTF")                '상품사용
                    Me.chkConfirmRequestTF.Checked = DRO("ConfirmRequestTF")                '요청사항사용
                    Me.chkConfirmCancelTF.Checked = DRO("ConfirmCancelTF")                  '예약취소기능사용
                    Me.chkConfirmCancelTodayTF.Checked = DRO("ConfirmCancelTodayTF")        '당일예약취소불가
                    Me.chkConfirmAutoCloseTF.Checked = DRO("ConfirmAutoCloseTF")            '예약아이디찾기, 조회 완료 후 자동화면닫기
                Next

            End If

        Catch ex As Exception
            ' A failure in any section stops the sections after it. Controls already filled keep
            ' their new values, and the error is reported with the form caption.
            fnErrorReport(Me.Text, ex)
        Finally
            ' Restoring the cursor in Finally keeps the wait cursor from staying on after an
            ' exception.
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the reservation type list from CS_USER_RESERVETYPE_SELECT and keeps the table in
    ''' dtReserveType. Each item shows the type name, with a second column painted in the type's
    ''' stored color.
    ''' </summary>
    Private Sub update_reservetype()

        Try
            Me.Cursor = Cursors.WaitCursor

            dtReserveType = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVETYPE_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            ' BeginUpdate suspends repainting while the list is cleared and refilled. The matching
            ' EndUpdate sits in Finally, so the list repaints even if a row fails.
            lvReserveType.BeginUpdate()
            Me.lvReserveType.Items.Clear()

            ' With zero rows, the list simply stays empty after Clear.
            If dtReserveType.Rows.Count > 0 Then
                For Each DRO As DataRow In dtReserveType.Rows
                    ' Added with empty text and image index 0; the name is set just below.
                    Dim lvi As ListViewItem = Me.lvReserveType.Items.Add("", 0)
                    ' Without this, the item's own style would be applied to every subitem and the
                    ' color column's BackColor would not show.
                    lvi.UseItemStyleForSubItems = False
                    ' The Tag keeps the whole source row wrapped in an RcCode, so the item carries
                    ' every column, not only the displayed name.
                    lvi.Tag = New RcCode("", DRO)
                    lvi.Text = DRO("ReserveTypeName").ToString
                    ' Colors are stored as packed ARGB integers, and 0 means no color, since
                    ' FromArgb would otherwise turn it into fully transparent black. A value such
                    ' as -65536 (&HFFFF0000) passes the test, and FromArgb makes it opaque red.
                    If CInt(DRO("ReserveTypeBackColor")) <> 0 Then
                        lvi.SubItems.Add("").BackColor = System.Drawing.Color.FromArgb(CInt(DRO("ReserveTypeBackColor")))
                    Else
                        lvi.SubItems.Add("")
                    End If

                    ' The item whose key equals the form field intKey is selected and scrolled
                    ' into view. If no key matches, nothing is selected, because Clear removed the
                    ' earlier selection.
                    If intKey = CInt(DRO("ReserveTypeKey")) Then
                        lvi.Selected = True
                        lvi.EnsureVisible()
                    End If

                    ' Only clears the local reference; the item stays in the list.
                    lvi = Nothing
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.lvReserveType.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the room list the same way as update_reservetype and stores the table in
    ''' dtReserveRoom. The second column shows the room's RoomPwd value as text instead of a color
    ''' swatch.
    ''' </summary>
    Private Sub update_reserveroom()

        Try
            Me.Cursor = Cursors.WaitCursor

            dtReserveRoom = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVEROOM_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            lvReserveRoom.BeginUpdate()
            Me.lvReserveRoom.Items.Clear()

            If dtReserveRoom.Rows.Count > 0 Then
                For Each DRO As DataRow In dtReserveRoom.Rows
                    Dim lvi As ListViewItem = Me.lvReserveRoom.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RcCode("", DRO)
                    lvi.Text = DRO("ReserveRoomName").ToString
                    ' ToString turns a null password column into an empty cell.
                    lvi.SubItems.Add(DRO("RoomPwd").ToString)
                    ' Reselects the room whose key equals intKey and scrolls it into view.
                    If intKey = CInt(DRO("ReserveRoomKey")) Then
                        lvi.Selected = True
                        lvi.EnsureVisible()
                    End If
                    lvi = Nothing
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.lvReserveRoom.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the cancel reason list from CS_CFG_CANCELREASON_SELECT with the same name and color
    ''' layout as the type list. It reads into the shared dt, replacing whatever table update_info
    ''' last left there.
    ''' </summary>
    Private Sub update_cancelreason()

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_CANCELREASON_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            lvCancelReason.BeginUpdate()
            Me.lvCancelReason.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each DRO As DataRow In dt.Rows
                    Dim lvi As ListViewItem = Me.lvCancelReason.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RcCode("", DRO)
                    lvi.Text = DRO("CancelReasonName").ToString
                    ' Same rule as the type colors: 0 leaves the swatch column uncolored, and any
                    ' other integer is read as ARGB.
                    If CInt(DRO("CancelReasonBackColor")) <> 0 Then
                        lvi.SubItems.Add("").BackColor = System.Drawing.Color.FromArgb(CInt(DRO("CancelReasonBackColor")))
                    Else
                        lvi.SubItems.Add("")
                    End If

                    ' The reason whose key equals intKey is selected and scrolled into view.
                    If intKey = CInt(DRO("CancelReasonKey")) Then
                        lvi.Selected = True
                        lvi.EnsureVisible()
                    End If

                    lvi = Nothing
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate in Finally pairs with BeginUpdate, so repainting resumes after an error.
            Me.lvCancelReason.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
