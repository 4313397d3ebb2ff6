' A dialog that creates or edits one business log entry and can mark an entry as read. The key
' given to the constructor picks the mode: zero fills the text boxes from the user's templates,
' while a positive key loads the stored entry and sets editability and button visibility from its
' confirm and read flags and from who is logged in. Saving calls the same insert procedure for
' both modes, and only the success message depends on the key. DialogResult is set to OK only when
' a procedure returns a count above zero.
Imports System.Data.SqlClient

Public Class frmBizLogAdd
    ''' <summary>
    ''' Zero means a new entry. It stays zero when the parameterless constructor is used.
    ''' </summary>
    Private intBizLogKey As Integer = 0
    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub
    ''' <summary>
    ''' Load only tests for a key above zero, so a zero or negative key behaves exactly like the
    ''' parameterless constructor.
    ''' </summary>
    Public Sub New(BizLogKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        intBizLogKey = BizLogKey
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub
    ''' <summary>
    ''' In new mode the Read button is hidden because there is no stored entry to mark.
    ''' </summary>
    Private Sub frmPrivateMemoAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        If intBizLogKey > 0 Then
            UpdateList_BizLog()
        Else
            update_template()
            btnRead.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills the form from the entry selected by key and the current user, then applies locking in
    ''' layers. A confirmed entry, or one written under another login key, becomes read-only with
    ''' Save disabled. Button visibility then depends on whether the viewer has login key 0 or admin
    ''' permission.
    ''' </summary>
    Private Sub UpdateList_BizLog()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                            "CS_BIZLOG_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@BizLogKey", intBizLogKey),
                                            New SqlParameter("@AdminPermitTF", VARS_MENUUSE.VARS_ADMIN_PERMIT_TF),
                                            New SqlParameter("@ReadLoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY)
                                            )
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    dtpBizLogDate.Value = CDate(row("BizLogDate"))
                    ' CR is removed first and each LF is then turned into CRLF, so stored text in
                    ' either "a\r\nb" or "a\nb" form shows as "a\r\nb" with a real line break in
                    ' the TextBox.
                    txtBizLogDesc.Text = row("BizLogDesc").ToString.Replace(Chr(13), "").Replace(Chr(10), vbCrLf)
                    txtBizLogPlan.Text = row("BizLogPlan").ToString.Replace(Chr(13), "").Replace(Chr(10), vbCrLf)
                    txtEtcMemo.Text = row("EtcMemo")

                    If CBool(row("ConfirmTF")) Then
                        dtpBizLogDate.Enabled = False
                        txtBizLogDesc.ReadOnly = True
                        txtBizLogPlan.ReadOnly = True
                        txtEtcMemo.ReadOnly = True
                        btnOk.Enabled = False
                    End If

                    ' This check runs even when the entry is unconfirmed, so a different login can
                    ' never edit the entry here.
                    If Not VARS.VARS_LOGIN_LOGINUSER_KEY = CInt(row("LoginKey")) Then
                        dtpBizLogDate.Enabled = False
                        txtBizLogDesc.ReadOnly = True
                        txtBizLogPlan.ReadOnly = True
                        txtEtcMemo.ReadOnly = True
                        btnOk.Enabled = False
                    End If

                    ' For login key 0 or admin permission, Read stays visible only while the entry
                    ' is neither confirmed nor read, and Save is hidden once the entry is
                    ' confirmed. For everyone else, Read is always hidden.
                    If VARS.VARS_LOGIN_LOGINUSER_KEY = 0 Or
                        VARS_MENUUSE.VARS_ADMIN_PERMIT_TF Then

                        If CBool(row("ConfirmTF")) Then
                            btnRead.Visible = False
                            btnOk.Visible = False
                        End If

                        If CBool(row("ReadTF")) Then
                            btnRead.Visible = False
                        End If
                    Else
                        If CBool(row("ConfirmTF")) Then
                            btnOk.Visible = False
                        End If

                        btnRead.Visible = False
                    End If
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Any template text replaces what is in the boxes. If several rows come back, the last row's
    ''' values remain.
    ''' </summary>
    Private Sub update_template()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                            "CS_CFG_TEMPLATE_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                            )

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    txtBizLogDesc.Text = row("BizLogTemplate").ToString
                    txtBizLogPlan.Text = row("BizPlanTemplate").ToString
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Controls are disabled before the checks. On False the caller re-enables them, and on True
    ''' the Finally block in btnOk_Click does so.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtBizLogDesc.Text.Length = 0 Then
            ShowMsg("업무 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtBizLogDesc.Focus()
            Return False
        End If

        ' An existing entry whose Read button is hidden needs confirmation, because saving it
        ' resets the entry to unread.
        If intBizLogKey > 0 Then
            If Not btnRead.Visible Then
                If ShowMsg("업무일지를 수정하면 읽지 않음으로 상태가 변경됩니다. 그래도 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The scalar result is treated as an affected count. Any value above zero counts as
            ' success.
            Dim intSearchCount As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN,
                                                         "CS_BIZLOG_INSERT",
                                                         New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                         New SqlParameter("@BizLogKey", intBizLogKey),
                                                         New SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                         New SqlParameter("@LoginUserName", VARS.VARS_LOGIN_USER_NAME),
                                                         New SqlParameter("@BizLogDate", dtpBizLogDate.Value),
                                                         New SqlParameter("@BizLogDesc", txtBizLogDesc.Text),
                                                         New SqlParameter("@BizLogPlan", txtBizLogPlan.Text),
                                                         New SqlParameter("@EtcMemo", txtEtcMemo.Text)
                                                                                           )
            If intSearchCount > 0 Then
                ' A key of zero means this save created the entry, so it is logged and reported as
                ' an insert.
                If intBizLogKey = 0 Then
                    fnAddWorking(WORK_INSERT, "업무일지 등록", 0, 0, 0, 0, False)
                    ShowMsg("업무일지 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "업무일지 수정", 0, 0, 0, 0, False)
                    ShowMsg("업무일지 수정이 완료되었습니다.", MsgBoxStyle.Information)
                End If

                DialogResult = Windows.Forms.DialogResult.OK
            Else
                ' The form stays open with its fields intact, so the user can retry.
                ShowMsg("업무일지 등록중 오류가 발생하였습니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            ' Controls are re-enabled on success as well. Setting DialogResult above is what ends
            ' the dialog in that case.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnRead_Click(sender As Object, e As EventArgs) Handles btnRead.Click
        ' The button's current text is inserted into the confirmation question.
        If ShowMsg("업무 일지 상태를 " & btnRead.Text & "으로 변경하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Return

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intSearchCount As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN,
                                                         "CS_BIZLOG_UPDATE_STATUS",
                                                         New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                         New SqlParameter("@BizLogKey", intBizLogKey),
                                                         New SqlParameter("@ReadTF", 1)
                                                                                           )
            If intSearchCount > 0 Then
                fnAddWorking(WORK_INSERT, "업무일지 상태 변경", 0, 0, 0, 0, False)
                ShowMsg("업무일지 상태가 변경되었습니다.", MsgBoxStyle.Information)
                DialogResult = Windows.Forms.DialogResult.OK
            Else
                ShowMsg("업무일지 등록중 오류가 발생하였습니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
