''' <summary>
''' Dialog that adds a new counsel question item for the logged-in user, or edits an existing one. A
''' positive key loads the stored title and use flag on Load and locks the title. A key of zero
''' starts the form blank. OK validates the input, sends the key, title and flag to one insert
''' procedure and acts on the scalar result. A positive result logs the work and sets DialogResult
''' to OK, -1 reports a duplicate, and other values show a general error. The controls are enabled
''' again on every path.
''' </summary>
Public Class frmConfigCounselQuesAdd
    Private intQuesKey As Integer = 0

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하십시오.

    End Sub

    Public Sub New(ByVal QuesKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하십시오.
        intQuesKey = QuesKey
    End Sub

    Private Sub frmConfigCounselDivAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' The parameterless constructor leaves the key at 0, so nothing is loaded.
        If intQuesKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_QUES_SELECT",
                                                New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New System.Data.SqlClient.SqlParameter("@QuesKey", intQuesKey),
                                                New System.Data.SqlClient.SqlParameter("@UseTF", -1))


            If dt.Rows.Count > 0 Then
                ' If several rows come back, the controls keep the last row's values.
                For Each dr As DataRow In dt.Rows
                    txtQuesTitle.Text = dr("QuesTitle").ToString
                    ' Locking the title when editing means an update can change only the use flag.
                    txtQuesTitle.Enabled = False

                    chkUseTF.Checked = CBool(dr("UseTF"))
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Input is disabled before checking, and a False result leaves it disabled, so the caller
        ' must enable it again.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Only a truly empty string fails, so a title of spaces passes.
        If txtQuesTitle.Text.Length = 0 Then
            ShowMsg("상담 항목 질문을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtQuesTitle.Focus()
            Return False
        End If

        Return True
    End Function

    Private Overloads Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_QUES_INSERT",
                                                New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New System.Data.SqlClient.SqlParameter("@QuesKey", intQuesKey),
                                                New System.Data.SqlClient.SqlParameter("@QuesTitle", txtQuesTitle.Text),
                                                New System.Data.SqlClient.SqlParameter("@UseTF", chkUseTF.Checked)))

            ' For example, a result of 0, or -2, falls through to the general error message.
            If intResult > 0 Then
                If intQuesKey = 0 Then
                    fnAddWorking(WORK_INSERT, "[설정] 상담 항목 등록", 0, 0, 0, 0, False)
                    ShowMsg("새로운 상담 항목이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "[설정] 상담 항목 수정", 0, 0, 0, 0, False)
                    ShowMsg("상담 항목이 변경되었습니다.", MsgBoxStyle.Information)
                End If

                DialogResult = Windows.Forms.DialogResult.OK

            ElseIf intResult = -1 Then
                ShowMsg("이미 등록한 상담 항목입니다.", MsgBoxStyle.Exclamation)
                ' The duplicate title is cleared so the user types a new one. The dialog stays
                ' open because DialogResult is not set.
                txtQuesTitle.Text = ""
                txtQuesTitle.Focus()

            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' This runs after success, error codes and caught exceptions alike.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
