''' <summary>
''' Adds a new cancellation reason or, when built with a positive key, loads and edits an existing
''' one. On load the colour picker defaults to white, and for an existing key the select procedure
''' fills in the name and colour. Pressing OK checks that a name was entered, then sends the key,
''' name and colour to the insert procedure and reads back a scalar. A positive result means saved,
''' -1 means the name is a duplicate, and any other value is reported as an error. The controls stay
''' disabled while this runs and are re-enabled afterwards.
''' </summary>
Public Class frmConfigReserveCancelReasonAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Zero means a new reason; a positive key puts the form in edit mode and is passed to both
    ''' procedures.
    ''' </summary>
    Dim intCancelReasonKey As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(CancelReasonKey As Integer)
        InitializeComponent()
        intCancelReasonKey = CancelReasonKey
    End Sub
    Private Sub frmConfigReserveCancelReasonAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        btnColorPicker.fnSetColor(Color.White.ToArgb)

        If intCancelReasonKey > 0 Then
            Call update_info()
        End If

    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_CANCELREASON_SELECT",
                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                    New SqlClient.SqlParameter("@CancelReasonKey", intCancelReasonKey)
                )

            If dt.Rows.Count > 0 Then
                ' If several rows come back, the values from the last row are the ones left on
                ' screen.
                For Each dr As DataRow In dt.Rows
                    txtCancelReasonName.Text = dr("CancelReasonName").ToString

                    ' A stored colour of 0 is treated as unset and shown as white.
                    If CInt(dr("CancelReasonBackColor")) <> 0 Then
                        btnColorPicker.fnSetColor(CInt(dr("CancelReasonBackColor")))
                    Else
                        btnColorPicker.fnSetColor(Color.White.ToArgb)
                    End If
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally

            Me.Cursor = Cursors.Default
        End Try

    End Sub
    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled here but only re-enabled by the caller, so btnOk_Click must
        ' restore them when this returns False.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtCancelReasonName.Text.Length = 0 Then
            ShowMsg("취소 사유를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtCancelReasonName.Focus()
            Return False
        End If

        Return True
    End Function

    Private Overloads Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try

            Me.Cursor = Cursors.WaitCursor

            Dim intExecProc As Integer

            intExecProc = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_CANCELREASON_INSERT",
                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                    New SqlClient.SqlParameter("@CancelReasonKey", intCancelReasonKey),
                    New SqlClient.SqlParameter("@CancelReasonName", txtCancelReasonName.Text),
                    New SqlClient.SqlParameter("@CancelReasonBackColor", btnColorPicker.fnGetColor)
                ))

            ' A positive result means success, and the key decides whether the work log records an
            ' insert or an update.
            If intExecProc > 0 Then
                If intCancelReasonKey = 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 취소 사유 등록", 0, 0, 0, 0, False)
                    Call ShowMsg("새로운 취소 사유가 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 취소 사유 수정", 0, 0, 0, 0, False)
                    Call ShowMsg("취소 사유가 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' For a form shown modally, setting DialogResult closes it with OK.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            ElseIf intExecProc = -1 Then
                ' A result of -1 means the name already exists, so the field is cleared for a new
                ' entry.
                Call ShowMsg("이미 등록된 취소 사유입니다.", MsgBoxStyle.Exclamation)
                txtCancelReasonName.Text = ""
                txtCancelReasonName.Focus()
            Else
                Call ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after success, rejection or an exception, so the form never stays locked.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
