''' <summary>
''' Dialog for blacklisting a number with a registration reason, or for editing an existing entry. A
''' positive key passed to the constructor turns on edit mode, and the form load then fills both
''' text boxes from CS_BLACKLIST_SELECT for the logged-in user and that key. On OK, the inputs are
''' checked and CS_BLACKLIST_INSERT is called with the same key, which is 0 for a new entry. Its
''' scalar result decides the outcome: a positive value means saved and logged, -2 means the number
''' is already listed, and anything else is shown as an error.
''' </summary>
Public Class frmBlackAdd

    ''' <summary>
    ''' Zero means a new entry. A positive value is the record being edited and is passed unchanged
    ''' to both procedures.
    ''' </summary>
    Private intBlackKey As Integer = 0

    Public Sub New(Optional BlackKey As Integer = 0)
        MyBase.New()

        Call Me.InitializeComponent()

        intBlackKey = BlackKey

    End Sub

    Private Sub frmBlackAdd_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        If intBlackKey > 0 Then update_black()

    End Sub

    Private Sub update_black()

        Try

            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BLACKLIST_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@BlackKey", intBlackKey))

            If dt.Rows.Count > 0 Then

                ' Each returned row overwrites the text boxes, so if several rows come back, the
                ' last one wins.
                For Each drf As DataRow In dt.Rows

                    txtBlackNumber.Text = drf.Item("BlackNumber").ToString

                    txtRegReason.Text = drf.Item("RegReason").ToString


                Next

            End If

        Catch ex As Exception
            ' On failure the boxes keep whatever they already held, and the form stays usable.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' The controls are disabled before checking. On a failed check they are left disabled, so
        ' the caller must re-enable them.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        ' Only empty text is rejected; a value of spaces passes.
        If txtBlackNumber.Text.Length = 0 Then

            Call FUNC_MSGBOX.ShowMsg("등록번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)

            txtBlackNumber.Focus()

            Return False

        End If

        If txtRegReason.Text.Length = 0 Then

            Call FUNC_MSGBOX.ShowMsg("등록사유를 입력하여 주세요.", MsgBoxStyle.Exclamation)

            txtRegReason.Focus()

            Return False

        End If

        Return True

    End Function

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click


        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try

            Me.Cursor = Cursors.WaitCursor

            ' A non-numeric scalar makes CInt throw, which the Catch below reports.
            Dim RtnBlackKey As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BLACKLIST_INSERT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@BlackKey", intBlackKey),
                                            New SqlClient.SqlParameter("@BlackNumber", txtBlackNumber.Text),
                                            New SqlClient.SqlParameter("@RegReason", txtRegReason.Text)))

            If RtnBlackKey > 0 Then

                ' The key fixed at construction picks insert or update for the log and message.
                ' For example, a key of 0 logs WORK_INSERT.
                If intBlackKey = 0 Then

                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 블랙리스트 등록" & "(" & txtBlackNumber.Text & ")", 0, 0, 0, 0, False)

                    FUNC_MSGBOX.ShowMsg("블랙리스트가 등록되었습니다.", MsgBoxStyle.Information)

                Else

                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 블랙리스트 수정" & "(" & txtBlackNumber.Text & ")", 0, 0, 0, 0, False)

                    FUNC_MSGBOX.ShowMsg("블랙리스트가 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' Only success sets OK. On -2 or any other result the dialog stays open for
                ' correction.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            ElseIf RtnBlackKey = -2 Then

                FUNC_MSGBOX.ShowMsg("이미 블랙리스트로 등록된 번호입니다.", MsgBoxStyle.Exclamation)

            Else

                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' This restores the controls on every path past validation, including exceptions.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
