' Shows one member's tags in a checkable list and saves the checked set back to the database. When
' no member key is given, it shows a bulk-edit placeholder instead. On load, the form fills in the
' member's name and phone, lists all of the logged-in user's tags, then checks those already
' assigned to the member. Saving deletes every assignment for the member and inserts one per
' checked item, so the list's check marks alone decide the stored result. Adding a tag reruns
' update_member but keeps the user's unsaved check marks.
Imports RiverControl
Imports System.Collections.Generic

Public Class frmMemberTagModify
    ''' <summary>
    ''' A value of 0 means no single member; each branch below tests greater than 0 to choose
    ''' between member mode and bulk mode.
    ''' </summary>
    Dim intMemberKey As Integer = 0
    Dim strMemberName As String = ""
    Dim strMemberMobile As String = ""
    Public Sub New(Optional MemberKey As Integer = 0)
        InitializeComponent()
        intMemberKey = MemberKey
    End Sub

    Private Sub frmMemberGroupModify_Load(sender As Object, e As EventArgs) Handles Me.Load
        sbInitCustomName()
        update_member()
    End Sub
    Private Sub sbInitCustomName()
        ' The labels keep their designer text unless custom names are switched on.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            lblMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
        End If
    End Sub

    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor


            If intMemberKey > 0 Then
                ' If several rows come back, the loop leaves the fields and text boxes holding the
                ' last row's values.
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                            New SqlClient.SqlParameter("@MemberKey", intMemberKey)
                        )

                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        strMemberName = dr("MemberName").ToString
                        strMemberMobile = dr("Mobile1").ToString

                        ' An empty name shows a light-gray placeholder instead of going through
                        ' fnGetName.
                        If dr("MemberName").ToString.Length > 0 Then
                            txtMemberName.Text = FUNC_MEMBER.fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName")))
                            txtMemberName.ForeColor = Color.Black
                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            txtMemberName.Text = "(모름)"
                            txtMemberName.ForeColor = Color.LightGray
                        End If

                        txtMemberMobile.Text = RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                    Next
                End If
            Else
                strMemberName = "일괄 수정"
                strMemberMobile = ""
                txtMemberName.Text = strMemberName
                txtMemberMobile.Text = strMemberMobile
            End If

            ' The tag list is queried again on every call, so a tag just created through
            ' btnTagAdd_Click appears after the reload.
            VARS_COMBO.dtMemberTag = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_TAG_SELECT",
                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvTag.BeginUpdate()
            lvTag.Items.Clear()
            If VARS_COMBO.dtMemberTag.Rows.Count > 0 Then
                For Each dr As DataRow In VARS_COMBO.dtMemberTag.Rows
                    ' The item key is the TagKey text, so the ContainsKey and Find calls below can
                    ' match assignments to items; Tag keeps the whole row, which btnOk_Click reads
                    ' back through RcCode.
                    Dim lvItem As ListViewItem = lvTag.Items.Add(dr("TagKey").ToString, "", 0)
                    lvItem.UseItemStyleForSubItems = False

                    lvItem.Tag = New RcCode("", dr)

                    lvItem.Text = dr("TagName").ToString
                    ' A stored color of 0 leaves the default background; any other integer is read
                    ' as an ARGB value.
                    If CInt(dr("TagBackColor")) <> 0 Then lvItem.BackColor = System.Drawing.Color.FromArgb(CInt(dr("TagBackColor")))

                    lvItem = Nothing
                Next
            End If

            If intMemberKey > 0 Then
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_TAG_SELECT",
                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                            New SqlClient.SqlParameter("@MemberKey", intMemberKey)
                        )

                If dt.Rows.Count > 0 Then
                    For Each drM As DataRow In dt.Rows
                        ' Assigned tags missing from the user's tag list are skipped rather than
                        ' raising an error.
                        If lvTag.Items.ContainsKey(drM("TagKey").ToString) Then
                            lvTag.Items.Find(drM("TagKey").ToString, False)(0).Checked = True

                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate runs in Finally, so the list repaints even when a query throws.
            lvTag.EndUpdate()

            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Function fnFormValidCheck() As Boolean
        ' Controls stay disabled while saving; the Finally block in btnOk_Click turns them back on
        ' on every exit path.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False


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

            If intMemberKey > 0 Then
                Dim ExecInt As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_TAG_DELETE",
                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                            New SqlClient.SqlParameter("@MemberKey", intMemberKey)
                        ))
                ' The inserts run only when the delete returns a positive scalar; otherwise an
                ' error message is shown and nothing is inserted.
                If ExecInt > 0 Then
                    ' Unchecked tags get no insert, so they stay removed after the delete.
                    For Each lvItem As ListViewItem In lvTag.CheckedItems
                        Dim Code As RcCode = RcCode.fnCtype(lvItem.Tag)

                        DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_TAG_INSERT",
                                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                   New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                   New SqlClient.SqlParameter("@TagKey", Code.fnCode("TagKey")))
                    Next

                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "태그 변경", intMemberKey, 0, 0, 0, False)
                    ShowMsg("회원 태그가 변경되었습니다.", vbInformation)
                    Me.DialogResult = DialogResult.OK
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
                    Exit Sub
                End If
            Else

                ' With no member key, the dialog closes with OK and this handler makes no database
                ' call.
                Me.DialogResult = DialogResult.OK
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

    Private Sub btnTagAdd_Click(sender As Object, e As EventArgs) Handles btnTagAdd.Click
        ' Adding is blocked only when the list holds exactly 100 items.
        If lvTag.Items.Count = 100 Then
            ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", vbExclamation)
            Exit Sub
        End If
        Try

            Using frmConfig As New frmConfigTagAdd
                If frmConfig.ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The keys and check marks are captured before the reload. Example: A is
                    ' checked and B is not; the reload brings back A, B and a new C; A and B get
                    ' those states back, while C keeps whatever state update_member gave it.
                    Dim lstKnown As New List(Of String)
                    Dim lstChecked As New List(Of String)
                    For Each lvItem As ListViewItem In lvTag.Items
                        lstKnown.Add(lvItem.Name)
                        If lvItem.Checked Then lstChecked.Add(lvItem.Name)
                    Next
                    update_member()
                    For Each lvItem As ListViewItem In lvTag.Items
                        If lstKnown.Contains(lvItem.Name) Then lvItem.Checked = lstChecked.Contains(lvItem.Name)
                    Next
                End If
            End Using

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
