''' <summary>
''' A dialog that records or edits a pause or extension of one member's purchased product, and
''' previews the product's new limit date. The constructor takes the member, payment and optional
''' delay keys. Load reads the member, then the stored delay if a key was given, then the product,
''' filling the controls and the shared fields. The date pickers, the day counter and the delay-kind
''' toggle recompute one another and the previewed limit date. OK writes everything through one
''' stored procedure for both insert and update, logs the work and may send push notices for new
''' entries.
''' </summary>
Public Class frmMemberDelayAdd
    Inherits frm00ShowDialog

    Dim intMemberKey As Integer = 0
    Dim intPaymentKey As Integer = 0
    Dim intDelayKey As Integer = 0
    ''' <summary>
    ''' Day count of the stored delay being edited, or 0 for a new one; sbAfterLimitDate subtracts
    ''' it so the old delay is not counted twice.
    ''' </summary>
    Dim intDelayDays As Integer = 0
    Dim strMemberName As String = ""
    Dim strMemberMobile As String = ""
    ''' <summary>
    ''' Holds Now until update_product loads the real limit date, so any preview computed earlier in
    ''' Load is based on today.
    ''' </summary>
    Dim dtpMemberLimitDate As DateTime = Now

    ''' <summary>
    ''' A DelayKey of 0 (the default) opens the dialog for a new delay, and any positive key opens
    ''' that stored delay for editing.
    ''' </summary>
    Public Sub New(MemberKey As Integer, PaymentKey As Integer, Optional DelayKey As Integer = 0)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        intMemberKey = MemberKey
        intPaymentKey = PaymentKey
        intDelayKey = DelayKey
    End Sub


    Private Sub frmMemberProgramDelayAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()
        update_member()
        If intDelayKey > 0 Then
            update_delay()
        End If
        If intPaymentKey > 0 Then
            update_product()
        End If
    End Sub

    ''' <summary>
    ''' Of all the flags read here, only the info-add permission changes the form, by enabling and
    ''' showing the OK button.
    ''' </summary>
    Private Sub sbInitPermit()
        ' At design time nothing runs, so the designer never evaluates the login and menu globals.
        If Me.DesignMode Then
            Return
        End If

        Dim AdminTF As Boolean = VARS_ADMIN_TF
        Dim PermitTF As Boolean = (VARS.VARS_LOGIN_LOGINUSER_KEY > 0 And VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = False)

        Dim UseCompanyTF As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF
        Dim CompanyTF As Boolean = (UseCompanyTF And VARS_MENUUSE.VARS_USE_COMPANY_TF)

        Dim UseLocker As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF
        Dim LockerTF As Boolean = (UseLocker And VARS_MENUUSE.VARS_USE_LOCKER_TF)

        Dim UsePayment As Boolean = VARS_MENUUSE.VARS_USE_PAYMENT_TF
        Dim MemberPaymentTF As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
        Dim PaymentTF As Boolean = (VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF)
        Dim PaymentCountRent As Integer = VARS.VARS_PAYMENT_RENT_COUNT
        Dim PaymentCountService As Integer = VARS.VARS_PAYMENT_SERVICE_COUNT

        Dim UseMemo As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF
        Dim MemoTF As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF

        Dim UseReserve As Boolean = VARS_MENUUSE.VARS_USE_RESERVE_TF
        Dim ReserveTF As Boolean = VARS_MENUUSE.VARS_MENU_RESERVE_TF

        Dim UseCounsel As Boolean = VARS_MENUUSE.VARS_USE_COUNSEL_TF
        Dim CounselTF As Boolean = VARS_MENUUSE.VARS_MENU_COUNSEL_TF

        Dim UseAttend As Boolean = VARS_MENUUSE.VARS_USE_ATTEND_TF
        Dim AttendTF As Boolean = VARS_MENUUSE.VARS_MENU_ATTEND_TF

        Dim UsePoint As Boolean = VARS_MENUUSE.VARS_USE_POINT_TF
        Dim PointTF As Boolean = VARS_MENUUSE.VARS_MENU_POINT_TF

        Dim UseFileBody As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF
        Dim FileBodyTF As Boolean = VARS_MENUUSE.VARS_MENU_FILE_TF
        Dim UseFile As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF

        Dim UseLogis As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF
        Dim LogisTF As Boolean = VARS_MENUUSE.VARS_MENU_LOGIS_TF
        Dim PaymentLogisTF As Boolean = (VARS_MENUUSE.VARS_USE_LOGIS_TF And VARS_MENUUSE.VARS_MENU_LOGIS_TF)

        Dim MemberAddTF As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
        Dim MemeberRemoveTF As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF
        Dim InfoAddTF As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnOk.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnOk.Visible = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        Dim InfoEditTF As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

        Dim SmsTF As Boolean = VARS_MENUUSE.VARS_SMS_TF
        Dim ExcelTF As Boolean = VARS_MENUUSE.VARS_EXCEL_TF
        Dim PrintTF As Boolean = VARS_MENUUSE.VARS_PRINT_TF
        Dim PrintFormTF As Boolean = VARS_MENUUSE.VARS_PRINT_FORM_TF

        Dim PaymentContractTF As Boolean = VARS_MENUUSE.VARS_MENU_PAYMENT_TF
        Dim PaymentStatusTF As Boolean = VARS_MENUUSE.VARS_MENU_STATUS_TF
        Dim ProductTF As Boolean = VARS_MENUUSE.VARS_MENU_PRODUCT_TF

        Dim UseStock As Boolean = VARS_MENUUSE.VARS_USE_STOCK_TF
        Dim StockTF As Boolean = (UseStock And VARS_MENUUSE.VARS_MENU_STOCK_TF)

        Dim UseAgent As Boolean = VARS_MENUUSE.VARS_USE_AGENT_TF
        Dim AgentTF As Boolean = VARS_MENUUSE.VARS_MENU_AGENT_TF

        Dim AccountTF As Boolean = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF

        Dim UseNonMember As Boolean = VARS_MENUUSE.VARS_USE_NONMEMBER_TF

        Dim CidTF As Boolean = VAR_CID_OPEN

        Dim SenderKeyTF As Boolean = (VARS.VARS_KAKAO_SENDER_KEY.Length > 0)

        Dim TestTF As Boolean = VARS.VARS_LOGIN_TEST_MODE_TF

    End Sub

    Private Sub sbInitCombo()
        ' Start is today at midnight and end is tomorrow at midnight, so the date handlers give a
        ' default of 2 days (1 day apart plus 1). Each assignment fires a ValueChanged handler.
        dtpDelayStartDate.Value = (Now.ToString("yyyy-MM-dd 00:00:00"))
        dtpDelayEndDate.Value = (Now.AddDays(1).ToString("yyyy-MM-dd 00:00:00"))
    End Sub

    Private Sub sbInitCustomName()
        ' Custom captions replace the designer labels only when the custom-name set is switched
        ' on.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            lblMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
        End If
    End Sub

    Private Sub update_member()
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            ' Only the last returned row is kept, because each row overwrites the name, mobile and
            ' text boxes.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", New SqlClient.SqlParameter() {
                         New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@MemberKey", intMemberKey)
            })

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    strMemberName = row("MemberName").ToString
                    strMemberMobile = row("Mobile1").ToString

                    ' An empty name shows the placeholder in light gray; otherwise fnGetName
                    ' builds the shown text from the key and the name.
                    If row("MemberName").ToString.Length > 0 Then
                        txtMemberName.Text = FUNC_MEMBER.fnGetName(row("MemberKey"), row("MemberName"))
                        txtMemberName.ForeColor = Color.Black
                    ElseIf row("MemberName").ToString.Length = 0 Then
                        txtMemberName.Text = "(모름)"
                        txtMemberName.ForeColor = Color.LightGray
                    End If
                    ' The mask flag controls whether the formatted mobile number is shown masked.
                    txtMemberMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(row("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)


                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Private Sub update_product()
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT", New SqlClient.SqlParameter() {
             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                        New SqlClient.SqlParameter("@PaymentKey", intPaymentKey)
            })

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    ' The row's payment key overwrites the constructor value, which btnOk_Click
                    ' then sends with the save.
                    intPaymentKey = row("PaymentKey")
                    txtMemberProductName.Text = row("ProductName").ToString
                    dtpMemberLimitDate = row("LimitDate")
                    txtMemberLimitDate.Text = RiverControl.RcUserLib.fnFormatDate(dtpMemberLimitDate)
                    ' The preview is refreshed once the limit date is known, using intDelayDays if
                    ' update_delay already filled it.
                    sbAfterLimitDate()
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Private Sub update_delay()
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_DELAY_SELECT", New SqlClient.SqlParameter() {
             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@DelayKey", intDelayKey),
                        New SqlClient.SqlParameter("@MemberKey", intMemberKey)
            })

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    intPaymentKey = row("PaymentKey")
                    txtMemberProductName.Text = row("ProductName").ToString
                    ' The delay kind comes from the stored bit. Setting it fires
                    ' rsDelayDiv_CheckedChanged, which locks or frees the pickers and the counter.
                    rsDelayDiv.Checked = row("DelayDiv")
                    txtDelayName.Text = row("DelayName").ToString
                    dtpDelayStartDate.Value = row("DelayStartDate")
                    dtpDelayEndDate.Value = row("DelayEndDate")
                    intDelayDays = row("DelayDays")
                    ' Setting the counter after the dates keeps the stored day count even when it
                    ' differs from the date span.
                    nudDelayDays.Value = intDelayDays
                    txtEtcMemo.Text = row("EtcMemo")

                    ' When editing, the kind cannot be switched and no SMS option is offered, so a
                    ' saved delay cannot send a second message.
                    chkSmsSendTF.Checked = False
                    chkSmsSendTF.Enabled = False
                    rsDelayDiv.Enabled = False
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex, "CS_MEMBER_PAYMENT_DELAY_SELECT")
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub


    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' The checked state of rsDelayDiv picks which of two words is used in every message, log
        ' entry and push text below.
        Dim delayText As String = "연기"
        If rsDelayDiv.Checked = False Then delayText = "연장"
        ' An empty reason stops the save and returns focus to the reason box.
        If txtDelayName.Text.Length = 0 Then
            ShowMsg(delayText + " 사유를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtDelayName.Focus()
            Return
        End If

        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            ' One procedure serves insert and update: a @DelayKey of 0 asks for a new row, and a
            ' positive key names the row to change.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_DELAY_INSERT", New SqlClient.SqlParameter() {
             New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@DelayKey", intDelayKey),
                        New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                        New SqlClient.SqlParameter("@PaymentKey", intPaymentKey),
                        New SqlClient.SqlParameter("@DelayDiv", rsDelayDiv.Checked),
                        New SqlClient.SqlParameter("@DelayName", txtDelayName.Text),
                        New SqlClient.SqlParameter("@DelayStartDate", dtpDelayStartDate.Value),
                        New SqlClient.SqlParameter("@DelayEndDate", dtpDelayEndDate.Value),
                        New SqlClient.SqlParameter("@DelayDays", nudDelayDays.Value),
                        New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text),
                        New SqlClient.SqlParameter("@SmsSendTF", chkSmsSendTF.Checked)
            })
            If intDelayKey = 0 Then
                fnAddWorking(WORK_INSERT, delayText + " 등록(" + txtMemberProductName.Text + ")", intMemberKey, 0, 0, 0, False)
                ShowMsg(delayText + " 등록이 완료되었습니다.", MsgBoxStyle.Information)

                ' Push notices go out only for new delays and never in test mode.
                If VARS.VARS_LOGIN_TEST_MODE_TF = False Then
                    Dim pushTitle As String = delayText + " 등록"
                    Dim pushContent As String = strMemberName & "님의 " & txtMemberProductName.Text & " 회원권이 " & delayText & " 등록되었습니다."

                    Try
                        ' Any failure while sending a notice is caught here, so the save, log and
                        ' success message above are kept.
                        Dim fcmTask As New RiverControl.rcFcm(VARS.VARS_FCM_APIKEY, VARS.VARS_FCM_SENDERID)

                        ' The push setting decides the recipients: 1 sends to the head admin
                        ' device only, 2 to the logged-in device only, 3 to both. A device is
                        ' skipped when its registration id is empty.
                        If VARS.VARS_LOGIN_USER_REGID_ADMIN.Length > 0 And (VARS_AUTOSMS.PUSH_NEWDELAY_TF = 1 Or VARS_AUTOSMS.PUSH_NEWDELAY_TF = 3) Then '최고관리자
                            fcmTask.SendNotify(VARS.VARS_LOGIN_USER_REGID_ADMIN, pushTitle, pushContent, Nothing)
                        End If
                        If VARS.VARS_LOGIN_USER_REGID.Length > 0 And (VARS.VARS_LOGIN_USER_REGID_ADMIN <> VARS.VARS_LOGIN_USER_REGID) And (VARS_AUTOSMS.PUSH_NEWDELAY_TF = 2 Or VARS_AUTOSMS.PUSH_NEWDELAY_TF = 3) Then '로그인계정
                            fcmTask.SendNotify(VARS.VARS_LOGIN_USER_REGID, pushTitle, pushContent, Nothing)
                        End If

                    Catch ex As Exception

                    End Try
                End If
            Else
                fnAddWorking(WORK_UPDATE, delayText + " 수정(" + txtMemberProductName.Text + ")", intMemberKey, 0, 0, 0, False)
                ShowMsg(delayText + " 수정이 완료되었습니다.", MsgBoxStyle.Information)
            End If
            ' Setting OK closes the dialog and tells the caller to refresh. It is reached only if
            ' no exception came before it.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Checked means date-range mode: the day count is derived and locked. Unchecked means the user
    ''' types the days and the pickers are locked.
    ''' </summary>
    Private Sub rsDelayDiv_CheckedChanged() Handles rsDelayDiv.CheckedChanged
        If rsDelayDiv.Checked Then
            dtpDelayStartDate.Enabled = True
            dtpDelayEndDate.Enabled = True
            ' The span is inclusive, so a start and end on the same day give 1 and a start two
            ' days before the end gives 3.
            nudDelayDays.Value = DateDiff(DateInterval.Day, dtpDelayStartDate.Value, dtpDelayEndDate.Value) + 1
            nudDelayDays.Enabled = False
        Else
            dtpDelayStartDate.Enabled = False
            dtpDelayEndDate.Enabled = False
            nudDelayDays.Enabled = True
        End If
        sbAfterLimitDate()
    End Sub

    Private Sub dtpStartDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpDelayStartDate.ValueChanged
        Try
            ' The end is pulled up to the start so the range is never reversed. Equal values give
            ' a 1-day delay.
            If dtpDelayStartDate.Value >= dtpDelayEndDate.Value Then
                dtpDelayEndDate.Value = dtpDelayStartDate.Value
            End If
            ' A count outside the counter's range throws and is sent to fnErrorReport instead of
            ' changing the count.
            nudDelayDays.Value = DateDiff(DateInterval.Day, dtpDelayStartDate.Value, dtpDelayEndDate.Value) + 1
            sbAfterLimitDate()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub dtpEndDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpDelayEndDate.ValueChanged
        Try
            ' Mirrors the start handler, but here the start is pulled back to the end. Assigning
            ' the same value does not fire the other handler again.
            If dtpDelayStartDate.Value >= dtpDelayEndDate.Value Then
                dtpDelayStartDate.Value = dtpDelayEndDate.Value
            End If
            nudDelayDays.Value = DateDiff(DateInterval.Day, dtpDelayStartDate.Value, dtpDelayEndDate.Value) + 1
            sbAfterLimitDate()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Typed changes and changes from the date handlers both refresh the preview.
    ''' </summary>
    Private Sub nudDelayDays_ValueChanged(sender As Object, e As EventArgs) Handles nudDelayDays.ValueChanged
        sbAfterLimitDate()
    End Sub

    Private Sub sbAfterLimitDate()
        Try
            ' The preview is limit date minus the stored delay plus the current count. For a
            ' stored 5-day delay changed to 8 days, the preview is the limit date plus 3 days; for
            ' a new delay of 2 days it is the limit date plus 2.
            txtAfterLimitDate.Text = RiverControl.RcUserLib.fnFormatDate(dtpMemberLimitDate.AddDays(intDelayDays * -1).AddDays(nudDelayDays.Value))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
