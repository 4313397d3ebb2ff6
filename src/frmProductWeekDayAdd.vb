''' <summary>
''' Dialog that shows which weekdays the logged-in user may use a product and lets them change the
''' selection before confirming. Set intProductKey before the form loads, because Load calls
''' update_info, which runs a stored procedure keyed by that product and the login user's key. The
''' returned flags fill seven day checkboxes. OK closes the dialog only when at least one day is
''' checked. The caller then reads the choices through the fnGet…TF functions, since this form does
''' not save them.
''' </summary>
Public Class frmProductWeekDayAdd

    Public Property intProductKey As Integer = 0

    Private Sub frmProductWeekDayAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call update_info()
    End Sub

    Public Function fnGetSunTF() As Boolean
        fnGetSunTF = chkSunTF.Checked
    End Function

    Public Function fnGetMonTF() As Boolean
        fnGetMonTF = chkMonTF.Checked
    End Function

    Public Function fnGetTueTF() As Boolean
        fnGetTueTF = chkTueTF.Checked
    End Function

    Public Function fnGetWedTF() As Boolean
        fnGetWedTF = chkWedTF.Checked
    End Function

    Public Function fnGetThuTF() As Boolean
        fnGetThuTF = chkThuTF.Checked
    End Function

    Public Function fnGetFriTF() As Boolean
        fnGetFriTF = chkFriTF.Checked
    End Function

    Public Function fnGetSatTF() As Boolean
        fnGetSatTF = chkSatTF.Checked
    End Function

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_PRODUCT_WEEKDAY_SELECT",
                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                New SqlClient.SqlParameter("@ProductKey", intProductKey))

            ' With no rows the checkboxes keep their designer defaults; with several rows the last
            ' row's flags win.
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    ' Each column is converted implicitly to Boolean, so a value that cannot
                    ' convert raises an exception, which the Catch below reports.
                    chkSunTF.Checked = row("SunTF")
                    chkMonTF.Checked = row("MonTF")
                    chkTueTF.Checked = row("TueTF")
                    chkWedTF.Checked = row("WedTF")
                    chkThuTF.Checked = row("ThuTF")
                    chkFriTF.Checked = row("FriTF")
                    chkSatTF.Checked = row("SatTF")
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons and leaves them disabled; btnOk_Click re-enables them on
    ''' either outcome.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        ' 팝업 메뉴 비활성화
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Fails only when all seven days are unchecked.
        If chkSunTF.Checked = False And chkMonTF.Checked = False And chkTueTF.Checked = False And chkWedTF.Checked = False And chkThuTF.Checked = False And chkFriTF.Checked = False And chkSatTF.Checked = False Then
            FUNC_MSGBOX.ShowMsg("출입 가능한 요일을 체크하여 주세요.", MsgBoxStyle.Exclamation)
            chkSunTF.Focus()
            fnFormValidCheck = False
            Exit Function
        End If

        fnFormValidCheck = True
    End Function

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            ' 팝업 메뉴 활성화
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            ' Setting DialogResult closes a form shown with ShowDialog, and the checkbox states
            ' stay readable through the getters.
            DialogResult = DialogResult.OK

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' 팝업 메뉴 활성화
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Cursor = Cursors.Default
        End Try
    End Sub
End Class
