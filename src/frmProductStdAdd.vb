' Adds a new standard name for the logged-in user, or renames an existing one. Passing a key to
' the constructor puts the form in edit mode, so Load fetches the current name through
' CS_USER_STD_SELECT. OK validates the name and sends it to CS_USER_STD_INSERT along with the key.
' It then reads the scalar result, which is success, a duplicate name, or a generic failure.
' Controls are disabled while the work runs and re-enabled on every path.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmProductStdAdd

    ''' <summary>
    ''' Zero means a new record. A positive key makes Load fetch the existing name and makes
    ''' btnOk_Click log an update instead of an insert.
    ''' </summary>
    Private intStdKey As Integer = 0

    Sub New()
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
    End Sub
    Public Sub New(ByVal StdKey As Integer)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
        Me.intStdKey = StdKey
    End Sub

    Private Sub frmProductStdAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keys of zero or below skip the lookup, so the name box starts empty for a new entry.
        If intStdKey > 0 Then   '// 업데이트 하는 경우
            update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_STD_SELECT", New SqlParameter() _
                                                      {
                                                       New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                       New SqlParameter("@Stdkey", intStdKey)
                                                      })
            '// 기본정보
            If dt.Rows.Count > 0 Then
                ' If several rows come back, the last row's name is the one shown, because each
                ' pass overwrites the text box.
                For Each dr As DataRow In dt.Rows
                    Me.txtStdName.Text = dr("StdName").ToString
                Next
            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' 폼 벨리데이션 체크
    ''' </summary>
    ''' <returns></returns>
    Private Function fnFormValidCheck() As Boolean

        ' A passing check leaves everything disabled; the Finally block in btnOk_Click turns the
        ' controls back on.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        '// 규격명 체크
        If Me.txtStdName.Text.Trim().Length = 0 Then
            ' An empty name or a name of spaces alone is rejected.
            Call ShowMsg("규격명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlMain.Enabled = True
            txtStdName.Focus()
            ' Only the panel is re-enabled here; the caller restores both buttons.
            Return False
        End If

        Return True
    End Function


    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        '// 벨리데이션 체크
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            ' The same procedure handles both insert and update, told apart by whether @StdKey is
            ' zero.
            Dim RESULT As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_STD_INSERT", New SqlParameter() _
                                             {
                                              New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                              New SqlParameter("@StdKey", intStdKey),
                                              New SqlParameter("@StdName", txtStdName.Text)
                                             }))

            ' A positive result is success, -1 means the name already exists, and anything else,
            ' such as 0, is shown as a generic error.
            If RESULT > 0 Then

                If intStdKey = 0 Then
                    '// 업무 로그 추가
                    Call fnAddWorking(WORK_INSERT, "[설정] 규격 등록(" & txtStdName.Text & ")", 0, 0, 0, 0, False)
                    Call ShowMsg("규격이 등록 되었습니다.", MsgBoxStyle.Information)
                Else
                    '// 업무 로그 추가
                    Call fnAddWorking(WORK_UPDATE, "[설정] 규격 수정(" & txtStdName.Text & ")", 0, 0, 0, 0, False)
                    Call ShowMsg("규격이 수정 되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult closes a form shown with ShowDialog; the failure branches
                ' leave it open for another try.
                DialogResult = Windows.Forms.DialogResult.OK

            ElseIf RESULT = -1 Then
                Call ShowMsg("이미 등록된 규격명입니다.", MsgBoxStyle.Exclamation)
            Else
                Call ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try

    End Sub
End Class
