' Shows a dialog for creating or editing one account division of the logged-in user. A key of zero
' means a new record; a positive key makes Load fetch and show the stored name and type first. OK
' validates the name and then calls one stored procedure for both insert and update. The
' procedure's scalar result picks the outcome: positive means saved, -1 means the name is a
' duplicate, and anything else is reported as an error.
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Public Class frmConfigAccountDivAdd

    ''' <summary>
    ''' Key of the division being edited, fixed by the constructor; 0 selects insert mode.
    ''' </summary>
    Dim intAccountDivKey As Integer = 0

    ''' <summary>
    ''' 계정 등록 창 띄우기(신규 계정 등록)
    ''' </summary>
    Public Sub New(Optional AccountDivKey As Integer = 0)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        '---------------------------------------------------------------
        ' 매개변수 체크
        '---------------------------------------------------------------
        intAccountDivKey = AccountDivKey

    End Sub

    ''' <summary>
    ''' 계정 등록 창 Load
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub frmConfigAccountDivAdd_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Only a positive key loads existing data, so zero and negative keys both leave the
        ' designer defaults.
        If intAccountDivKey > 0 Then
            update_info()
        End If

    End Sub

    ''' <summary>
    ''' 계정 정보 가져오기
    ''' </summary>
    Private Sub update_info()

        Try

            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ACCOUNTDIV_SELECT", New SqlParameter() {
                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                            New SqlParameter("@AccountDivKey", intAccountDivKey)
                            }
                        )

            If dt.Rows.Count > 0 Then
                ' If several rows came back, the last row's values win; with no rows the fields
                ' stay unchanged.
                For Each dr As DataRow In dt.Rows
                    ' The stored type drives the radio button, which is then locked so an edit
                    ' cannot change the type; a null value makes CBool throw into the Catch.
                    rdoAccountType.Checked = CBool(dr("AccountDivType"))
                    rdoAccountType.Enabled = False
                    txtAccountDivName.Text = dr("AccountDivName").ToString
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Locks the panel and both buttons before checking, so a caller must unlock them on False.
    ''' Only an empty name fails; whitespace passes.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtAccountDivName.Text.Length = 0 Then
            ShowMsg("계정명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAccountDivName.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' 계정 등록 저장
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' Validation left the controls locked, so they are restored here before leaving.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try

            Cursor = Cursors.WaitCursor

            ' Key 0 asks the procedure to insert, a positive key to update; the radio's checked
            ' state is sent as the type. A null result makes CInt throw into the Catch.
            Dim intRetrunValue As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_ACCOUNTDIV_INSERT", New SqlParameter() {
                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                New SqlParameter("@AccountDivKey", intAccountDivKey),
                                New SqlParameter("@AccountDivType", rdoAccountType.Checked),
                                New SqlParameter("@AccountDivName", txtAccountDivName.Text)
                                }
                            ))

            If intRetrunValue > 0 Then
                ' The key sent, not the result, decides whether this counts as a registration or a
                ' change.
                If intAccountDivKey = 0 Then
                    fnAddWorking(WORK_INSERT, "[설정] 계정 등록(" & txtAccountDivName.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("새로운 계정이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "[설정] 계정 수정(" & txtAccountDivName.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("계정이 변경되었습니다.", MsgBoxStyle.Information)
                End If
                ' Setting DialogResult on a modal form closes it and reports success to the
                ' caller.
                DialogResult = Windows.Forms.DialogResult.OK
            ElseIf intRetrunValue = -1 Then
                ' On -1 the name is cleared and focused so the user types a new one while the
                ' dialog stays open.
                ShowMsg("이미 등록된 계정명입니다.", MsgBoxStyle.Exclamation)
                txtAccountDivName.Text = ""
                txtAccountDivName.Focus()
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If


        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, including success, so the controls are unlocked even while the
            ' dialog closes.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try

    End Sub

End Class
