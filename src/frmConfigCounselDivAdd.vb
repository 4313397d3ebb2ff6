''' <summary>
''' Dialog for adding or editing one counsel division (a name plus contents and solution templates)
''' for the logged-in user. A key of zero means a new entry. A positive key passed to the
''' constructor makes the Load handler fetch that record and fill the text boxes. On OK, the form
''' checks that the name is filled in, then calls one insert procedure with the key for both adding
''' and editing. The procedure's scalar result decides the log entry, the message and whether the
''' dialog closes with OK.
''' </summary>
Public Class frmConfigCounselDivAdd : Inherits frm00ShowDialog

    ''' <summary>
    ''' Zero selects add mode, and any positive value selects edit mode. This value is sent
    ''' unchanged to the insert procedure and also picks the insert or update log entry.
    ''' </summary>
    Private intCounselDivKey As Integer = 0

    Public Sub New()
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
    End Sub

    Public Sub New(ByVal InCounselDivKey As Integer)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()
        ' Stored before Load fires, so the Load handler can decide whether to pre-fill the fields.
        intCounselDivKey = InCounselDivKey
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
    End Sub

    Private Sub frmConfigCounselDivAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If intCounselDivKey > 0 Then
            Call update_info()
        End If

    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            ' The select is filtered by both the logged-in user and the key.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COUNSELDIV_SELECT", New SqlClient.SqlParameter() {
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@CounselDivKey", intCounselDivKey)
                                            })
            If dt.Rows.Count > 0 Then
                ' If several rows come back, the last row's values win; no rows leaves the boxes
                ' empty.
                For Each dr As DataRow In dt.Rows
                    txtCounselDivName.Text = dr("CounselDivName").ToString
                    txtCounselContentsForm.Text = dr("CounselContentsForm").ToString
                    txtCounselSolutionForm.Text = dr("CounselSolutionForm").ToString
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Controls are locked first. A failed check unlocks them here, and on a passed check the
        ' click handler's Finally block unlocks them.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        ' Only the name is required, and its length is checked without trimming, so text of only
        ' spaces passes.
        If txtCounselDivName.Text.Length = 0 Then
            ShowMsg("상담 구분을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            txtCounselDivName.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            Dim intRes As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_COUNSELDIV_INSERT", New SqlClient.SqlParameter() {
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@CounselDivKey", intCounselDivKey),
                                            New SqlClient.SqlParameter("@CounselDivName", txtCounselDivName.Text),
                                            New SqlClient.SqlParameter("@CounselContentsForm", txtCounselContentsForm.Text),
                                            New SqlClient.SqlParameter("@CounselSolutionForm", txtCounselSolutionForm.Text)
                                            })

            ' A positive result counts as saved and -1 as an existing entry. Any other value, zero
            ' included, gets the generic error message.
            If intRes > 0 Then
                If intCounselDivKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 상담 구분 등록")
                    FUNC_MSGBOX.ShowMsg("새로운 상담 구분이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 상담 구분 수정")
                    FUNC_MSGBOX.ShowMsg("상담 구분이 변경되었습니다.", MsgBoxStyle.Information)
                End If

                DialogResult = Windows.Forms.DialogResult.OK
            ElseIf intRes = -1 Then
                FUNC_MSGBOX.ShowMsg("이미 등록한 상담 구분입니다.", MsgBoxStyle.Exclamation)
                ' Clearing the name forces a different entry before the next OK.
                txtCounselDivName.Text = ""
                pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
                txtCounselDivName.Focus()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, including after the dialog result is set.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True

            Cursor = Cursors.Default
        End Try
    End Sub
End Class
