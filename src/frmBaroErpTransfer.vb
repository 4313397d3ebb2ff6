' Lists members with their bank details in a grid so the user can choose rows, amounts and memos
' for a bulk transfer. On OK, a transfer header row is inserted and its key kept in TranKey. Each
' valid checked row is then queued on the shared erp object and also recorded against that key,
' and the batch is sent. The result comes back through the erp events, not as a return value: a
' JSON reply carrying an ERP registration number sets DialogResult to OK. FORM_LOAD_COMPLETE_TF
' holds off the running totals until loading is done. Login must run before any transfer can be
' queued.
Imports RiverControl

Public Class frmBaroErpTransfer

    ''' <summary>
    ''' Starting credentials come from VARS_BAROERP; sbBaroErpLogin may replace them with values
    ''' typed into the login dialog.
    ''' </summary>
    Dim strBaroErpId As String = VARS_BAROERP.VAR_BAROERP_ID
    Dim strBaroErpPwd As String = VARS_BAROERP.VAR_BAROERP_PWD

    ''' <summary>
    ''' Holds the key returned by CS_KB_TRAN_INSERT; it stays 0 until OK is pressed and the insert
    ''' returns a key.
    ''' </summary>
    Public Property TranKey As Integer = 0
    Public Property ErpRegNo As String = ""
    ''' <summary>
    ''' One erp instance serves the whole form. Its events are hooked in Load, it is initialised by
    ''' sbBaroErpLogin, it is used in btnOk_Click, and it is closed when the form closes.
    ''' </summary>
    Dim erp As New RiverControl.BaroErp(ConnectionStringMain, "PJ_RenriLia")

    Private Sub frmBaroErpTransfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fnSetAutoComboMemberStatus(cboMemberStatusBank, True, False)
        fnSetAutoComboGroup(cboMemberGroupBank, VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 선택")
        fnSetAutoComboTag(cboMemberTagBank, "태그 선택")
        fnSetAutoComboLoginUserName(cboUserNameBank, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", False)

        RcCombo.fnSetComboBank(cboBankName, "은행 선택")

        ' Defaults the remark to the company title; the same remark text goes into every queued
        ' transfer and every recorded row.
        txtRemark.Text = VARS_LOGIN_COMPANY_TITLE

        ' The user key is set on erp before login and init, so the object carries it from the
        ' first call.
        erp.intUserKey = VARS_LOGIN_USER_KEY
        AddHandler erp.evTranCompleted, AddressOf evTranCompleted
        AddHandler erp.evTranError, AddressOf evTranError

        ' Login comes before the grid is loaded, so the erp object is initialised by the time the
        ' user can press OK.
        sbBaroErpLogin()
        initGridView()

        ' The flag is raised before the first list load, so the sbUpdatePriceSum call inside
        ' UpdateList_Bank fills in the totals.
        FORM_LOAD_COMPLETE_TF = True

        UpdateList_Bank()

    End Sub

    ''' <summary>
    ''' Releases the erp object whenever the form closes, whether it closes through a completed
    ''' transfer or by cancel.
    ''' </summary>
    Private Sub frmBaroErpTransfer_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        If erp IsNot Nothing Then
            erp.close()
        End If

    End Sub

    ''' <summary>
    ''' Stays False during Load; while False, sbUpdatePriceSum does nothing, so CellValueChanged
    ''' events raised during setup do not compute totals.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    Private Sub initGridView()
        ' Columns are built by hand with AutoGenerateColumns off. Each DataPropertyName must match
        ' a column returned by CS_MEMBER_BANKINFO_SELECT. Each Name is the key used by every
        ' Cells("...") lookup in this form, so renaming a column breaks those lookups.
        With DataGrid1
            .Columns.Clear()
            .AutoGenerateColumns = False

            .RowHeadersVisible = False

            Dim wColumn01 As DataGridViewCheckBoxColumn

            ' 첵크박스
            wColumn01 = New DataGridViewCheckBoxColumn
            wColumn01.Width = 60
            wColumn01.DataPropertyName = "CheckTF"
            wColumn01.HeaderText = "선택"
            wColumn01.Name = "CheckTF"
            wColumn01.Tag = "0"
            wColumn01.Frozen = True
            ' A cell whose value is null is drawn as checked; only the display changes, not the
            ' stored value.
            wColumn01.DefaultCellStyle.NullValue = True
            wColumn01.TrueValue = True
            wColumn01.FalseValue = False
            .Columns.Add(wColumn01)

            Dim wColumn02 As DataGridViewTextBoxColumn

            'Member
            '---------------------------------------------------------------------------------
            wColumn02 = New DataGridViewTextBoxColumn
            ' Hidden key column that keeps the member key on each row without showing it.
            wColumn02.Width = 10
            wColumn02.DataPropertyName = "MemberKey"
            wColumn02.HeaderText = "MemberKey"
            wColumn02.Name = "MemberKey"
            wColumn02.Tag = "0"
            wColumn02.ReadOnly = True
            wColumn02.Frozen = True
            wColumn02.Visible = False
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

            wColumn02 = New DataGridViewTextBoxColumn
            wColumn02.Width = 80
            wColumn02.DataPropertyName = "MemberNo"
            wColumn02.HeaderText = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO '"아이디"
            wColumn02.Name = "MemberNo"
            wColumn02.Tag = "0"
            wColumn02.ReadOnly = True
            wColumn02.Frozen = True
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

            wColumn02 = New DataGridViewTextBoxColumn
            wColumn02.Width = 80
            wColumn02.DataPropertyName = "MemberName"
            wColumn02.HeaderText = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME '"회원명"
            wColumn02.Name = "MemberName"
            wColumn02.Tag = "0"
            wColumn02.ReadOnly = True
            wColumn02.Frozen = True
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

            wColumn02 = New DataGridViewTextBoxColumn
            wColumn02.Width = 80
            wColumn02.DataPropertyName = "CallName"
            wColumn02.HeaderText = VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME '"호칭"
            wColumn02.Name = "CallName"
            wColumn02.Tag = "0"
            wColumn02.ReadOnly = True
            wColumn02.Frozen = True
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

            wColumn02 = New DataGridViewTextBoxColumn
            wColumn02.Width = 80
            wColumn02.DataPropertyName = "NickName"
            wColumn02.HeaderText = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME '"닉네임"
            wColumn02.Name = "NickName"
            wColumn02.Tag = "0"
            wColumn02.ReadOnly = True
            wColumn02.Frozen = True
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

            wColumn02 = New DataGridViewTextBoxColumn
            wColumn02.Width = 100
            wColumn02.DataPropertyName = "Mobile1"
            wColumn02.HeaderText = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 '"휴대폰"
            wColumn02.Name = "Mobile1"
            wColumn02.Tag = "0"
            wColumn02.ReadOnly = True
            wColumn02.Frozen = True
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

            'Bank

            wColumn02 = New DataGridViewTextBoxColumn
            ' Hidden column; fnFormValidCheck and btnOk_Click test its text length, and its value
            ' is passed to erp.fnAddTran.
            wColumn02.Width = 10
            wColumn02.DataPropertyName = "BankCode"
            wColumn02.HeaderText = "은행코드"
            wColumn02.Name = "BankCode"
            wColumn02.Tag = "0"
            wColumn02.ReadOnly = True
            wColumn02.Visible = False

            wColumn02.DefaultCellStyle.NullValue = ""
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

            wColumn02 = New DataGridViewTextBoxColumn
            wColumn02.Width = 60
            wColumn02.DataPropertyName = "BankName"
            wColumn02.HeaderText = "은행"
            wColumn02.Name = "BankName"
            wColumn02.Tag = "0"

            wColumn02.ReadOnly = True
            wColumn02.DefaultCellStyle.NullValue = ""
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

            wColumn02 = New DataGridViewTextBoxColumn
            wColumn02.Width = 100
            wColumn02.DataPropertyName = "AccountNumber"
            wColumn02.HeaderText = "계좌번호"
            wColumn02.Name = "AccountNumber"
            wColumn02.Tag = "0"

            wColumn02.ReadOnly = True
            ' A missing account number is shown as "0". The cell value itself stays DBNull, so the
            ' length checks elsewhere still see an empty string.
            wColumn02.DefaultCellStyle.NullValue = "0"
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

            wColumn02 = New DataGridViewTextBoxColumn
            wColumn02.Width = 80
            wColumn02.DataPropertyName = "BankOwner"
            wColumn02.HeaderText = "예금주"
            wColumn02.Name = "BankOwner"
            wColumn02.Tag = "0"

            wColumn02.ReadOnly = True
            wColumn02.DefaultCellStyle.NullValue = ""
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

            wColumn02 = New DataGridViewTextBoxColumn
            wColumn02.Width = 80
            wColumn02.DataPropertyName = "TranPrice"
            wColumn02.HeaderText = "금액"
            wColumn02.Name = "TranPrice"
            ' Editable amount column. Format "n0" shows whole numbers with group separators, for
            ' example 25000 as 25,000.
            wColumn02.Tag = "1"

            wColumn02.ReadOnly = False
            wColumn02.DefaultCellStyle.NullValue = "0"
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            wColumn02.DefaultCellStyle.Format = "n0"
            wColumn02.DefaultCellStyle.BackColor = Color.LavenderBlush

            .Columns.Add(wColumn02)

            wColumn02 = New DataGridViewTextBoxColumn
            wColumn02.Width = 140
            wColumn02.DataPropertyName = "EtcMemo"
            wColumn02.HeaderText = "메모"
            wColumn02.Name = "EtcMemo"
            wColumn02.Tag = "0"

            ' The memo column is editable like the amount; its text is sent as the per-transfer
            ' memo.
            wColumn02.ReadOnly = False
            wColumn02.DefaultCellStyle.NullValue = ""
            wColumn02.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Add(wColumn02)

        End With
    End Sub

    Private Sub UpdateList_Bank()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_BANKINFO_SELECT",
                                     {
                                         New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                         New SqlClient.SqlParameter("@AllMemberTF", VARS_ALL_MEMBER_TF),
                                         New SqlClient.SqlParameter("@AllGroupTF", VARS_ALL_GROUP_TF),
                                         New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                         New SqlClient.SqlParameter("@MemberStatus", cboMemberStatusBank.fnGetSelectedKey),
                                         New SqlClient.SqlParameter("@UserName", RcCode.fnGetComboTextValue(cboUserNameBank)),
                                         New SqlClient.SqlParameter("@MemberGroupKey", RcCode.fnGetComboValue(cboMemberGroupBank)),
                                         New SqlClient.SqlParameter("@MemberTagKey", cboMemberTagBank.fnGetSelectedKey),
                                         New SqlClient.SqlParameter("@BankName", RcCode.fnGetComboValue(cboBankName)),
                                         New SqlClient.SqlParameter("@BankValidTF", 1),
                                         New SqlClient.SqlParameter("@SearchKeyword", txtSearchKeywordBank.Text)
                                     })


            DataGrid1.DataSource = dt

            For Each vRow As DataGridViewRow In DataGrid1.Rows
                ' A row is pre-checked only when both bank name and account number have text.
                ' DBNull.ToString gives an empty string, so a row with a bank name but a null
                ' account number comes out unchecked.
                If vRow.Cells("BankName").Value.ToString.Length > 0 And vRow.Cells("AccountNumber").Value.ToString.Length > 0 Then
                    vRow.Cells("CheckTF").Value = True
                Else
                    vRow.Cells("CheckTF").Value = False
                End If
            Next

            ' Called explicitly because rebinding and presetting the check boxes do not leave
            ' reliable totals on their own.
            sbUpdatePriceSum()

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the panel and buttons first, and every False return leaves them disabled, so
    ''' btnOk_Click re-enables them. When this returns True they stay disabled until the Finally
    ''' block in btnOk_Click.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Reads the count that sbUpdatePriceSum wrote, so nothing proceeds while no row is
        ' checked.
        If txtTranCount.GetMoneyValueInt = 0 Then
            ShowMsg("이체를 실행할 대상을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Try
            Dim bankValidTF As Boolean = True
            Dim bankOwnerValidTF As Boolean = True
            Dim priceValidTF As Boolean = True

            ' Scans checked rows and stops at the first failing test. Only one flag can therefore
            ' be cleared, and the messages below report that single problem.
            For Each vRow As DataGridViewRow In DataGrid1.Rows
                If vRow.Cells("CheckTF").Value = True Then
                    If vRow.Cells("BankCode").Value.ToString.Length = 0 Then
                        bankValidTF = False
                        Exit For
                    End If
                    ' An empty account number clears bankOwnerValidTF, which leads to the
                    ' account-number message below.
                    If vRow.Cells("AccountNumber").Value.ToString.Length = 0 Then
                        bankOwnerValidTF = False
                        Exit For
                    End If
                    ' A zero or negative amount fails. With 0 entered on one checked row,
                    ' priceValidTF becomes False and the amount message is shown.
                    If vRow.Cells("TranPrice").Value <= 0 Then
                        priceValidTF = False
                        Exit For
                    End If
                End If
            Next

            If priceValidTF = False Then
                ShowMsg("이체 금액이 0원인 거래가 있습니다. 금액을 확인하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                Return False
            End If

            If bankValidTF = False Then
                ShowMsg("은행이 없는 거래가 있습니다. 은행을 확인하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                Return False
            End If

            If bankOwnerValidTF = False Then
                ShowMsg("계좌번호가 없는 거래가 있습니다. 계좌번호를 확인하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                Return False
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
            Return False
        End Try

        ' Final confirmation; answering No returns False, and the caller then re-enables the
        ' controls.
        Dim DR As System.Windows.Forms.DialogResult = ShowMsg("대량이체를 하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)

        If DR = DialogResult.No Then Return False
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

            Dim tranPrice As Integer = 0
            Dim bankOwner As String = ""
            Dim tranMemo As String = ""

            ' Inserts the transfer header and takes its key as the scalar result. Every row
            ' recorded below hangs off this TranKey.
            TranKey = fnGetExecProcScalar(SV_MAIN, "CS_KB_TRAN_INSERT",
                {
                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                    New SqlClient.SqlParameter("@TranTitle", "비타민CRM 대량이체")
                })

            ' When no positive key comes back, nothing is queued or sent, and the Finally block
            ' simply re-enables the form.
            If TranKey > 0 Then

                For Each vRow As DataGridViewRow In DataGrid1.Rows
                    If vRow.Cells("CheckTF").Value = True Then
                        ' A null amount is treated as 0, so the amount test below skips the row.
                        If vRow.Cells("TranPrice").Value IsNot DBNull.Value Then
                            tranPrice = vRow.Cells("TranPrice").Value
                        Else
                            tranPrice = 0
                        End If
                        bankOwner = Convert.ToString(vRow.Cells("BankOwner").Value)
                        ' When the account holder is blank, the member name is used as the holder.
                        ' A row with an empty BankOwner and a MemberName of "A" is sent with "A".
                        If bankOwner.Length = 0 Then bankOwner = Convert.ToString(vRow.Cells("MemberName").Value)

                        tranMemo = Convert.ToString(vRow.Cells("EtcMemo").Value)

                        ' Rows also need a bank code and a positive amount here. A checked row
                        ' failing either test is neither queued nor recorded.
                        If vRow.Cells("BankCode").Value.ToString.Length > 0 And vRow.Cells("TranPrice").Value > 0 Then

                            ' Adds one transfer to the erp object's pending batch; nothing is sent
                            ' until fnRunSendTransaction runs.
                            erp.fnAddTran(vRow.Cells("BankCode").Value, vRow.Cells("AccountNumber").Value, tranPrice, bankOwner, txtRemark.Text, tranMemo, "")

                            ' Records the same values under TranKey, so the database holds each
                            ' queued line of the batch.
                            fnGetExecProcScalar(SV_MAIN, "CS_KB_TRAN_TRANNO_INSERT",
                                {
                                    New SqlClient.SqlParameter("@TranKey", TranKey),
                                    New SqlClient.SqlParameter("@BankCode", vRow.Cells("BankCode").Value),
                                    New SqlClient.SqlParameter("@AccountNumber", vRow.Cells("AccountNumber").Value),
                                    New SqlClient.SqlParameter("@BankOwner", bankOwner),
                                    New SqlClient.SqlParameter("@TranPrice", tranPrice),
                                    New SqlClient.SqlParameter("@Remark", txtRemark.Text),
                                    New SqlClient.SqlParameter("@Memo", tranMemo)
                                })
                        End If
                    End If
                Next

                ' Sends every transfer queued above as one batch. Success or failure arrives later
                ' through evTranCompleted or evTranError.
                erp.fnRunSendTransaction("비타민CRM 대량이체")

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Checks every row, including rows without bank data; fnFormValidCheck later rejects such rows
    ''' if they are still checked.
    ''' </summary>
    Private Sub btnAllSelect_Click(sender As Object, e As EventArgs) Handles btnAllSelect.Click

        For Each gridRow As DataGridViewRow In DataGrid1.Rows
            gridRow.Cells("CheckTF").Value = True
        Next

        sbUpdatePriceSum()

    End Sub

    Private Sub btnAllUnSelect_Click(sender As Object, e As EventArgs) Handles btnAllUnSelect.Click
        For Each gridRow As DataGridViewRow In DataGrid1.Rows
            gridRow.Cells("CheckTF").Value = False
        Next
        sbUpdatePriceSum()

    End Sub

    Private Sub btnAllInvert_Click(sender As Object, e As EventArgs) Handles btnAllInvert.Click

        For Each gridRow As DataGridViewRow In DataGrid1.Rows
            ' Flips each row's check value. The totals are recomputed afterwards from the new
            ' values.
            gridRow.Cells("CheckTF").Value = Not gridRow.Cells("CheckTF").Value
        Next

        sbUpdatePriceSum()

    End Sub

    ''' <summary>
    ''' Opens the bulk-input dialog and applies its amount and memo to checked rows only. Each field
    ''' is applied only when its own box is ticked. A row's existing value is replaced only when
    ''' overwrite is ticked or the value is empty or 0.
    ''' </summary>
    Private Sub btnInsertMemo_Click(sender As Object, e As EventArgs) Handles btnInsertAll.Click
        Try
            Dim FRM As New frmBaroErpTranInputAll
            Dim DR As DialogResult = FRM.ShowDialog()
            If DR = DialogResult.OK Then
                For Each gridRow As DataGridViewRow In DataGrid1.Rows
                    If gridRow.Cells("CheckTF").Value = True Then
                        If FRM.chkAmountTF.Checked = True Then
                            ' Without overwrite, a row holding 5000 keeps it, while a row holding
                            ' 0 takes the dialog amount.
                            If FRM.chkAmountOverwriteTF.Checked Or gridRow.Cells("TranPrice").Value = 0 Then
                                ' Setting the cell value raises CellValueChanged, which keeps the
                                ' totals up to date.
                                gridRow.Cells("TranPrice").Value = FRM.txtAmount.GetMoneyValueInt
                            End If
                        End If
                        If FRM.chkEtcMemoTF.Checked = True Then
                            If FRM.chkEtcMemoOverWriteTF.Checked Or gridRow.Cells("EtcMemo").Value.ToString.Length = 0 Then
                                gridRow.Cells("EtcMemo").Value = FRM.txtEtcMemo.Text
                            End If
                        End If
                    End If
                Next

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in the keyword box runs the same query as the search button.
    ''' </summary>
    Private Sub txtSearchKeywordBank_KeyEnter(sender As Object, e As EventArgs) Handles txtSearchKeywordBank.KeyEnter
        UpdateList_Bank()
    End Sub

    Private Sub btnSearchKeywordBank_Click(sender As Object, e As EventArgs) Handles btnSearchKeywordBank.Click
        UpdateList_Bank()
    End Sub


    ''' <summary>
    ''' Asks for credentials only when either stored value is empty. If the dialog is cancelled, the
    ''' stored values are restored. Exceptions from the dialog are ignored. init runs only when both
    ''' values end up non-empty, so erp may stay uninitialised.
    ''' </summary>
    Private Sub sbBaroErpLogin()

        If strBaroErpId.Length = 0 Or strBaroErpPwd.Length = 0 Then
            Try
                Dim frm As New RiverControl.frmBaroErpLogin(Me.Icon, strBaroErpId)
                Dim dr As DialogResult = frm.ShowDialog()
                If dr = DialogResult.OK Then
                    strBaroErpId = frm.fnGetId()
                    strBaroErpPwd = frm.fnGetPwd()
                Else
                    strBaroErpId = VARS_BAROERP.VAR_BAROERP_ID
                    strBaroErpPwd = VARS_BAROERP.VAR_BAROERP_PWD
                End If
            Catch ex As Exception

            End Try
        End If

        If strBaroErpId.Length > 0 And strBaroErpPwd.Length > 0 Then
            erp.sbInit(strBaroErpId, strBaroErpPwd)

            ' Checked right after sbInit; a False value only produces a warning, and the form
            ' stays open.
            If erp.BaroErpReady = False Then
                ShowMsg("바로ERP 사용을 위한 필수 파일을 설치하지 못하였습니다.", MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Of the completion events, only transaction code "CA1150" is handled; any other code is
    ''' ignored.
    ''' </summary>
    Private Sub evTranCompleted(ByVal strTranCd As String, ByVal strResult As String)
        If strTranCd.Equals("CA1150") Then
            update_result(strResult)
        End If
    End Sub

    ''' <summary>
    ''' Parses the JSON reply. A reply with an "erpregno" value stores it in ErpRegNo and sets
    ''' DialogResult to OK. Otherwise the "rtn_msg" text is shown. An empty result does nothing.
    ''' </summary>
    Private Sub update_result(strResult As String)
        Try
            If strResult.Length > 0 Then

                Dim obj As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(strResult)
                Dim strRtnCode As String = ""

                ' SelectToken returns Nothing for a missing key, so ToString then throws, and the
                ' reply is reported through the Catch block.
                ErpRegNo = obj.SelectToken("erpregno").ToString
                strRtnCode = obj.SelectToken("rtn_msg").ToString

                If ErpRegNo.Length > 0 Then
                    ' For a form shown with ShowDialog, setting DialogResult closes it, leaving
                    ' TranKey and ErpRegNo readable afterwards.
                    DialogResult = DialogResult.OK
                Else
                    ShowMsg("이체를 실행할 수 없습니다." & vbNewLine & strRtnCode, MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The error message from the erp object is only shown to the user; no state on this form
    ''' changes.
    ''' </summary>
    Private Sub evTranError(ByVal strCode As String, ByVal strErrMsg As String)
        ShowMsg(strErrMsg, MsgBoxStyle.Exclamation)
    End Sub

    ''' <summary>
    ''' Any cell edit, including a check-box change or a change made by code, recomputes the totals.
    ''' </summary>
    Private Sub DataGrid1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGrid1.CellValueChanged
        sbUpdatePriceSum()
    End Sub

    ''' <summary>
    ''' Counts the checked rows and sums their amounts into txtTranCount and txtTranPrice. Two
    ''' checked rows of 10,000 and 25,000 give a count of 2 and a sum of 35,000. The count is what
    ''' fnFormValidCheck tests against zero.
    ''' </summary>
    Private Sub sbUpdatePriceSum()
        If FORM_LOAD_COMPLETE_TF Then
            Try
                Dim intCount As Integer = 0
                Dim intSum As Integer = 0

                For Each vRow As DataGridViewRow In DataGrid1.Rows
                    If vRow.Cells("CheckTF").Value = True Then
                        intCount += 1
                        intSum += vRow.Cells("TranPrice").Value
                    End If
                Next

                txtTranCount.SetMoneyValue = intCount
                txtTranPrice.SetMoneyValue = intSum

            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

End Class
