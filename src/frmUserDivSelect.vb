''' <summary>
''' Dialog that lets the logged-in user pick a business category and saves it on the main server
''' through CS_USER_UPDATE_USERDIV. Validation disables the controls before checking. The click
''' handler re-enables them on every path: through its own check when validation fails, or through
''' its Finally block otherwise.
''' </summary>
Public Class frmUserDivSelect

    Private Sub frmEventMsgRcvInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fnSetAutoComboUserDiv(cboUserDiv, "업종 분류 선택")
    End Sub

    ''' <summary>
    ''' Leaves the controls disabled whatever the outcome, so the caller must re-enable them. A
    ''' selected key of 0 is rejected.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        '--------------------------------------------------------------------------------
        '업종
        '--------------------------------------------------------------------------------
        If cboUserDiv.fnGetSelectedKey() = 0 Then
            ShowMsg("업종을 선택하여 주세요.", vbExclamation + vbOKOnly)
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim param As SqlClient.SqlParameter() = New SqlClient.SqlParameter() {
                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@UserDivKey", CInt(RiverControl.RcCode.fnGetComboValue(cboUserDiv)))
            }
            ' A Nothing result converts to 0 and takes the error branch, so only a positive value
            ' counts as success.
            Dim intReturn As Integer = fnGetExecProcScalar(SV_MAIN, "CS_USER_UPDATE_USERDIV", param)
            If intReturn > 0 Then
                fnAddWorking(WORK_UPDATE, "[설정] 업종 수정", 0, 0, 0, 0, False)
                ShowMsg("업종 정보가 변경되었습니다.", vbInformation)
                ' Setting DialogResult closes the modal dialog and reports OK to the caller.
                DialogResult = Windows.Forms.DialogResult.OK
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation + vbOKOnly)
                ' Returning without setting DialogResult keeps the dialog open for another try.
                Return
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
            Return
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
