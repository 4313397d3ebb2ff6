''' <summary>
''' Shows a dialog that adds or edits one staff member's salary contract. The constructor stores the
''' staff login key and an optional salary key. Load fills the salary-type list, shows the staff
''' header through update_staff, and then either loads the existing contract through update_salary
''' or fills defaults for a new one. On OK, fnFormValidCheck locks the form while it checks. One
''' insert procedure saves both new and edited contracts, using the salary key to tell them apart.
''' The two date handlers keep the start date no later than the end date.
''' </summary>
Public Class frmStaffSalaryAdd
    Private intLoginKey As Integer = 0
    Private intSalaryKey As Integer = 0
    'form 처음 loading 되었는지 확인
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' LoginKey selects the staff member. A SalaryKey of 0 (the default) opens an empty form for a
    ''' new contract, and a positive key loads that contract for editing.
    ''' </summary>
    Public Sub New(ByVal LoginKey As Integer, Optional SalaryKey As Integer = 0)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intLoginKey = LoginKey
        intSalaryKey = SalaryKey
    End Sub

    Private Sub frmStaffSalaryAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each entry pairs a display name with the code sent as @SalaryType: hourly 1, daily 2,
        ' weekly 3, monthly 4, annual 5 and other 99. Index 0 (hourly) stays selected unless
        ' update_salary replaces it.
        cboSalaryType.Items.Add(New RiverControl.RcCode("시급", 1))
        cboSalaryType.Items.Add(New RiverControl.RcCode("일급", 2))
        cboSalaryType.Items.Add(New RiverControl.RcCode("주급", 3))
        cboSalaryType.Items.Add(New RiverControl.RcCode("월급", 4))
        cboSalaryType.Items.Add(New RiverControl.RcCode("연봉", 5))
        cboSalaryType.Items.Add(New RiverControl.RcCode("기타", 99))
        cboSalaryType.SelectedIndex = 0

        update_staff()

        FORM_LOAD_COMPLETE_TF = True

        ' A positive key means edit mode, so stored values replace the defaults. New contracts get
        ' the default pay-day and pay-method texts and an end date one year from now.
        If intSalaryKey > 0 Then
            update_salary()
        Else
            txtSalaryDay.TextDefault = "매월 n일 지급 (휴일인 경우 전일)"
            txtSalaryMethod.TextDefault = "근로자 명의 예금 통장에 입금"
            ' Setting the end date raises dtpEndDate_ValueChanged, which pulls the start date back
            ' if it lies later.
            dtpEndDate.Value = Now.AddYears(1)
        End If


    End Sub

    Private Sub update_staff()

        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                             "CS_LOGINUSER_SELECT_DETAIL",
                                              New Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                              New Data.SqlClient.SqlParameter("@LoginKey", intLoginKey))

            ' If several rows come back, each one overwrites the boxes, so the last row's values
            ' remain.
            If dt.Rows.Count > 0 Then
                For Each dr In dt.Rows
                    txtStaffCode.Text = dr("StaffCode").ToString
                    ' Joining with a space and then trimming drops the stray space when either
                    ' part is empty, e.g. "Sales" plus "" gives "Sales".
                    txtLoginGroupName.Text = (dr("LoginGroupName").ToString & " " & dr("LoginGradeName").ToString).Trim
                    txtLoginName.Text = (dr("LoginName").ToString & " " & dr("LoginPositionName").ToString).Trim
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_salary()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                            "CS_LOGINUSER_SALARY_SELECT",
                                            New Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New Data.SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                            New Data.SqlClient.SqlParameter("@SalaryKey", intSalaryKey))
            If dt.Rows.Count > 0 Then
                For Each dr In dt.Rows
                    ' fnSetKey selects the combo entry whose code matches the stored SalaryType.
                    cboSalaryType.fnSetKey = dr("SalaryType")
                    txtSalaryBase.SetMoneyValue = dr("SalaryBase")
                    txtSalaryPrice.SetMoneyValue = dr("SalaryPrice")
                    txtSalaryDay.Text = dr("SalaryDay")
                    txtSalaryMethod.Text = dr("SalaryMethod")
                    dtpStartDate.Value = dr("StartDate")
                    dtpEndDate.Value = dr("EndDate")
                    txtEtcMemo.Text = dr("EtcMemo")
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' These controls stay disabled when the check passes. btnOk_Click re-enables them when
        ' validation fails, or in its Finally block after saving.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Or evaluates both sides, and the check fails when either amount is 0. Both the base
        ' amount and the price must be nonzero to pass.
        If txtSalaryBase.GetMoneyValueInt = 0 Or txtSalaryPrice.GetMoneyValueInt = 0 Then
            Call FUNC_MSGBOX.ShowMsg("기본급 또는 연봉을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' One procedure serves insert and update, because @SalaryKey is 0 for a new contract
            ' and the existing key otherwise. A scalar result above 0 counts as success, and any
            ' other value shows the generic error message.
            Dim rtnInt As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN,
                                                    "CS_LOGINUSER_SALARY_INSERT",
                                                    New Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                    New Data.SqlClient.SqlParameter("@SalaryKey", intSalaryKey),
                                                    New Data.SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                                    New Data.SqlClient.SqlParameter("@SalaryType", cboSalaryType.fnGetSelectedKey),
                                                    New Data.SqlClient.SqlParameter("@SalaryBase", txtSalaryBase.GetMoneyValueInt),
                                                    New Data.SqlClient.SqlParameter("@SalaryPrice", txtSalaryPrice.GetMoneyValueInt),
                                                    New Data.SqlClient.SqlParameter("@SalaryDay", txtSalaryDay.Text),
                                                    New Data.SqlClient.SqlParameter("@SalaryMethod", txtSalaryMethod.Text),
                                                    New Data.SqlClient.SqlParameter("@StartDate", dtpStartDate.Value),
                                                    New Data.SqlClient.SqlParameter("@EndDate", dtpEndDate.Value),
                                                    New Data.SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text)))

            If rtnInt > 0 Then
                ' The work-log entry type follows the mode: WORK_INSERT when the key is 0,
                ' WORK_UPDATE when editing.
                If intSalaryKey = 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "급여 계약 등록", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("급여 계약이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "급여 계약 수정", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("급여 계약이 완료되었습니다.", MsgBoxStyle.Information)
                End If
                ' Setting DialogResult closes a form shown with ShowDialog and hands OK to the
                ' caller. A modeless form does not close this way, so it is closed explicitly
                ' below.
                Me.DialogResult = Windows.Forms.DialogResult.OK

                If Not Me.Modal Then
                    Me.Close()
                End If
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' This re-enables the controls even after a save error, so the user can correct the
            ' input and try again.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub dtpStartDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpStartDate.ValueChanged
        ' Example: start 2 Mar, end 1 Mar gives end 2 Mar. The end handler then fires, finds the
        ' dates equal and changes nothing, so the two handlers do not loop.
        If dtpStartDate.Value > dtpEndDate.Value Then
            dtpEndDate.Value = dtpStartDate.Value
        End If
    End Sub

    Private Sub dtpEndDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpEndDate.ValueChanged
        ' This mirrors the start handler. An end date moved before the start drags the start date
        ' back to match it.
        If dtpStartDate.Value > dtpEndDate.Value Then
            dtpStartDate.Value = dtpEndDate.Value
        End If
    End Sub
End Class
