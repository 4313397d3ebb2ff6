''' <summary>
''' A settings dialog that reads the logged-in user's three text templates (plan, business log,
''' business plan) from the main database when it loads and shows them for editing. On OK it
''' disables the form and sends all three boxes to a save procedure. If the save succeeds, it
''' records the change in the work log, shows a confirmation and sets DialogResult to OK. The
''' Finally block always turns the controls back on.
''' </summary>
Public Class frmConfigBizTemplate
    Private Sub frmConfigCounselDivAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_info()
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_TEMPLATE_SELECT", {
            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
            })

            ' With no rows, the text boxes keep their designer values. With several rows, each row
            ' overwrites the previous one, so the last row's values are shown.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Me.txtPlanTemplate.Text = dr("PlanTemplate").ToString()
                    Me.txtBizLogTemplate.Text = dr("BizLogTemplate").ToString()
                    Me.txtBizPlanTemplate.Text = dr("BizPlanTemplate").ToString()
                Next
            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#Region " Screen Events "
    ''' <summary>
    ''' 입력값 검사
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        ' Locks the panel and both buttons so the dialog can't be edited or submitted twice during
        ' the save. The caller unlocks them if this returns False.
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        Return True
    End Function

    ''' <summary>
    ''' 확인 버튼
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim nRes As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_TEMPLATE_INSERT", {
            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
            New SqlClient.SqlParameter("@PlanTemplate", Me.txtPlanTemplate.Text),
            New SqlClient.SqlParameter("@BizLogTemplate", Me.txtBizLogTemplate.Text),
            New SqlClient.SqlParameter("@BizPlanTemplate", Me.txtBizPlanTemplate.Text)
            })

            ' Only a scalar above zero counts as success. Zero or less shows a generic error and
            ' leaves the dialog open.
            If nRes > 0 Then
                fnAddWorking(WORK_UPDATE, "[설정] 입력 양식 설정", 0, 0, 0, 0, False)

                ShowMsg("입력 양식이 변경되었습니다.", MsgBoxStyle.Information)
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after success, failure or an exception, so the form never stays locked.
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region
End Class
