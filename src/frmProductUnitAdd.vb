' Adds or renames a unit name for the logged-in user. A zero key means a new unit. A positive key
' makes Load read the current name through CS_USER_UNIT_SELECT. On OK the input is checked, then
' CS_USER_UNIT_INSERT saves it in both modes, and its scalar result picks the message and work-log
' entry. Controls stay disabled while the check and save run.
Imports System.Data.SqlClient

Public Class frmProductUnitAdd
    ''' <summary>
    ''' Zero selects insert mode and a positive value selects edit mode. The same value goes to both
    ''' stored procedures.
    ''' </summary>
    Private intUnitKey As Integer = 0

    Public Sub New()
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

    End Sub

    Public Sub New(UnitKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        Me.intUnitKey = UnitKey
    End Sub

    Private Sub frmProductUnitAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Zero or negative keys skip loading, so the text box stays empty.
        If intUnitKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            '세부 정보 가져오기
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_UNIT_SELECT", New System.Data.SqlClient.SqlParameter() {
                                            New System.Data.SqlClient.SqlParameter("@UserKey", CObj(VARS.VARS_LOGIN_USER_KEY)),
                                            New System.Data.SqlClient.SqlParameter("@Unitkey", CObj(intUnitKey))
                                            })
            If dt.Rows.Count > 0 Then
                ' If more than one row comes back, the last row's name is the one shown.
                For Each row As DataRow In dt.Rows
                    txtUnitName.Text = row("UnitName").ToString

                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#Region "등록/수정"
    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled before checking, and on failure btnOk_Click turns them back on.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' An empty entry or one of spaces alone is rejected. The designer caps the length at 20
        ' characters.
        If txtUnitName.Text.Trim().Length = 0 Then
            FUNC_MSGBOX.ShowMsg("단위를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            ' Only the panel is re-enabled here so that Focus can reach the text box; the buttons
            ' follow in the caller.
            pnlMain.Enabled = True
            txtUnitName.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        '필수 체크
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            '등록/수정
            Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_UNIT_INSERT", New SqlParameter() {
                                                                 New SqlParameter("@UserKey", CObj(VARS.VARS_LOGIN_USER_KEY)),
                                                                 New SqlParameter("@UnitKey", CObj(intUnitKey)),
                                                                 New SqlParameter("@UnitName", CObj(txtUnitName.Text))
                                                                 }))
            If intResult > 0 Then
                If intUnitKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 단위 등록(" & txtUnitName.Text & ")", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("단위가 등록 되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 단위 수정(" & txtUnitName.Text & ")", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("단위가 수정 되었습니다.", MsgBoxStyle.Information)
                End If
                ' When the form is shown with ShowDialog, setting this closes it and returns OK to
                ' the caller.
                DialogResult = System.Windows.Forms.DialogResult.OK
            Else
                If intResult = -1 Then
                    FUNC_MSGBOX.ShowMsg("이미 등록된 단위명입니다.", MsgBoxStyle.Exclamation)
                Else
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after success, rejection or exception alike, so the user can edit and retry.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub
#End Region
End Class
