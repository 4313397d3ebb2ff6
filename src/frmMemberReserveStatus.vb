''' <summary>
''' Shows one member's reservation record: how many reservations were made, completed, cancelled and
''' missed, with cancel and no-show percentages, and three list views that break bookings and
''' arrivals down by booking type, room and time band. On Load, the caller-supplied intMemberKey
''' goes first to the side member panel and then to update_reserve. update_reserve runs four stored
''' procedures one after another on DBCONN.SV_MAIN, each given the logged-in user key and the member
''' key, and reuses the shared dt table for every result. Once loading ends, the form asks the side
''' panel whether the member was deleted (key -2) and, if so, warns and closes with
''' DialogResult.Cancel. Loading errors are reported through FUNC_COMMON.fnErrorReport instead of
''' being thrown, so the form can stay partly filled.
''' </summary>
Public Class frmMemberReserveStatus

    ''' <summary>
    ''' Must be set before the form is shown, because Load hands it to the side panel and to every
    ''' stored procedure; if the caller never sets it, the queries run for member key 0.
    ''' </summary>
    Public Property intMemberKey As Integer = 0
    ''' <summary>
    ''' Becomes True only at the very end of Load's data loading, just before the deleted-member
    ''' check.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    Private Sub frmMemberReserveStatus_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The init steps run before any data is read, then the side panel is filled, then the
        ' statistics.
        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()


        UpdateInfo_MemberInfo()
        update_reserve()

        Me.FORM_LOAD_COMPLETE_TF = True

        ' This check comes after update_reserve, so all four queries have already run when the
        ' side panel reports a deleted member as -2 and the form closes with Cancel.
        If UcSideMemberInfo1.fnGetMemberKey = -2 Then
            ' 선택한 회원이 삭제되어있음 (무조건 종료해야함)
            FUNC_MSGBOX.ShowMsg("선택한 회원은 삭제되었습니다. 이 창을 종료합니다.", MsgBoxStyle.Exclamation)
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub sbInitPermit()
        ' In the designer DesignMode is True, so the global settings reads below are skipped
        ' there.
        If Me.DesignMode Then Return

        Dim isAdmin As Boolean = VARS.VARS_ADMIN_TF
        Dim isPower = (VARS.VARS_LOGIN_LOGINUSER_KEY > 0) And (Not VARS_MENUUSE.VARS_ADMIN_PERMIT_TF)

        Dim VAR_USE_COMPANY_TF_V = VARS_MENUUSE.VARS_USE_COMPANY_TF
        Dim VAR_USE_COMPANY_TF = VARS_MENUUSE.VARS_USE_COMPANY_TF
        Dim VAR_USE_LOCKER_TF_V = VARS_MENUUSE.VARS_USE_LOCKER_TF
        Dim VAR_USE_LOCKER_TF = VARS_MENUUSE.VARS_USE_LOCKER_TF
        Dim VAR_USE_PAYMENT_TF = VARS_MENUUSE.VARS_USE_PAYMENT_TF
        Dim VAR_MENU_MEMBER_PAYMNET_TF = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
        Dim VAR_USE_PAYMENT_V = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF
        Dim VAR_PAYMENT_CNT_PRODUCT = VARS.VARS_PAYMENT_RENT_COUNT
        Dim VAR_PAYMENT_CNT_SERVICE = VARS.VARS_PAYMENT_SERVICE_COUNT
        Dim VAR_USE_MEMO_TF_V = VARS_MENUUSE.VARS_USE_MEMO_TF
        Dim VAR_USE_MEMO_TF = VARS_MENUUSE.VARS_USE_MEMO_TF
        Dim VAR_USE_RESERVE_TF_V = VARS_MENUUSE.VARS_USE_RESERVE_TF
        Dim VAR_MENU_RESERVE_TF_V = VARS_MENUUSE.VARS_MENU_RESERVE_TF
        Dim VAR_USE_COUNSEL_TF_V = VARS_MENUUSE.VARS_USE_COUNSEL_TF
        Dim VAR_MENU_COUNSEL_TF = VARS_MENUUSE.VARS_MENU_COUNSEL_TF
        Dim VAR_USE_ATTEND_TF_V = VARS_MENUUSE.VARS_USE_ATTEND_TF
        Dim VAR_MENU_ATTEND_TF = VARS_MENUUSE.VARS_MENU_ATTEND_TF
        Dim VAR_USE_POINT_TF_V = VARS_MENUUSE.VARS_USE_POINT_TF
        Dim VAR_MENU_POINT_TF = VARS_MENUUSE.VARS_MENU_POINT_TF
        Dim VAR_USE_FILE_TF_V = VARS_MENUUSE.VARS_USE_FILE_TF
        Dim VAR_MENU_FILE_TF = VARS_MENUUSE.VARS_MENU_FILE_TF
        Dim VAR_USE_FILE_TF = VARS_MENUUSE.VARS_USE_FILE_TF
        Dim VAR_USE_LOGIS_TF_V = VARS_MENUUSE.VARS_USE_LOGIS_TF
        Dim VAR_MENU_LOGIS_TF = VARS_MENUUSE.VARS_MENU_LOGIS_TF
        Dim VAR_USE_LOGIS_TF = VARS_MENUUSE.VARS_USE_LOGIS_TF And VARS_MENUUSE.VARS_MENU_LOGIS_TF

        Dim VAR_PERMIT_MEMBER_ADD_TF_V = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
        Dim VAR_PERMIT_MEMBER_REMOVE_TF_V = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF
        Dim VAR_PERMIT_INFO_ADD_TF_V = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        Dim VAR_PERMIT_INFO_REMOVE_TF_V = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF
        Dim VAR_SMS_TF_V = VARS_MENUUSE.VARS_SMS_TF
        Dim VAR_EXCEL_TF_V = VARS_MENUUSE.VARS_EXCEL_TF
        Dim VAR_PRINT_TF_V = VARS_MENUUSE.VARS_PRINT_TF
        Dim VAR_PRINT_FORM_TF_V = VARS_MENUUSE.VARS_PRINT_FORM_TF

        Dim VAR_MENU_PAYMENT_TF_V = VARS_MENUUSE.VARS_MENU_PAYMENT_TF
        Dim VAR_MENU_STATUS_TF_V = VARS_MENUUSE.VARS_MENU_STATUS_TF
        Dim VAR_MENU_PRODUCT_TF_V = VARS_MENUUSE.VARS_MENU_PRODUCT_TF
        Dim VAR_USE_STOCK_TF = VARS_MENUUSE.VARS_USE_STOCK_TF
        Dim VAR_MENU_STOCK_TF = VARS_MENUUSE.VARS_MENU_STOCK_TF
        Dim VAR_USE_AGENT_TF_V = VARS_MENUUSE.VARS_USE_AGENT_TF
        Dim VAR_MENU_AGENT_TF = VARS_MENUUSE.VARS_MENU_AGENT_TF
        Dim VAR_MENU_ACCOUNT_TF_V = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF
        Dim VAR_USE_NONMEMBER_TF_V = VARS_MENUUSE.VARS_USE_NONMEMBER_TF

        Dim VAR_CODE_OPEN_V = VARS_CID.VAR_CID_OPEN
        Dim VAR_SENDER_V = VARS.VARS_KAKAO_SENDER_KEY.Length
        Dim VAR_TEST_V = VARS.VARS_LOGIN_TEST_MODE_TF
    End Sub

    Private Sub sbInitCombo()


    End Sub

    Private Sub sbInitCustomName()
    End Sub

    '회원 기본 정보 갱신
    Private Sub UpdateInfo_MemberInfo()
        ' The side panel gets an empty first argument and the member key; the deleted-member check
        ' in Load relies on what the panel does with this key.
        UcSideMemberInfo1.sbSetMemberInfo("", Me.intMemberKey)
        ' Passes the panel a fixed notice caption and False.
        UcSideMemberInfo1.sbSetSmsSend("예약 등록 알림", False)
        UcSideMemberInfo1.Visible = True
    End Sub

    Private Sub update_reserve()
        Try
            ' Shows a wait cursor for all four queries; the Finally block always restores the
            ' default cursor, even after an error.
            Me.Cursor = Cursors.WaitCursor

            '전체 건 수 읽어온다
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_SUM",
                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                  , New SqlClient.SqlParameter("@MemberKey", Me.intMemberKey)
                                  )
            Dim resu As Single = 0
            ' With no row returned, the summary boxes keep whatever text they already had.
            If dt.Rows.Count > 0 Then

                ' Each row overwrites the same text boxes, so if the procedure returned several
                ' rows only the last would show.
                For Each row As DataRow In dt.Rows
                    txtReserveCount.Text = row("ReserveCnt").ToString & "건"
                    txtReserveCom.Text = row("ReserveCom").ToString & "건"


                    ' CInt on a DBNull column throws an InvalidCastException, which ends the whole
                    ' load in the Catch block. When there are no cancels, only the count box
                    ' changes and the rate box is left as it was.
                    If CInt(row("ReserveCancel")) = 0 Then

                        txtReserveCancel.Text = "예약 취소 없음"
                        txtReserveCancel.ForeColor = Color.MediumSeaGreen

                    Else
                        ' Percentage to one decimal place: cancels / total * 1000 is rounded by
                        ' CInt and divided by 10. For 1 of 3, 333.33 becomes 333 and the result is
                        ' 33.3. For 1 of 16, 62.5 rounds to even, giving 62 and 6.2. If ReserveCnt
                        ' were 0 with cancels present, the Double division gives infinity, CInt
                        ' throws and the Catch takes over.
                        resu = CInt(row("ReserveCancel") / row("ReserveCnt") * 1000) / 10
                        txtReserveCancel.Text = row("ReserveCancel").ToString & "건"
                        txtReserveCancel.ForeColor = Color.OrangeRed
                        txtReserveCancelRate.Text = resu.ToString & "%"
                        txtReserveCancelRate.ForeColor = Color.OrangeRed
                    End If

                    If CInt(row("ReserveNoShow")) = 0 Then
                        txtReserveNoShow.Text = "예약 부도 없음"
                        txtReserveNoShow.ForeColor = Color.MediumSeaGreen
                    Else

                        ' Uses the same one-decimal rounding as the cancel rate; for example, 1
                        ' no-show out of 4 reservations gives 250 and then 25.
                        resu = CInt(row("ReserveNoShow") / row("ReserveCnt") * 1000) / 10
                        txtReserveNoShow.Text = row("ReserveNoShow").ToString & "건"
                        txtReserveNoShow.ForeColor = Color.OrangeRed
                        txtReserveNoShowRate.Text = resu.ToString & "%"
                        txtReserveNoShowRate.ForeColor = Color.OrangeRed
                    End If
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT_ANALYSIS_BOOKINGTYPE",
                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                  , New SqlClient.SqlParameter("@MemberKey", Me.intMemberKey)
                                  )

            ' Suspends repainting while the list is rebuilt; the matching EndUpdate is in Finally
            ' so the list is redrawn even after a failure.
            lvAnaBookingType.BeginUpdate()
            lvAnaBookingType.Items.Clear()
            Dim resu_rate As Single = 0

            If dt.Rows.Count > 0 Then

                For Each row As DataRow In dt.Rows
                    Dim lvi As ListViewItem = lvAnaBookingType.Items.Add("", 0)
                    ' Without this, each subitem's own ForeColor would be ignored and the
                    ' OrangeRed rates below would show in the item's colour.
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RiverControl.RcCode("", row)

                    lvi.Text = row("ReserveTypeName").ToString
                    ' The type's colour is stored as an integer ARGB value and paints the whole
                    ' row background.
                    lvi.BackColor = Color.FromArgb(CInt(row("ReserveTypeBackColor")))
                    lvi.SubItems.Add(row("BookingCount").ToString)
                    lvi.SubItems.Add(row("ArriveCount").ToString)
                    ' Arrival rate uses the same rounding as above: 3 arrivals out of 4 bookings
                    ' gives 750, then "75%", shown in OrangeRed.
                    If CInt(row("ArriveCount")) > 0 Then
                        resu_rate = CInt(row("ArriveCount") / row("BookingCount") * 1000) / 10
                        ' Only an exact 100 keeps the default colour; because both sides come from
                        ' the same rounding, this happens only when arrivals equal bookings.
                        If resu_rate = 100 Then
                            lvi.SubItems.Add(resu_rate.ToString & "%")
                        Else
                            lvi.SubItems.Add(resu_rate.ToString & "%").ForeColor = Color.OrangeRed
                        End If
                    Else
                        ' No arrivals at all: bookings present show a red "0%", and a type with no
                        ' bookings gets an empty rate cell so that every row still has three
                        ' subitems.
                        If CInt(row("BookingCount")) > 0 Then
                            lvi.SubItems.Add("0%").ForeColor = Color.OrangeRed
                        Else
                            lvi.SubItems.Add("")
                        End If
                    End If
                    lvi = Nothing
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT_ANALYSIS_BOOKINGROOM",
                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                  , New SqlClient.SqlParameter("@MemberKey", Me.intMemberKey)
                                  )

            ' The room list is rebuilt with the same pattern and colour rules as the type list,
            ' but its rows have no background colour.
            lvAnaBookingRoom.BeginUpdate()
            lvAnaBookingRoom.Items.Clear()

            If dt.Rows.Count > 0 Then

                For Each row As DataRow In dt.Rows
                    Dim lvi As ListViewItem = lvAnaBookingRoom.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RiverControl.RcCode("", row)

                    lvi.Text = row("ReserveRoomName").ToString
                    lvi.SubItems.Add(row("BookingCount").ToString)
                    lvi.SubItems.Add(row("ArriveCount").ToString)
                    ' If BookingCount were 0 while ArriveCount is positive, the division would
                    ' fail in CInt just as in the summary rates.
                    If CInt(row("ArriveCount")) > 0 Then
                        resu_rate = CInt(row("ArriveCount") / row("BookingCount") * 1000) / 10
                        If resu_rate = 100 Then
                            lvi.SubItems.Add(resu_rate.ToString & "%")
                        Else
                            lvi.SubItems.Add(resu_rate.ToString & "%").ForeColor = Color.OrangeRed
                        End If
                    Else
                        If CInt(row("BookingCount")) > 0 Then
                            lvi.SubItems.Add("0%").ForeColor = Color.OrangeRed
                        Else
                            lvi.SubItems.Add("")
                        End If
                    End If
                    lvi = Nothing
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_RESERVE_SELECT_ANALYSIS_BOOKINGTIME",
                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                  , New SqlClient.SqlParameter("@MemberKey", Me.intMemberKey)
                                  )

            ' The time-band list follows the same pattern; only the label of the first column is
            ' built differently.
            lvAnaBookingTime.BeginUpdate()
            lvAnaBookingTime.Items.Clear()

            If dt.Rows.Count > 0 Then

                For Each row As DataRow In dt.Rows
                    Dim lvi As ListViewItem = lvAnaBookingTime.Items.Add("", 0)
                    lvi.UseItemStyleForSubItems = False
                    lvi.Tag = New RiverControl.RcCode("", row)

                    ' Each band is labelled from its start and end hour columns; for example, s =
                    ' 9 and e = 10 become "9시~10시".
                    lvi.Text = row("s").ToString & "시~" & row("e").ToString & "시"
                    lvi.SubItems.Add(row("BookingCount").ToString)
                    lvi.SubItems.Add(row("ArriveCount").ToString)
                    If CInt(row("ArriveCount")) > 0 Then
                        resu_rate = CInt(row("ArriveCount") / row("BookingCount") * 1000) / 10
                        If resu_rate = 100 Then
                            lvi.SubItems.Add(resu_rate.ToString & "%")
                        Else
                            lvi.SubItems.Add(resu_rate.ToString & "%").ForeColor = Color.OrangeRed
                        End If
                    Else
                        If CInt(row("BookingCount")) > 0 Then
                            lvi.SubItems.Add("0%").ForeColor = Color.OrangeRed
                        Else
                            lvi.SubItems.Add("")
                        End If
                    End If
                    lvi = Nothing
                Next
            End If

        Catch ex As Exception
            ' Reports the error under the form's title text and does not rethrow, so the lists and
            ' boxes filled before the failure stay on screen.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate runs on all three lists here, whatever point the Try block reached.
            lvAnaBookingType.EndUpdate()
            lvAnaBookingRoom.EndUpdate()
            lvAnaBookingTime.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Closing through this button always returns Cancel to the caller, the same result as the
        ' deleted-member path in Load.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

End Class
