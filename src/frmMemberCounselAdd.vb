' Collects one counsel record for a member and saves it through CS_MEMBER_COUNSEL_INSERT, either
' as a new record or over an existing one. On load the four combos are filled first, and then
' either the stored counsel or just the member name is read. The member key can come from the
' constructor, from the stored counsel row, or from frmMemberSearch. btnOk_Click sends whichever
' key was set last.
Imports System.Data.SqlClient

''' <summary>
''' Adds a counsel for a member, or edits the counsel whose key is given. A member key of 0 with
''' a counsel key of 0 asks for the member first; -1 is a non-member. OK means the counsel was saved.
''' </summary>
Public Class frmMemberCounselAdd
    ''' <summary>
    ''' Positive for a real member, -1 for a non-member, 0 while none is chosen. It is overwritten
    ''' by the stored counsel row and by the member picker.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' Fixed for the life of the form. It decides both the load path and whether a save is logged
    ''' as an insert or an update.
    ''' </summary>
    Private intCounselKey As Integer = 0

    Public Sub New(MemberKey As Integer, CounselKey As Integer)
        InitializeComponent()
        intMemberKey = MemberKey
        intCounselKey = CounselKey
    End Sub

    Private Sub frmMemberCounselAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FUNC_COMBO.fnSetAutoComboCounselStatus(cboCounselStatus, "")
        FUNC_COMBO.fnSetAutoComboCounselDiv(cboCounselDiv, "")
        FUNC_COMBO.fnSetAutoComboCounselMethod(cboCounselMethod, "")
        FUNC_COMBO.fnSetAutoComboLoginUserName(cboCounselUserName, "")

        ' The combos must be filled before this point, because UpdateInfo_Counsel selects their
        ' items by exact text, and that search finds nothing in an empty list.
        If intCounselKey > 0 Then
            UpdateInfo_Counsel()
        Else
            UpdateInfo_Member()
        End If
    End Sub

    Private Sub UpdateInfo_Member()
        ' With key -1 the box shows the non-member label and the method stops at the next line.
        ' With key 0 the box stays blank, waiting for the picker. With a positive key the box
        ' stays blank until the detail row arrives.
        txtMemberName.Text = If(intMemberKey = -1, VARS_CUSTOMNAME.CUSTOM_NAME_NONMEMBER, "")
        If intMemberKey <= 0 Then Return
        Try
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@MemberKey", intMemberKey))
            ' When no row comes back, the name box stays empty but the key stays set, so saving is
            ' still allowed.
            If dt.Rows.Count > 0 Then
                txtMemberName.Text = FUNC_MEMBER.fnGetName(intMemberKey, dt.Rows(0)("MemberName").ToString)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub UpdateInfo_Counsel()
        Try
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@CounselKey", intCounselKey))
            If dt.Rows.Count > 0 Then
                Dim dr As DataRow = dt.Rows(0)
                ' The member is taken from the stored row rather than the constructor, so the save
                ' goes to the counsel's own member even when the caller passed 0.
                intMemberKey = CInt(dr("MemberKey"))
                txtMemberName.Text = FUNC_MEMBER.fnGetName(intMemberKey, dr("MemberName").ToString)
                ' FindStringExact returns -1 for a text not in the list, which leaves that combo
                ' with no selection instead of raising an error.
                cboCounselStatus.SelectedIndex = cboCounselStatus.FindStringExact(dr("CounselStatus").ToString)
                cboCounselDiv.SelectedIndex = cboCounselDiv.FindStringExact(dr("CounselDivName").ToString)
                cboCounselMethod.SelectedIndex = cboCounselMethod.FindStringExact(dr("CounselMethod").ToString)
                cboCounselUserName.SelectedIndex = cboCounselUserName.FindStringExact(dr("CounselUserName").ToString)
                txtCounselContents.Text = dr("CounselContents").ToString
                txtCounselSolution.Text = dr("CounselSolution").ToString
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemberSelect_Click(sender As Object, e As EventArgs) Handles btnMemberSelect.Click
        Try
            Dim frm As New frmMemberSearch("")
            If frm.ShowDialog() = DialogResult.OK Then
                ' Replaces whatever member was set before, in edit mode as well. A cancelled
                ' search leaves both key and name as they were.
                intMemberKey = frm.fnGetMemberKey
                txtMemberName.Text = frm.fnGetMemberName
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Accepts -1 (non-member) and any positive key. 0 and anything below -1 stop the save
        ' before the database is touched.
        If intMemberKey = 0 OrElse intMemberKey < -1 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Text made only of spaces counts as empty.
        If txtCounselContents.Text.Trim.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("상담 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtCounselContents.Focus()
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' A counsel key of 0 adds a counsel; another key saves over that counsel.
            Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_INSERT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@CounselKey", intCounselKey),
                                            New SqlParameter("@MemberKey", intMemberKey),
                                            New SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@CounselStatus", RiverControl.RcCode.fnGetComboTextValue(cboCounselStatus)),
                                            New SqlParameter("@CounselDivName", RiverControl.RcCode.fnGetComboTextValue(cboCounselDiv)),
                                            New SqlParameter("@CounselMethod", RiverControl.RcCode.fnGetComboTextValue(cboCounselMethod)),
                                            New SqlParameter("@CounselUserName", RiverControl.RcCode.fnGetComboTextValue(cboCounselUserName)),
                                            New SqlParameter("@CounselContents", txtCounselContents.Text),
                                            New SqlParameter("@CounselSolution", txtCounselSolution.Text)))
            ' A positive scalar is treated as success. Any other value keeps the form open with a
            ' failure message, so the user can retry.
            If intResult > 0 Then
                If intCounselKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "상담 등록", intMemberKey, 0, 0, 0, False)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "상담 수정", intMemberKey, 0, 0, 0, False)
                End If
                ' Setting DialogResult closes the modal form, which is how the caller learns that
                ' the counsel was saved.
                Me.DialogResult = DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("상담 저장에 실패하였습니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
