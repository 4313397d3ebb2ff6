' A dialog that adds a new login user or edits an existing one, depending on the key passed to the
' constructor. A key above zero means edit mode: Load fills the fields through update_info, and
' the name-modify checkbox stays disabled until the name text changes. OK validates the form,
' sends every field to one insert/update procedure, and maps its integer result to a message. Only
' a positive result sets DialogResult.OK.
Imports System.Data.SqlClient

Public Class frmConfigLoginUserAdd
    Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Use this overload to edit an existing user. The parameterless constructor leaves the key at
    ''' 0, which opens the form in add mode.
    ''' </summary>
    Public Sub New(ByVal inLoginKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 추가 초기화 코드를 추가하세요.
        intLoginKey = inLoginKey
    End Sub

    ''' <summary>
    ''' Zero means a new user and is sent as-is to the save procedure. Any positive value is the key
    ''' of the user being edited.
    ''' </summary>
    Private intLoginKey As Integer = 0

    Private Sub frmConfigLoginUserAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        If intLoginKey > 0 Then
            update_info()
            ' Loading the name is not a change by the user, so the name-modify checkbox starts disabled.
            rcNameModifyTF.Enabled = False
        End If
    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_SELECT", New SqlParameter() {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlParameter("@LoginKey", intLoginKey)})
            If dt.Rows.Count > 0 Then
                ' If several rows come back, the last row's values stay in the fields.
                For Each dr As DataRow In dt.Rows
                    ' CStr throws on a null name, and the error goes to the Catch. The other text
                    ' fields use ToString, so a null becomes an empty string.
                    txtLoginName.Text = CStr(dr("LoginName"))
                    txtLoginMobile.Text = dr("LoginMobile").ToString
                    txtLoginEmail.Text = dr("LoginEmail").ToString
                    txtLoginEtcMemo.Text = dr("LoginEtcMemo").ToString
                    chkMasterTF.Checked = CBool(dr("MasterTF"))
                    chkOutReserveTF.Checked = CBool(dr("OutReserveTF"))
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' 입력 오류 체크
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        ' Only an empty name is rejected. A name made only of spaces passes this check.
        If txtLoginName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtLoginName.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' 입력 데이터 체크
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor
            ' 로그인 사용자 정보 등록처리
            Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_INSERT_2", New SqlParameter() {New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                                                            New SqlParameter("@LoginKey", intLoginKey),
                                                                                                                            New SqlParameter("@LoginName", txtLoginName.Text),
                                                                                                                            New SqlParameter("@LoginMobile", txtLoginMobile.Text),
                                                                                                                            New SqlParameter("@LoginEmail", txtLoginEmail.Text),
                                                                                                                            New SqlParameter("@LoginEtcMemo", txtLoginEtcMemo.Text),
                                                                                                                            New SqlParameter("@MasterTF", chkMasterTF.Checked),
                                                                                                                            New SqlParameter("@OutReserveTF", chkOutReserveTF.Checked),
                                                                                                                            New SqlParameter("@NameModifyTF", (rcNameModifyTF.Enabled And rcNameModifyTF.Checked))
                                                                                                                          }))
            ' A positive result is success. The key decides whether to log and report an insert
            ' (key 0) or an update.
            If intResult > 0 Then
                If intLoginKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 담당자 등록", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("새로운 담당자가 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 담당자 수정", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("담당자 정보가 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult on a modally shown form closes it. On every other result
                ' the form stays open for correction.
                DialogResult = Windows.Forms.DialogResult.OK
            ElseIf intResult = -1 Then
                FUNC_MSGBOX.ShowMsg("사용중인 아이디입니다. 다른 아이디를 입력하세요.", MsgBoxStyle.Exclamation)
            ElseIf intResult = -2 Then
                FUNC_MSGBOX.ShowMsg("등록된 이름 또는 관리자 이름과 중복됩니다. 다른 이름을 입력하세요.", MsgBoxStyle.Exclamation)
                txtLoginName.Focus()
            ElseIf intResult = -3 Then
                FUNC_MSGBOX.ShowMsg("등록 가능한 최대 사용자 수를 초과하였습니다. 이용 플랜을 변경하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                txtLoginName.Focus()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            ' This runs on every path, including errors, so the form is usable again after a
            ' failed save.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub txtLoginName_TextChanged(sender As Object, e As EventArgs) Handles txtLoginName.TextChanged
        ' In add mode this does nothing, so renaming is flagged only for existing users.
        If intLoginKey > 0 Then
            rcNameModifyTF.Enabled = True
        End If
    End Sub
End Class
