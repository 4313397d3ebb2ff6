' Collects a sole trader's business, owner, settlement-bank and VAT e-mail details and stores them
' with one call to the sign-up procedure. Load fills the bank list and puts the login user's
' mobile number in the owner's mobile box. btnOk_Click first runs fnFormValidCheck, which disables
' the form and stops at the first field that fails. If every check passes, it sends the request
' with an empty CorpNum and the VanDiv given to the constructor. A positive result logs the work
' and returns OK to the caller; any other result or an exception leaves the dialog open with its
' controls enabled again.
Imports System.Data.SqlClient

''' <summary>
''' Card terminal sign-up details for a sole trader (ComDiv 0). The request is stored with
''' CS_USER_KSCAT_INSERT; the review state then comes back through CS_USER_KSCAT_SELECT.
''' </summary>
Public Class frmKsNetRegComDiv1
    Inherits frm00ShowDialog

    Dim intVanDiv As Integer = 0

    Public Sub New(ByVal VanDiv As Integer)
        InitializeComponent()
        intVanDiv = VanDiv
    End Sub

    Private Sub frmKsNetRegComDiv1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The bank list is filled on every load; fnFormValidCheck treats index 0 of this list as
        ' no bank chosen.
        RiverControl.RcCombo.fnSetComboBank(cboBankName, "은행 선택")
        ' The login user's mobile number is only a starting value: the user can edit it, and it is
        ' checked and stripped of dashes later.
        txtOwnerMobile.Text = VARS.VARS_LOGIN_USER_MOBILE
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled before any check, so every Return False path leaves them off;
        ' btnOk_Click turns them back on when this returns False, and its Finally does so after
        ' the insert.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If txtCompanyTitle.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("상호를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtOwnerName.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("대표자를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' The three boxes must hold 3, 2 and 5 characters and be numeric when joined: 123, 45 and
        ' 67890 pass as 1234567890, and btnOk_Click later sends them as 123-45-67890.
        If txtBusinessNum1.Text.Length <> 3 Or txtBusinessNum2.Text.Length <> 2 Or txtBusinessNum3.Text.Length <> 5 Or
           Not IsNumeric(txtBusinessNum1.Text & txtBusinessNum2.Text & txtBusinessNum3.Text) Then
            FUNC_MSGBOX.ShowMsg("사업자번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        End If
        ' Dashes are removed before counting, so 010-1234-5678 counts as 11 digits and passes,
        ' while 02-123-456 counts as 8 and fails; the same stripped form is what gets stored.
        If txtOwnerMobile.Text.Replace("-", "").Length < 10 Then FUNC_MSGBOX.ShowMsg("대표자 휴대폰 번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtCompanyAddress.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("사업장 주소를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtBusinessType.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("업태를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtBusinessItem.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("종목을 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' Index 0 is rejected as well as -1 (nothing chosen), so the first list entry never counts
        ' as a bank.
        If cboBankName.SelectedIndex <= 0 Then FUNC_MSGBOX.ShowMsg("정산 받을 은행을 선택하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtBankAccount.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("계좌번호를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtBankOwner.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("예금주를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' The VAT e-mail check only looks for an @ sign anywhere in the text.
        If Not txtKsVatEmail.Text.Contains("@") Then FUNC_MSGBOX.ShowMsg("부가세 자료를 받을 이메일을 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' The demo-mode refusal comes last, so a demo user sees it only once every field is valid.
        If VARS.VARS_LOGIN_TEST_MODE_TF Then FUNC_MSGBOX.ShowMsg("데모 모드에서는 신청할 수 없습니다.", MsgBoxStyle.Exclamation) : Return False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            ' Needed because fnFormValidCheck disabled the form and the Finally below is not
            ' reached on this path.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The procedure's scalar is converted with CInt and must be above 0 to count as
            ' stored; text fields are trimmed, the account number loses its dashes, and the bank
            ' is sent by its displayed name.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_KSCAT_INSERT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@VanDiv", intVanDiv),
                                            New SqlParameter("@ComDiv", 0),
                                            New SqlParameter("@CompanyTitle", txtCompanyTitle.Text.Trim),
                                            New SqlParameter("@OwnerName", txtOwnerName.Text.Trim),
                                            New SqlParameter("@BusinessNum", txtBusinessNum1.Text & "-" & txtBusinessNum2.Text & "-" & txtBusinessNum3.Text),
                                            New SqlParameter("@CorpNum", ""),
                                            New SqlParameter("@OwnerMobile", txtOwnerMobile.Text.Replace("-", "")),
                                            New SqlParameter("@CompanyAddress", txtCompanyAddress.Text.Trim),
                                            New SqlParameter("@BusinessType", txtBusinessType.Text.Trim),
                                            New SqlParameter("@BusinessItem", txtBusinessItem.Text.Trim),
                                            New SqlParameter("@BankName", cboBankName.fnGetSelectedText()),
                                            New SqlParameter("@BankAccount", txtBankAccount.Text.Replace("-", "")),
                                            New SqlParameter("@BankOwner", txtBankOwner.Text.Trim),
                                            New SqlParameter("@KsVatEmail", txtKsVatEmail.Text.Trim))) > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 카드 단말기 가맹 신청", 0, 0, 0, 0, False)
                ' Setting DialogResult closes the modal dialog and tells the caller the request
                ' was stored.
                Me.DialogResult = DialogResult.OK
            Else
                ' A zero or negative result keeps the dialog open with the entered data so the
                ' user can try again.
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            ' Exceptions from the database call or from CInt are reported here and do not reach
            ' the caller.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success too, after DialogResult is set, as well as after a failure or an
            ' exception.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
