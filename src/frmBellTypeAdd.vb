''' <summary>
''' Lets the user add a new bell type or edit an existing one, identified by a key, as a name plus a
''' file path. A key above zero, passed to the second constructor, makes the load handler run a
''' select procedure that fills both text boxes. On OK the inputs are checked for emptiness, and one
''' insert procedure is sent the key, name and path. Its scalar result picks success, duplicate name
''' or error. The panel and buttons are disabled during the check and the save, and are re-enabled
''' on every exit path.
''' </summary>
Public Class frmBellTypeAdd
    ''' <summary>
    ''' Zero means a new bell type. Any other value is the existing key to load and update.
    ''' </summary>
    Private intBellTypeKey As Integer = 0

    ''' <summary>
    ''' 생성자
    ''' </summary>
    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 생성자
    ''' </summary>
    Public Sub New(BellTypeKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        intBellTypeKey = BellTypeKey
    End Sub

    ''' <summary>
    ''' 폼 로드
    ''' </summary>
    Private Sub frmConfigAdverChannelAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The parameterless constructor leaves the key at 0, so the form opens blank.
        If intBellTypeKey > 0 Then
            Call update_info()
        End If
    End Sub

    ''' <summary>
    ''' 시작시 입력값 세팅
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_TIME_BELLTYPE_SELECT", New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                                                                                    New System.Data.SqlClient.SqlParameter("@BellTypeKey", intBellTypeKey)})

            If dt.Rows.Count > 0 Then
                ' If several rows come back, the text boxes keep the values of the last one.
                For Each dr As DataRow In dt.Rows
                    txtBellName.Text = dr("BellName").ToString
                    txtBellFilePath.Text = dr("BellFilePath").ToString
                Next dr
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 전송 전 유효성 체크
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        ' The controls are disabled here, but this function never re-enables them. Its caller does
        ' that when the check fails, and its Finally block does it after a save.
        Me.pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Only an empty string is rejected, so a name made only of spaces passes.
        If txtBellName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("벨소리명을 입력하여 주세요.", vbExclamation)
            txtBellName.Focus()
            Return False
        ElseIf txtBellFilePath.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("파일을 선택하여 주세요.", vbExclamation)
            txtBellFilePath.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' 확인 클릭
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' This early exit comes before the Try, so the Finally that normally restores the controls
        ' does not run, and they must be re-enabled here.
        If fnFormValidCheck() = False Then
            Me.pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' The same procedure covers insert and update. A key of 0 versus an existing key tells
            ' it which one to do.
            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TIME_BELLTYPE_INSERT", New System.Data.SqlClient.SqlParameter() {New System.Data.SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                                                                                                            New System.Data.SqlClient.SqlParameter("@BellTypeKey", intBellTypeKey), _
                                                                                                                                            New System.Data.SqlClient.SqlParameter("@BellName", txtBellName.Text), _
                                                                                                                                            New System.Data.SqlClient.SqlParameter("@BellFilePath", txtBellFilePath.Text)})
            ' A positive result is success, -1 is a duplicate name, and anything else, such as 0
            ' or -2, is a generic error.
            If intResult > 0 Then
                ' The key decides whether the work log records an insert or an update, and which
                ' message is shown.
                If intBellTypeKey = 0 Then
                    '작업로그남기기
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 벨소리 등록(" & txtBellName.Text & ")", 0, 0, 0, 0, False)

                    Call FUNC_MSGBOX.ShowMsg("벨소리가 등록되었습니다.", vbInformation)

                Else
                    '작업로그남기기
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 벨소리 수정(" & txtBellName.Text & ")", 0, 0, 0, 0, False)

                    Call FUNC_MSGBOX.ShowMsg("벨소리가 변경되었습니다.", vbInformation)

                End If

                ' On a form shown with ShowDialog, setting this closes the form and returns OK to
                ' the caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            ElseIf intResult = -1 Then
                Call FUNC_MSGBOX.ShowMsg("이미 등록된 벨소리명입니다.", vbExclamation)
                ' The duplicate name is cleared so a new one must be typed before retrying.
                txtBellName.Text = ""
                txtBellName.Focus()
                ' Exit Sub inside the Try still runs the Finally block, so the controls are
                ' restored.
                Exit Sub
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
                Exit Sub
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 불러오기 클릭
    ''' </summary>
    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        Try
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Only the chosen path is stored. The file itself is not opened or checked here.
                txtBellFilePath.Text = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 무료 벨소리 다운 방법
    ''' </summary>
    Private Sub btnAudioLibrary_Click(sender As Object, e As EventArgs) Handles btnAudioLibrary.Click
        Call RiverControl.RcUserLib.fnShowWebPage("http://blog.example/ringtone-guide/0000000000")
    End Sub
End Class
