' A dialog that deducts usage from a coupon-type or time-type product for several members at once.
' The caller passes a ListView whose item Tags carry member rows, plus a product key. On load the
' form copies those rows into its own checked list and reads the product to decide whether counts
' or time are deducted. On OK, each checked member gets one attendance insert through a stored
' procedure, carrying the chosen deduction, and one work-log entry.
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports RiverControl

Public Class frmMemberServiceUse
    ''' <summary>
    ''' Source list supplied by the caller. Each item's Tag must convert through RcCode.fnCtype to a
    ''' row with the member, group, limit and remaining-usage columns read in update_member.
    ''' </summary>
    Private lvList As ListView
    Private intProductKey As Integer = 0
    ''' <summary>
    ''' Set by update_product and read by btnOk_Click. 2 means count deduction, 3 means time
    ''' deduction. Any other value leaves the deduction type and amount at 0.
    ''' </summary>
    Private intProductType As Integer = 0
    Public Sub New(List As ListView, ProductKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        lvList = List
        intProductKey = ProductKey
    End Sub
    ''' <summary>
    ''' update_product must run before OK is usable, because the OK handler relies on
    ''' intProductType, which only that method sets.
    ''' </summary>
    Private Sub frmMemberCouponUseAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        sbInitCombo()
        sbInitPermit()

        Call update_member()
        Call update_product()
    End Sub
    Private Sub sbInitPermit()
        If Me.DesignMode = False Then
            Dim blnPermit As Boolean = True

            blnPermit = VARS.VARS_ADMIN_TF
            blnPermit = (VARS.VARS_LOGIN_LOGINUSER_KEY > 0 And VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = False)

            blnPermit = VARS_MENUUSE.VARS_USE_COMPANY_TF
            blnPermit = VARS_MENUUSE.VARS_USE_COMPANY_TF

            blnPermit = VARS_MENUUSE.VARS_USE_LOCKER_TF
            blnPermit = VARS_MENUUSE.VARS_USE_LOCKER_TF

            blnPermit = VARS_MENUUSE.VARS_USE_PAYMENT_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF
            blnPermit = VARS.VARS_PAYMENT_RENT_COUNT
            blnPermit = VARS.VARS_PAYMENT_SERVICE_COUNT

            blnPermit = VARS_MENUUSE.VARS_USE_MEMO_TF
            blnPermit = VARS_MENUUSE.VARS_USE_MEMO_TF

            blnPermit = VARS_MENUUSE.VARS_USE_RESERVE_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_RESERVE_TF

            blnPermit = VARS_MENUUSE.VARS_USE_COUNSEL_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_COUNSEL_TF

            blnPermit = VARS_MENUUSE.VARS_USE_ATTEND_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_ATTEND_TF

            blnPermit = VARS_MENUUSE.VARS_USE_POINT_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_POINT_TF

            blnPermit = VARS_MENUUSE.VARS_USE_FILE_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_FILE_TF
            blnPermit = VARS_MENUUSE.VARS_USE_FILE_TF

            blnPermit = VARS_MENUUSE.VARS_USE_LOGIS_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_LOGIS_TF

            blnPermit = VARS_MENUUSE.VARS_USE_LOGIS_TF And VARS_MENUUSE.VARS_MENU_LOGIS_TF

            blnPermit = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
            blnPermit = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF

            blnPermit = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            ' The OK button is both disabled and hidden when the info-add permission flag is off,
            ' so members cannot be deducted from this form.
            btnOk.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnOk.Visible = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            blnPermit = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

            blnPermit = VARS_MENUUSE.VARS_SMS_TF
            blnPermit = VARS_MENUUSE.VARS_EXCEL_TF
            blnPermit = VARS_MENUUSE.VARS_PRINT_TF
            blnPermit = VARS_MENUUSE.VARS_PRINT_FORM_TF

            'rev 2.12
            blnPermit = VARS_MENUUSE.VARS_MENU_PAYMENT_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_STATUS_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_PRODUCT_TF
            blnPermit = VARS_MENUUSE.VARS_USE_STOCK_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_STOCK_TF
            blnPermit = VARS_MENUUSE.VARS_USE_AGENT_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_AGENT_TF
            blnPermit = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF
            blnPermit = VARS_MENUUSE.VARS_USE_NONMEMBER_TF

            '가상 CID 모드 On
            blnPermit = VARS_CID.VAR_CID_OPEN
            blnPermit = VARS.VARS_KAKAO_SENDER_KEY.Length
            '서버에서 테스트
            blnPermit = VARS.VARS_LOGIN_TEST_MODE_TF

        End If
    End Sub
    Private Sub sbInitCombo()
    End Sub

    ''' <summary>
    ''' Fills lvMemberListTerm with one checked row per source item, in this column order: member
    ''' number (item text), name, nickname, group, limit date, remaining count, remaining time. Any
    ''' failure is reported and leaves the list partly filled.
    ''' </summary>
    Private Sub update_member()
        Try

            For Each Item As ListViewItem In lvList.Items
                Dim dr = RcCode.fnCtype(Item.Tag).fnCodeRow
                Dim lv As ListViewItem

                ' Icon index 10 is used when Gender is 1, index 9 when it is 0, and index 0 for
                ' any other value.
                lv = lvMemberListTerm.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                lv.UseItemStyleForSubItems = False
                ' A fresh RcCode wraps the same row so that btnOk_Click can read MemberKey and
                ' PaymentKey from each checked item.
                lv.Tag = New RcCode("", dr)
                lv.Checked = True
                lv.Text = dr("MemberNo").ToString

                If dr("MemberName").ToString.Length > 0 Then
                    ' A member whose MemberKey is -1 is shown in light gray.
                    lv.SubItems.Add(dr("MemberName").ToString()).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)
                ElseIf dr("MemberName").ToString.Length = 0 Then
                    lv.SubItems.Add("(모름)").ForeColor = Color.LightGray
                End If
                lv.SubItems.Add(dr("NickName").ToString)
                '그룹
                lv.SubItems.Add(dr("GroupName").ToString).BackColor = Color.FromArgb(dr("GroupBackColor"))
                ' Today's date is formatted and parsed back, which gives midnight today. A limit
                ' date before today is shown in orange-red, while a limit that falls on today
                ' keeps the normal color.
                If CDate(dr("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                    lv.SubItems.Add(RcUserLib.fnFormatDate(dr("LimitDate"))).ForeColor = Color.OrangeRed
                Else
                    lv.SubItems.Add(RcUserLib.fnFormatDate(dr("LimitDate")))
                End If

                ' Each row gets exactly two usage cells, so the columns stay aligned. Type 2 fills
                ' the count cell, e.g. RemainCount 5 shows "5회". Type 3 fills the time cell in
                ' minutes or hours according to LimitMinuteTF. Other types leave both cells blank.
                If CInt(dr("ProductType")) = 2 Then
                    lv.SubItems.Add(dr("RemainCount").ToString + "회")
                    lv.SubItems.Add("")
                ElseIf CInt(dr("ProductType")) = 3 Then
                    lv.SubItems.Add("")
                    If CBool(dr("LimitMinuteTF")) Then
                        lv.SubItems.Add(dr("RemainTime").ToString + "분")
                    Else
                        lv.SubItems.Add(dr("RemainTime").ToString + "시간")
                    End If
                Else
                    lv.SubItems.Add("")
                    lv.SubItems.Add("")
                End If

                lv = Nothing
            Next
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub update_product()

        ' Two parameters, indexes 0 and 1.
        Dim sqlParam(1) As SqlParameter

        Try
            Me.Cursor = Cursors.WaitCursor

            sqlParam(0) = New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) '변수에서...
            sqlParam(1) = New SqlParameter("@ProductKey", intProductKey) '변수에서...
            dt = DBCONN.fnGetExecProcSelect(CommandType.StoredProcedure, "CS_USER_PRODUCT_SELECT", sqlParam)

            If dt.Rows.Count > 0 Then
                ' If the procedure returns several rows, the last row's type and name are the ones
                ' kept.
                For Each dr As DataRow In dt.Rows
                    intProductType = CInt(dr("ProductType"))
                    txtProductName.Text = dr("ProductName").ToString

                    Select Case intProductType
                        ' Coupon product: only the count spinner is enabled, and the
                        ' remaining-time column is hidden by giving it zero width.
                        Case 2
                            txtProductType.Text = "쿠폰"
                            txtProductType.ForeColor = Color.OrangeRed

                            nudMinusCount.Enabled = True
                            nudMinusTime.Enabled = False

                            chRemainCount.Width = 80
                            chRemainTime.Width = 0

                        Case 3
                            txtProductType.Text = "시간"
                            txtProductType.ForeColor = Color.Violet

                            nudMinusCount.Enabled = False
                            nudMinusTime.Enabled = True

                            ' Minute-based time products allow up to 300 minutes and default to
                            ' 60. Hour-based ones allow up to 30 hours and default to 1.
                            If CBool(dr("LimitMinuteTF")) Then
                                nudMinusTime.Maximum = 300
                                nudMinusTime.Value = 60
                                txtMinusTime.Text = "분 차감"
                            Else
                                nudMinusTime.Maximum = 30
                                nudMinusTime.Value = 1
                                txtMinusTime.Text = "시간 차감"
                            End If

                            chRemainCount.Width = 0
                            chRemainTime.Width = 80

                    End Select

                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Locks the panel and buttons so OK cannot be pressed again while the save runs. The Finally
    ''' block in btnOk_Click unlocks them.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Dim sqlParam(7) As SqlParameter

        Try

            Me.Cursor = Cursors.WaitCursor

            ' The date comes from one picker and the time from the other, with seconds set to
            ' zero. For example, a chosen day with 14:30 in the time picker gives that day at
            ' 14:30:00.
            Dim dtAttendDateTime As DateTime = New DateTime(dtpAttendDate.Value.Year, dtpAttendDate.Value.Month, dtpAttendDate.Value.Day, dtpAttendTime.Value.Hour, dtpAttendTime.Value.Minute, 0) '출석 시간

            Dim intMemberKey As Integer = 0, intPaymentKey As Integer = 0
            Dim intType As Integer = 0, intCount As Integer = 0
            ' The attendance type sent is -1 for a coupon count deduction and -2 for a time
            ' deduction. The amount comes from whichever spinner update_product enabled.
            Select Case intProductType
                Case 2
                    intType = -1
                    intCount = Convert.ToInt32(nudMinusCount.Value)
                Case 3
                    intType = -2
                    intCount = Convert.ToInt32(nudMinusTime.Value)
            End Select

            ' Only checked rows are processed, and all rows start checked. Each member is inserted
            ' by a separate call, so if an exception stops the loop, this method does nothing to
            ' undo the members already processed.
            For Each lvItem As ListViewItem In lvMemberListTerm.CheckedItems

                intMemberKey = CInt(RcCode.fnCtype(lvItem.Tag).fnCode("MemberKey"))
                intPaymentKey = CInt(RcCode.fnCtype(lvItem.Tag).fnCode("PaymentKey"))

                ' A new set of parameter objects is built on every pass rather than reusing the
                ' previous ones. @AttendKey 0 is passed with every insert.
                sqlParam(0) = New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                sqlParam(1) = New SqlParameter("@AttendKey", 0)
                sqlParam(2) = New SqlParameter("@MemberKey", intMemberKey)
                sqlParam(3) = New SqlParameter("@AttendType", intType)
                sqlParam(4) = New SqlParameter("@AttendResult", txtAttendResult.Text)
                sqlParam(5) = New SqlParameter("@AttendDate", dtAttendDateTime)
                sqlParam(6) = New SqlParameter("@PaymentKey", intPaymentKey)
                sqlParam(7) = New SqlParameter("@MinusCount", intCount)
                DBCONN.fnGetExecProcScalar(CommandType.StoredProcedure, "CS_MEMBER_ATTEND_INSERT_COUPON", sqlParam) '출석 등록 + 일자권, 횟수권 -1회

                '####################################
                '### WORKLOG - 출석 등록
                '####################################

                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "쿠폰 일괄 차감", intMemberKey, intPaymentKey, 0, 0, False)

            Next

            ' The success message follows the whole loop, so it appears only if every checked
            ' member was processed without an exception.
            Call FUNC_MSGBOX.ShowMsg("쿠폰 차감이 완료되었습니다.", MsgBoxStyle.Information)

            ' Setting DialogResult ends a modal dialog, so Close is called explicitly only when
            ' the form was shown non-modally.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

            If Me.Modal = False Then Me.Close()

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' These three buttons act on lvMemberListTerm through its own helper methods. The OK handler
    ''' reads only the checked state of the rows.
    ''' </summary>
    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        lvMemberListTerm.fnSelectAll()
    End Sub

    Private Sub btnReleaseAll_Click(sender As Object, e As EventArgs) Handles btnReleaseAll.Click
        lvMemberListTerm.fnSelectAllCancel()
    End Sub

    Private Sub btnReverseAll_Click(sender As Object, e As EventArgs) Handles btnReverseAll.Click
        lvMemberListTerm.fnSelectInvert()
    End Sub

End Class
