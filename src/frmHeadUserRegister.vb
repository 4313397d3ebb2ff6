''' <summary>
''' Shows a dialog that registers a new store user under the logged-in head account, or edits an
''' existing one when a user key above zero is passed to the constructor. On load it fills the
''' business-type combo and, when editing, reads the user from CS_USER_SELECT_HEADCOMPANY_LIST into
''' the fields. Saving runs fnFormValidCheck first, then calls the insert or update procedure
''' depending on intUserKey, and logs the work. A new ID must first pass the duplicate check. That
''' check disables txtUserId, and validation reads that Enabled state as proof the ID was checked.
''' Mobile numbers are shown formatted but saved with hyphens removed.
''' </summary>
Public Class frmHeadUserRegister
    Inherits frm00ShowDialog
    ''' <summary>
    ''' UserKey defaults to 0, which puts the form into new-registration mode.
    ''' </summary>
    Sub New(Optional ByVal UserKey As Integer = 0)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intUserKey = UserKey
    End Sub

#Region " [ FORM Events ] "
    ''' <summary>
    ''' Holds the key of the user being edited; 0 means insert and any positive value means update,
    ''' and every branch in the form tests it.
    ''' </summary>
    Dim intUserKey As Integer = 0

    Private Sub frmHeadUserRegister_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Fills the combo with its placeholder text first, so later code can set or read a key
        ' against the loaded items.
        FUNC_COMBO.fnSetAutoComboUserDiv(cboUserDiv, "업종 분류 선택")

        ' Loads stored values only in edit mode; a new registration starts with empty fields.
        If intUserKey > 0 Then UpdateList_HeadUser()
    End Sub
#End Region

#Region " [ Transaction ] "

    Private Sub UpdateList_HeadUser()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Filters by both the logged-in head user key and the edited user key, then fills dt
            ' with the result.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SELECT_HEADCOMPANY_LIST", New System.Data.SqlClient.SqlParameter() _
                                            {
                                  New System.Data.SqlClient.SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_HEADUSER_KEY) _
                                , New System.Data.SqlClient.SqlParameter("@UserKey", intUserKey) _
                                            })
            If dt.Rows.Count > 0 Then
                ' Each row overwrites the same controls, so if several rows return, the last one's
                ' values remain.
                For Each dr As DataRow In dt.Rows
                    txtUserName.Text = dr("UserName").ToString
                    txtUserMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dr("UserMobile").ToString)
                    txtUserId.Text = dr("UserEmailId").ToString
                    ' Password boxes stay blank in edit mode; leaving them empty on save keeps the
                    ' stored password.
                    txtUserPwd.Text = "" : txtUserPwd2.Text = ""
                    ' Every statement after Then is conditional, so the ID, password boxes and
                    ' duplicate button are locked only when the user already has an ID. That lock
                    ' also skips the duplicate-check rule in validation.
                    If txtUserId.Text.Length > 0 Then txtUserId.Enabled = False : txtUserPwd.Enabled = False : txtUserPwd2.Enabled = False : btnDupliCheck.Enabled = False

                    txtHeadCompanyName.Text = dr("HeadCompanyName").ToString
                    cboUserDiv.fnSetKey = CType(dr("UserDivKey"), Integer)
                    txtAddressSido.Text = dr("AddressSido").ToString

                    txtHeadEtcMemo.Text = dr("HeadEtcMemo").ToString
                    chkStatusUseTF.Checked = CType(dr("StatusUseTF"), Boolean)

                    ' Both statements are conditional; a head user editing their own record cannot
                    ' clear its active flag.
                    If VARS.VARS_LOGIN_HEADUSER_KEY = intUserKey Then chkStatusUseTF.Checked = True : chkStatusUseTF.Enabled = False
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Function fnFormValidCheck() As Boolean
        ' Locks the form before checking; on failure btnOk_Click re-enables it, and on success its
        ' Finally block does, so this must only be called from there.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If txtUserName.Text.Length = 0 Then FUNC_MSGBOX.ShowMsg("이름을 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        If txtUserMobile.Text.Length = 0 Then FUNC_MSGBOX.ShowMsg("휴대폰을 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False

        ' Password rules apply to a new user, or to an edit where a new password was typed; e.g.
        ' editing user 12 with a blank password skips this block.
        If intUserKey = 0 Or txtUserPwd.Text.Length > 0 Then
            ' txtUserId stays enabled until btnDupliCheck_Click accepts the ID or the loaded
            ' record locks it, so Enabled here means unchecked.
            If txtUserId.Enabled = True Then FUNC_MSGBOX.ShowMsg("아이디 중복 여부를 확인하여 주세요.", MsgBoxStyle.Exclamation) : Return False
            If txtUserPwd.Text.Length = 0 Then FUNC_MSGBOX.ShowMsg("비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
            If txtUserPwd2.Text.Length = 0 Then FUNC_MSGBOX.ShowMsg("비밀번호를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
            ' Only the first box is length-checked; the next line's equality test covers the
            ' second.
            If txtUserPwd.Text.Length < 6 Then FUNC_MSGBOX.ShowMsg("비밀번호가 너무 짧습니다.", MsgBoxStyle.Exclamation) : Return False
            If txtUserPwd.Text <> txtUserPwd2.Text Then FUNC_MSGBOX.ShowMsg("두개의 비밀번호가 일치하지 않습니다.", MsgBoxStyle.Exclamation) : Return False
        End If

        If txtHeadCompanyName.Text.Length = 0 Then FUNC_MSGBOX.ShowMsg("매장명을 입력하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        ' A selected key of 0 is rejected as no business type chosen.
        If cboUserDiv.fnGetSelectedKey = 0 Then FUNC_MSGBOX.ShowMsg("업종을 선택하여 주세요.", MsgBoxStyle.Exclamation) : Return False
        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intret As Integer = 0
            If intUserKey = 0 Then
                ' Insert path. The password goes to fnGetMD5 wrapped in fixed text before and
                ' after it, and the hyphens are removed from the mobile number.
                intret = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_INSERT_HEAD", New System.Data.SqlClient.SqlParameter() _
                                                {
                                              New System.Data.SqlClient.SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_HEADUSER_KEY) _
                                            , New System.Data.SqlClient.SqlParameter("@UserName", txtUserName.Text) _
                                            , New System.Data.SqlClient.SqlParameter("@UserMobile", txtUserMobile.Text.Replace("-", "")) _
                                            , New System.Data.SqlClient.SqlParameter("@UserEmailId", txtUserId.Text) _
                                            , New System.Data.SqlClient.SqlParameter("@UserPwd", RiverControl.RcUserLib.fnGetMD5("ho" & txtUserPwd.Text & "use")) _
                                            , New System.Data.SqlClient.SqlParameter("@HeadCompanyName", txtHeadCompanyName.Text) _
                                            , New System.Data.SqlClient.SqlParameter("@UserDivKey", CType(RiverControl.RcCode.fnGetComboValue(cboUserDiv), Integer)) _
                                            , New System.Data.SqlClient.SqlParameter("@AddressSido", txtAddressSido.Text) _
                                            , New System.Data.SqlClient.SqlParameter("@HeadEtcMemo", txtHeadEtcMemo.Text) _
                                            , New System.Data.SqlClient.SqlParameter("@StatusUseTF", chkStatusUseTF.Checked) _
                                            }))
            Else
                ' Update path; IIf sends an empty string for @UserPwd when no new password was
                ' entered, otherwise the same wrapped hash as an insert.
                intret = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_HEADINFO_UPDATE", New System.Data.SqlClient.SqlParameter() _
                                                {
                                              New System.Data.SqlClient.SqlParameter("@HeadUserKey", VARS.VARS_LOGIN_HEADUSER_KEY) _
                                            , New System.Data.SqlClient.SqlParameter("@UserKey", intUserKey) _
                                            , New System.Data.SqlClient.SqlParameter("@UserName", txtUserName.Text) _
                                            , New System.Data.SqlClient.SqlParameter("@UserMobile", txtUserMobile.Text.Replace("-", "")) _
                                            , New System.Data.SqlClient.SqlParameter("@UserEmailId", txtUserId.Text) _
                                            , New System.Data.SqlClient.SqlParameter("@UserPwd", IIf(txtUserPwd.Text.Length > 0, RiverControl.RcUserLib.fnGetMD5("ho" & txtUserPwd.Text & "use"), "")) _
                                            , New System.Data.SqlClient.SqlParameter("@HeadCompanyName", txtHeadCompanyName.Text) _
                                            , New System.Data.SqlClient.SqlParameter("@UserDivKey", CType(RiverControl.RcCode.fnGetComboValue(cboUserDiv), Integer)) _
                                            , New System.Data.SqlClient.SqlParameter("@AddressSido", txtAddressSido.Text) _
                                            , New System.Data.SqlClient.SqlParameter("@HeadEtcMemo", txtHeadEtcMemo.Text) _
                                            , New System.Data.SqlClient.SqlParameter("@StatusUseTF", chkStatusUseTF.Checked) _
                                            }))
            End If
            ' Any result above 0 counts as success; 0 or less shows the generic error and leaves
            ' the form open for another try.
            If intret > 0 Then
                If intUserKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "매장 등록", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("매장 등록이 완료되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "매장 수정", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("매장 수정이 완료되었습니다.", MsgBoxStyle.Information)
                End If

                ' For a modal dialog, setting DialogResult closes the form; a modeless one has to
                ' be closed explicitly on the next line.
                Me.DialogResult = DialogResult.OK
                If Me.Modal = False Then Me.Close()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after both success and failure, restoring the controls fnFormValidCheck
            ' disabled.
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnMobileAuth_Click(sender As Object, e As EventArgs) Handles btnMobileAuth.Click
        Try
            ' The Using block disposes the auth dialog even if reading its number throws.
            Using frm As New RiverControl.frmMobileAuth("비타민CRM", My.Resources.vitamin_icon)

            If frm.ShowDialog() = DialogResult.OK Then
                ' The number is copied only when authentication returns OK; cancelling leaves the
                ' field as it was.
                txtUserMobile.Text = frm.fnGetNumber()
            End If
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnDupliCheck_Click(sender As Object, e As EventArgs) Handles btnDupliCheck.Click
        ' Checks length and characters locally before any database call; an ID of 5 characters
        ' never reaches the procedure.
        If txtUserId.Text.Length < 6 Then
            FUNC_MSGBOX.ShowMsg("아이디는 6자 이상으로 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If RiverControl.RcUserLib.fnValidSpCharTF(txtUserId.Text) = False Then
            FUNC_MSGBOX.ShowMsg("아이디에 특수 문자는 사용할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' A count above 0 means the ID is taken; the field stays editable and gets focus so
            ' another can be tried.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_SELECT_DUPLICHECK", New System.Data.SqlClient.SqlParameter() _
                                   {
                                          New System.Data.SqlClient.SqlParameter("@UserId", txtUserId.Text) _
                                           })) > 0 Then
                FUNC_MSGBOX.ShowMsg("아쉽지만 누군가 사용중인 아이디입니다.", MsgBoxStyle.Exclamation)
                txtUserId.Focus()
            Else
                FUNC_MSGBOX.ShowMsg("멋진 아이디입니다. 사용해도 좋습니다.", MsgBoxStyle.Information)

                ' Locking the field records a passed check and stops the accepted ID being edited
                ' afterwards.
                txtUserId.Enabled = False
                btnDupliCheck.Enabled = False
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

End Class
