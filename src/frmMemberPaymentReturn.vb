''' <summary>
''' Records the return of a member's purchased product, or shows one already recorded. The
''' constructor stores the member and payment keys. On load, the return-user combo is filled, and
''' then update_payment reads the payment through a stored procedure and fills the controls. OK
''' merges the chosen date and time and sends them with the form values to a return-insert
''' procedure. A positive result writes a work log entry and reports success. The return checkbox
''' decides whether the date, time and user inputs can be edited.
''' </summary>
Public Class frmMemberPaymentReturn
    ''' <summary>
    ''' Used only for the work log entry written after a successful return.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    ''' <summary>
    ''' Identifies the payment both when it is loaded and when the return is saved.
    ''' </summary>
    Dim intMemberPaymentKey As Integer = 0

    Public Sub New(MemberKey As Integer, MemberPaymentKey As Integer)
        InitializeComponent()

        intMemberKey = MemberKey
        intMemberPaymentKey = MemberPaymentKey
    End Sub

    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    Private Sub frmMemberPaymentModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' 콤보박스 세팅
        FUNC_COMBO.fnSetAutoComboLoginUserName(cboReturnUserName, "미지정", True)

        FORM_LOAD_COMPLETE_TF = True

        ' Runs after the combo is filled, so the user name placed in it below finds a populated
        ' list.
        update_payment()
    End Sub

    Private Sub update_payment()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlClient.SqlParameter("@PaymentKey", intMemberPaymentKey))
            If dt.Rows.Count > 0 Then
                ' Each row writes to the same controls, so when several rows come back the last
                ' one is shown.
                For Each row As DataRow In dt.Rows
                    txtProductName.Text = row("ProductName").ToString
                    txtProductOption.Text = row("OptionName").ToString
                    txtPayCount.Text = row("PayCount").ToString
                    txtLimitDate.Text = RiverControl.RcUserLib.fnFormatDate(row("StartDate")) & " ~ " & RiverControl.RcUserLib.fnFormatDate(row("LimitDate"))

                    ' A payment not yet returned is prefilled for a new return: checked, stamped
                    ' with the current time and the logged-in user's name. An already returned
                    ' payment shows its stored PayDate and PaymentUserName, and the SMS option is
                    ' cleared.
                    If CBool(row("ReturnTF")) = False Then
                        chkReturnTF.Checked = True

                        dtpReturnDate.Value = Now
                        dtpReturnTime.Value = Now
                        cboReturnUserName.Text = VARS.VARS_LOGIN_USER_NAME
                    Else
                        chkReturnTF.Checked = CBool(row("ReturnTF"))

                        dtpReturnDate.Value = CDate(row("PayDate"))
                        dtpReturnTime.Value = CDate(row("PayDate"))
                        cboReturnUserName.Text = CStr(row("PaymentUserName"))
                        chkSmsSendTF.Checked = False
                    End If

                    txtEtcMemo.Text = row("EtcMemo").ToString
                Next
            End If
        Catch ex As Exception
            ' The report carries the login user key and the payment key to help trace which load
            ' failed.
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "납부정보 로드오류 - " & VARS.VARS_LOGIN_USER_KEY & "; " & intMemberPaymentKey)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Locks the inputs during the save; the Finally block in btnOk_Click unlocks them again.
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

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Takes the day from the date picker and the hour and minute from the time picker,
            ' with seconds set to zero. For example, a time picker showing 14:37:52 gives 14:37:00
            ' on the picked day.
            Dim dtReturnDateTime As New Date(dtpReturnDate.Value.Year, dtpReturnDate.Value.Month, dtpReturnDate.Value.Day, dtpReturnTime.Value.Hour, dtpReturnTime.Value.Minute, 0)
            ' A scalar above zero counts as success. Zero or below shows the generic error message
            ' instead.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_RETURN_INSERT",
                                         New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                         New SqlClient.SqlParameter("@PaymentKey", intMemberPaymentKey),
                                         New SqlClient.SqlParameter("@ReturnTF", chkReturnTF.Checked),
                                         New SqlClient.SqlParameter("@ReturnDate", dtReturnDateTime),
                                         New SqlClient.SqlParameter("@ReturnUserName", RiverControl.RcCode.fnGetComboTextValue(cboReturnUserName)),
                                         New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text),
                                         New SqlClient.SqlParameter("@SendSmsTF", chkSmsSendTF.Checked))) > 0 Then

                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "상품 반납(" & txtProductName.Text & ")", intMemberKey, 0, 0, 0, False)

                FUNC_MSGBOX.ShowMsg("상품 반납이 완료되었습니다.", vbInformation)
                Me.DialogResult = DialogResult.OK

                ' A modal dialog closes itself once DialogResult is set, so Close is called only
                ' when the form is shown modelessly.
                If Me.Modal = False Then Me.Close()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub chkReturnTF_CheckedChanged() Handles chkReturnTF.CheckedChanged
        ' The checkbox controls whether the return inputs are editable. Setting Checked in
        ' update_payment fires this handler only when the value actually changes.
        dtpReturnDate.Enabled = chkReturnTF.Checked
        dtpReturnTime.Enabled = chkReturnTF.Checked
        cboReturnUserName.Enabled = chkReturnTF.Checked
    End Sub
End Class
