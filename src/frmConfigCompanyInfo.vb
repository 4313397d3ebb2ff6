' Loads one account's business details and cash-receipt number into the form, checks the edits,
' and writes them back with CS_USER_COMPANYINFO_UPDATE. On load, fields are filled from
' CS_USER_COMPANYINFO_SELECT. The stored business number is split on hyphens into three boxes, and
' the save joins them back the same way. fnFormValidCheck locks the panel and buttons before it
' checks anything, and btnOk_Click unlocks them on every path, so the two must stay paired.
Imports System.Data.SqlClient

''' <summary>
''' The account's business details (tax invoice and cash receipt), as CS_USER_COMPANYINFO_SELECT
''' gives them to frmConfigMyPage and frmSmsPayStep4. UserKey 0 means the logged-in user.
''' </summary>
Public Class frmConfigCompanyInfo
    Inherits frm00ShowDialog

    Dim intUserKey As Integer = 0

    Public Sub New(Optional ByVal UserKey As Integer = 0)
        InitializeComponent()

        intUserKey = UserKey
        If intUserKey = 0 Then
            intUserKey = VARS.VARS_LOGIN_USER_KEY
        End If
    End Sub

    Private Sub frmConfigCompanyInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_info()
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COMPANYINFO_SELECT", New SqlParameter("@UserKey", intUserKey))
            If dt.Rows.Count > 0 Then
                ' Each returned row overwrites the same fields, so if more than one row comes
                ' back, the last one's values are what remain.
                For Each dr As DataRow In dt.Rows
                    chkCompanyTF.Checked = CBool(dr("CompanyTF"))
                    txtCompanyTitle.Text = dr("CompanyTitle").ToString
                    txtOwnerName.Text = dr("OwnerName").ToString
                    Dim strNum() As String = dr("BusinessNum").ToString.Split("-"c)
                    ' The number is split only when there are exactly three parts. An empty value,
                    ' or one without two hyphens, leaves all three boxes empty.
                    If strNum.Length = 3 Then
                        txtBusinessNum1.Text = strNum(0)
                        txtBusinessNum2.Text = strNum(1)
                        txtBusinessNum3.Text = strNum(2)
                    End If
                    txtCompanyAddress.Text = dr("CompanyAddress").ToString
                    txtBusinessType.Text = dr("BusinessType").ToString
                    txtBusinessItem.Text = dr("BusinessItem").ToString
                    txteSeroEmail.Text = dr("eSeroEmail").ToString
                    txtCashNumber.Text = dr("CashNumber").ToString
                    ' Checked when no cash number is stored or CashReceiptUse is 1. For example, a
                    ' stored number with CashReceiptUse 2 loads unchecked. The save maps checked
                    ' to 1 and unchecked to 2, so the value round-trips.
                    chkCashReceiptUse.Checked = (dr("CashNumber").ToString.Length = 0 OrElse CInt(dr("CashReceiptUse")) = 1)
                Next
            Else
                ' With no saved row at all, receipt issuing starts switched on.
                chkCashReceiptUse.Checked = True
            End If
            ' An empty cash number falls back to the logged-in user's mobile number. This step is
            ' skipped if the query threw, because it sits inside the same Try.
            If txtCashNumber.Text.Length = 0 Then txtCashNumber.Text = VARS.VARS_LOGIN_USER_MOBILE
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Disabled before any check so that a False return leaves everything locked; btnOk_Click
        ' re-enables on that path, and its Finally re-enables after a save.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If chkCompanyTF.Checked Then
            If txtCompanyTitle.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("상호를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
            If txtOwnerName.Text.Trim.Length = 0 Then FUNC_MSGBOX.ShowMsg("대표자를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
            ' Checked only when the business box is ticked. The parts must be 3, 2 and 5
            ' characters long and together form a number; for example, "123", "45", "67890" gives
            ' "1234567890", which passes.
            If txtBusinessNum1.Text.Length <> 3 Or txtBusinessNum2.Text.Length <> 2 Or txtBusinessNum3.Text.Length <> 5 Or
               Not IsNumeric(txtBusinessNum1.Text & txtBusinessNum2.Text & txtBusinessNum3.Text) Then
                FUNC_MSGBOX.ShowMsg("사업자번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
            End If
        End If
        Dim strCash As String = txtCashNumber.Text.Replace("-", "")
        ' Hyphens are removed first, and an empty value is allowed. For example, "010-1234-5678"
        ' becomes 11 characters and passes, while "02-123-45" becomes 7 and fails. Only the length
        ' is checked here.
        If strCash.Length > 0 And (strCash.Length < 10 Or strCash.Length > 12) Then
            FUNC_MSGBOX.ShowMsg("현금영수증 발행용 번호를 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        End If
        ' Demo mode is tested after the field checks, so input errors are still reported before
        ' the save is refused.
        If VARS.VARS_LOGIN_TEST_MODE_TF Then FUNC_MSGBOX.ShowMsg("데모 모드에서는 수정할 수 없습니다.", MsgBoxStyle.Exclamation) : Return False

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim strBusinessNum As String = ""
            ' The parts are joined only when the first box has text; otherwise an empty string is
            ' saved. The joined form is what the load splits on hyphens.
            If txtBusinessNum1.Text.Length > 0 Then
                strBusinessNum = txtBusinessNum1.Text & "-" & txtBusinessNum2.Text & "-" & txtBusinessNum3.Text
            End If

            ' A scalar above 0 counts as saved. Anything else shows the generic error and leaves
            ' the dialog open with the user's edits.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_COMPANYINFO_UPDATE",
                                            New SqlParameter("@UserKey", intUserKey),
                                            New SqlParameter("@CompanyTF", chkCompanyTF.Checked),
                                            New SqlParameter("@CompanyTitle", txtCompanyTitle.Text.Trim),
                                            New SqlParameter("@OwnerName", txtOwnerName.Text.Trim),
                                            New SqlParameter("@BusinessNum", strBusinessNum),
                                            New SqlParameter("@CompanyAddress", txtCompanyAddress.Text.Trim),
                                            New SqlParameter("@BusinessType", txtBusinessType.Text.Trim),
                                            New SqlParameter("@BusinessItem", txtBusinessItem.Text.Trim),
                                            New SqlParameter("@eSeroEmail", txteSeroEmail.Text.Trim),
                                            New SqlParameter("@CashNumber", txtCashNumber.Text.Replace("-", "")),
                                            New SqlParameter("@CashReceiptUse", IIf(chkCashReceiptUse.Checked, 1, 2)))) > 0 Then
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 사업자 정보 수정", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("사업자 정보가 저장되었습니다.", MsgBoxStyle.Information)
                ' Setting DialogResult closes the modal dialog and tells the caller the details
                ' changed.
                Me.DialogResult = DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
