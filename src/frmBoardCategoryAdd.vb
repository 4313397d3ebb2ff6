''' <summary>
''' Dialog for creating or editing a board category, built around one key that is zero for a new
''' category and the existing key for an edit. When the key is positive, Load reads the category's
''' name and document template and fills the text boxes. On OK, the form checks that the name is not
''' empty, then sends user, key, name and template to a single procedure that handles both new and
''' existing categories. It reads the scalar result: positive means saved, -1 means the name is
''' already taken, and anything else shows a generic error. Only a positive result sets DialogResult
''' to OK.
''' </summary>
Public Class frmBoardCategoryAdd
    Sub New()

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
    End Sub

    ''' <summary>
    ''' Stays zero when the parameterless constructor is used, so the insert procedure receives 0
    ''' for a new category and the real key when editing.
    ''' </summary>
    Dim intCategoryKey As Integer = 0

    Sub New(ByVal CategoryKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        Me.intCategoryKey = CategoryKey

    End Sub

    Private Sub frmPrivateMemoGroupAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only a positive key loads existing data; zero leaves the fields blank.
        If intCategoryKey > 0 Then
            Call update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim cmdParams() As System.Data.SqlClient.SqlParameter = {
                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@CategoryKey", intCategoryKey)}

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BOARD_CATEGORY_SELECT", cmdParams)

            If dt.Rows.Count > 0 Then
                ' If several rows come back, the last row's values are the ones left in the boxes.
                For Each dr As DataRow In dt.Rows
                    txtCategoryName.Text = dr("CategoryName").ToString
                    txtDocTemplate.Text = dr("DocTemplate").ToString
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The controls are disabled before checking; on failure btnOk_Click re-enables them,
        ' otherwise its Finally block does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Only an empty string is rejected; a name made of spaces passes.
        If txtCategoryName.Text.Length = 0 Then
            Call ShowMsg("게시판명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtCategoryName.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim cmdParams() As System.Data.SqlClient.SqlParameter = {
                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@CategoryKey", intCategoryKey),
                New SqlClient.SqlParameter("@CategoryName", txtCategoryName.Text),
                New SqlClient.SqlParameter("@DocTemplate", txtDocTemplate.Text)}

            ' Any exception from the call or the CInt conversion is caught below and reported, and
            ' the form stays open.
            Dim intQryResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BOARD_CATEGORY_INSERT", cmdParams))
            If intQryResult > 0 Then
                ' The key, not the result, decides whether the log entry and message say
                ' registered or modified.
                If intCategoryKey = 0 Then
                    Call fnAddWorking(WORK_INSERT, "[설정] 게시판 등록(" & txtCategoryName.Text & ")", 0, 0, 0, 0, False)
                    Call ShowMsg("게시판이 등록 되었습니다.", MsgBoxStyle.Information)
                Else
                    Call fnAddWorking(WORK_UPDATE, "[설정] 게시판 수정(" & txtCategoryName.Text & ")", 0, 0, 0, 0, False)
                    Call ShowMsg("게시판이 수정 되었습니다.", MsgBoxStyle.Information)
                End If
                ' The duplicate and error branches leave DialogResult unset, so the user can
                ' correct the name and try again.
                Me.DialogResult = DialogResult.OK
            ElseIf intQryResult = -1 Then
                Call ShowMsg("이미 등록된 게시판명입니다.", MsgBoxStyle.Exclamation)
            Else
                Call ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, including exceptions, undoing the disabling done in
            ' fnFormValidCheck.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
