' Records one pay run for a set of staff and, when a transfer session through the
' RiverControl.BaroErp component is logged in, queues and sends a bank transfer for each net
' amount. Load fills the filters, builds the grid columns (fixed columns plus payment and
' deduction item columns read from the database), binds the staff list and, when both keys are
' given, loads a stored payment into it. Every cell edit runs sbUpdatePriceSum to refresh the row
' totals. The OK button validates, saves a pay header and its item rows per checked staff row,
' adds transfer lines when a batch was opened, and then either closes at once or waits for the
' transfer result event. The methods share the dt table, the FORM_LOAD_COMPLETE_TF and blnSumming
' flags, the erp instance and the TranKey and ErpRegNo results.
Option Explicit On

Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_COMMON
Imports RenriLia.FUNC_STAFF
Imports RenriLia.FUNC_COMBO_STAFF
Imports RenriLia.FUNC_COMBO_ORDER
Imports RenriLia.FUNC_COMBO_ORDER_ITEM
Imports RenriLia.FUNC_ORDER
Imports RenriLia.FUNC_CUSTOMER
Imports RenriLia.FUNC_WORKLOG
Imports RenriLia.DBCONN

''' <summary>
''' The dialog result becomes OK in one of two ways: directly after saving when no transfer batch
''' was opened, or only after the transfer service returns a non-empty registration number.
''' </summary>
Public Class frmStaffPayAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Key of the transfer batch opened in btnOk_Click. It is reset to 0 on each save and stays 0
    ''' when the ERP session is not ready, so a value above 0 means transfers were queued and a send
    ''' was started.
    ''' </summary>
    Public Property TranKey As Integer = 0
    ''' <summary>
    ''' Filled from the erpregno field of the send result in update_result, and assigned even when
    ''' it is empty.
    ''' </summary>
    Public Property ErpRegNo As String = ""

    ''' <summary>
    ''' When both keys are above 0 the form edits one stored payment. Otherwise it creates new ones,
    ''' and intPayKey goes to the insert procedure as 0.
    ''' </summary>
    Private intLoginKey As Integer = 0
    Private intPayKey As Integer = 0
    ''' <summary>
    ''' The credentials start from the global values. The login dialog may replace them, and
    ''' cancelling it puts the global values back.
    ''' </summary>
    Private strBaroErpId As String = VARS_BAROERP.VAR_BAROERP_ID
    Private strBaroErpPwd As String = VARS_BAROERP.VAR_BAROERP_PWD
    ''' <summary>
    ''' Built with the main connection string; its user key and its completion and error events are
    ''' wired in Load.
    ''' </summary>
    Private erp As RiverControl.BaroErp = New RiverControl.BaroErp(DBCONN.ConnectionStringMain, "PJ_RenriLia")

    Public Sub New(Optional ByVal LoginKey As Integer = 0, Optional ByVal PayKey As Integer = 0)
        InitializeComponent()

        intLoginKey = LoginKey
        intPayKey = PayKey
    End Sub

    ''' <summary>
    ''' Keeps sbUpdatePriceSum from running while the grid has no columns yet. It is set before the
    ''' first UpdateList_Staff so that the first binding already gets totals.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' Re-entry guard for sbUpdatePriceSum, because each total it writes raises CellValueChanged
    ''' again.
    ''' </summary>
    Private blnSumming As Boolean = False

    ''' <summary>
    ''' The order matters: the grid columns must exist before the staff list is bound, and the
    ''' stored payment can only be written once rows exist.
    ''' </summary>
    Private Sub frmStaffPayAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The chosen text becomes the remark of every transfer and of every stored transfer line;
        ' the first entry is the default.
        cboRemark.Items.AddRange(New Object() {"급여", "정기상여", "특별상여", "연월차", "퇴직금", "퇴직금중간정산", "의복수당", "성과급", "성과상여", "연차", "월차", "보로금", "연말정산환급분", "차등성과급", "급여소급분", "상여소급분", "가계안정비", "휴가비", "복리후생비", "기타급여", "수당"})
        cboRemark.SelectedIndex = 0

        Call fnSetAutoComboLoginGroup(cboLoginGroupKey, "부서 선택")
        Call fnSetAutoComboWorkType(cboWorkTypeKey, "고용형태 선택")

        ' The pay month label defaults to the month before today, in the same format that
        ' dtpPayDate_ValueChanged uses.
        txtPayYearMonth.Text = Now.AddMonths(-1).ToString("yyyy년 MM월분")

        erp.intUserKey = VARS.VARS_LOGIN_USER_KEY
        ' The transfer send in btnOk_Click finishes through these handlers, not through a return
        ' value.
        AddHandler erp.evTranCompleted, AddressOf evTranCompleted
        AddHandler erp.evTranError, AddressOf evTranError

        ' AutoGenerateColumns is turned off, so only the columns built here are shown, and they
        ' are matched to the data by DataPropertyName.
        Call initGridView()

        FORM_LOAD_COMPLETE_TF = True

        Call UpdateList_Staff()

        ' Edit mode locks every filter and hides the search panel, so the list stays limited to
        ' the staff member given by intLoginKey.
        If intLoginKey > 0 And intPayKey > 0 Then
            cboLoginGroupKey.Enabled = False
            cboWorkTypeKey.Enabled = False
            txtStaffCode.Enabled = False
            txtLoginName.Enabled = False
            btnKeywordSearch.Enabled = False
            pnlSearchPanel.Visible = False

            ' Runs after UpdateList_Staff because it writes into the rows that the staff query
            ' produced.
            Call UpdateList_Staff_Pay()
        Else
            ' When the stored ID is empty, the remark stays disabled and no login is tried.
            ' Otherwise the login click handler runs, and it uses the stored credentials directly
            ' when both are present.
            If strBaroErpId.Length = 0 Or strBaroErpId.Length = 0 Then
                cboRemark.Enabled = False
            Else
                btnBaroErpLogin.PerformClick()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each column's Tag gives its role. "0" marks fixed columns, "1" marks payment items and "2"
    ''' marks deduction items. Both sbUpdatePriceSum and btnOk_Click sum and save by that tag, so a
    ''' new item column needs the right tag.
    ''' </summary>
    Private Sub initGridView()
        With DataGrid1
            .Columns.Clear()
            .AutoGenerateColumns = False
            .RowHeadersVisible = False

            '// Checkbox Column
            Dim cCheck = New DataGridViewCheckBoxColumn()
            cCheck.Width = 60
            cCheck.DataPropertyName = "CheckTF"
            cCheck.HeaderText = "선택"
            cCheck.Name = "CheckTF"
            cCheck.Tag = "0"
            cCheck.Frozen = True
            ' A cell with no value is drawn as checked; UpdateList_Staff also sets every row to
            ' True after binding.
            cCheck.DefaultCellStyle.NullValue = True
            cCheck.TrueValue = True
            cCheck.FalseValue = False
            .Columns.Add(cCheck)

            Dim grdStaff As DataGridViewTextBoxColumn
            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 10
            grdStaff.DataPropertyName = "LoginKey"
            grdStaff.HeaderText = "LoginKey"
            grdStaff.Name = "LoginKey"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.Frozen = True
            ' Hidden but read on save, where a row whose key is not above 0 is skipped.
            grdStaff.Visible = False
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 80
            grdStaff.DataPropertyName = "LoginGroupName"
            grdStaff.HeaderText = "부서"
            grdStaff.Name = "LoginGroupName"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.Frozen = True
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 80
            grdStaff.DataPropertyName = "StaffCode"
            grdStaff.HeaderText = "직원 코드"
            grdStaff.Name = "StaffCode"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.Frozen = True
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 80
            grdStaff.DataPropertyName = "LoginName"
            grdStaff.HeaderText = "이름"
            grdStaff.Name = "LoginName"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.Frozen = True
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 80
            grdStaff.DataPropertyName = "LoginGradeName"
            grdStaff.HeaderText = "직위"
            grdStaff.Name = "LoginGradeName"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.Frozen = True
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 80
            grdStaff.DataPropertyName = "WorkTypeName"
            grdStaff.HeaderText = "고용형태"
            grdStaff.Name = "WorkTypeName"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.Frozen = True
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 100
            grdStaff.DataPropertyName = "StartDate"
            grdStaff.HeaderText = "입사일자"
            grdStaff.Name = "StartDate"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = False
            grdStaff.DefaultCellStyle.NullValue = ""
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 10
            grdStaff.DataPropertyName = "BankCode"
            grdStaff.HeaderText = "은행코드"
            grdStaff.Name = "BankCode"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            ' Hidden, but a non-empty bank code is one of the conditions for queuing that row's
            ' transfer.
            grdStaff.Visible = False
            grdStaff.DefaultCellStyle.NullValue = ""
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 60
            grdStaff.DataPropertyName = "BankName"
            grdStaff.HeaderText = "은행"
            grdStaff.Name = "BankName"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.DefaultCellStyle.NullValue = ""
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 100
            grdStaff.DataPropertyName = "AccountNumber"
            grdStaff.HeaderText = "계좌번호"
            grdStaff.Name = "AccountNumber"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.DefaultCellStyle.NullValue = "0"
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 80
            grdStaff.DataPropertyName = "SalaryBase"
            grdStaff.HeaderText = "기본급"
            grdStaff.Name = "SalaryBase"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = False
            ' The base pay is editable and is added to the payment items in both the grid totals
            ' and the saved net pay.
            grdStaff.DefaultCellStyle.NullValue = "0"
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            grdStaff.DefaultCellStyle.Format = "n0"
            .Columns.Add(grdStaff)

            Try
                Me.Cursor = Cursors.WaitCursor

                ' Loads the payment item definitions for this user. Each row becomes one editable
                ' column placed between the base pay and the payment total.
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_PAYITEM_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@PayItemType", 1))
                If dt.Rows.Count > 0 Then
                    For Each r As DataRow In dt.Rows()
                        grdStaff = New DataGridViewTextBoxColumn()
                        grdStaff.Width = 80

                        ' The bound property name gets a "PayItemKey" prefix, but the column Name
                        ' is the bare key. For key 7 that gives the property "PayItemKey7" and the
                        ' name "7". UpdateList_Staff_Pay looks cells up by that name, and
                        ' btnOk_Click turns it back into the item key.
                        grdStaff.DataPropertyName = "PayItemKey" & r.Item("PayItemKey")
                        grdStaff.HeaderText = r.Item("PayItemName")
                        grdStaff.Name = r.Item("PayItemKey")
                        grdStaff.Tag = "1"
                        grdStaff.ReadOnly = False
                        grdStaff.DefaultCellStyle.NullValue = "0"
                        grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        grdStaff.DefaultCellStyle.Format = "n0"
                        grdStaff.DefaultCellStyle.BackColor = Color.LavenderBlush

                        .Columns.Add(grdStaff)
                    Next
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try

            ' Displays base pay plus all payment items, as written by sbUpdatePriceSum; it is
            ' read-only because it is always recomputed.
            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 80
            grdStaff.DataPropertyName = "SalaryAllowance"
            grdStaff.HeaderText = "지급합계"
            grdStaff.Name = "SalaryAllowance"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.DefaultCellStyle.NullValue = "0"
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            grdStaff.DefaultCellStyle.Format = "n0"
            grdStaff.DefaultCellStyle.BackColor = Color.LavenderBlush
            grdStaff.DefaultCellStyle.Font = New Font(Me.Font.Name, Me.Font.Size, FontStyle.Bold)
            .Columns.Add(grdStaff)

            '공제항목 불러옴
            Try
                Me.Cursor = Cursors.WaitCursor

                ' Same procedure with item type 2, the deduction items, which get tag "2" and a
                ' different back colour.
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_PAYITEM_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@PayItemType", 2))
                If dt.Rows.Count > 0 Then
                    For Each r As DataRow In dt.Rows()
                        grdStaff = New DataGridViewTextBoxColumn()
                        grdStaff.Width = 80

                        grdStaff.DataPropertyName = "PayItemKey" & r.Item("PayItemKey")
                        grdStaff.HeaderText = r.Item("PayItemName")
                        grdStaff.Name = r.Item("PayItemKey")
                        grdStaff.Tag = "2"
                        grdStaff.ReadOnly = False
                        grdStaff.DefaultCellStyle.NullValue = "0"
                        grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                        grdStaff.DefaultCellStyle.Format = "n0"
                        grdStaff.DefaultCellStyle.BackColor = Color.AliceBlue

                        .Columns.Add(grdStaff)
                    Next
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try

            ' Sum of the deduction item columns only.
            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 80
            grdStaff.DataPropertyName = "SalaryDeduction"
            grdStaff.HeaderText = "공제합계"
            grdStaff.Name = "SalaryDeduction"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.DefaultCellStyle.NullValue = "0"
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            grdStaff.DefaultCellStyle.Format = "n0"
            grdStaff.DefaultCellStyle.BackColor = Color.AliceBlue
            grdStaff.DefaultCellStyle.Font = New Font(Me.Font.Name, Me.Font.Size, FontStyle.Bold)
            .Columns.Add(grdStaff)

            ' Net pay, that is base plus payments minus deductions. fnFormValidCheck rejects a
            ' checked row when this value is 0 or below.
            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 80
            grdStaff.DataPropertyName = "SalaryRealPay"
            grdStaff.HeaderText = "차인지급액"
            grdStaff.Name = "SalaryRealPay"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = True
            grdStaff.DefaultCellStyle.NullValue = "0"
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            grdStaff.DefaultCellStyle.Format = "n0"
            grdStaff.DefaultCellStyle.BackColor = Color.LightYellow
            grdStaff.DefaultCellStyle.Font = New Font(Me.Font.Name, Me.Font.Size, FontStyle.Bold)
            .Columns.Add(grdStaff)

            grdStaff = New DataGridViewTextBoxColumn()
            grdStaff.Width = 200
            grdStaff.DataPropertyName = "EtcMemo"
            grdStaff.HeaderText = "기타 메모"
            grdStaff.Name = "EtcMemo"
            grdStaff.Tag = "0"
            grdStaff.ReadOnly = False
            grdStaff.DefaultCellStyle.NullValue = ""
            grdStaff.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(grdStaff)
        End With
    End Sub

    ''' <summary>
    ''' Reloads the staff list from the group, employment type, code and name filters, and in edit
    ''' mode from intLoginKey as well.
    ''' </summary>
    Private Sub UpdateList_Staff()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_SELECT_PAY",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                            New SqlClient.SqlParameter("@LoginGroupKey", cboLoginGroupKey.fnGetSelectedKey()),
                                            New SqlClient.SqlParameter("@WorkTypeKey", cboWorkTypeKey.fnGetSelectedKey()),
                                             New SqlClient.SqlParameter("@SearchKeywordCode", txtStaffCode.Text.Replace("%", "")),
                                             New SqlClient.SqlParameter("@SearchKeywordName", txtLoginName.Text.Replace("%", "")))

            DataGrid1.DataSource = dt

            ' Every row is checked again after each reload, so a new search resets the selection.
            For Each row As DataGridViewRow In DataGrid1.Rows
                row.Cells("CheckTF").Value = True
            Next

            ' Recomputes the totals, which are not part of the staff query result.
            Call sbUpdatePriceSum()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Edit mode: writes the stored header and item amounts of one payment into the grid so that it
    ''' can be saved again.
    ''' </summary>
    Private Sub UpdateList_Staff_Pay()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_PAY_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                            New SqlClient.SqlParameter("@PayKey", intPayKey))

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows()
                    ' The date is set before the month text. The date change handler overwrites
                    ' the text with the previous month, and the stored text must win.
                    dtpPayDate.Value = r.Item("PayDate")
                    txtPayYearMonth.Text = r.Item("PayYearMonth")
                    ' The stored amounts go into every grid row. Each write raises
                    ' CellValueChanged, so the totals written here are recomputed from the cells.
                    For Each row As DataGridViewRow In DataGrid1.Rows
                        row.Cells("SalaryBase").Value = r.Item("SalaryBase")
                        row.Cells("SalaryAllowance").Value = r.Item("SalaryAllowance")
                        row.Cells("SalaryDeduction").Value = r.Item("SalaryDeduction")
                        row.Cells("SalaryRealPay").Value = r.Item("SalaryRealPay")
                        row.Cells("EtcMemo").Value = r.Item("EtcMemo")
                    Next
                Next
            End If

            ' Loads the stored amount of each pay item for this payment.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_PAY_PAYITEM_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                            New SqlClient.SqlParameter("@PayKey", intPayKey))

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows()
                    For Each row As DataGridViewRow In DataGrid1.Rows
                        ' The cell is found by column name, that is the bare item key. A key with
                        ' no matching column throws, the catch reports it, and the remaining items
                        ' stay unset.
                        row.Cells(r.Item("PayItemKey").ToString).Value = r.Item("PayItemPrice")
                    Next
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons before checking. The caller turns them back on when
    ''' False is returned, and btnOk_Click does so in its Finally block otherwise.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        '비활성화
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Try
            Dim blnTF As Boolean = True

            ' Only checked rows are tested. Unchecked rows have a net pay of 0 from
            ' sbUpdatePriceSum and would otherwise always fail.
            For Each row As DataGridViewRow In DataGrid1.Rows
                If row.Cells("CheckTF").Value = True Then
                    If row.Cells("SalaryRealPay").Value <= 0 Then
                        blnTF = False
                        Exit For
                    End If
                End If
            Next

            If blnTF = False Then
                Call ShowMsg("차인지급액이 0 이하인 직원이 있습니다. 금액을 확인하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

        ' Answering No cancels the save and returns False just like a failed check.
        If ShowMsg("급여지급 정보를 입력하시겠습니까?", vbYesNo + vbQuestion) = Windows.Forms.DialogResult.No Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Saves one pay header and its item rows for each checked staff row. When an ERP session is
    ''' ready it also opens a transfer batch, adds one transfer per payable row and starts the send.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            '활성화
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intLoginuserKey As Integer = 0
            Dim lngSalaryBase As Long = 0
            Dim lngSalaryAllowance As Long = 0
            Dim lngSalaryDeduction As Long = 0
            Dim lngSalaryRealPay As Long = 0
            Dim intPayItemKey As Integer = 0
            Dim intPayItemType As Integer = 0
            Dim strPayItemName As String = ""
            Dim intPayItemPrice As Integer = 0

            ' The batch is opened only with a ready session. Otherwise TranKey stays 0, and that
            ' skips every transfer step below.
            TranKey = 0
            If erp.BaroErpReady Then
                TranKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_KB_TRAN_INSERT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                 New SqlClient.SqlParameter("@TranTitle", "비타민CRM 급여이체"))
            End If

            For Each row As DataGridViewRow In DataGrid1.Rows
                If row.Cells("CheckTF").Value = True Then
                    intLoginuserKey = row.Cells("LoginKey").Value
                    ' A row without a staff key above 0 is not saved.
                    If intLoginuserKey > 0 Then
                        ' The amounts are recomputed from the cells, not read from the displayed
                        ' totals. The saved allowance leaves out the base pay: a base of 2,000,000
                        ' with items of 300,000 and 100,000 and a deduction of 150,000 saves an
                        ' allowance of 400,000 and a net pay of 2,250,000, while the grid shows
                        ' 2,400,000 as the payment total.
                        lngSalaryBase = row.Cells("SalaryBase").Value
                        lngSalaryAllowance = 0
                        lngSalaryDeduction = 0

                        For Each col As DataGridViewColumn In DataGrid1.Columns
                            If col.Tag.ToString() = "1" Then
                                '지급항목
                                lngSalaryAllowance = lngSalaryAllowance + row.Cells(col.Name).Value
                            ElseIf col.Tag.ToString() = "2" Then
                                '공제항목
                                lngSalaryDeduction = lngSalaryDeduction + row.Cells(col.Name).Value
                            End If
                        Next

                        lngSalaryRealPay = lngSalaryBase + lngSalaryAllowance - lngSalaryDeduction

                        ' In edit mode the existing intPayKey is passed, and in add mode 0. The
                        ' procedure returns the key that the item rows are attached to.
                        Dim intNewPayKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_PAY_INSERT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                                    New SqlClient.SqlParameter("@LoginKey", intLoginuserKey),
                                                                                                    New SqlClient.SqlParameter("@PayKey", intPayKey),
                                                                                                    New SqlClient.SqlParameter("@PayDate", dtpPayDate.Value),
                                                                                                    New SqlClient.SqlParameter("@PayYearMonth", txtPayYearMonth.Text),
                                                                                                    New SqlClient.SqlParameter("@WorkHours", 0),
                                                                                                    New SqlClient.SqlParameter("@SalaryBase", lngSalaryBase),
                                                                                                    New SqlClient.SqlParameter("@SalaryAllowance", lngSalaryAllowance),
                                                                                                    New SqlClient.SqlParameter("@SalaryDeduction", lngSalaryDeduction),
                                                                                                    New SqlClient.SqlParameter("@SalaryRealPay", lngSalaryRealPay),
                                                                                                    New SqlClient.SqlParameter("@EtcMemo", row.Cells("EtcMemo").Value.ToString))

                        ' Item rows and transfers are written only when the header insert returned
                        ' a key above 0.
                        If intNewPayKey > 0 Then

                            For Each col As DataGridViewColumn In DataGrid1.Columns
                                ' The column tag is converted to an integer, so fixed columns (tag
                                ' "0") are skipped and the item type is 1 or 2.
                                intPayItemType = col.Tag.ToString
                                If intPayItemType > 0 Then
                                    ' The column name is the bare item key and is converted back
                                    ' to an integer here.
                                    intPayItemKey = col.Name
                                    strPayItemName = col.HeaderText
                                    intPayItemPrice = row.Cells(col.Name).Value

                                    ' Only amounts above 0 are stored as item rows, so empty and
                                    ' zero items leave no record.
                                    If intPayItemPrice > 0 Then
                                        DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_PAY_PAYITEM_INSERT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                                    New SqlClient.SqlParameter("@LoginKey", intLoginuserKey),
                                                                                                    New SqlClient.SqlParameter("@PayKey", intNewPayKey),
                                                                                                    New SqlClient.SqlParameter("@PayItemKey", intPayItemKey),
                                                                                                    New SqlClient.SqlParameter("@PayItemType", intPayItemType),
                                                                                                    New SqlClient.SqlParameter("@PayItemName", strPayItemName),
                                                                                                    New SqlClient.SqlParameter("@PayItemPrice", intPayItemPrice))
                                    End If
                                End If
                            Next

                            ' A transfer is queued only when a batch exists, the row has a bank
                            ' code and the net pay is above 0.
                            If TranKey > 0 AndAlso row.Cells("BankCode").Value.ToString().Length > 0 And lngSalaryRealPay > 0 Then
                                ' Adds the transfer to the component's pending list, with the
                                ' staff name as account holder and the chosen remark and the row
                                ' memo as texts.
                                erp.fnAddTran(row.Cells("BankCode").Value,
                                          row.Cells("AccountNumber").Value,
                                          lngSalaryRealPay,
                                          row.Cells("LoginName").Value,
                                          cboRemark.Text,
                                          row.Cells("EtcMemo").Value,
                                          "")

                                ' Stores the same transfer as a line of the batch under TranKey.
                                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_KB_TRAN_TRANNO_INSERT", New SqlClient.SqlParameter("@TranKey", TranKey),
                                                                                                New SqlClient.SqlParameter("@BankCode", row.Cells("BankCode").Value),
                                                                                                New SqlClient.SqlParameter("@AccountNumber", row.Cells("AccountNumber").Value),
                                                                                                New SqlClient.SqlParameter("@BankOwner", row.Cells("LoginName").Value),
                                                                                                New SqlClient.SqlParameter("@TranPrice", lngSalaryRealPay),
                                                                                                New SqlClient.SqlParameter("@Remark", cboRemark.Text),
                                                                                                New SqlClient.SqlParameter("@Memo", row.Cells("EtcMemo").Value))
                            End If
                        End If
                    End If
                End If
            Next

            ' Writes one work log entry for the whole save, not one per staff row.
            Call fnAddWorking(WORK_INSERT, "급여 지급 등록", 0, 0, 0, 0, False)

            ' With a batch, the dialog stays open until evTranCompleted reports a registration
            ' number; without one, it closes with OK at once.
            If TranKey > 0 Then
                erp.fnRunSendTranStaffPay("비타민CRM 급여이체")
            Else
                ShowMsg("급여 지급이 등록되었습니다.", MsgBoxStyle.Information)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            '활성화
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        Call UpdateList_Staff()
    End Sub

    ''' <summary>
    ''' Toggles the ERP session: logs in when it is not ready, and logs out and disables the remark
    ''' otherwise.
    ''' </summary>
    Private Sub btnBaroErpLogin_Click(sender As Object, e As EventArgs) Handles btnBaroErpLogin.Click
        If erp.BaroErpReady = False Then
            ' The login dialog is shown only when the ID or the password is missing, and it is
            ' prefilled with the current ID.
            If strBaroErpId.Length = 0 Or strBaroErpPwd.Length = 0 Then
                Try
                    Dim frmLogin As RiverControl.frmBaroErpLogin

                    frmLogin = New RiverControl.frmBaroErpLogin(Me.Icon, strBaroErpId)
                    If frmLogin.ShowDialog() = Windows.Forms.DialogResult.OK Then
                        strBaroErpId = frmLogin.fnGetId()
                        strBaroErpPwd = frmLogin.fnGetPwd()
                    Else
                        ' Cancelling the dialog restores the global credentials. With those still
                        ' empty, the check below skips the login.
                        strBaroErpId = VARS_BAROERP.VAR_BAROERP_ID
                        strBaroErpPwd = VARS_BAROERP.VAR_BAROERP_PWD
                    End If

                Catch ex As Exception
                End Try
            End If

            ' The login is tried only with both values present; a ready session then enables the
            ' transfer remark.
            If strBaroErpId.Length > 0 And strBaroErpPwd.Length > 0 Then
                erp.sbInit(strBaroErpId, strBaroErpPwd)

                If erp.BaroErpReady Then
                    btnBaroErpLogin.Text = "바로ERP 로그아웃"
                    cboRemark.Enabled = True
                Else
                    ' Not ready after init: a message is shown and the remark stays disabled, so
                    ' saving records pay without transfers.
                    Call ShowMsg("바로ERP 사용을 위한 필수 파일을 설치하지 못하였습니다.", MsgBoxStyle.Exclamation)
                    cboRemark.Enabled = False
                End If
            End If
        Else
            ' Closing the session makes BaroErpReady false for the next save, so no batch is
            ' opened.
            erp.close()
            btnBaroErpLogin.Text = "바로ERP 로그인"
            cboRemark.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only the result for transaction code CA1031 is handled; results for other codes are ignored.
    ''' </summary>
    Private Sub evTranCompleted(ByVal strTranCd As String, ByVal strResult As String)
        If strTranCd.Equals("CA1031") Then
            update_result(strResult)
        End If
    End Sub
    ''' <summary>
    ''' Parses the JSON send result. A non-empty registration number closes the dialog with OK;
    ''' otherwise the returned message is shown and the dialog stays open.
    ''' </summary>
    Private Sub update_result(ByVal strResult As String)
        Try
            ' An empty result string is ignored, and the dialog stays open.
            If strResult.Length > 0 Then
                Dim resultJson As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(strResult)
                Dim message As String = ""

                ' The registration number is stored before it is checked. If either field is
                ' missing, SelectToken returns Nothing, ToString throws and the catch reports it.
                ErpRegNo = resultJson.SelectToken("erpregno").ToString
                message = resultJson.SelectToken("rtn_msg").ToString

                If ErpRegNo.Length > 0 Then
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Else
                    Call ShowMsg("이체를 실행할 수 없습니다." & vbCrLf & message, MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' A send error only shows the message; the dialog and the saved pay records stay as they are.
    ''' </summary>
    Private Sub evTranError(ByVal strCode As String, ByVal strErrMsg As String)
        Call ShowMsg(strErrMsg, MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' The pay month label follows the pay date one month back: a date in March gives February of
    ''' the same year, and one in January gives December of the year before.
    ''' </summary>
    Private Sub dtpPayDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpPayDate.ValueChanged
        txtPayYearMonth.Text = dtpPayDate.Value.AddMonths(-1).ToString("yyyy년 MM월분")
    End Sub

    ''' <summary>
    ''' Fires for any committed cell change, including checkbox toggles and the totals that
    ''' sbUpdatePriceSum writes itself.
    ''' </summary>
    Private Sub DataGrid1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid1.CellValueChanged
        Call sbUpdatePriceSum()
    End Sub

    ''' <summary>
    ''' Recomputes the three total columns of every row from the base pay and the tagged item
    ''' columns. It does nothing until the form has finished loading.
    ''' </summary>
    Private Sub sbUpdatePriceSum()
        ' Under Mono each total written below raises CellValueChanged again, even where the value
        ' is the same: those writes don't start another recompute.
        If FORM_LOAD_COMPLETE_TF And Not blnSumming Then
            blnSumming = True
            Try
                Dim lngSalaryBase As Long = 0
                Dim lngSalaryAllowance As Long = 0
                Dim lngSalaryDeduction As Long = 0

                ' Checked rows get real totals. Unchecked rows are zeroed so that they show no
                ' amount and are passed over by the check.
                For Each row As DataGridViewRow In DataGrid1.Rows
                    If row.Cells("CheckTF").Value = True Then
                        lngSalaryBase = row.Cells("SalaryBase").Value
                        lngSalaryAllowance = 0
                        lngSalaryDeduction = 0

                        For Each col As DataGridViewColumn In DataGrid1.Columns
                            If col.Tag.ToString() = "1" Then
                                '지급항목
                                lngSalaryAllowance = lngSalaryAllowance + row.Cells(col.Name).Value
                            ElseIf col.Tag.ToString() = "2" Then
                                '공제항목
                                lngSalaryDeduction = lngSalaryDeduction + row.Cells(col.Name).Value
                            End If
                        Next

                        ' The payment total includes the base pay here. A base of 2,000,000 with
                        ' items of 300,000 and 100,000 and a deduction of 150,000 gives 2,400,000,
                        ' 150,000 and 2,250,000.
                        row.Cells("SalaryAllowance").Value = lngSalaryBase + lngSalaryAllowance
                        row.Cells("SalaryDeduction").Value = lngSalaryDeduction
                        row.Cells("SalaryRealPay").Value = lngSalaryBase + lngSalaryAllowance - lngSalaryDeduction
                    Else
                        row.Cells("SalaryAllowance").Value = 0
                        row.Cells("SalaryDeduction").Value = 0
                        row.Cells("SalaryRealPay").Value = 0
                    End If
                Next
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                ' Cleared in Finally so that an error in one pass cannot block every later
                ' recompute.
                blnSumming = False
            End Try
        End If
    End Sub
End Class
