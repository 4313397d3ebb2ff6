' Shows one member payment's product details and lists the coupon deductions recorded against it
' within a chosen date range, with add, edit, delete, Excel and print actions. The member and
' payment keys come in through the constructor and scope every query. Selecting a list row stores
' its attendance key and table year, which the edit and delete actions then use. After the add,
' edit or delete actions succeed, update_coupon reloads the list. The shared dt table is reused by
' both loaders.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmMemberCouponUseList
    Dim intMemberKey As Integer = 0
    Dim intPaymentKey As Integer = 0
    ''' <summary>
    ''' Set from the payment row's ProductType when the payment loads.
    ''' </summary>
    Dim intProductType As Integer = 0
    ''' <summary>
    ''' Zero means no deduction row is selected. Both the edit and delete actions refuse to run
    ''' while it is zero.
    ''' </summary>
    Dim intMemberAttendKey As Integer = 0
    ''' <summary>
    ''' Passed together with the attendance key when deleting, so the removal can target the right
    ''' year's records.
    ''' </summary>
    Dim intTableYear As Integer = 0

    ''' <summary>
    ''' The keys must be supplied before the form loads, because the load handler queries with the
    ''' payment key straight away.
    ''' </summary>
    Sub New(ByVal MemberKey As Integer, ByVal PaymentKey As Integer)
        ' This call is required by the designer.
        InitializeComponent()
        intMemberKey = MemberKey
        intPaymentKey = PaymentKey
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Button availability follows the login permission flags. The payment details are filled in
    ''' before the date range is set to the current month.
    ''' </summary>
    Private Sub frmMemberCouponUseList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        btnCouponUseAdd.Enabled = VARS_PERMIT_INFO_ADD_TF
        btnCouponUseModify.Enabled = VARS_PERMIT_INFO_ADD_TF
        btnCouponUseRemove.Enabled = VARS_PERMIT_INFO_REMOVE_TF
        btnCouponUseExcel.Enabled = VARS_EXCEL_TF
        btnCouponUsePrint.Enabled = VARS_PRINT_TF

        update_payment()
        dtpCouponDate.fnSetDateThisMonth()
    End Sub

    ''' <summary>
    ''' Every returned row overwrites the text boxes, so with several rows the last one wins. Types
    ''' 2 and 3 get a coloured label, and any other type leaves the label untouched. A failure is
    ''' reported with the user and payment keys.
    ''' </summary>
    Private Sub update_payment()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT" _
                , New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                , New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF) _
                , New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF) _
                , New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY) _
                , New SqlParameter("@PaymentKey", intPaymentKey)
                )
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intProductType = dr("ProductType")
                    Select Case intProductType
                        Case 2
                            txtProductType.Text = "쿠폰"
                            txtProductType.ForeColor = Color.OrangeRed
                        Case 3
                            txtProductType.Text = "시간"
                            txtProductType.ForeColor = Color.Violet
                    End Select
                    txtProductName.Text = dr("ProductName").ToString
                    txtEtcMemo.Text = dr("EtcMemo").ToString
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "납부정보 로드오류 - " & VARS_LOGIN_USER_KEY & "; " & intPaymentKey)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Queries deductions for this member and payment between the picker's start and end dates,
    ''' passing product type 0. The list is frozen while rebuilding, and EndUpdate sits in Finally
    ''' so the list is redrawn even if filling fails.
    ''' </summary>
    Private Sub update_coupon()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_ATTEND_SELECT_COUPON" _
                , New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                , New SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF) _
                , New SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF) _
                , New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY) _
                , New SqlParameter("@MemberKey", intMemberKey) _
                , New SqlParameter("@PaymentKey", intPaymentKey) _
                , New SqlParameter("@ProductType", 0) _
                , New SqlParameter("@StartDate", dtpCouponDate.fnGetStartDate) _
                , New SqlParameter("@EndDate", dtpCouponDate.fnGetEndDate)
                )
            lvAttendCoupon.BeginUpdate()
            lvAttendCoupon.Items.Clear()
            Dim intTotalCount As Integer = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Dim item As ListViewItem = lvAttendCoupon.Items.Add("", 0)
                    item.UseItemStyleForSubItems = False
                    ' Keeps the source row with the item so that the selected row's keys can be
                    ' read back later.
                    item.Tag = New RcCode("", dr)
                    item.Text = RcUserLib.fnFormatDate(dr("AttendDate"))
                    ' Shows only the time part of the same AttendDate, for example 14:05.
                    item.SubItems.Add(RcUserLib.fnFormatDateTime(dr("AttendDate"), "HH:mm"))
                    ' Shown with thousands separators, for example 1200 becomes 1,200.
                    item.SubItems.Add(RcUserLib.fnFormatComma(dr("UseCount").ToString))
                    item.SubItems.Add(dr("AttendResult").ToString)
                    intTotalCount += dr("UseCount")
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvAttendCoupon.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub dtpCouponDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCouponDate.DateValueChanged
        update_coupon()
    End Sub

    Private Sub btnCouponUseAdd_Click(sender As Object, e As EventArgs) Handles btnCouponUseAdd.Click
        Try
            ' Passing 0 as the attendance key opens the dialog for a new deduction, whereas the
            ' edit action passes the selected key.
            Dim frmAdd As New frmMemberCouponUseAdd(intMemberKey, intPaymentKey, 0)
            If frmAdd.ShowDialog = DialogResult.OK Then
                update_coupon()
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            frmAdd.Dispose()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnCouponUseModify_Click(sender As Object, e As EventArgs) Handles btnCouponUseModify.Click
        sbCouponUseModify()
    End Sub
    Private Sub lvAttendCoupon_DoubleClick(sender As Object, e As EventArgs) Handles lvAttendCoupon.DoubleClick
        sbCouponUseModify()
    End Sub

    ''' <summary>
    ''' Called from both the edit button and a double-click on the list.
    ''' </summary>
    Private Sub sbCouponUseModify()
        If intMemberAttendKey = 0 Then
            ShowMsg("수정할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim frmModify As New frmMemberCouponUseAdd(intMemberKey, intPaymentKey, intMemberAttendKey)
                If frmModify.ShowDialog = DialogResult.OK Then
                    update_coupon()
                End If
                frmModify.Dispose()
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnCouponUseRemove_Click(sender As Object, e As EventArgs) Handles btnCouponUseRemove.Click
        If intMemberAttendKey = 0 Then
            ShowMsg("삭제할 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            ' Any answer other than No goes ahead with the deletion.
            If ShowMsg("선택한 차감 내역을 삭제하시겠습니까? 삭제시 차감된 쿠폰은 복원되지 않습니다." & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) <> DialogResult.No Then
                Dim TF As Boolean = FUNC_ATTEND.fnMemberAttendRemove(intMemberAttendKey, intTableYear)
                ' Only a successful removal clears the selection, writes the work log and reloads
                ' the list. On failure, the selection is left as it was.
                If TF = True Then
                    intMemberAttendKey = 0
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "회원 쿠폰 차감 삭제", intMemberKey, intPaymentKey, 0, 0, False)
                    update_coupon()
                End If
            End If
        End If
    End Sub

    Private Sub btnCouponUseExcel_Click(sender As Object, e As EventArgs) Handles btnCouponUseExcel.Click
        ' The export file name is built from the product name.
        RcExcel.fnExcelOutput(lvAttendCoupon, txtProductName.Text & "_차감내역", My.Settings.CONFIG_EXCEL_CODEPAGE)
    End Sub

    Private Sub btnCouponUsePrint_Click(sender As Object, e As EventArgs) Handles btnCouponUsePrint.Click
        ' The row count is printed as text, so 12 rows give "12건".
        Dim rcp = New RcPrintV2(lvAttendCoupon, "차감내역", dtpCouponDate.fnGetPrintDate, txtProductName.Text, "", lvAttendCoupon.Items.Count & "건", VARS_LOGIN_COMPANY_TITLE, False) : rcp.sbPrintDocument()
    End Sub

    Private Sub lvAttendCoupon_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAttendCoupon.SelectedIndexChanged
        ' Runs on every selection change, so both keys always reflect the current selection.
        intMemberAttendKey = lvAttendCoupon.fnSelectKey("AttendKey")
        intTableYear = lvAttendCoupon.fnSelectKey("TableYear")
    End Sub

End Class
