' The caller sets the three public fields before showing the form. Load copies the name into the
' form along with the logged-in mobile and company title, and all of them stay editable.
' fnFormValidCheck locks the panel and buttons before checking. If a check fails, btnOk_Click
' unlocks them; if all pass, they stay locked through the insert until Finally. A positive scalar
' from the insert logs the work and closes with OK; any other result keeps the form open.
Imports System.Data.SqlClient

''' <summary>
''' Asks to link a merchant id the shop already holds with the pay service. The request goes to
''' CO_PG..CS_MERCHANT_INSERT in state "REQ"; the review result comes back through
''' CO_PG..CS_MERCHANT_SELECT (MerchantStatus REQ, COM or REJ).
''' </summary>
Public Class frmInnoPayMerchantAddReq
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Read only in Load and in the insert; if the caller leaves them unset, their default of 0 is
    ''' sent.
    ''' </summary>
    Public intProjectKey As Integer = 0
    Public intUserKey As Integer = 0
    Public strUserName As String = ""

    Private Sub frmInnoPayMerchantAddReq_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtUserName.Text = strUserName
        txtUserMobile.Text = VARS.VARS_LOGIN_USER_MOBILE
        txtCompanyTitle.Text = VARS.VARS_LOGIN_COMPANY_TITLE
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Disabled first so a second click cannot start another request. Every return path here
        ' leaves them disabled, so btnOk_Click has to enable them again.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If txtMid.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("상점 ID(MID)를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtCompanyTitle.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("상호를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' Each box's length is checked, then IsNumeric is applied to the joined ten characters.
        ' For example, "123", "45" and "67890" pass and are sent as "123-45-67890".
        If txtBusinessNum1.Text.Length <> 3 Or txtBusinessNum2.Text.Length <> 2 Or txtBusinessNum3.Text.Length <> 5 Or
           Not IsNumeric(txtBusinessNum1.Text & txtBusinessNum2.Text & txtBusinessNum3.Text) Then
            FUNC_MSGBOX.ShowMsg("사업자번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        End If
        If txtUserName.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("담당자를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' Hyphens are removed before counting, so "010-1234-567" (10 digits) passes and
        ' "010-123-456" (9) is refused. The number is also sent without hyphens.
        If txtUserMobile.Text.Replace("-", "").Length < 10 Then FUNC_MSGBOX.ShowMsg("연락처를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' Demo mode is checked after the fields, so the user sees field problems first.
        If VARS.VARS_LOGIN_TEST_MODE_TF Then FUNC_MSGBOX.ShowMsg("데모 모드에서는 신청할 수 없습니다.", MsgBoxStyle.Exclamation) : Return False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Runs on connection 2 and names the database inside the procedure name, unlike the
            ' other forms here, which use SV_MAIN.
            If CInt(DBCONN.fnGetExecProcScalar(2, "CO_PG..CS_MERCHANT_INSERT",
                                            New SqlParameter("@ProjectKey", intProjectKey),
                                            New SqlParameter("@UserKey", intUserKey),
                                            New SqlParameter("@mid", txtMid.Text.Trim),
                                            New SqlParameter("@CompanyTitle", txtCompanyTitle.Text.Trim),
                                            New SqlParameter("@BusinessNum", txtBusinessNum1.Text & "-" & txtBusinessNum2.Text & "-" & txtBusinessNum3.Text),
                                            New SqlParameter("@UserName", txtUserName.Text.Trim),
                                            New SqlParameter("@UserMobile", txtUserMobile.Text.Replace("-", "")),
                                            New SqlParameter("@MerchantStatus", "REQ"))) > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 이노페이 가맹점 등록 요청", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("가맹점 등록 요청이 접수되었습니다. 확인 후 빠른 시일내로 처리하도록 하겠습니다.", MsgBoxStyle.Information)
                Me.DialogResult = DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Also runs after a successful insert; by then DialogResult is set, so the form closes
            ' anyway.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
