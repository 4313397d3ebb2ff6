''' <summary>
''' A dialog that links one member to a second member with a relation name. On load it fills the
''' relation combo and shows the first member's name and mobile number from CS_MEMBER_SELECT_DETAIL.
''' When the dialog is built with a friend key above zero, it also loads that existing link through
''' CS_MEMBER_FRIENDS_SELECT. Otherwise the friend is picked through frmMemberSearch. OK checks that
''' a friend key is set, calls CS_MEMBER_FRIENDS_INSERT, and closes with DialogResult.OK only when
''' the call returns 1.
''' </summary>
Public Class frmMemberFriendAdd

    ''' <summary>
    ''' Key of the member who owns the relation. It is set once by the constructor and sent as the
    ''' member key to every stored procedure here.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' A value of 0 means no friend is chosen yet, and fnFormValidCheck rejects that. The
    ''' constructor, update_friend or sbMemberSelect set it.
    ''' </summary>
    Private intFriendMemberKey As Integer = 0

    Sub New(ByVal MemberKey As Integer, ByVal FriendMemberKey As Integer)
        InitializeComponent()
        intMemberKey = MemberKey
        intFriendMemberKey = FriendMemberKey
    End Sub

    Private Sub frmMemberFriendAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitCustomName()

        '관계
        Call FUNC_COMBO.fnSetAutoComboRelation(cboRelationship, "")
        update_member()

        ' Only a key above zero loads an existing link. At 0 the form starts without a friend, and
        ' one must be picked through btnMemberSelect.
        If intFriendMemberKey > 0 Then update_friend()
    End Sub

    Private Sub sbInitCustomName()

        ' Unless the custom-name flag is set, the labels keep the text they were given at design
        ' time.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            lblMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
        End If

    End Sub

    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlClient.SqlParameter("@MemberKey", intMemberKey)
                                        )

            If dt.Rows.Count > 0 Then

                For Each row As DataRow In dt.Rows
                    ' A blank name gets a light-grey placeholder instead of going through
                    ' fnGetName. Any non-blank name is shown in black.
                    If row("MemberName").ToString().Length > 0 Then
                        txtMemberName.Text = FUNC_MEMBER.fnGetName(row("MemberKey"), row("MemberName"))
                        txtMemberName.ForeColor = Color.Black
                    ElseIf row("MemberName").ToString().Length = 0 Then
                        txtMemberName.Text = "(모름)"
                        txtMemberName.ForeColor = Color.LightGray
                    End If

                    ' The mobile-mask flag is passed through, so the number may be shown masked.
                    txtMemberMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(row("Mobile1").ToString(), VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                Next

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_friend()
        Try
            Me.Cursor = Cursors.WaitCursor

            '회원 관계 데이터 쿼리
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_FRIENDS_SELECT",
                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlClient.SqlParameter("@Memberkey", intMemberKey),
                                        New SqlClient.SqlParameter("@FriendMemberKey", intFriendMemberKey)
                                        )

            If dt.Rows.Count > 0 Then

                For Each row As DataRow In dt.Rows
                    ' An existing link is shown read-only for the friend: the picker button is
                    ' disabled and the plain textbox replaces rcFriendMember. The key is taken
                    ' from the row, so if several rows come back, the last one wins.
                    btnMemberSelect.Enabled = False
                    rcFriendMember.Visible = False
                    txtFriendMemberName.Visible = True
                    intFriendMemberKey = row("FriendMemberKey")
                    txtFriendMemberName.Text = row("MemberName").ToString()

                    cboRelationship.Text = row("RelationName").ToString()
                Next

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' The panel and buttons are disabled before any check. On failure btnOk_Click re-enables
        ' them. On success its Finally block does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        '회원 체크
        If intFriendMemberKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("대상 회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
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

            ' The scalar result is converted with CInt, and only 1 counts as success. RelationName
            ' is the combo's shown text, while FriendRelationName is the RelationNameOther code of
            ' the selected item. Any other result shows a general error, and the dialog stays
            ' open.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_FRIENDS_INSERT",
                                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                    New SqlClient.SqlParameter("@FriendMemberKey", intFriendMemberKey),
                                    New SqlClient.SqlParameter("@RelationName", cboRelationship.fnGetSelectedText()),
                                    New SqlClient.SqlParameter("@FriendRelationName", cboRelationship.fnGetSelectedRcCode().fnCode("RelationNameOther"))
                                    )) = 1 Then

                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원 관계 등록", intMemberKey, 0, 0, 0, False)
                Call FUNC_MSGBOX.ShowMsg("회원 관계가 등록되었습니다.", MsgBoxStyle.Information)
                DialogResult = Windows.Forms.DialogResult.OK

            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)

        Finally
            ' This also runs after a successful insert. Setting DialogResult above is what closes
            ' the dialog.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    Private Sub btnMemberSelect_Click(sender As Object, e As EventArgs) Handles btnMemberSelect.Click
        sbMemberSelect()
    End Sub

    Private Sub sbMemberSelect()
        Try
            Using child As New frmMemberSearch("")
            Dim checkval As DialogResult = child.ShowDialog()

            If checkval = Windows.Forms.DialogResult.OK Then
                ' Picking the member themself shows a warning and reopens the search recursively.
                ' Exit Sub stops this outer call from storing the rejected key once the inner call
                ' has returned.
                If intMemberKey = child.fnGetMemberKey() Then
                    Call FUNC_MSGBOX.ShowMsg("본인은 선택할 수 없습니다.", MsgBoxStyle.Exclamation)
                    sbMemberSelect()
                    Exit Sub
                End If

                ' Choosing a friend here swaps rcFriendMember for the textbox. This matches how
                ' update_friend displays an existing link.
                intFriendMemberKey = child.fnGetMemberKey()
                txtFriendMemberName.Text = child.fnGetMemberName()
                txtFriendMemberName.Visible = True
                rcFriendMember.Visible = False
            End If
            End Using

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
