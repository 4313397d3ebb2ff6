''' <summary>
''' Dialog step that loads the company record for the user key passed to the constructor, fills the
''' business and cash-receipt fields from it, and exposes the user's choices through the three fnGet
''' functions. Both Load and a successful company-info edit run update_info. The tax checkbox
''' switches between the tax and cash-receipt panels. The cash-receipt option swaps the number
''' between the login mobile and the stored business number. OK is set only if tax is requested or
''' the cash-receipt number has 10 to 12 characters.
''' </summary>
Public Class frmSmsPayStep4
    Inherits frm00ShowDialog

    Dim intUserKey As Int32 = 0
    ''' <summary>
    ''' Digits-only business number, or empty when fewer than 10 digits remain;
    ''' rsCashReceiptUse_CheckedChanged puts it in the number box when that option is unchecked.
    ''' </summary>
    Dim strBusinessNum As String = ""
    Public Sub New(UserKey As Integer)

        InitializeComponent()
        intUserKey = UserKey
    End Sub

    Private Sub frmSmsPayStep4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_info()
    End Sub

    Public Function fnGetTaxReqTF() As Boolean
        Return rsTaxReqTF.Checked
    End Function

    Public Function fnGetCashReceiptUse() As Int32
        ' Checked gives 1, unchecked gives 2.
        Return IIf(rsCashReceiptUse.Checked = True, 1, 2)
    End Function

    Public Function fnGetCashNumber() As String
        Return txtCashNumber.Text
    End Function

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_COMPANYINFO_SELECT", _
                                                            New SqlClient.SqlParameter("@UserKey", intUserKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    'BUSINESS INFO RES
                    If CBool(dr("CompanyTF")) = False Then
                        ' Users whose record is not a company cannot request tax, so the option is
                        ' cleared and locked.
                        rsTaxReqTF.Checked = False
                        rsTaxReqTF.Enabled = False
                    End If

                    ' For example "123-45-67890" becomes "1234567890", while "123-45" has 5 digits
                    ' and becomes "".
                    strBusinessNum = dr("BusinessNum").ToString.Replace("-", "")
                    If strBusinessNum.Length < 10 Then
                        strBusinessNum = ""
                    End If


                    'BUSINESS_RES_DISPLAY
                    txtCompanyTitle.Text = dr("CompanyTitle").ToString
                    txtOwnerName.Text = dr("OwnerName").ToString
                    ' The raw value is split on dashes into three boxes, one part each.
                    If dr("BusinessNum").ToString.Length > 0 Then
                        txtBusinessNum1.Text = dr("BusinessNum").ToString.Split("-"c)(0)
                        txtBusinessNum2.Text = dr("BusinessNum").ToString.Split("-"c)(1)
                        txtBusinessNum3.Text = dr("BusinessNum").ToString.Split("-"c)(2)
                    End If

                    'CASH_RES_DISPLAY
                    If dr("CashNumber").ToString.Length > 0 Then
                        txtCashNumber.Text = dr("CashNumber").ToString
                        ' The stored option is applied only when a cash number exists; otherwise
                        ' the number box defaults to the login mobile.
                        rsCashReceiptUse.Checked = (dr("CashReceiptUse") = 1)
                    Else
                        txtCashNumber.Text = VARS_LOGIN_USER_MOBILE
                    End If

                Next
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Shadows Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If rsTaxReqTF.Checked = False Then
            ' Checks run only on the cash-receipt path, and the length counts every character
            ' typed, dashes included.
            If txtCashNumber.Text.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("현금영수증 발행용 번호를 입력하여 주세요.", vbExclamation)
                Exit Sub
            End If
            If txtCashNumber.Text.Length < 10 Or txtCashNumber.Text.Length > 12 Then
                FUNC_MSGBOX.ShowMsg("현금영수증 발행용 번호를 정확히 입력하여 주세요.", vbExclamation)
                Exit Sub
            End If
        End If

        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub btnCompanyInfoModify_Click(sender As Object, e As EventArgs) Handles btnCompanyInfoModify.Click
        Try
            Using frm As New frmConfigCompanyInfo(0)
                ' Fields reload only when the edit dialog returns OK.
                If frm.ShowDialog() = DialogResult.OK Then update_info()
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub rsTaxReqTF_CheckedChanged() Handles rsTaxReqTF.CheckedChanged
        If rsTaxReqTF.Checked Then
            pnlTax.Visible = True
            pnlCashReceipt.Visible = False
        Else
            pnlTax.Visible = False
            pnlCashReceipt.Visible = True
        End If
    End Sub

    Private Sub rsCashReceiptUse_CheckedChanged() Handles rsCashReceiptUse.CheckedChanged
        If rsCashReceiptUse.Checked Then
            ' The number is replaced only while it still equals the business number, so a number
            ' the user typed is kept.
            If txtCashNumber.Text = strBusinessNum Then
                txtCashNumber.Text = VARS_LOGIN_USER_MOBILE
            End If
        Else
            txtCashNumber.Text = strBusinessNum
        End If
    End Sub

End Class
