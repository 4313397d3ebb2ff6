' Shows a pending payment's details, lets the user reopen the pay page and asks the server whether
' payment has arrived. All fields are filled in the constructor; the pay-check button only updates
' the status text and colour.
Imports System.Data.SqlClient

''' <summary>
''' Shown while the user pays in the browser window that frmSmsPayStep3 opened. It shows the
''' request and reads the pay state back from the server (CS_PAY_SELECT_PAYCHECK); the caller
''' asks the server again after it closes.
''' </summary>
Public Class frmSmsPayResult
    Inherits frm00ShowDialog

    Dim intPayKey As Integer = 0
    Dim strPayReqUrl As String = ""

    ''' <summary>
    ''' PayKey is kept for the check and also shown; the other values are only displayed.
    ''' </summary>
    Public Sub New(ByVal PayKey As Integer, ByVal UserName As String, ByVal UserMobile As String, ByVal ProductName As String, ByVal PayPrice As Integer, ByVal PayReqUrl As String)
        InitializeComponent()

        intPayKey = PayKey
        strPayReqUrl = PayReqUrl

        txtPayKey.Text = CStr(PayKey)
        txtUserName.Text = UserName
        txtUserMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(UserMobile)
        txtProductName.Text = ProductName
        txtPayPrice.Text = RiverControl.RcUserLib.fnFormatComma(CStr(PayPrice)) & "원 (VAT포함)"
        txtPayStatus.Text = "결제 대기"
        ' The pay-page button is enabled only when a request URL was given.
        btnPayPage.Enabled = (strPayReqUrl.Length > 0)
    End Sub

    Private Sub btnPayPage_Click(sender As Object, e As EventArgs) Handles btnPayPage.Click
        RiverControl.RcUserLib.fnShowWebPage(strPayReqUrl)
    End Sub

    Private Sub btnPayCheck_Click(sender As Object, e As EventArgs) Handles btnPayCheck.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' A scalar above zero is read as paid; zero or less leaves the status at waiting, with
            ' a note that payment was not confirmed.
            If CInt(DBCONN.fnGetExecProcScalar(1, "CO_CALROFEN..CS_PAY_SELECT_PAYCHECK",
                                               New SqlParameter("@ProjectKey", 15),
                                               New SqlParameter("@PayKey", intPayKey))) > 0 Then
                txtPayStatus.Text = "결제 완료"
                txtPayStatus.ForeColor = Color.MediumSeaGreen
            Else
                txtPayStatus.Text = "결제 대기 (결제가 확인되지 않았습니다)"
                txtPayStatus.ForeColor = Color.OrangeRed
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' OK closes whether or not payment was confirmed here.
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
