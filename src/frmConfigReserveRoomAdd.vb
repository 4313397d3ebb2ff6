''' <summary>
''' Lets the user add a new reserve room or edit an existing one, each holding a name and a
''' password. A zero key from the constructor means adding, and a positive key makes Load fetch that
''' room for the logged-in user and fill both boxes. OK checks the name and calls one stored
''' procedure with the key and both values. Its integer result picks success, a duplicate-name
''' warning or an error, and only success sets DialogResult.
''' </summary>
Public Class frmConfigReserveRoomAdd
    ''' <summary>
    ''' Stays 0 with the parameterless constructor, which marks the form as adding.
    ''' </summary>
    Dim intReserveRoomKey As Integer = 0
    Public Sub New()
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
    End Sub
    Public Sub New(ByVal ReserveRoomKey As Integer)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
        intReserveRoomKey = ReserveRoomKey
    End Sub

    Private Sub frmConfigReserveRoomAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '정보 업데이트
        If intReserveRoomKey > 0 Then
            ' Only a positive key loads data; zero or a negative key leaves the boxes empty.
            update_info()
        End If

    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVEROOM_SELECT",
                                        {
                                          New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlClient.SqlParameter("@ReserveRoomKey", intReserveRoomKey)
                                         }
                                        )
            If dt.Rows.Count > 0 Then

                ' If several rows return, each overwrites the boxes, so the last row's values
                ' remain.
                For Each row As DataRow In dt.Rows
                    txtReserveRoomName.Text = row.Item("ReserveRoomName").ToString
                    txtRoomPwd.Text = row.Item("RoomPwd").ToString
                Next

            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub
    Private Function fnFormValidCheck() As Boolean
        ' Controls are locked before checking; btnOk_Click re-enables them on failure, or in its
        ' Finally block otherwise.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        '호실명 체크
        If txtReserveRoomName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("호실명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtReserveRoomName.Focus()
            Return False
        End If

        ' Only an empty name fails; a name of spaces passes.
        Return True
    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        '값 확인
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            ' Adding and editing use the same call, differing only in the key; a non-numeric
            ' scalar makes CInt throw into the Catch.
            Dim result As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_RESERVEROOM_INSERT",
                                       {
                                          New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlClient.SqlParameter("@ReserveRoomKey", intReserveRoomKey),
                                          New SqlClient.SqlParameter("@ReserveRoomName", txtReserveRoomName.Text),
                                          New SqlClient.SqlParameter("@RoomPwd", txtRoomPwd.Text)
                                         }
                                       ))

            '정상 등록
            If result > 0 Then
                ' The key, not the result, chooses the log entry and message.
                If intReserveRoomKey = 0 Then
                    '신규등록
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 예약 호실 등록", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("새로운 예약 호실이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    '업데이트
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 예약 호실 수정", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("예약 호실이 변경되었습니다.", MsgBoxStyle.Information)
                End If
                ' Closes the form when it was shown with ShowDialog.
                DialogResult = DialogResult.OK
            ElseIf result = -1 Then
                ' A result of -1 means the name is already registered; the name is cleared and the
                ' form stays open.
                FUNC_MSGBOX.ShowMsg("이미 등록된 호실명입니다.", MsgBoxStyle.Exclamation)
                txtReserveRoomName.Text = ""
                txtReserveRoomName.Focus()
            Else
                '등록에러
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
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
