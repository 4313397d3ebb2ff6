' Shows a dialog for recording one deduction of coupons or time against a member's payment, or for
' editing an earlier deduction. On load it reads the payment's product type and remaining balance
' to decide which spinner is active and what its range is. If an attend key was passed in, it then
' reads that stored deduction to prefill the form. On OK it checks the input, sends a single
' insert/update procedure call, writes work logs, and stores the returned key so callers can read
' it back through fnGetAttendKey.
Imports System.Data.SqlClient

Public Class frmMemberCouponUseAdd

    ''' <summary>
    ''' A value the caller can set before the form loads; when greater than zero it replaces the
    ''' time spinner's default and any loaded value, and it must lie within the maximum that
    ''' update_payment sets for the product.
    ''' </summary>
    Property intUseTime As Integer = 0
    ''' <summary>
    ''' Set on save to the whole number deducted, taken from the coupon or time spinner by product
    ''' type; for other product types it keeps whatever value it already had.
    ''' </summary>
    Property intMinusCount As Integer = 0

    Private intMemberKey As Integer = 0
    Private intPaymentKey As Integer = 0
    ''' <summary>
    ''' Zero means a new deduction; a positive key means an existing one is being edited, which
    ''' changes both loading and validation.
    ''' </summary>
    Private intMemberAttendKey As Integer = 0
    ''' <summary>
    ''' 1 period, 2 coupon, 3 time, as mapped in update_payment; it stays 0 if no payment row is
    ''' found, so no validation branch runs and the attend type sent is 0.
    ''' </summary>
    Private intProductType As Integer = 0

    Private intRemaindCount As Integer = 0
    Private intRemaindTime As Integer = 0

    ''' <summary>
    ''' The amount stored on the loaded deduction, compared on save to decide whether the change log
    ''' entry is written.
    ''' </summary>
    Private intUseCount As Integer = 0

    '프로세스 구문
    Public Sub New(ByVal MemberKey As Integer, ByVal PaymentKey As Integer, Optional ByVal MemberAttendKey As Integer = 0)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

        intMemberKey = MemberKey
        intPaymentKey = PaymentKey
        intMemberAttendKey = MemberAttendKey

    End Sub

    Private Sub frmMemberCouponUseAdd_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Order matters: update_payment resets the spinners and sets the time maximum before
        ' update_attend assigns stored values, since NumericUpDown rejects a Value above its
        ' Maximum; intUseTime is applied last so it overrides both.
        sbInitCombo()
        sbInitPermit() '초기 권한 설정
        update_payment()

        If intMemberAttendKey > 0 Then
            update_attend()
        End If

        If intUseTime > 0 Then
            nudMinusTime.Value = intUseTime
        End If

    End Sub

    Private Sub sbInitPermit()

        ' Global permission settings are not available in the designer, so this exits before
        ' reading them.
        If DesignMode = True Then Exit Sub

        Dim blnAdmin As Boolean = VARS.VARS_ADMIN_TF
        Dim blnNoPermit As Boolean = VARS.VARS_LOGIN_LOGINUSER_KEY > 0 And (VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = False)

        Dim blnCompanyUse As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF
        Dim blnCompanyView As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF

        Dim blnLockerUse As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF
        Dim blnLockerView As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF

        Dim blnPaymentUse As Boolean = VARS_MENUUSE.VARS_USE_PAYMENT_TF
        Dim blnPaymentView As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
        Dim blnPaymentPermit As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF

        Dim intPaymentRentCount As Integer = VARS.VARS_PAYMENT_RENT_COUNT
        Dim intPaymentServiceCount As Integer = VARS.VARS_PAYMENT_SERVICE_COUNT

        Dim blnMemoUse As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF
        Dim blnMemoView As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF

        Dim blnReserveUse As Boolean = VARS_MENUUSE.VARS_USE_RESERVE_TF
        Dim blnReserveView As Boolean = VARS_MENUUSE.VARS_MENU_RESERVE_TF

        Dim blnCounselUse As Boolean = VARS_MENUUSE.VARS_USE_COUNSEL_TF
        Dim blnCounselView As Boolean = VARS_MENUUSE.VARS_MENU_COUNSEL_TF

        Dim blnAttendUse As Boolean = VARS_MENUUSE.VARS_USE_ATTEND_TF
        Dim blnAttendView As Boolean = VARS_MENUUSE.VARS_MENU_ATTEND_TF

        Dim blnPointUse As Boolean = VARS_MENUUSE.VARS_USE_POINT_TF
        Dim blnPointView As Boolean = VARS_MENUUSE.VARS_MENU_POINT_TF

        Dim blnFileUse As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF
        Dim blnfileView As Boolean = VARS_MENUUSE.VARS_MENU_FILE_TF
        Dim blnFilePermit As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF

        Dim blnLogisUse As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF
        Dim blnLogisView As Boolean = VARS_MENUUSE.VARS_MENU_LOGIS_TF
        Dim blnLogisPermit As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF And VARS_MENUUSE.VARS_MENU_LOGIS_TF

        Dim blnMemberAdd As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
        Dim blnMemberRemove As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF

        Dim blnMemberModify As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        ' Of the flags read here, only this one changes the form: without info-add permission the
        ' OK button is hidden and disabled, so the dialog cannot save.
        btnOk.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        btnOk.Visible = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        Dim blnMemberRemoveTF As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

        Dim blnSMSUse As Boolean = VARS_MENUUSE.VARS_SMS_TF

        Dim blnExcelUse As Boolean = VARS_MENUUSE.VARS_EXCEL_TF
        Dim blnPrintUse As Boolean = VARS_MENUUSE.VARS_PRINT_TF

        Dim blnWorkPrintForm As Boolean = VARS_MENUUSE.VARS_PRINT_FORM_TF

        Dim blnPaymentUseAll As Boolean = VARS_MENUUSE.VARS_MENU_PAYMENT_TF
        Dim blnStatusView As Boolean = VARS_MENUUSE.VARS_MENU_STATUS_TF
        Dim blnProductView As Boolean = VARS_MENUUSE.VARS_MENU_PRODUCT_TF

        Dim blnStockUse As Boolean = VARS_MENUUSE.VARS_USE_STOCK_TF
        Dim blnStockView As Boolean = VARS_MENUUSE.VARS_MENU_STOCK_TF
        Dim blnAgentUse As Boolean = VARS_MENUUSE.VARS_USE_AGENT_TF
        Dim blnAgentView As Boolean = VARS_MENUUSE.VARS_MENU_AGENT_TF

        Dim blnAccountView As Boolean = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF
        Dim blnNonMemberUse As Boolean = VARS_MENUUSE.VARS_USE_NONMEMBER_TF
        Dim blnCidOpen As Boolean = VARS_CID.VAR_CID_OPEN

        Dim kakaoSenderKeyLength As Integer = VARS.VARS_KAKAO_SENDER_KEY.Length
        Dim TestMode As Boolean = VARS.VARS_LOGIN_TEST_MODE_TF

    End Sub

    Private Sub sbInitCombo()

    End Sub

    Public Function fnGetAttendKey() As Integer

        ' After a successful save this holds the key returned by the insert procedure, so a caller
        ' adding a new deduction can get the created key.
        Return intMemberAttendKey

    End Function

    Private Sub update_payment()

        Try

            Me.Cursor = Cursors.WaitCursor

            ' The login user and the all-member/all-group flags go along with the payment key, so
            ' which rows come back depends on the current user's scope; if several rows return,
            ' the last one decides the displayed values.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                          New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                          New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                          New SqlParameter("@PaymentKey", intPaymentKey)
                                          )

            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows

                    intProductType = dr.Item("ProductType")

                    Select Case intProductType

                        ' Period products deduct nothing, so both spinners are locked at zero.
                        Case 1
                            txtProductType.Text = "기간"
                            txtProductType.ForeColor = Color.DodgerBlue
                            nudMinusCount.Enabled = False
                            nudMinusTime.Enabled = False
                            nudMinusCount.Value = 0
                            nudMinusTime.Value = 0

                        ' Coupon products allow only a count; the remaining count is kept for the
                        ' limit check in fnFormValidCheck.
                        Case 2

                            txtProductType.Text = "쿠폰"
                            txtProductType.ForeColor = Color.OrangeRed
                            nudMinusCount.Enabled = True
                            nudMinusTime.Enabled = False
                            nudMinusTime.Value = 0

                            '남은 횟수
                            intRemaindCount = dr.Item("RemainCount")

                            lblProductUseInfo.Text = "남은 쿠폰"
                            txtProductUseInfo.Text = intRemaindCount & "회 남음"

                        ' Time products allow only time; the unit depends on LimitMinuteTF.
                        Case 3

                            txtProductType.Text = "시간"
                            txtProductType.ForeColor = Color.Violet
                            nudMinusCount.Enabled = False
                            nudMinusTime.Enabled = True
                            nudMinusCount.Value = 0

                            '남은 시간
                            intRemaindTime = dr.Item("RemainTime")

                            lblProductUseInfo.Text = "남은 시간"

                            If dr.Item("LimitMinuteTF") Then

                                '분단위 관리일 경우
                                If intRemaindTime > 60 Then
                                    ' The remaining minutes split into hours and zero-padded
                                    ' minutes, e.g. 125 gives Floor(125/60)=2 and 125 Mod 60=5,
                                    ' shown as "2시간 05분 남음"; exactly 60 is not over 60 and shows
                                    ' as "60분 남음".
                                    txtProductUseInfo.Text = Math.Floor(intRemaindTime / 60) & "시간 " & (intRemaindTime Mod 60).ToString.PadLeft(2, "0"c) & "분 남음"
                                Else
                                    txtProductUseInfo.Text = intRemaindTime.ToString.PadLeft(2, "0"c) & "분 남음"
                                End If

                                ' In minute mode the spinner counts minutes, so the default of 60
                                ' is one hour and 1200 caps a single deduction at 20 hours.
                                nudMinusTime.Maximum = 1200 '60분 20시간
                                nudMinusTime.Value = 60 '기본 1시간
                                txtMinusTime.Text = "분 차감"

                            Else

                                '분단위 관리안하면 시간단위
                                txtProductUseInfo.Text = intRemaindTime & "시간 남음"
                                ' In hour mode the same spinner counts hours, up to 48, with a
                                ' default of 1.
                                nudMinusTime.Maximum = 48 '최대 48시간
                                nudMinusTime.Value = 1 '기본 1시간
                                txtMinusTime.Text = "시간 차감"

                            End If

                    End Select

                    '플랜명
                    txtProductName.Text = dr.Item("ProductName").ToString

                    ' Only the date is shown, through the library formatter, prefixed with a tilde
                    ' as an end limit.
                    txtProductLimitInfo.Text = "~" & RiverControl.RcUserLib.fnFormatDate(dr.Item("LimitDate")) & "까지"

                Next

            End If

        Catch ex As Exception
            ' The user key and payment key are added to the report so the failing lookup can be
            ' found.
            fnErrorReport(Me.Text, ex, "납부정보 로드오류 - " & VARS.VARS_LOGIN_USER_KEY & "; " & intPaymentKey)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub update_attend()

        Try

            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT",
                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                          New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                          New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                          New SqlParameter("@AttendKey", intMemberAttendKey)
                                          )

            If dt.Rows.Count > 0 Then

                For Each dr As DataRow In dt.Rows

                    ' One stored timestamp fills both pickers; btnOk_Click later rebuilds it from
                    ' the date of one and the hour and minute of the other.
                    dtpAttendDate.Value = dr.Item("AttendDate") '사용일자
                    dtpAttendTime.Value = dr.Item("AttendDate") '사용시간

                    '사용 쿠폰 or 시간
                    intUseCount = dr.Item("UseCount")

                    ' The attend type decides which spinner receives the stored amount: -1 for
                    ' coupons, -2 for time, the same codes btnOk_Click sends.
                    If CInt(dr.Item("AttendType")) = -1 Then
                        nudMinusCount.Value = intUseCount '사용 쿠폰
                    ElseIf CInt(dr.Item("AttendType")) = -2 Then
                        nudMinusTime.Value = intUseCount '사용 시간
                    End If

                    txtAttendResult.Text = dr.Item("AttendResult")

                Next

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#Region "버튼 이벤트 처리"

#Region "저장버튼"

    Private Function fnFormValidCheck() As Boolean '폼검증

        ' Controls are locked before any dialog opens so the form cannot be submitted twice; on a
        ' False result btnOk_Click unlocks them, and on True its Finally block does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Balance checks apply only to new deductions; an edit skips them and asks for
        ' confirmation instead.
        If intMemberAttendKey = 0 Then

            Select Case intProductType

                Case 2

                    '쿠폰형이면 쿠폰수 체크
                    If (nudMinusCount.Value - Convert.ToInt32(nudMinusCount.Value)) <> 0 Then
                        FUNC_MSGBOX.ShowMsg("차감할 쿠폰은 정수로만 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    ElseIf intRemaindCount < nudMinusCount.Value Then
                        FUNC_MSGBOX.ShowMsg("남은 쿠폰보다 많은 쿠폰을 선택하였습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    End If

                Case 3

                    '시간형이면 시간수 체크
                    If (nudMinusTime.Value - Convert.ToInt32(nudMinusTime.Value)) <> 0 Then
                        FUNC_MSGBOX.ShowMsg("차감할 시간은 정수로만 입력할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    ElseIf intRemaindTime < nudMinusTime.Value Then
                        FUNC_MSGBOX.ShowMsg("남은 시간보다 많은 시간을 선택하였습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    End If

            End Select

        Else

            ' Choosing No cancels the save; any other answer continues.
            If FUNC_MSGBOX.ShowMsg("사용한 쿠폰, 시간을 수정하여도 해당 상품의 남은 쿠폰, 시간은 변경되지 않습니다. 변경이 필요한 경우 직접 수정하시기 바랍니다.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
                Return False
            End If

        End If

        Return True

    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Seconds are set to zero, so a date from one picker and 14:37 from the other give
            ' 14:37:00 on that date.
            Dim attendDate As DateTime = New DateTime(dtpAttendDate.Value.Year, dtpAttendDate.Value.Month,
                                                      dtpAttendDate.Value.Day, dtpAttendTime.Value.Hour, dtpAttendTime.Value.Minute, 0)
            Dim intAttendType As Integer = 0

            ' Period products fall through with attend type 0 and an unchanged intMinusCount.
            Select Case intProductType
                Case 2
                    intAttendType = -1
                    intMinusCount = Convert.ToInt32(nudMinusCount.Value)
                Case 3
                    intAttendType = -2
                    intMinusCount = Convert.ToInt32(nudMinusTime.Value)
            End Select

            ' The same procedure handles insert and edit: a zero AttendKey adds a deduction and a
            ' positive one targets the existing row; a result above zero counts as success.
            Dim objAttendKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_INSERT_COUPON",
                                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                          New SqlParameter("@AttendKey", intMemberAttendKey),
                                                          New SqlParameter("@MemberKey", intMemberKey),
                                                          New SqlParameter("@AttendType", intAttendType),
                                                          New SqlParameter("@AttendResult", txtAttendResult.Text),
                                                          New SqlParameter("@AttendDate", attendDate),
                                                          New SqlParameter("@PaymentKey", intPaymentKey),
                                                          New SqlParameter("@MinusCount", intMinusCount)
                                                          )

            If objAttendKey > 0 Then

                '작업로그 저장
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "쿠폰 차감", intMemberKey, intPaymentKey, 0, 0, False)

                '작업로그 저장
                Dim decNewCount As Decimal = If(intProductType = 3, nudMinusTime.Value, nudMinusCount.Value)
                If intMemberAttendKey > 0 AndAlso intUseCount <> decNewCount Then
                    ' Written only when editing and the deducted amount differs from the loaded
                    ' amount. It records old→new, e.g. "쿠폰 차감(2→3)".
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "쿠폰 차감(" & intUseCount & "→" & decNewCount & ")", intMemberKey, intPaymentKey, 0, 0, False)
                End If

                '출석키 설정
                intMemberAttendKey = objAttendKey

                FUNC_MSGBOX.ShowMsg("쿠폰 차감이 완료되었습니다.", MsgBoxStyle.Information)

                ' Setting DialogResult closes a modal dialog by itself; a non-modal form has to be
                ' closed explicitly on the next line.
                Me.DialogResult = Windows.Forms.DialogResult.OK

                If Me.Modal = False Then Me.Close()

            Else
                ' A non-positive key is treated as failure; the form stays open and the Finally
                ' block unlocks it for another try.
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after success, failure or an exception, undoing the lock that fnFormValidCheck
            ' applied.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region

#End Region

End Class
