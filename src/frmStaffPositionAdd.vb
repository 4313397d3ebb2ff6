''' <summary>
''' Dialog that adds a new login position or renames an existing one, using the position stored
''' procedures. A zero key (the parameterless constructor) gives an empty form whose save inserts; a
''' positive key makes Load fetch the current name, and the same key goes back on save. Validation
''' disables input, and the controls come back either right after a failed check or in the save's
''' Finally block. A positive scalar closes the dialog with OK, while -1 keeps it open because that
''' position name is already taken.
''' </summary>
Public Class frmStaffPositionAdd
    ''' <summary>
    ''' Zero selects insert mode; any other value is passed to the procedure and logged as an
    ''' update.
    ''' </summary>
    Dim intLoginPositionKey As Integer = 0


    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()


    End Sub

    Public Sub New(ByVal LoginPositionKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.

        intLoginPositionKey = LoginPositionKey

    End Sub


    Private Sub frmStaffPositionAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' A negative key skips loading but still counts as an update when saved, since that branch
        ' tests only for zero.
        If intLoginPositionKey > 0 Then
            update_info()
        End If

    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The logged-in user's key is passed alongside the position key.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINPOSITION_SELECT", _
                        {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                         , New SqlClient.SqlParameter("@LoginPositionKey", intLoginPositionKey) _
                        })

            If dt.Rows.Count > 0 Then
                ' Each row overwrites the box, so only the last row's name remains visible.
                For Each dr As DataRow In dt.Rows
                    txtLoginPositionName.Text = dr.Item("LoginPositionName").ToString
                Next
            End If

        Catch ex As Exception
            ' Failures are reported and swallowed, so the form can still be used with an empty
            ' name.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Function fnFormValidCheck() As Boolean

        '양식 체크 시작
        pnlMain.Enabled = False  'Activex 빠른 클릭 방어
        ' Input stays disabled after a passing check until btnOk_Click's Finally, so callers must
        ' re-enable it themselves when this returns False.
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Dim mRtn As Boolean = False
        ' Length zero is the only rejection; whitespace-only names are accepted.
        If txtLoginPositionName.Text.Length = 0 Then
            ShowMsg("직책명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtLoginPositionName.Focus()
        Else
            mRtn = True
        End If

        Return mRtn
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim RtnValue As Integer
            ' The procedure both inserts and updates: key 0 adds a position, an existing key
            ' renames it.
            RtnValue = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_LOGINPOSITION_INSERT", _
                                                  {New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY) _
                                                  , New SqlClient.SqlParameter("@LoginPositionKey", intLoginPositionKey) _
                                                  , New SqlClient.SqlParameter("@LoginPositionName", txtLoginPositionName.Text) _
                                                  })

            If RtnValue > 0 Then
                ' The work log entry type follows the key, so a save with key 5 is logged as an
                ' update.
                If intLoginPositionKey = 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 직책 등록(" & txtLoginPositionName.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("직책이 등록 되었습니다.", MsgBoxStyle.Information)
                Else
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 직책 수정(" & txtLoginPositionName.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("직책이 수정 되었습니다.", MsgBoxStyle.Information)
                End If

                ' Returning OK lets the modal caller know a change was saved.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            ElseIf RtnValue = -1 Then
                ' The form stays open so the user can correct the duplicate name.
                ShowMsg("이미 등록된 직책명입니다.", MsgBoxStyle.Exclamation)
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                ' Finally still runs after this Return and restores the controls and cursor.
                Return
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
