''' <summary>
''' Dialog that shows one staff login account, picked by the key given to the constructor, and lets
''' the user grant it either every member group or only the checked ones. On load it reads the
''' account details, fills the group list, then ticks the groups already permitted. Ticking looks up
''' items by the keys added while filling, so that order is needed. Saving stores the all-groups
''' flag first, then sends one insert per checked group and stops at the first non-positive result.
''' </summary>
Public Class frmStaffMemberGroupPermit
    Inherits frm00ShowDialog
    Private intLoginKey As Integer = 0
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    Public Sub New(ByVal LoginKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intLoginKey = LoginKey
    End Sub
    ''' <summary>
    ''' update_staff_permit finds list items by the GroupKey keys that update_member_group creates,
    ''' so swapping these calls would leave nothing ticked.
    ''' </summary>
    Private Sub frmStaffSalaryAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call update_staff()
        Call update_member_group()
        Call update_staff_permit()
        FORM_LOAD_COMPLETE_TF = True
    End Sub
    Private Sub update_staff()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_SELECT_DETAIL",
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@LoginKey", intLoginKey))
            If dt.Rows.Count > 0 Then
                For Each Row As DataRow In dt.Rows()
                    txtStaffCode.Text = Row("StaffCode").ToString
                    ' The two names are joined with a space and trimmed, so a blank grade gives
                    ' "Sales" rather than "Sales ".
                    txtLoginGroupName.Text = (Row("LoginGroupName").ToString() + " " + Row("LoginGradeName").ToString()).Trim
                    txtLoginName.Text = (Row("LoginName").ToString() + " " + Row("LoginPositionName").ToString()).Trim
                    ' When this changes the value, the CheckedChanged handler runs and disables
                    ' the group list if the flag is on.
                    chkAllGroupShowTF.Checked = CBool(Row("AllGroupShowTF"))
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub update_member_group()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The result replaces whatever the shared VARS_COMBO.dtMemberGroup held before.
            VARS_COMBO.dtMemberGroup = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_GROUP_SELECT",
                                                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvGroup.BeginUpdate()
            lvGroup.Items.Clear()
            If VARS_COMBO.dtMemberGroup.Rows.Count > 0 Then
                For Each Row As DataRow In VARS_COMBO.dtMemberGroup.Rows()
                    ' Each item's key is the GroupKey text, such as "7", which update_staff_permit
                    ' uses for lookup. Tag holds the integer 7, which is sent on save.
                    lvGroup.Items.Add(Row("GroupKey").ToString, Row("GroupName").ToString, 0).Tag = CInt(Row("GroupKey"))
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvGroup.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_staff_permit()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_GROUPPERMIT_SELECT",
                                                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                    New SqlClient.SqlParameter("@LoginKey", intLoginKey))
            If dt.Rows.Count > 0 Then
                For Each Row As DataRow In dt.Rows()
                    ' Permits for groups that are not in the list are skipped, because Find would
                    ' return an empty array and indexing it would fail.
                    If lvGroup.Items.ContainsKey(Row("GroupKey").ToString) Then
                        lvGroup.Items.Find(CStr(Row("GroupKey")), False)(0).Checked = True
                    End If
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally

            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Function fnFormValidCheck() As Boolean

        ' Controls are disabled before asking. The caller re-enables them when this returns False,
        ' and btnOk_Click's Finally block does so otherwise.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' The warning appears only when neither the flag nor any group is set; answering Yes lets
        ' the save go on.
        If chkAllGroupShowTF.Checked = False AndAlso lvGroup.CheckedItems.Count = 0 Then
            If ShowMsg("전체 그룹 조회 권한이 없고, 체크된 그룹이 없는 경우 모든 회원을 검색할 수가 없게됩니다. 그래도 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
                Return False
            End If
        End If



        Return True
    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim nResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_UPDATE_ALLGROUP",
                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                   New SqlClient.SqlParameter("@AllGroupShowTF", chkAllGroupShowTF.Checked)
            ))
            ' A non-positive scalar from the flag update counts as failure, and then no group is
            ' inserted.
            If nResult > 0 Then
                ' With no checked items the loop never runs and nResult keeps the positive value
                ' from the flag update, so the save still succeeds.
                For Each li As ListViewItem In lvGroup.CheckedItems
                    nResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_GROUPPERMIT_INSERT",
                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                        New SqlClient.SqlParameter("@LoginKey", intLoginKey),
                        New SqlClient.SqlParameter("@GroupKey", CInt(li.Tag))
                    ))
                    If nResult <= 0 Then Exit For
                Next
                If nResult <= 0 Then
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
                    Exit Try
                End If
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "회원 그룹 권한 변경", 0, 0, 0, 0, False)
                ShowMsg("회원 그룹 권한이 변경되었습니다.", MsgBoxStyle.Information Or MsgBoxStyle.OkOnly)

                DialogResult = DialogResult.OK
                ' Setting DialogResult closes a dialog shown modally by itself; a modeless form
                ' has to be closed explicitly.
                If Modal = False Then
                    Me.Close()
                End If
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try


    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub chkAllGroupShowTF_CheckedChanged() Handles chkAllGroupShowTF.CheckedChanged
        ' Disabling only blocks edits; checked items stay checked and are still sent on save.
        lvGroup.Enabled = Not chkAllGroupShowTF.Checked
    End Sub
End Class
