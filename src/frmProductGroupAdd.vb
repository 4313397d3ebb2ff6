' Lets the user create a product group or rename an existing one, depending on whether the form
' was built with a group key. A positive key makes Load fetch the group's current name through a
' select procedure, while zero starts with an empty name. On OK, the name is validated and then
' sent with the key to an insert procedure whose scalar result decides the outcome: positive means
' saved, -1 means the name is already taken, and anything else is reported as an error. The
' controls stay disabled from validation until the save attempt ends.
Imports System.Data.SqlClient
Imports System.Windows.Forms

Public Class frmProductGroupAdd

    ''' <summary>
    ''' Zero means a new group; the second constructor sets a key that enables loading and is also
    ''' passed to the save procedure.
    ''' </summary>
    Dim intGroupKey As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(InGroupKey As Integer)
        InitializeComponent()

        intGroupKey = InGroupKey
    End Sub

    Private Sub frmConfigProductGroupAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Zero or negative keys skip loading, so the name box starts empty.
        If (intGroupKey > 0) Then
            update_info()
        End If
    End Sub

    Private Sub update_info()

        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                            "CS_USER_PRODUCT_GROUP_SELECT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@GroupKey", intGroupKey))

            If (dt.Rows.Count > 0) Then
                ' If several rows come back, the last row's name is the one left in the text box.
                For Each dr As DataRow In dt.Rows
                    txtGroupName.Text = dr("GroupName").ToString
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' Disabling happens before the check, so when this returns False the caller must re-enable
        ' the controls, as btnOk_Click does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        '그룹명
        If (txtGroupName.Text.Length = 0) Then
            ShowMsg("그룹명을 입력하여 주세요.", vbExclamation)
            txtGroupName.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If (fnFormValidCheck() = False) Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Add and edit both call this one procedure and differ only in the @GroupKey value
            ' sent.
            Dim nResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN,
                                                                "CS_USER_PRODUCT_GROUP_INSERT",
                                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                New SqlParameter("@GroupKey", intGroupKey),
                                                                New SqlParameter("@GroupName", txtGroupName.Text)))

            ' On success, the branch below picks the log entry and message by whether the key is
            ' zero.
            If (nResult > 0) Then

                '정상 등록

                If (intGroupKey = 0) Then

                    Call fnAddWorking(WORK_INSERT, "[설정] 상품 그룹 등록", 0, 0, 0, 0, False)
                    ShowMsg("새 상품 그룹이 등록되었습니다.", vbInformation)
                Else

                    Call fnAddWorking(WORK_UPDATE, "[설정] 상품 그룹 수정", 0, 0, 0, 0, False)
                    ShowMsg("상품 그룹 정보가 변경되었습니다.", vbInformation)
                End If

                ' Setting DialogResult on a modal form closes it with OK.
                DialogResult = DialogResult.OK

            ElseIf (nResult = -1) Then

                '이미 등록
                ShowMsg("이미 등록된 그룹명입니다.", vbExclamation)
                ' The duplicate name is cleared and the dialog stays open for another try.
                txtGroupName.Text = ""
                txtGroupName.Focus()
            Else

                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            ' This runs after success, a duplicate, an error result or an exception, and undoes
            ' the disabling done during validation.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Form_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        Call RcUserLib.fnShowWebPage("https://help.example/product-group")
        ' Cancelling stops WinForms from entering its built-in help cursor mode after the page
        ' opens.
        e.Cancel = True
    End Sub

End Class
