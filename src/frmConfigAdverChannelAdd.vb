' Dialog for adding or editing one advertising-channel entry (a name and a text color) for the
' logged-in user. On load, a positive intAdverChannelKey fills the text box and color picker from
' the select procedure. OK validates the name, then sends the current key to a single insert
' procedure, so new and existing records take the same path. A positive result logs the work,
' stores the returned key and sets DialogResult to OK; -1 means a duplicate name, and any other
' value shows a generic error.
Imports System.Data.SqlClient

Public Class frmConfigAdverChannelAdd

#Region " PROPERTIES "
    ''' <summary>
    ''' Zero means a new record and a positive value means editing; after a successful save it holds
    ''' the key the procedure returned.
    ''' </summary>
    Property intAdverChannelKey As Integer = 0
    Property intInsertKey As Integer = 0
#End Region

#Region " FORM EVENTS "
    Private Sub frmConfigAdverChannelAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        If intAdverChannelKey > 0 Then update_info()
    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, _
                                          "CS_USER_ADVERCHANNEL_SELECT", _
                                           New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                           New SqlParameter("@AdverChannelKey", intAdverChannelKey))

            If dt.Rows.Count > 0 Then
                ' If several rows come back, the last row's values are the ones left in the
                ' controls.
                For Each row As DataRow In dt.Rows
                    txtAdverChannel.Text = row("AdverChannel").ToString
                    btnColorPicker.fnSetColor(CInt(row("AdverChannelTextColor")))
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the controls before checking, so any caller must re-enable them when this returns
    ''' False, as btnOk_Click does.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.enabled = False
        btnCancel.enabled = False

        ' Only an empty name is rejected; a name of only spaces passes.
        If txtAdverChannel.Text.Length = 0 Then
            ShowMsg("구분을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAdverChannel.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.enabled = True
            btnCancel.enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            Dim intResult As Integer

            ' An @AdverChannelKey of 0 creates a record and an existing key updates it, both
            ' through this one procedure.
            intResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, _
                                                 "CS_USER_ADVERCHANNEL_INSERT", _
                                                 New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                 New SqlParameter("@AdverChannelKey", intAdverChannelKey), _
                                                 New SqlParameter("@AdverChannel", txtAdverChannel.Text), _
                                                 New SqlParameter("@AdverChannelTextColor", btnColorPicker.fnGetColor), _
                                                 New SqlParameter("@InsertKey", intInsertKey)))
            If intResult > 0 Then
                ' This tests the key before it is overwritten below, which is what tells an insert
                ' from an update.
                If intAdverChannelKey = 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, _
                                               "[설정] 유입 경로 등록(" & txtAdverChannel.Text & ")", 0, 0, 0, 0, False)

                    ShowMsg("유입 경로가 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, _
                                               "[설정] 유입 경로 수정(" & txtAdverChannel.Text & ")", 0, 0, 0, 0, False)

                    ShowMsg("유입 경로가 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' Once set, a second OK on the same form is treated as an update of the saved
                ' record.
                intAdverChannelKey = intResult
                DialogResult = Windows.Forms.DialogResult.OK
            ElseIf intResult = -1 Then
                ShowMsg("이미 등록된 유입 경로입니다.", MsgBoxStyle.Exclamation)
                txtAdverChannel.Text = ""
                txtAdverChannel.Focus()
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success, duplicate, error and exception alike, undoing the disabling done in
            ' fnFormValidCheck.
            pnlMain.Enabled = True
            btnOk.enabled = True
            btnCancel.enabled = True

            Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
