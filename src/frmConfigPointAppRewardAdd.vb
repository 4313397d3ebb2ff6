''' <summary>
''' Lets the user add a new point reward or edit an existing one, identified by the key passed to
''' the constructor. On load, a positive key fills the point and title fields from
''' CS_APP_POINT_REWARD_SELECT. OK runs validation and then fnSave, which sends both fields with the
''' key to CS_APP_POINT_REWARD_INSERT, writes a work log entry and a message, and sets DialogResult
''' to OK. While a save is running, the panel and buttons stay disabled, and they are re-enabled
''' when it ends.
''' </summary>
Public Class frmConfigPointAppRewardAdd

    ''' <summary>
    ''' Zero means a new reward and a positive value means an edit. The same value goes to both the
    ''' select and the save procedure.
    ''' </summary>
    Dim intRewardKey As Integer = 0

    Sub New(Optional RewardKey As Integer = 0)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intRewardKey = RewardKey
    End Sub

    Private Sub frmConfigPointAppRewardAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' A new reward (key 0) skips the lookup, so the fields stay empty.
        If intRewardKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_POINT_REWARD_SELECT", {
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@RewardKey", intRewardKey)
                                          })
            If dt.Rows.Count > 0 Then

                ' Each row overwrites the fields, so when there are several rows the last one's
                ' values remain.
                For Each row As DataRow In dt.Rows
                    txtMemberPoint.SetMoneyValue = CInt(row("MemberPoint"))
                    txtRewardTitle.Text = row("RewardTitle").ToString()

                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The controls are locked before the checks, and fnSave unlocks them again when validation
        ' fails.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' A point value of zero counts as missing, so an entry of 0 is rejected.
        If txtMemberPoint.GetMoneyValueInt = 0 Then
            FUNC_MSGBOX.ShowMsg("포인트를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtMemberPoint.Focus()
            Return False
        ElseIf txtRewardTitle.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("보상 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtRewardTitle.Focus()
            Return False
        End If

        Return True
    End Function


    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnSave() Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            ' A modal dialog closes by itself when DialogResult is set, so Close is only needed
            ' when the form is shown modeless.
            If Me.Modal = False Then Me.Close()
        End If
    End Sub

    Private Function fnSave() As Boolean
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return False
        End If

        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Dim intRslt As Integer = 0
            ' The same procedure handles insert and update, and @RewardKey 0 means a new record.
            ' Any result above 0 counts as success.
            intRslt = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_POINT_REWARD_INSERT", {
                  New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                  New SqlClient.SqlParameter("@RewardKey", intRewardKey),
                  New SqlClient.SqlParameter("@MemberPoint", txtMemberPoint.GetMoneyValueInt),
                  New SqlClient.SqlParameter("@RewardTitle", txtRewardTitle.Text)
            })


            If intRslt > 0 Then

                If intRewardKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 리워드 등록", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("새 리워드가 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 리워드 수정", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("리워드가 변경되었습니다.", MsgBoxStyle.Information)
                End If

                fnSave = True
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 " & _
                                    "문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                fnSave = False
            End If


        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            ' Finally still runs after this return and re-enables the controls.
            Return False
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try
    End Function


End Class
