''' <summary>
''' Dialog for adding a visit purpose, or editing one when built with a positive key. On load in
''' edit mode it reads the current title through a select procedure and fills the text box. OK
''' checks that the title is not empty, then sends the key and title to one procedure. A positive
''' result logs the work and returns DialogResult.OK. A result of -1 means the title is a duplicate.
''' The controls are disabled while the check runs and are turned back on in the Finally block.
''' </summary>
Public Class frmConfigVisitPurposeAdd
    '방문 목적 시퀀스
    Private intVisitPurposeKey As Integer = 0
    Sub New()
        InitializeComponent()
    End Sub
    Sub New(ByVal VisitPurposeKey As Integer)
        InitializeComponent()
        intVisitPurposeKey = VisitPurposeKey
    End Sub
    '폼로드
    Private Sub frmConfigVisitPurposeAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only a positive key loads existing data, so add mode opens with an empty title.
        If intVisitPurposeKey > 0 Then
            update_info()
        End If
    End Sub
    '방문 목적 정보 가져오기
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_VISITPURPOSE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                              New SqlClient.SqlParameter("@VisitKey", intVisitPurposeKey))
            If dt.Rows.Count > 0 Then
                ' Each row overwrites the text box, so if several rows come back the last title is
                ' the one shown.
                For Each ROW As DataRow In dt.Rows
                    txtVisitTitle.Text = ROW.Item("VisitTitle").ToString
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    '입력폼 유효성 체크
    Private Function fnFormValidCheck() As Boolean
        ' This disables the panel and both buttons first. On failure it turns only the panel back
        ' on, and btnOk_Click restores the buttons.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Only a zero length fails, so a title of just spaces passes.
        If txtVisitTitle.Text.Length = 0 Then
            ShowMsg("방문 목적을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlMain.Enabled = True
            txtVisitTitle.Focus()
            Return False
        End If

        Return True
    End Function
    '확인 버튼 클릭
    Private Overloads Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' One procedure both inserts (key 0) and updates (positive key). A positive result
            ' means success, -1 means a duplicate, and anything else means failure.
            Dim ResultValue As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_VISITPURPOSE_INSERT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                                      New SqlClient.SqlParameter("@VisitKey", intVisitPurposeKey),
                                                                                                      New SqlClient.SqlParameter("@VisitTitle", txtVisitTitle.Text))
            If ResultValue > 0 Then
                If intVisitPurposeKey = 0 Then
                    fnAddWorking(WORK_INSERT, "[설정] 방문 목적 등록(" & txtVisitTitle.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("방문 목적이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "[설정] 방문 목적 수정(" & txtVisitTitle.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("방문 목적이 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult closes a form shown with ShowDialog.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
            ElseIf ResultValue = -1 Then
                '이미 방문목적이 등록된 경우
                ShowMsg("이미 등록된 방문 목적입니다.", MsgBoxStyle.Exclamation)
                ' The duplicate title is cleared so the user can type a new one.
                txtVisitTitle.Text = ""
                pnlMain.Enabled = True
                txtVisitTitle.Focus()
            Else
                '프로시저 수행이 어떤 사유에 의해서 실패한 경우
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' This runs on every path, so the controls come back on after success, a duplicate, a
            ' failure or an exception.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
