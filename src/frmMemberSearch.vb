' Lets the user search members by one keyword and choose one, returning its key and name. The list
' loads once on open with the keyword the caller gave, then again on each search. Selecting a row
' fills the two fields the getters return, and each reload clears them, so OK works only after a
' row from the current list is chosen. Enter either searches or selects, depending on whether the
' keyword box has focus.
Imports System.Data.SqlClient

''' <summary>
''' Picks one member. The caller reads fnGetMemberKey and fnGetMemberName after OK.
''' </summary>
Public Class frmMemberSearch
    ''' <summary>
    ''' 0 means nothing is chosen, and sbMemberSelect relies on that.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private strMemberName As String = ""

    Public Sub New(strKeyword As String)
        InitializeComponent()
        txtKeyword.Text = strKeyword
    End Sub

    Public Function fnGetMemberKey() As Integer
        Return intMemberKey
    End Function

    Public Function fnGetMemberName() As String
        Return strMemberName
    End Function

    Private Sub frmMemberSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateList_Member()
        txtKeyword.Select()
    End Sub

    Private Sub UpdateList_Member()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Only the keyword changes between calls; status -1, the empty staff name and the zero
            ' group and tag keys are fixed. Percent signs typed by the user are removed before the
            ' keyword is sent.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_LIST_SIMPLE_ALL",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                            New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                            New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                            New SqlParameter("@MemberStatus", -1),
                                            New SqlParameter("@UserName", ""),
                                            New SqlParameter("@MemberGroupKey", 0),
                                            New SqlParameter("@MemberTagKey", 0),
                                            New SqlParameter("@SearchKeywordAll", txtKeyword.Text.Replace("%", "")))

            lvMember.BeginUpdate()
            lvMember.Items.Clear()
            ' Cleared on each reload, so a member picked from an earlier result cannot be returned
            ' after the list has changed.
            intMemberKey = 0
            strMemberName = ""

            For Each r As DataRow In dt.Rows
                With lvMember.Items.Add(r("MemberNo").ToString)
                    .Tag = New RiverControl.RcCode("", r)
                    .SubItems.Add(FUNC_MEMBER.fnGetName(r("MemberKey"), r("MemberName").ToString))
                    .SubItems.Add(r("NickName").ToString)
                    .SubItems.Add(r("GroupName").ToString)
                    .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(r("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                    .SubItems.Add(r("UserName").ToString)
                    .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(r("RegDate")))
                End With
            Next
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMember.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        UpdateList_Member()
    End Sub

    Private Sub txtKeyword_KeyDown(sender As Object, e As KeyEventArgs) Handles txtKeyword.KeyDown
        ' The Down arrow moves into the list and selects the first item. That fires
        ' SelectedIndexChanged, which sets the key and name.
        If e.KeyCode = Keys.Down AndAlso lvMember.Items.Count > 0 Then
            lvMember.Focus() : lvMember.Items(0).Selected = True
        End If
    End Sub

    Private Sub txtKeyword_GotFocus(sender As Object, e As EventArgs) Handles txtKeyword.GotFocus
        ' Enter searches while the keyword box has focus, and picks the member elsewhere.
        Me.AcceptButton = btnSearch
    End Sub

    Private Sub txtKeyword_Leave(sender As Object, e As EventArgs) Handles txtKeyword.Leave
        ' Leaving the keyword box hands Enter back to OK.
        Me.AcceptButton = btnOk
    End Sub

    Private Sub lvMember_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMember.SelectedIndexChanged
        If lvMember.SelectedItems.Count = 0 Then Return
        intMemberKey = CInt(lvMember.fnSelectKey("MemberKey"))
        ' The name is taken straight from the row, not passed through fnGetName as it is for the
        ' list column.
        strMemberName = lvMember.fnSelectKey("MemberName").ToString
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
