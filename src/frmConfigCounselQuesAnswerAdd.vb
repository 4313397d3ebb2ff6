''' <summary>
''' A dialog for adding a new answer to a counselling question or editing an existing one. The
''' constructor records the question key and an optional answer key. On load, an existing answer's
''' stored values are filled in. The OK button validates the title, then sends all values to one
''' stored procedure. Its scalar result decides the message shown, the work-log entry and whether
''' the dialog returns OK.
''' </summary>
Public Class frmConfigCounselQuesAnswerAdd
    Private intQuesKey As Integer = 0
    Private intAnswerKey As Integer = 0

    Public Sub New(QuesKey As Integer, Optional AnswerKey As Integer = 0)
        ' 이 호출은 디자이너에 필요합니다.

        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Me.intQuesKey = QuesKey
        ' AnswerKey defaults to 0, which marks a new answer: Load then fetches nothing and OK
        ' reports an insert.
        Me.intAnswerKey = AnswerKey
    End Sub

    Private Sub frmConfigCounselQuesAnswerAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only a positive answer key triggers loading, so a new answer starts with blank fields.
        If Me.intAnswerKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim objCmds(3) As SqlClient.SqlParameter
            objCmds(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            objCmds(1) = New SqlClient.SqlParameter("@QuesKey", Me.intQuesKey)
            objCmds(2) = New SqlClient.SqlParameter("@AnswerKey", Me.intAnswerKey)
            ' This array holds four parameters (indexes 0 to 3). UseTF is sent as -1 here, unlike
            ' the Boolean sent when saving.
            objCmds(3) = New SqlClient.SqlParameter("@UseTF", -1)
            Me.dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_QUES_ANSWER_SELECT", objCmds)

            If dt.Rows.Count > 0 Then
                ' Each returned row overwrites the same controls, so if several rows come back,
                ' the last one's values stay shown.
                For Each dr As DataRow In dt.Rows
                    Me.txtAnswerTitle.Text = dr("AnswerTitle").ToString
                    ' Locking the title means an edit can change only the use flag.
                    Me.txtAnswerTitle.Enabled = False

                    Me.chkUseTF.Checked = CBool(dr("UseTF"))
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled before checking and stay disabled on failure. btnOk_Click
        ' re-enables them on failure, and its Finally block does so after a save.
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        If (Me.txtAnswerTitle.Text.Length = 0) Then           '답변 입력 확인
            FUNC_MSGBOX.ShowMsg("상담 항목 답변을 입력하여 주세요.", Microsoft.VisualBasic.MsgBoxStyle.Exclamation)
            Me.txtAnswerTitle.Focus()
            Return False
        ElseIf (Me.txtAnswerTitle.Text.Contains(";") = True) Or (Me.txtAnswerTitle.Text.Contains(":") = True) Then           '답변 입력 확인
            FUNC_MSGBOX.ShowMsg("답변에 :(콜론)과 ;(세미콜론)은 입력할 수 없습니다.", Microsoft.VisualBasic.MsgBoxStyle.Exclamation)
            Me.txtAnswerTitle.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If (fnFormValidCheck() = False) Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intReturn As Integer = 0

            Dim objCmds(4) As SqlClient.SqlParameter
            objCmds(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            objCmds(1) = New SqlClient.SqlParameter("@QuesKey", Me.intQuesKey)
            objCmds(2) = New SqlClient.SqlParameter("@AnswerKey", Me.intAnswerKey)
            objCmds(3) = New SqlClient.SqlParameter("@AnswerTitle", Me.txtAnswerTitle.Text)
            objCmds(4) = New SqlClient.SqlParameter("@UseTF", Me.chkUseTF.Checked)
            ' Inserts and updates call the same procedure with the same parameters. The result is
            ' read as success when positive, a duplicate when -1, and an error otherwise. A
            ' conversion failure falls into the Catch block.
            intReturn = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_QUES_ANSWER_INSERT", objCmds))

            If intReturn > 0 Then           '정상적으로 insert or update 완료됨
                If Me.intAnswerKey = 0 Then         'New Insert 된 경우
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 상담 답변 등록", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("새로운 상담 답변이 등록되었습니다.", Microsoft.VisualBasic.MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 상담 답변 수정", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("상담 답변이 변경되었습니다.", Microsoft.VisualBasic.MsgBoxStyle.Information)
                End If

                ' Setting DialogResult only on success tells the caller whether anything was
                ' saved.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            ElseIf intReturn = -1 Then          '중복값
                FUNC_MSGBOX.ShowMsg("이미 등록한 상담 답변입니다.", Microsoft.VisualBasic.MsgBoxStyle.Exclamation)
                ' The duplicate title is cleared so the user can type a different one.
                Me.txtAnswerTitle.Text = ""
                Me.txtAnswerTitle.Focus()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", Microsoft.VisualBasic.MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' This runs on every outcome, including errors, so the form never stays locked.
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
