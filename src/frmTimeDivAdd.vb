''' <summary>
''' Dialog that adds a new time-division record or renames an existing one, editing only its name.
''' The key passed to the constructor picks the mode: zero means a new entry, while a positive key
''' makes Load fetch and show the stored name. On OK the input is checked and the controls are
''' locked. One stored procedure then saves the name, and its integer result picks the message, the
''' activity-log entry and whether the dialog closes with OK.
''' </summary>
Public Class frmTimeDivAdd

    ''' <summary>
    ''' Zero means add mode. The key is sent unchanged to the insert procedure and also decides
    ''' which log entry and message follow a successful save.
    ''' </summary>
    Dim intTimeDivKey As Integer = 0

    Public Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

    End Sub

    Public Sub New(ByVal TimeDivKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Me.intTimeDivKey = TimeDivKey
    End Sub

    Private Sub frmConfigAdverChannelAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The lookup runs only for keys above zero, so a new entry starts with an empty name box.
        If Me.intTimeDivKey > 0 Then
            Call update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_TIME_TIMEDIV_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@TimeDivKey", Me.intTimeDivKey))

            If dt.Rows.Count > 0 Then
                ' Each row overwrites the text box, so if several rows come back, the last row's
                ' name is the one shown.
                For Each row As DataRow In dt.Rows
                    Me.txtTimeDivName.Text = row("TimeDivName").ToString
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        '---------------------------------------------------------------------------------
        ' Form 입력값 유효성 체크
        '---------------------------------------------------------------------------------
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        ' Only an empty box is rejected; a name made only of spaces passes.
        If Me.txtTimeDivName.Text.Length = 0 Then
            ShowMsg("시간구성명을 입력하여 주세요.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)
            Me.txtTimeDivName.Focus()

            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
        Else
            Try
                Me.Cursor = Cursors.WaitCursor

                ' The same procedure serves both add and edit. A result above zero means success,
                ' -1 means the name already exists, and any other value is treated as a general
                ' error.
                Dim Res As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_TIME_TIMEDIV_INSERT",
                                              New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                              New SqlClient.SqlParameter("@TimeDivKey", Me.intTimeDivKey),
                                              New SqlClient.SqlParameter("@TimeDivName", Me.txtTimeDivName.Text))
                If Res > 0 Then
                    If Me.intTimeDivKey = 0 Then
                        Call fnAddWorking(WORK_INSERT, "[설정] 시간 구성 등록(" & Me.txtTimeDivName.Text & ")", 0, 0, 0, 0, False)
                        ShowMsg("시간 구성이 등록되었습니다.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information)
                    Else
                        Call fnAddWorking(WORK_UPDATE, "[설정] 시간 구성 수정(" & Me.txtTimeDivName.Text & ")", 0, 0, 0, 0, False)
                        ShowMsg("시간 구성이 변경되었습니다.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information)
                    End If
                    ' Setting DialogResult closes a form shown modally and reports OK to the
                    ' caller. This happens only on success.
                    Me.DialogResult = DialogResult.OK
                Else
                    If Res = -1 Then
                        ShowMsg("이미 등록된 시간 구성명입니다.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)
                        ' On a duplicate the name is cleared and focused, and the dialog stays
                        ' open for a new entry.
                        Me.txtTimeDivName.Text = ""
                        Me.txtTimeDivName.Focus()
                    Else
                        ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)
                    End If
                End If

            Catch ex As Exception
                Call fnErrorReport(Me.Text, ex)
            Finally
                ' This runs after success, a rejected result or an exception, so the form never
                ' stays locked.
                Me.pnlMain.Enabled = True
                Me.btnOk.Enabled = True
                Me.btnCancel.Enabled = True

                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub
End Class
