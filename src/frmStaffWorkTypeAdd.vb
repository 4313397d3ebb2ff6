''' <summary>
''' Dialog for entering or editing one employment type name. With a positive key, Load fetches the
''' stored name and shows it in the text box. OK rejects an empty name, then sends the key and name
''' to one save procedure. Its scalar result decides the outcome: a positive value logs the work and
''' closes the dialog with OK, -1 reports a duplicate, and any other value reports a general error.
''' The panel and buttons stay disabled while validation and saving run.
''' </summary>
Public Class frmStaffWorkTypeAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Zero means a new entry and any positive value means an existing one is being edited; this
    ''' value is passed unchanged to both stored procedures.
    ''' </summary>
    Dim intWorkTypeKey As Integer = 0

    Public Sub New()

        ' 디자이너 지원에 필요합니다.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal WorkTypeKey As Integer)

        ' 디자이너 지원에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하십시오.
        intWorkTypeKey = WorkTypeKey
    End Sub

    Private Sub frmStaffGroupAdd_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A new entry (key 0) has nothing to load, so the text box keeps its designer text.
        If intWorkTypeKey > 0 Then
            Call update_info()
        End If
    End Sub
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' 조회
            Me.dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_WORKTYPE_SELECT", _
                                               New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                               New SqlClient.SqlParameter("@WorkTypeKey", intWorkTypeKey) _
                                               )

            If Me.dt.Rows.Count > 0 Then
                ' If several rows come back, each one overwrites the text box, so the last row's
                ' name is what appears.
                For Each dr As DataRow In Me.dt.Rows
                    txtWorkTypeName.Text = dr("WorkTypeName").ToString
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Disables the controls before checking, so a False result leaves them disabled and the caller
    ''' must turn them back on.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        ' Only a truly empty box fails here; a name made of spaces still passes.
        If txtWorkTypeName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("고용 형태를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtWorkTypeName.Focus()
            Return False
        End If

        Return True
    End Function
    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intResult As Integer
            intResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_WORKTYPE_INSERT", _
                                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                   New SqlClient.SqlParameter("@WorkTypeKey", intWorkTypeKey), _
                                                   New SqlClient.SqlParameter("@WorkTypeName", txtWorkTypeName.Text) _
                                                   ))
            If intResult > 0 Then
                ' The same procedure saves both cases, so the key decides which log entry and
                ' message are shown.
                If intWorkTypeKey = 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 고용 형태 등록(" & txtWorkTypeName.Text & ")", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("고용 형태가 등록 되었습니다.", MsgBoxStyle.Information)
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 고용 형태 수정(" & txtWorkTypeName.Text & ")", 0, 0, 0, 0, False)
                    Call FUNC_MSGBOX.ShowMsg("고용 형태가 수정 되었습니다.", MsgBoxStyle.Information)
                End If
                ' Setting DialogResult on a modal form closes it.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            ElseIf intResult = -1 Then
                Call FUNC_MSGBOX.ShowMsg("이미 등록된 고용 형태입니다.", MsgBoxStyle.Exclamation)
            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after duplicate or error results too, so the user can correct the name and
            ' press OK again.
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
