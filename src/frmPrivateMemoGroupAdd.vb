''' <summary>
''' Creates or renames a memo group for the logged-in user. The constructor key picks the mode: zero
''' means add, while a positive key makes Load fill in the current name and makes OK pass that key
''' to the same insert procedure. On OK the name is checked and the procedure is called. Its return
''' code picks the work-log entry and message, and the dialog returns OK only on success.
''' </summary>
Public Class frmPrivateMemoGroupAdd

    ''' <summary>
    ''' Zero marks a new group, and the parameterless constructor leaves it at zero.
    ''' </summary>
    Dim intMemoGroupKey As Integer = 0

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출문 아래에 초기화 코드를 추가합니다.

    End Sub

    Public Sub New(MemoGroupKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출문 아래에 초기화 코드를 추가합니다.
        intMemoGroupKey = MemoGroupKey

    End Sub

    Private Sub frmPrivateMemoGroupAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only a positive key loads data, so a zero or negative key leaves the name box empty.
        If intMemoGroupKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_MEMOGROUP_SELECT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@MemoGroupkey", intMemoGroupKey))

            If dt.Rows.Count > 0 Then

                ' If several rows come back, the box keeps the name from the last row.
                For Each dr As DataRow In dt.Rows

                    txtMemoGroupName.Text = dr("MemoGroupName").ToString

                Next

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' The controls stay disabled after this returns; btnOk_Click re-enables them on both the
        ' failure and the save paths.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Only empty text is rejected, so a name made of spaces still passes.
        If txtMemoGroupName.Text.Length = 0 Then

            FUNC_MSGBOX.ShowMsg("분류명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtMemoGroupName.Focus()

            Return False

        Else
            Return True
        End If

    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try

            Cursor = Cursors.WaitCursor

            Dim intRet As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_MEMOGROUP_INSERT",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@MemoGroupKey", intMemoGroupKey),
                New SqlClient.SqlParameter("@MemoGroupName", txtMemoGroupName.Text)
               )

            ' A positive return counts as saved and -1 shows the duplicate-name message. Zero or
            ' any other negative value shows nothing and keeps the dialog open.
            If intRet > 0 Then

                If intMemoGroupKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 메모 분류 등록(" & txtMemoGroupName.Text & ")", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("메모 분류가 등록 되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 메모 분류 수정(" & txtMemoGroupName.Text & ")", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("메모 분류가 수정 되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult closes the modal dialog, so the caller sees OK only after a
                ' successful save.
                DialogResult = DialogResult.OK
            ElseIf intRet = -1 Then
                FUNC_MSGBOX.ShowMsg("이미 등록된 분류명입니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally

            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Cursor = Cursors.Default

        End Try

    End Sub

End Class
