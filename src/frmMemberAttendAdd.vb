' Adds or edits one member's attendance (entry or exit) record and saves it with
' CS_MEMBER_ATTEND_INSERT. On load it reads the member's details, then today's attendance time,
' then the member's payments into a combo. When an attendance key was given it then loads that
' record, showing its product as read-only text. Choosing a payment sets intPaymentKey and a
' suggested deduction, measured from the time held in dtpTodayAttend. OK validates the health
' questions, builds the attendance time and sends one call whose result code picks the message
' shown.
Imports RiverControl

Public Class frmMemberAttendAdd
    Inherits frm00ShowDialog

    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' Zero means a new record; any positive key puts the form in edit mode, which hides the
    ''' deduction inputs and locks the payment choice.
    ''' </summary>
    Private intMemberAttendKey As Integer = 0
    Private intTableYear As Integer = 0
    ''' <summary>
    ''' Only the date part is used: sbInitCombo swaps its time for the current time and uses it to
    ''' preset the pickers when it is not today.
    ''' </summary>
    Private dtpSeedDate As DateTime = Now
    ''' <summary>
    ''' Must be set after construction but before the form loads; update_member_payment then
    ''' preselects the payment with this key and locks the combo.
    ''' </summary>
    Public Property intSeedPayKey As Integer = 0
    Private strMemberName As String = ""
    Private strMemberMobile As String = ""
    Private strUserRegId As String = ""
    ''' <summary>
    ''' Kept in step with the combo by sbMemberPaymentSelect, and stays 0 while the "no payment"
    ''' placeholder is selected.
    ''' </summary>
    Private intPaymentKey As Integer = 0
    ''' <summary>
    ''' Start point for the suggested time deduction. If no attendance row for today has a date, it
    ''' keeps the moment the form was created, so the suggestion comes out near zero.
    ''' </summary>
    Private dtpTodayAttend As DateTime = Now

    ''' <summary>
    ''' Lets rsModal_CheckedChanged ignore toggles that happen before loading has finished.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' New record for a member, dated today unless the pickers are changed.
    ''' </summary>
    Public Sub New(MemberKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
    End Sub
    ''' <summary>
    ''' Opens an existing attendance record for editing.
    ''' </summary>
    Public Sub New(MemberKey As Integer, MemberAttendKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
        intMemberAttendKey = MemberAttendKey
    End Sub
    ''' <summary>
    ''' As the two-key constructor, but when the key is 0 the new record is preset to SeedDate's
    ''' day.
    ''' </summary>
    Public Sub New(MemberKey As Integer, MemberAttendKey As Integer, SeedDate As DateTime)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
        intMemberAttendKey = MemberAttendKey
        dtpSeedDate = SeedDate
    End Sub
    ''' <summary>
    ''' The order matters: sbInitCombo sets the pickers before the payment combo is filled, because
    ''' selecting a payment reads the pickers to compute the deduction.
    ''' </summary>
    Private Sub frmMemberAttendAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()

        update_member()
        update_member_payment()

        ' Raised before update_attend, so only toggles made while the record is loaded, or later,
        ' are acted on.
        FORM_LOAD_COMPLETE_TF = True

        If intMemberAttendKey > 0 Then
            update_attend()
        End If

    End Sub
    ''' <summary>
    ''' Runs on every activation. When the form was opened with Show rather than as a modal dialog,
    ''' the rsModal toggle is replaced by txtModalMsg.
    ''' </summary>
    Private Sub frmMemberCounselAdd_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If Me.Modal = False Then
            rsModal.Visible = False
            txtModalMsg.Visible = True
        End If
    End Sub

#Region "Initialized"
    Private Sub sbInitPermit()

        ' Skips the global flag reads while the form is open in the designer.
        If Me.DesignMode Then Exit Sub

        Dim blnAdminPermitTF As Boolean = VARS_ADMIN_TF
        Dim blnSelfControlTF As Boolean = VARS_LOGIN_LOGINUSER_KEY > 0 And Not VARS_ADMIN_PERMIT_TF

        '업체/대리점 사용안함 일때 하기 위해.
        Dim blnAdminCompanyPermitTF As Boolean = VARS_USE_COMPANY_TF
        Dim blnCompanyChangeTF As Boolean = VARS_USE_COMPANY_TF

        Dim blnLockerUseTf As Boolean = VARS_USE_LOCKER_TF
        Dim blnLockerPermitTF As Boolean = VARS_USE_LOCKER_TF

        Dim blnMemberPaymentTF As Boolean = VARS_USE_PAYMENT_TF
        Dim blnAdminPaymentPermitTF As Boolean = VARS_MENU_MEMBER_PAYMENT_TF
        Dim blnPaymentPermitTF As Boolean = VARS_MENU_MEMBER_PAYMENT_TF And VARS_USE_PAYMENT_TF
        Dim blnAdminMembershipCountTF As Integer = VARS_PAYMENT_RENT_COUNT
        Dim blnAdminServiceCountTF As Integer = VARS_PAYMENT_SERVICE_COUNT

        Dim blnUseMemoTF As Boolean = VARS_USE_MEMO_TF 'CS_MEMO
        Dim blnMemoPermitTF As Boolean = VARS_USE_MEMO_TF 'CS_MEMO

        '예약 - reservation
        Dim blnUseReservTF As Boolean = VARS_USE_RESERVE_TF
        Dim blnReservePermitTF As Boolean = VARS_MENU_RESERVE_TF

        '상담 - counsel
        Dim blnUseCounselTF As Boolean = VARS_USE_COUNSEL_TF
        Dim blnCounselPermitTF As Boolean = VARS_MENU_COUNSEL_TF

        '출입 - attend
        Dim blnUseAttendTF As Boolean = VARS_USE_ATTEND_TF
        Dim blnAttendPermitTF As Boolean = VARS_MENU_ATTEND_TF

        '포인트 - bondpoint
        Dim blnUsePointTF As Boolean = VARS_USE_POINT_TF
        Dim blnPointPermitTF As Boolean = VARS_MENU_POINT_TF

        Dim blnUseFileTF As Boolean = VARS_USE_FILE_TF 'file
        Dim blnFilePermitTF As Boolean = VARS_MENU_FILE_TF And VARS_USE_FILE_TF 'file
        Dim blnUseLogisTF As Boolean = VARS_USE_LOGIS_TF
        Dim blnLogisPermitTF As Boolean = VARS_MENU_LOGIS_TF
        Dim blnUseConPermitTF As Boolean = VARS_USE_LOGIS_TF And VARS_MENU_LOGIS_TF

        Dim blnMemberAddPermitTF As Boolean = VARS_PERMIT_MEMBER_ADD_TF
        Dim blnMemberRemovePermitTF As Boolean = VARS_PERMIT_MEMBER_REMOVE_TF
        Dim blnInfoAddPermitTF As Boolean = VARS_PERMIT_INFO_ADD_TF
        ' The OK button is shown and usable only with the info-add permission; the other locals
        ' here change no control.
        btnOk.Enabled = VARS_PERMIT_INFO_ADD_TF '추가
        btnOk.Visible = VARS_PERMIT_INFO_ADD_TF '추가
        Dim blnInfoRemovePermitTF As Boolean = VARS_PERMIT_INFO_REMOVE_TF
        Dim blnSmsUseTF As Boolean = VARS_SMS_TF
        Dim blnExportUseTF As Boolean = VARS_EXCEL_TF
        Dim blnPrintUseTF As Boolean = VARS_PRINT_TF
        Dim blnPrintformUseTF As Boolean = VARS_PRINT_FORM_TF
        Dim blnPaymentMenuTF As Boolean = VARS_MENU_PAYMENT_TF
        Dim blnProductMenuTF As Boolean = VARS_MENU_STATUS_TF
        Dim blnServiceMenuTF As Boolean = VARS_MENU_PRODUCT_TF 'BCS_PRODUCT_SERVICE_TABLE
        Dim blnStockUseTF As Boolean = VARS_USE_STOCK_TF
        Dim blnStockMenuTF As Boolean = VARS_MENU_STOCK_TF
        Dim blnAgentUseTF As Boolean = VARS_USE_AGENT_TF
        Dim blnAgentMenuTF As Boolean = VARS_MENU_AGENT_TF
        Dim blnAccountMenuTF As Boolean = VARS_MENU_ACCOUNT_TF
        Dim blnNonMemberPermitTF As Boolean = VARS_USE_NONMEMBER_TF

        Dim blnCidUseTF As Boolean = VAR_CID_OPEN '추가(전화번호부 관리를 위한)
        Dim blnKakaoTF As Boolean = VARS_KAKAO_SENDER_KEY.Length '추가(카카오간편결제연동 을 위해)

        Dim blnRealModeTF As Boolean = VARS_LOGIN_TEST_MODE_TF '꼭 해줘야한다.
    End Sub
    Private Sub sbInitCombo()
        ' rdoAttendType checked means entry and unchecked means exit; btnOk_Click maps these to
        ' AttendType 0 and 1.
        rdoAttendType.fnSetOnText = VARS_ATTEND.VARS_ATTEND_IN_NAME
        rdoAttendType.fnSetOffText = VARS_ATTEND.VARS_ATTEND_OUT_NAME

        dtpAttendDate.Value = Now()
        dtpAttendTime.Value = Now()
        ' Keeps the seed day but takes the current hour, minute and second. For example, a seed of
        ' yesterday at midnight becomes yesterday at the present clock time.
        dtpSeedDate = New DateTime(dtpSeedDate.Year, dtpSeedDate.Month, dtpSeedDate.Day, Now.Hour, Now.Minute, Now.Second)
        ' For a seed day other than today, the "use current time" switch is turned off and both
        ' pickers show the seed day. Otherwise saving would still stamp Now.
        If dtpSeedDate.Year <> Now.Year Or dtpSeedDate.Month <> Now.Month Or dtpSeedDate.Day <> Now.Day Then
            rsTimeDiv.Checked = False
            dtpAttendDate.Value = dtpSeedDate
            dtpAttendTime.Value = dtpSeedDate
        End If
    End Sub
    Private Sub sbInitCustomName()
        ' Replaces the label captions when custom field names are configured.
        If CUSTOM_NAME_SET_TF Then
            lblMemberName.Text = CUSTOM_NAME_MEMBERNAME
            lblMobile1.Text = CUSTOM_NAME_MOBILE1
        End If
    End Sub
#End Region

#Region "Procedure"
    ''' <summary>
    ''' Fills the read-only name and mobile boxes. If more than one row comes back the last one
    ''' wins, and an empty result leaves the boxes blank.
    ''' </summary>
    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", New SqlClient.SqlParameter(
                                            "@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            If dt.Rows.Count > 0 Then
                For Each dtrow As DataRow In dt.Rows
                    strMemberName = dtrow("MemberName").ToString
                    strMemberMobile = dtrow("Mobile1").ToString
                    ' The shown name comes from FUNC_MEMBER.fnGetName, and the phone is formatted
                    ' and masked according to VARS_MOBILE_MASK_INFO_TF.
                    txtMemberName.Text = FUNC_MEMBER.fnGetName(dtrow("MemberKey"), dtrow("MemberName"))
                    txtMemberMobile.Text = RcUserLib.fnFormatPhoneNumber(strMemberMobile, VARS_MOBILE_MASK_INFO_TF)

                Next
            End If

        Catch ex As Exception

            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally

            Me.Cursor = Cursors.Default

        End Try

    End Sub
    Private Sub update_member_payment()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Only the last row with a non-null AttendDate is kept in dtpTodayAttend.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_TODAY", New SqlClient.SqlParameter(
                                            "@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            If dt.Rows.Count > 0 Then
                For Each dtrow As DataRow In dt.Rows
                    If Not IsDBNull(dtrow("AttendDate")) Then dtpTodayAttend = dtrow("AttendDate")
                Next
            End If

            ' Second query: the member's payments that can be used for attendance, one combo item
            ' per row.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT_SERVICE_ATTEND", New SqlClient.SqlParameter(
                                            "@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            Dim strProductName As String = ""
            Dim colProductColor As Color = Color.Black
            Dim blnExpiredTF As Boolean = False

            ' The placeholder is added first with key 0, even when no payments come back.
            ' sbMemberPaymentSelect treats key 0 as "no payment".
            Dim rc As New RcCode("회원권 선택", 0)
            cboMemberPayment.Items.Add(rc)

            If dt.Rows.Count > 0 Then
                For Each dtrow As DataRow In dt.Rows
                    strProductName = ""
                    colProductColor = Color.Black
                    blnExpiredTF = False
                    ' Type 1 is period-based and never expires by count. Type 2 expires when
                    ' RemainCount is 0 or less, and type 3 when RemainTime is 0 or less. Any other
                    ' type gets no prefix and stays black.
                    Select Case CInt(dtrow("ProductType"))
                        Case 1
                            strProductName = "[기간] "
                            colProductColor = Color.DodgerBlue
                        Case 2
                            strProductName = "[쿠폰] "
                            colProductColor = Color.OrangeRed
                            If CInt(dtrow("RemainCount")) <= 0 Then blnExpiredTF = True
                        Case 3
                            strProductName = "[시간] "
                            colProductColor = Color.MediumOrchid
                            If CInt(dtrow("RemainTime")) <= 0 Then blnExpiredTF = True
                    End Select
                    strProductName += dtrow("ProductName").ToString

                    ' Compared against today's midnight, so a limit date equal to today still
                    ' counts as valid and only earlier dates expire.
                    If dtrow("LimitDate") < CDate(Now.ToString("yyyy-MM-dd")) Then blnExpiredTF = True

                    ' Expired payments stay in the list, drawn grey with an expiry suffix, so they
                    ' can still be picked.
                    If blnExpiredTF Then
                        colProductColor = Color.DarkGray
                        strProductName += " (만기됨)"
                    Else
                        strProductName += String.Format(" (~{0})", CDate(dtrow("LimitDate")).ToString("yyyy-MM-dd"))
                    End If

                    ' The item keeps the whole DataRow; sbMemberPaymentSelect later reads it back
                    ' through fnCodeRow.
                    rc = New RcCode(strProductName, dtrow)
                    rc.fnForeColor = colProductColor
                    cboMemberPayment.Items.Add(rc)
                Next
            End If

        Catch ex As Exception

            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            ' Runs even after an error. A seed key selects its item and locks the combo; otherwise
            ' the placeholder is selected. Either selection fires sbMemberPaymentSelect.
            If intSeedPayKey > 0 Then
                cboMemberPayment.fnSetKey("") = intSeedPayKey
                cboMemberPayment.Enabled = False
            Else
                cboMemberPayment.SelectedIndex = 0
            End If

            Me.Cursor = Cursors.Default

        End Try

    End Sub
    Private Sub update_attend()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Loads the record by attendance key, scoped by the login user and the all-member and
            ' all-group flags.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT", New SqlClient.SqlParameter(
                                            "@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@AttendKey", intMemberAttendKey))
            If dt.Rows.Count > 0 Then
                For Each dtrow As DataRow In dt.Rows
                    ' Member key and table year are taken from the stored row, so the update is
                    ' sent for the record's own member and year.
                    intMemberKey = dtrow("MemberKey")
                    intTableYear = dtrow("TableYear")
                    dtpAttendDate.Value = dtrow("AttendDate")
                    dtpAttendTime.Value = dtrow("AttendDate")

                    ' AttendType 0 checks the entry side, matching the IIf in btnOk_Click. A
                    ' change fires rdoAttendTypeIn_CheckedChanged, which relocks the payment
                    ' controls because the attendance key is set.
                    If CInt(dtrow("AttendType")) = 0 Then
                        rdoAttendType.Checked = True
                    Else
                        rdoAttendType.Checked = False
                    End If

                    ' In edit mode the product is only displayed: the combo is hidden and the
                    ' deduction inputs are replaced by the stored usage text.
                    txtProductName.Text = dtrow("ProductName").ToString
                    txtProductName.Visible = True
                    cboMemberPayment.Visible = False
                    txtUseCount1.Text = ""
                    txtUseCount2.Text = ""
                    Select Case CInt(dtrow("ProductType"))
                        Case 2
                            ' Type 2 shows a count of uses. Type 3 shows minutes or hours
                            ' depending on LimitMinuteTF.
                            txtUseCount1.Text = dtrow("UseCount").ToString & "회 사용"
                        Case 3
                            If dtrow("LimitMinuteTF") Then
                                txtUseCount2.Text = dtrow("UseCount").ToString & "분 사용"
                            Else
                                txtUseCount2.Text = dtrow("UseCount").ToString & "시간 사용"
                            End If
                    End Select
                    txtUseCount1.Visible = True
                    txtUseCount2.Visible = True
                    nudMinusCount.Visible = False
                    nudMinusTime.Visible = False
                    lblMinusCount.Visible = False
                    lblMinusTime.Visible = False

                    ' Body temperature is loaded through the numeric text box's SetMoneyValue and
                    ' read back with GetMoneyValue on save.
                    txtBodyTemp.SetMoneyValue = dtrow("BodyTemp")

                    chkCovid19CheckTF.Checked = dtrow("Covid19CheckTF")
                    ' The stored answers are restored only when the health check was recorded,
                    ' with each yes/no pair set to opposite values.
                    If dtrow("Covid19CheckTF") Then
                        chkAsk1Yes.Checked = dtrow("Ask1")
                        chkAsk1No.Checked = Not CBool(dtrow("Ask1"))
                        chkAsk2Yes.Checked = dtrow("Ask2")
                        chkAsk2No.Checked = Not CBool(dtrow("Ask2"))
                        chkAsk3Yes.Checked = dtrow("Ask3")
                        chkAsk3No.Checked = Not CBool(dtrow("Ask3"))
                    End If

                    txtAttendResult.Text = dtrow("AttendResult")

                    ' No notification can be sent on an edit. The time switch is turned off so the
                    ' save keeps the stored AttendDate now held in the pickers.
                    chkSmsSendTF.Checked = False
                    chkSmsSendTF.Enabled = False
                    rsTimeDiv.Checked = False
                Next
            End If

        Catch ex As Exception

            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally

            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' Disables the panel and both buttons before checking. A False result leaves them disabled, so
    ''' the caller must re-enable them, as btnOk_Click does.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Only when the health check is ticked must each of the three questions have yes or no
        ' chosen.
        If chkCovid19CheckTF.Checked Then
            If chkAsk1Yes.Checked = False And chkAsk1No.Checked = False Then
                FUNC_MSGBOX.ShowMsg("1번 문진 항목의 답변을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If
            If chkAsk2Yes.Checked = False And chkAsk2No.Checked = False Then
                FUNC_MSGBOX.ShowMsg("2번 문진 항목의 답변을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If
            If chkAsk3Yes.Checked = False And chkAsk3No.Checked = False Then
                FUNC_MSGBOX.ShowMsg("3번 문진 항목의 답변을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If

            ' Any "yes" answer asks for confirmation, and answering No cancels the save.
            If chkAsk1Yes.Checked Or chkAsk2Yes.Checked Or chkAsk3Yes.Checked Then
                If FUNC_MSGBOX.ShowMsg("발열 또는 호흡기 증상이 있을 경우 코로나바이러스감염증-19 감염이 의심될 수 있습니다. 가까운 선별진료소 검진을 권장합니다." & Chr(13) & Chr(10) &
                                       "그래도, 출입 등록을 하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.No Then
                    Return False
                End If
            End If
        End If

        Return True
    End Function
#End Region

#Region "Control Events"
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The date comes from the date picker and the hour and minute from the time picker,
            ' with seconds dropped. A time picker at 14:37:52 gives 14:37:00 on the chosen day.
            ' When the switch is on, Now is used instead, seconds included.
            Dim dtm As New DateTime(dtpAttendDate.Value.Year, dtpAttendDate.Value.Month, dtpAttendDate.Value.Day, dtpAttendTime.Value.Hour, dtpAttendTime.Value.Minute, 0)
            If rsTimeDiv.Checked Then dtm = Now

            ' A scalar result above 0 means success and -2 means the same member already has a
            ' record at that time with that type. Anything else is shown as a general error.
            ' AttendKey 0 creates a record and any other key updates it.
            Dim intResultCount As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_INSERT", New SqlClient.SqlParameter(
                                            "@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AttendKey", intMemberAttendKey),
                                            New SqlClient.SqlParameter("@TableYear", intTableYear),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                            New SqlClient.SqlParameter("@AttendType", IIf(rdoAttendType.Checked, 0, 1)),
                                            New SqlClient.SqlParameter("@BodyTemp", txtBodyTemp.GetMoneyValue),
                                            New SqlClient.SqlParameter("@AttendResult", txtAttendResult.Text),
                                            New SqlClient.SqlParameter("@AttendMethod", "PC"),
                                            New SqlClient.SqlParameter("@AttendDate", dtm),
                                            New SqlClient.SqlParameter("@PaymentKey", intPaymentKey),
                                            New SqlClient.SqlParameter("@MinusCount", IIf(rdoAttendType.Checked, nudMinusCount.Value, nudMinusTime.Value)),
                                            New SqlClient.SqlParameter("@SendSmsTF", chkSmsSendTF.Checked),
                                            New SqlClient.SqlParameter("@Covid19CheckTF", chkCovid19CheckTF.Checked),
                                            New SqlClient.SqlParameter("@Ask1", chkAsk1Yes.Checked),
                                            New SqlClient.SqlParameter("@Ask2", chkAsk2Yes.Checked),
                                            New SqlClient.SqlParameter("@Ask3", chkAsk3Yes.Checked))

            If intResultCount > 0 Then
                ' The log entry and the message differ between creation and edit. The creation log
                ' also records entry or exit.
                If intMemberAttendKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "출입 등록(" & IIf(rdoAttendType.Checked, "입장", "퇴장") & "/수동)", intMemberKey, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("출입 등록이 완료되었습니다.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "출입 수정", intMemberKey, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("출입 수정이 완료되었습니다.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
                End If
                ' Setting DialogResult closes a modal dialog; a form opened with Show has to be
                ' closed explicitly.
                Me.DialogResult = DialogResult.OK
                If Me.Modal = False Then
                    Me.Close()
                End If
            ElseIf intResultCount = -2 Then
                FUNC_MSGBOX.ShowMsg("선택한 회원에게 동일 시간, 유형의 출입 기록이 존재합니다.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            End If

        Catch ex As Exception

            FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally

            ' Controls are re-enabled in every case, including after success and after an error.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default

        End Try

    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each yes/no pair acts like a radio pair: clicking either box checks it and clears the other,
    ''' and clicking a box that is already checked keeps it checked.
    ''' </summary>
    Private Sub chkAsk1Yes_CheckClick(sender As Object) Handles chkAsk1Yes.CheckClick
        chkAsk1Yes.Checked = True : chkAsk1No.Checked = False
    End Sub   '1)
    Private Sub chkAsk1No_CheckClick(sender As Object) Handles chkAsk1No.CheckClick
        chkAsk1Yes.Checked = False : chkAsk1No.Checked = True
    End Sub
    Private Sub chkAsk2Yes_CheckClick(sender As Object) Handles chkAsk2Yes.CheckClick
        chkAsk2Yes.Checked = True : chkAsk2No.Checked = False
    End Sub  '2)
    Private Sub chkAsk2No_CheckClick(sender As Object) Handles chkAsk2No.CheckClick
        chkAsk2Yes.Checked = False : chkAsk2No.Checked = True
    End Sub
    Private Sub chkAsk3Yes_CheckClick(sender As Object) Handles chkAsk3Yes.CheckClick
        chkAsk3Yes.Checked = True : chkAsk3No.Checked = False
    End Sub  '3)
    Private Sub chkAsk3No_CheckClick(sender As Object) Handles chkAsk3No.CheckClick
        chkAsk3Yes.Checked = False : chkAsk3No.Checked = True
    End Sub
    ''' <summary>
    ''' Updates the notification caption for entry or exit and recomputes the payment state. In edit
    ''' mode it then relocks the controls that sbMemberPaymentSelect may have enabled.
    ''' </summary>
    Private Sub rdoAttendTypeIn_CheckedChanged() Handles rdoAttendType.CheckedChanged
        Try
            If rdoAttendType.Checked Then
                chkSmsSendTF.fnGetText = VARS_ATTEND.VARS_ATTEND_IN_NAME + " 알림"
            Else
                chkSmsSendTF.fnGetText = VARS_ATTEND.VARS_ATTEND_OUT_NAME + " 알림"
            End If

            sbMemberPaymentSelect()

            If intMemberAttendKey > 0 Then
                cboMemberPayment.Enabled = False
                nudMinusCount.Enabled = False
                nudMinusTime.Enabled = False
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub cboMemberPayment_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboMemberPayment.SelectedIndexChanged
        sbMemberPaymentSelect()
    End Sub
    ''' <summary>
    ''' Returns early while the combo is empty or has no selection, which covers the moment before
    ''' update_member_payment selects an item.
    ''' </summary>
    Private Sub sbMemberPaymentSelect()
        If cboMemberPayment.Items.Count = 0 Then Return
        If cboMemberPayment.SelectedIndex = -1 Then Return

        Try
            ' The placeholder clears the payment key and remaining amounts and disables both
            ' deduction inputs.
            If cboMemberPayment.fnGetSelectedKey() = 0 Then
                intPaymentKey = 0
                txtRemainCount.Text = ""
                txtRemainTime.Text = ""
                nudMinusCount.Enabled = False
                nudMinusTime.Enabled = False
            Else
                Dim dtrow As DataRow = cboMemberPayment.fnGetSelectedRcCode.fnCodeRow
                intPaymentKey = dtrow("PaymentKey")
                Dim intProductType As Integer = dtrow("ProductType")
                Dim intRemainCount As Integer = dtrow("RemainCount")
                Dim intRemainTime As Integer = dtrow("RemainTime")
                Dim blnLimitMinuteTF As Boolean = dtrow("LimitMinuteTF")
                Dim strStartDate As String = CDate(dtrow("StartDate")).ToString("yyyy-MM-dd")
                Dim strLimitDate As String = CDate(dtrow("LimitDate")).ToString("yyyy-MM-dd")

                txtRemainCount.Text = ""
                txtRemainTime.Text = ""
                nudMinusCount.Enabled = False
                nudMinusTime.Enabled = False

                ' Only a count-based payment enables the count deduction, and only a time-based
                ' one enables the time deduction. A period payment leaves both disabled.
                If intProductType = 2 Then '횟수
                    nudMinusCount.Enabled = True
                    txtRemainCount.Text = String.Format("/ {0}회 남음", RcUserLib.fnFormatComma(intRemainCount))
                ElseIf intProductType = 3 Then '시간
                    nudMinusTime.Enabled = True

                    If blnLimitMinuteTF Then
                        Dim strRemainTime As String = ""
                        ' Minute-based remaining time above 60 is split into hours and zero-padded
                        ' minutes, so 135 shows as 2 hours 15 minutes. Exactly 60 still shows as
                        ' 60 minutes.
                        If intRemainTime > 60 Then
                            strRemainTime = Math.Floor(intRemainTime / 60) & "시간 " & (intRemainTime Mod 60).ToString.PadLeft(2, "0") & "분 남음"
                        Else
                            strRemainTime = (intRemainTime).ToString.PadLeft(2, "0") & "분 남음"
                        End If
                        txtRemainTime.Text = String.Format("/ {0}", strRemainTime)
                    Else
                        txtRemainTime.Text = String.Format("/ {0}시간 남음", intRemainTime)
                    End If

                    ' The suggested deduction is the elapsed time between today's attendance and
                    ' the chosen attendance time, taken as an absolute value.
                    Dim intMinusTime As Integer = 1
                    Dim dtmAttendDate As New DateTime(dtpAttendDate.Value.Year, dtpAttendDate.Value.Month, dtpAttendDate.Value.Day, dtpAttendTime.Value.Hour, dtpAttendTime.Value.Minute, 0)
                    If rsTimeDiv.Checked Then dtmAttendDate = Now

                    ' The maximum is set before the value so the capped amount always fits. For
                    ' example, 09:00 to 11:30 gives 150 minutes, or 2 whole hours. Minutes are
                    ' capped at 1200 and hours at 48.
                    If blnLimitMinuteTF Then
                        nudMinusTime.Maximum = 20 * 60 '20시간
                        lblMinusTime.Text = "분 차감"
                        intMinusTime = Math.Abs(DateDiff(DateInterval.Minute, dtpTodayAttend, dtmAttendDate))
                        If intMinusTime > 20 * 60 Then intMinusTime = 20 * 60
                    Else
                        nudMinusTime.Maximum = 48 '2일
                        lblMinusTime.Text = "시간 차감"
                        intMinusTime = Math.Abs(DateDiff(DateInterval.Hour, dtpTodayAttend, dtmAttendDate))
                        If intMinusTime > 48 Then intMinusTime = 48 '2일
                    End If
                    nudMinusTime.Value = intMinusTime
                End If
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub
    ''' <summary>
    ''' The pickers are disabled while the switch makes saving use the current time.
    ''' </summary>
    Private Sub rsTimeDiv_CheckedChanged() Handles rsTimeDiv.CheckedChanged
        dtpAttendDate.Enabled = Not rsTimeDiv.Checked
        dtpAttendTime.Enabled = Not rsTimeDiv.Checked
    End Sub
    ''' <summary>
    ''' Shows the health-question panel and resizes the form between two fixed heights to fit it.
    ''' </summary>
    Private Sub chkCovid19CheckTF_CheckedChanged() Handles chkCovid19CheckTF.CheckedChanged
        pnlCovid19.Visible = chkCovid19CheckTF.Checked
        If chkCovid19CheckTF.Checked Then
            Me.Size = New Size(Me.Size.Width, 703)
        Else
            Me.Size = New Size(Me.Size.Width, 471)
        End If
    End Sub
    ''' <summary>
    ''' After loading, turning the toggle off sets DialogResult to No, which closes the form when it
    ''' is shown as a modal dialog.
    ''' </summary>
    Private Sub rsModal_CheckedChanged() Handles rsModal.CheckedChanged
        If FORM_LOAD_COMPLETE_TF Then
            If rsModal.Checked = False Then
                Me.DialogResult = Windows.Forms.DialogResult.No
            End If
        End If
    End Sub
#End Region

End Class
