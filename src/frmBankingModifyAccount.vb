' Changes which account category a single banking record is filed under. On load, the form reads
' the record by its key and decides from the deposit amount whether it is a deposit or a
' withdrawal. It then fills the read-only fields and, only after that, the category list, because
' the category query is filtered by the flag the first read sets. OK checks that a category was
' chosen, takes the apply range from three mutually exclusive checkboxes, and sends everything to
' an update procedure whose scalar result decides success.
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_COMMON
Imports RenriLia.FUNC_WORKLOG

Imports System.Data.SqlClient
Imports RiverControl

Public Class frmBankingModifyAccount
    Private intBankingKey As Integer = 0
    ''' <summary>
    ''' Set only by update_info. If the record query returns no rows, it keeps its default of False,
    ''' so the category list is loaded as if for a withdrawal.
    ''' </summary>
    Private blnAccountType As Boolean = False ' 입금 true / 출금 False

    Public Sub New(BankingKey As Integer)
        Call InitializeComponent()
        intBankingKey = BankingKey
    End Sub

    Private Sub frmBankingModifyAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' update_info must run first, because update_combo passes blnAccountType to the category
        ' query.
        update_info()
        update_combo()
    End Sub

#Region "데이터 출력 및 콤보박스 자료 입력"

    Private Sub update_combo()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim Params As SqlParameter() = {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AccountDivType", blnAccountType)}
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ACCOUNTDIV_SELECT", Params)
            cboAccountDiv.Items.Clear()
            ' This placeholder carries key "0", which fnFormValidCheck rejects, so the user must
            ' pick a real category.
            cboAccountDiv.Items.Add(New RcCode("계정 선택", "0"))
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    cboAccountDiv.Items.Add(New RcCode(row("AccountDivName").ToString(), row("AccountDivKey").ToString()))
                Next row
            End If
            cboAccountDiv.SelectedIndex = 0

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim Params As SqlParameter() = {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@BankingKey", intBankingKey)}
            ' dt is a shared field that update_combo also overwrites, so it holds only the most
            ' recent query's rows.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BANKING_SELECT", Params)
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    ' A positive PriceIn marks a deposit. For example, PriceIn 5000 shows
                    ' "5,000원", while PriceIn 0 treats the row as a withdrawal and shows PriceOut
                    ' instead.
                    blnAccountType = (CInt(row("PriceIn")) > 0)
                    If blnAccountType = True Then
                        ' 입금
                        txtAccountDiv.Text = "입금"
                        lblBankingUserName.Text = "보낸분"
                        txtPrice.Text = RiverControl.RcUserLib.fnFormatComma(CStr(row("PriceIn"))) + "원"
                    Else
                        ' 출금
                        txtAccountDiv.Text = "출금"
                        lblBankingUserName.Text = "받는분"
                        txtPrice.Text = RiverControl.RcUserLib.fnFormatComma(CStr(row("PriceOut"))) + "원"
                    End If
                    txtBankName.Text = CStr(row("BankName"))
                    txtBankingUserName.Text = CStr(row("BankingUserName"))
                Next row
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

    Private Function fnFormValidCheck() As Boolean

        ' Inputs are locked before checking. On failure, btnOk_Click re-enables them. On success,
        ' they stay locked until that method's Finally block runs after the save.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' 체크1, 계정 선택 체크
        If cboAccountDiv.fnGetSelectedKey = 0 Then
            ShowMsg("계정을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            cboAccountDiv.Focus()
            fnFormValidCheck = False : Exit Function
        End If

        ' 모든 체크를 마치고 여기에 도착하면 모두 정상적임, 넘어 감
        fnFormValidCheck = True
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
            Dim ResultKey As Integer = 0

            Dim intApplyRange As Integer = 0
            ' The first checked box wins, and if none is checked the procedure receives 0.
            If chkApplyRange1.Checked = True Then : intApplyRange = 1
            ElseIf chkApplyRange2.Checked Then : intApplyRange = 2
            ElseIf chkApplyRange3.Checked Then : intApplyRange = 3
            End If

            Dim Params As SqlParameter() = {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@BankingKey", intBankingKey),
                                            New SqlParameter("@AccountDivKey", cboAccountDiv.fnGetSelectedKey()),
                                            New SqlParameter("@ApplyRange", intApplyRange),
                                            New SqlParameter("@UpdateOldTF", chkUpdateOldTF.Checked)}
            ResultKey = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BANKING_UPDATE_ACCOUNT", Params))

            ' Only a positive key counts as success. Zero or a negative value shows a generic
            ' error and leaves the dialog open for another try.
            If ResultKey > 0 Then
                ' 워킹로그에 추가
                fnAddWorking(WORK_INSERT, "통장 계정 변경", 0, 0, 0, 0, False)
                ShowMsg("계정 변경이 완료되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult on a modal form closes it and reports OK to the caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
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

    ''' <summary>
    ''' These three handlers make the checkboxes act like radio buttons. Clicking any box always
    ''' leaves that box checked and clears the other two, so at most one range is sent.
    ''' </summary>
    Private Sub chkApplyRange1_Click() Handles chkApplyRange1.CheckClick
        chkApplyRange1.Checked = True
        chkApplyRange2.Checked = False
        chkApplyRange3.Checked = False
    End Sub

    Private Sub chkApplyRange2_Click() Handles chkApplyRange2.CheckClick
        chkApplyRange1.Checked = False
        chkApplyRange2.Checked = True
        chkApplyRange3.Checked = False
    End Sub

    Private Sub chkApplyRange3_Click() Handles chkApplyRange3.CheckClick
        chkApplyRange1.Checked = False
        chkApplyRange2.Checked = False
        chkApplyRange3.Checked = True
    End Sub

End Class
