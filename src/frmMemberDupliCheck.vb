' Runs one duplicate lookup on load and lists the matching members, so the user can pick one of
' them. The name is sent when the caller gave one; otherwise the mobile number is sent, even if it
' is empty. Selecting a row stores its key, and OK or a double-click closes the form with OK only
' once a key is set.
Imports System.Data.SqlClient

''' <summary>
''' Lists the members already registered under the same name or the same mobile number. The
''' caller passes one of the two and reads fnGetMemberKey after OK.
''' </summary>
Public Class frmMemberDupliCheck
    Private strMemberName As String = ""
    Private strMobile As String = ""
    ''' <summary>
    ''' Stays 0 until a row is selected. 0 is the value sbMemberSelect refuses.
    ''' </summary>
    Private intMemberKey As Integer = 0

    Public Sub New(MemberName As String, Mobile As String)
        InitializeComponent()
        strMemberName = MemberName
        strMobile = Mobile
    End Sub

    Public Function fnGetMemberKey() As Integer
        Return intMemberKey
    End Function

    Private Sub frmMemberDupliCheck_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateList_Member()
    End Sub

    Private Sub UpdateList_Member()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Only the value the caller gave is sent, as with CS_MEMBER_SELECT_COUNT.
            If strMemberName.Length > 0 Then
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DUPLICHECK",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@MemberName", strMemberName))
            Else
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DUPLICHECK",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@MemberMobile", strMobile))
            End If

            lvMember.BeginUpdate()
            lvMember.Items.Clear()
            For Each r As DataRow In dt.Rows
                ' Each item keeps its whole source row in the Tag, wrapped in RcCode, so columns
                ' not shown in the list stay with the item.
                With lvMember.Items.Add(r("MemberNo").ToString)
                    .Tag = New RiverControl.RcCode("", r)
                    .SubItems.Add(FUNC_MEMBER.fnGetName(r("MemberKey"), r("MemberName").ToString))
                    .SubItems.Add(r("NickName").ToString)
                    .SubItems.Add(r("GroupName").ToString)
                    ' The phone is formatted with the list masking flag, not the detail flag used
                    ' for the single-member view in frmMemberReserveAlert.
                    .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(r("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    .SubItems.Add(r("UserName").ToString)
                    .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(r("RegDate")))
                End With
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate and the cursor reset sit in Finally, so the list is released from update
            ' mode even when filling fails.
            lvMember.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub lvMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMember.SelectedIndexChanged
        ' Clearing the selection fires this event too. Returning early keeps the last chosen key,
        ' so OK still accepts it.
        If lvMember.SelectedItems.Count = 0 Then Return
        intMemberKey = CInt(lvMember.fnSelectKey("MemberKey"))
    End Sub

    Private Sub lvMember_DoubleClick(sender As Object, e As EventArgs) Handles lvMember.DoubleClick
        sbMemberSelect()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        sbMemberSelect()
    End Sub

    Private Sub sbMemberSelect()
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
