''' <summary>
''' A dialog that either adds a new reserve type or edits an existing one, chosen by the key passed
''' to the constructor. When the key is positive, Load calls update_info to fill the name box and
''' colour picker with the stored values for the logged-in user. On OK, fnFormValidCheck disables
''' the panel and buttons and checks the name. One stored procedure then handles both insert and
''' update, and its scalar result decides among success, duplicate and failure. The dialog closes
''' with DialogResult.OK only on success.
''' </summary>
Public Class frmConfigReserveTypeAdd
    ''' <summary>
    ''' Zero means add mode. Any other value makes btnOk_Click report an update, but only a positive
    ''' value loads existing data.
    ''' </summary>
    Dim intReserveTypeKey As Int32 = 0

    Public Sub New()
        ' Designer에서 이 호출이 필요합니다.
        InitializeComponent()
    End Sub

    Public Sub New(ReserveTypeKey As Int32)
        ' Designer에서 이 호출이 필요합니다.
        InitializeComponent()
        intReserveTypeKey = ReserveTypeKey
    End Sub

    Private Sub frmConfigGroupAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' White is set first, so a new type still shows a colour when no row is loaded.
        btnColorPicker.fnSetColor(System.Drawing.Color.White.ToArgb)

        If intReserveTypeKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVETYPE_SELECT", _
                                            {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                             New SqlClient.SqlParameter("@ReserveTypeKey", intReserveTypeKey)})

            If dt.Rows.Count > 0 Then
                ' If several rows come back, the last row's values are the ones left in the
                ' controls.
                For Each Dr As DataRow In dt.Rows
                    txtReserveTypeName.Text = Dr("ReserveTypeName").ToString

                    ' A stored colour of 0 is treated as unset and shown as white.
                    If CInt(Dr("ReserveTypeBackColor")) <> 0 Then
                        btnColorPicker.fnSetColor(CInt(Dr("ReserveTypeBackColor")))
                    Else
                        btnColorPicker.fnSetColor(System.Drawing.Color.White.ToArgb)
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
        ' Controls are disabled before the check, so a caller receiving False must re-enable them,
        ' as btnOk_Click does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Only an empty name is rejected. A name of spaces passes.
        If txtReserveTypeName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("예약유형명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtReserveTypeName.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The key tells the procedure to insert (0) or update (positive). A null result makes
            ' CInt throw, and the Catch reports it.
            Dim intReturnKey As Int32 = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVETYPE_INSERT", _
                                                                   {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                                                    New SqlClient.SqlParameter("@ReserveTypeKey", intReserveTypeKey), _
                                                                    New SqlClient.SqlParameter("@ReserveTypeName", txtReserveTypeName.Text), _
                                                                    New SqlClient.SqlParameter("@ReserveTypeBackColor", btnColorPicker.fnGetColor)}))

            If intReturnKey > 0 Then
                If intReserveTypeKey = 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 예약 유형 등록", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("새로운 예약 유형이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 예약 유형 수정", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("예약 유형이 변경되었습니다.", MsgBoxStyle.Information)
                End If
                Me.DialogResult = DialogResult.OK
                Exit Sub

            ElseIf intReturnKey = -1 Then
                ' A return of -1 means the name already exists. The name is cleared and the dialog
                ' stays open.
                Call FUNC_MSGBOX.ShowMsg("이미 등록된 예약 유형입니다.", MsgBoxStyle.Exclamation)
                txtReserveTypeName.Text = ""
                txtReserveTypeName.Focus()
                Exit Sub
            Else
                ' Any other result, such as 0 or -2, is reported as a general error.
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", _
                                         MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Finally also runs after Exit Sub, so the controls are re-enabled on every path,
            ' including success.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
