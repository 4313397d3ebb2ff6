' Handles the part of the system settings dialog that manages login users and the login and main
' logo images. The selected user's key is cached in intKey on selection change, and that key
' drives the modify, delete and reorder actions; each successful change re-runs update_loginuser
' and then update_loginuser_modify. A logo change first writes the database record through
' sbLoginLogoImageUpdate or sbMainLogoImageUpdate. Only if that returns True does it upload the
' file over FTP with FluentFTP. A failed upload clears the record again and shows the built-in
' default image. A few checkbox and combo handlers enable or disable dependent options.
Imports System.IO
Imports FluentFTP

Partial Public Class frmConfigSystem
    Inherits frm00ShowDialog

#Region " Form Event "

    ''' <summary>
    ''' Keeps intKey in step with the list selection, and 0 is the "nothing selected" value every
    ''' other handler checks. The key is read from the row object stored in the item's Tag. If that
    ''' read throws, the error is reported and intKey keeps its previous value.
    ''' </summary>
    Private Sub lvLoginUser_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles lvLoginUser.SelectedIndexChanged

        ' Clicking empty space or reloading the list raises this with no selection, so the key is
        ' reset instead of indexing SelectedItems(0).
        If lvLoginUser.SelectedItems.Count = 0 Then
            intKey = 0
            Exit Sub
        End If

        Try
            intKey = RiverControl.RcCode.fnCtype(lvLoginUser.SelectedItems(0).Tag).fnCodeRow("LoginKey")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Opens the add dialog with no key. The list is refreshed only when the dialog returns OK, so
    ''' a cancelled dialog leaves the list untouched.
    ''' </summary>
    Private Sub btnLoginUserAdd_Click(sender As Object, e As System.EventArgs) Handles btnLoginUserAdd.Click

        Try
            Dim ofrm As New frmConfigLoginUserAdd
            If ofrm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                update_loginuser()
                update_loginuser_modify()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
        End Try

    End Sub


    ''' <summary>
    ''' Delegates to sbLoginUserModify, which is shared with the list's double-click handler.
    ''' </summary>
    Private Sub btnLoginUserModify_Click(sender As System.Object, e As System.EventArgs) Handles btnLoginUserModify.Click
        sbLoginUserModify()
    End Sub


    Private Sub lvLoginUser_DoubleClick(sender As Object, e As System.EventArgs) Handles lvLoginUser.DoubleClick
        sbLoginUserModify()
    End Sub


    ''' <summary>
    ''' Opens the edit dialog for the user in intKey, then refreshes the list on OK. It first asks
    ''' the user to select someone if the key is 0.
    ''' </summary>
    Private Sub sbLoginUserModify()

        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 담당자를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' A double-click reaches this method even when the modify button is disabled, so the
        ' button's Enabled state is checked here so that double-click obeys the same permission.
        If btnLoginUserModify.Enabled = False Then Exit Sub

        Try

            Dim ofrm As New frmConfigLoginUserAdd(intKey)
            If ofrm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                update_loginuser()
                update_loginuser_modify()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
        End Try

    End Sub


    ''' <summary>
    ''' Deletes the selected user after a final Yes/No confirmation. The procedure receives both the
    ''' acting user's key and the target key.
    ''' </summary>
    Private Sub btnLoginUserRemove_Click(sender As System.Object, e As System.EventArgs) Handles btnLoginUserRemove.Click

        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 담당자를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If FUNC_MSGBOX.ShowMsg("선택한 담당자를 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim myparam(1) As SqlClient.SqlParameter
            myparam(0) = New SqlClient.SqlParameter("@UserKey", SqlDbType.Int) : myparam(0).Value = VARS_LOGIN_USER_KEY
            myparam(1) = New SqlClient.SqlParameter("@LoginKey", SqlDbType.Int) : myparam(1).Value = intKey
            ' The procedure's scalar result counts as success only when it is greater than 0. Then
            ' intKey is cleared before the refresh, because the deleted row no longer exists, and
            ' a delete entry is written to the work log. Any other result shows the generic error
            ' message and leaves the list as is.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_DELETE", myparam)) > 0 Then
                intKey = 0

                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 담당자 삭제", 0, 0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("선택한 담당자가 삭제되었습니다.", MsgBoxStyle.Information)

                update_loginuser()
                update_loginuser_modify()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Moves the selected user up one place by swapping it with the item just above it. Both keys
    ''' go to CS_USER_LOGINUSER_UPDATE_SWAP, and the list is reloaded to show the new order.
    ''' </summary>
    Private Sub btnLoginUserUp_Click(sender As System.Object, e As System.EventArgs) Handles btnLoginUserUp.Click

        If intKey = 0 Or lvLoginUser.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 담당자를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Dim intLastKey As Integer = 0

            ' At index 0 there is no item above, so nothing is sent and the list is not refreshed.
            ' For example, selecting the item at index 2 swaps it with the item at index 1.
            If lvLoginUser.SelectedItems(0).Index > 0 Then
                intLastKey = RiverControl.RcCode.fnCtype(lvLoginUser.Items(lvLoginUser.SelectedItems(0).Index - 1).Tag).fnCodeRow("LoginKey")

                Dim myparam(2) As SqlClient.SqlParameter
                myparam(0) = New SqlClient.SqlParameter("@UserKey", SqlDbType.Int) : myparam(0).Value = VARS_LOGIN_USER_KEY
                myparam(1) = New SqlClient.SqlParameter("@Key1", SqlDbType.Int) : myparam(1).Value = intKey
                myparam(2) = New SqlClient.SqlParameter("@Key2", SqlDbType.Int) : myparam(2).Value = intLastKey
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_UPDATE_SWAP", myparam)

                update_loginuser()
                update_loginuser_modify()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Mirror of the Up handler: the selected user is swapped with the item just below it through
    ''' the same swap procedure.
    ''' </summary>
    Private Sub btnLoginUserDown_Click(sender As System.Object, e As System.EventArgs) Handles btnLoginUserDown.Click


        If intKey = 0 Or lvLoginUser.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 담당자를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Dim intLastKey As Integer = 0

            ' The last item (index Count - 1) has no item below, so the swap is skipped. With 5
            ' items, selecting index 4 does nothing.
            If lvLoginUser.SelectedItems(0).Index < lvLoginUser.Items.Count - 1 Then
                intLastKey = RiverControl.RcCode.fnCtype(lvLoginUser.Items(lvLoginUser.SelectedItems(0).Index + 1).Tag).fnCodeRow("LoginKey")

                Dim myparam(2) As SqlClient.SqlParameter
                myparam(0) = New SqlClient.SqlParameter("@UserKey", SqlDbType.Int) : myparam(0).Value = VARS_LOGIN_USER_KEY
                myparam(1) = New SqlClient.SqlParameter("@Key1", SqlDbType.Int) : myparam(1).Value = intKey
                myparam(2) = New SqlClient.SqlParameter("@Key2", SqlDbType.Int) : myparam(2).Value = intLastKey
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_LOGINUSER_UPDATE_SWAP", myparam)

                update_loginuser()
                update_loginuser_modify()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Lets the user pick a login logo file and rejects anything over 800 * 1024 = 819,200 bytes.
    ''' The database record is updated with the chosen local path before the upload. The FTP upload
    ''' in sbDocUpdate runs only if that update returned True.
    ''' </summary>
    Private Sub btnLoginImage_Click(sender As System.Object, e As System.EventArgs) Handles btnLoginImage.Click

        Try

            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Dim objFi As System.IO.FileInfo
                objFi = New IO.FileInfo(OpenFileDialog1.FileName)
                If objFi.Length > (800 * 1024) Then
                    FUNC_MSGBOX.ShowMsg("첨부파일은 최대 800KB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                Dim boolCheck As Boolean = sbLoginLogoImageUpdate(OpenFileDialog1.FileName)
                If boolCheck = True Then sbDocUpdate()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
        End Try

    End Sub


    ''' <summary>
    ''' Uploads the file chosen in OpenFileDialog1 as the login logo and reports progress on
    ''' ProgressBar. The Finally block hides the bar and restores the cursor whether the upload
    ''' succeeds, fails or throws.
    ''' </summary>
    Private Sub sbDocUpdate()
        Try
            Me.Cursor = Cursors.WaitCursor

            ProgressBar.Visible = True
            ProgressBar.Invalidate()

            Using ftp As New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                ftp.Connect()

                ' Maps FluentFTP progress onto the 0 to 100 range of the ProgressBar. Max(0, ...)
                ' absorbs a negative progress value and Min(100, ...) stops values above 100 from
                ' throwing on assignment.
                Dim progressMeter As System.Action(Of FluentFTP.FtpProgress) = _
                    Sub(p)
                        If p.Progress = 100.0R Then
                            '100% 표시 후 사라진다
                            ProgressBar.Value = 100
                            ProgressBar.Invalidate()
                        Else
                            ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                            ProgressBar.Invalidate()
                        End If
                    End Sub

                ' The remote name is always the head user key plus ".jpg", placed in a folder
                ' named by the key's last digit. For key 1234 the path is FtpWorkDir &
                ' "logo/4/1234.jpg". Overwrite replaces an earlier logo, True creates missing
                ' folders, and no verification is done.
                Dim result As FtpStatus = ftp.UploadFile(OpenFileDialog1.FileName, _
                                                         VARS_FTP.FtpWorkDir & "logo/" & (VARS.VARS_LOGIN_HEADUSER_KEY Mod 10) & "/" & VARS.VARS_LOGIN_HEADUSER_KEY & ".jpg", _
                                                         FtpRemoteExists.Overwrite, True, FtpVerify.None, progressMeter)

                ' Only Success and Failed are handled, so any other returned status changes
                ' neither the settings nor the preview.
                If result = FtpStatus.Success Then
                    ' The public URL is built with the same logo/(key Mod 10)/key.jpg suffix as
                    ' the upload path, so the two must be changed together. The URL is saved to
                    ' My.Settings and the preview is loaded from it.
                    My.Settings.CONFIG_LOGIN_LOGO_IMAGE = fnFilesUrl("http://files.example/Service/RenriLia/") & "logo/" & (VARS.VARS_LOGIN_HEADUSER_KEY Mod 10) & "/" & VARS.VARS_LOGIN_HEADUSER_KEY & ".jpg"
                    My.Settings.Save()
                    pnlLoginLogoPreview.BackgroundImage = RiverControl.RcUserLib.fnGetUrlImage(My.Settings.CONFIG_LOGIN_LOGO_IMAGE)
                    picVitaminLogo.Visible = True

                    FUNC_MSGBOX.ShowMsg("로그인 로고가 등록되었습니다.", MsgBoxStyle.Information)
                ElseIf result = FtpStatus.Failed Then
                    ' On failure the saved setting and the database record are both cleared. The
                    ' preview falls back to the bundled login_logo resource and the logo picture
                    ' box is hidden.
                    My.Settings.CONFIG_LOGIN_LOGO_IMAGE = ""
                    My.Settings.Save()
                    sbLoginLogoImageUpdate("")
                    pnlLoginLogoPreview.BackgroundImage = My.Resources.login_logo
                    picVitaminLogo.Visible = False

                    FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ProgressBar.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Clears the login logo in settings and in the database and restores the default preview. The
    ''' result of sbLoginLogoImageUpdate is not checked, and no remote file is touched.
    ''' </summary>
    Private Sub btnLoginImageRemove_Click(sender As System.Object, e As System.EventArgs) Handles btnLoginImageRemove.Click

        My.Settings.CONFIG_LOGIN_LOGO_IMAGE = ""
        My.Settings.Save()

        sbLoginLogoImageUpdate("")
        pnlLoginLogoPreview.BackgroundImage = My.Resources.login_logo
        picVitaminLogo.Visible = False

        FUNC_MSGBOX.ShowMsg("로그인 로고가 삭제되었습니다.", MsgBoxStyle.Information)
    End Sub


    ''' <summary>
    ''' Writes the login logo value for the head user through CS_USER_LOGO_UPDATE. An empty string
    ''' clears it. Returns True only when the scalar result is greater than 0. A non-positive result
    ''' shows the generic error, and an exception is reported; both return False.
    ''' </summary>
    Private Function sbLoginLogoImageUpdate(ByVal strLoginLogoFile As String) As Boolean

        Dim blnRtn As Boolean = False

        Try

            Me.Cursor = Cursors.WaitCursor

            Dim myparam(1) As SqlClient.SqlParameter
            myparam(0) = New SqlClient.SqlParameter("@UserKey", SqlDbType.Int) : myparam(0).Value = VARS_LOGIN_HEADUSER_KEY
            ' This constructor takes the value rather than a SqlDbType, so the parameter type is
            ' inferred from the String.
            myparam(1) = New SqlClient.SqlParameter("@LoginLogoImage", strLoginLogoFile)
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_LOGO_UPDATE", myparam)) > 0 Then
                blnRtn = True
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

        Return blnRtn
    End Function


    ''' <summary>
    ''' Same flow as the login logo, but for the main logo: the limit is 200 * 1024 = 204,800 bytes
    ''' and OpenFileDialog3 is used.
    ''' </summary>
    Private Sub btnMainImage_Click(sender As Object, e As System.EventArgs) Handles btnMainImage.Click
        Try
            If OpenFileDialog3.ShowDialog() = Windows.Forms.DialogResult.OK Then

                Dim objFi As System.IO.FileInfo
                objFi = New IO.FileInfo(OpenFileDialog3.FileName)
                If objFi.Length > (200 * 1024) Then
                    FUNC_MSGBOX.ShowMsg("첨부파일은 최대 200KB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                Dim boolCheck As Boolean = sbMainLogoImageUpdate(OpenFileDialog3.FileName)
                If boolCheck = True Then sbDocUpdateMain()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Uploads the main logo chosen in OpenFileDialog3 with the same progress handling as
    ''' sbDocUpdate. Unlike the login logo, the success path stores no URL in My.Settings and only
    ''' refreshes the preview.
    ''' </summary>
    Private Sub sbDocUpdateMain()
        Try
            Me.Cursor = Cursors.WaitCursor

            ProgressBar.Visible = True
            ProgressBar.Invalidate()

            Using ftp As New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                ftp.Connect()

                Dim progressMeter As System.Action(Of FluentFTP.FtpProgress) = _
                    Sub(p)
                        If p.Progress = 100.0R Then
                            ProgressBar.Value = 100
                            ProgressBar.Invalidate()
                        Else
                            ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                            ProgressBar.Invalidate()
                        End If
                    End Sub

                ' For head user key 1234 the remote path is FtpWorkDir & "logo/4/1234_main.png".
                ' The preview URL on success repeats this suffix and must stay in step with it.
                Dim result As FtpStatus = ftp.UploadFile(OpenFileDialog3.FileName, _
                                                         VARS_FTP.FtpWorkDir & "logo/" & (VARS.VARS_LOGIN_HEADUSER_KEY Mod 10) & "/" & VARS.VARS_LOGIN_HEADUSER_KEY & "_main.png", _
                                                         FtpRemoteExists.Overwrite, True, FtpVerify.None, progressMeter)

                If result = FtpStatus.Success Then
                    pnlMainLogoPreview.BackgroundImage = RiverControl.RcUserLib.fnGetUrlImage(fnFilesUrl("http://files.example/Service/RenriLia/") & "logo/" & (VARS.VARS_LOGIN_HEADUSER_KEY Mod 10) & "/" & VARS.VARS_LOGIN_HEADUSER_KEY & "_main.png")
                    FUNC_MSGBOX.ShowMsg("메인 로고가 등록되었습니다.", MsgBoxStyle.Information)
                ElseIf result = FtpStatus.Failed Then
                    sbMainLogoImageUpdate("")
                    pnlMainLogoPreview.BackgroundImage = My.Resources.main_top_logo
                    FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ProgressBar.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Clears the main logo record and restores the default preview. The update result is not
    ''' checked before the success message.
    ''' </summary>
    Private Sub btnMainImageRemove_Click(sender As Object, e As System.EventArgs) Handles btnMainImageRemove.Click
        sbMainLogoImageUpdate("")
        pnlMainLogoPreview.BackgroundImage = My.Resources.main_top_logo

        FUNC_MSGBOX.ShowMsg("메인 로고가 삭제되었습니다.", MsgBoxStyle.Information)
    End Sub

    Private Function sbMainLogoImageUpdate(ByVal strMainLogoFile As String) As Boolean

        Dim blnRtn As Boolean = False

        Try

            Me.Cursor = Cursors.WaitCursor

            Dim myparam(1) As SqlClient.SqlParameter
            myparam(0) = New SqlClient.SqlParameter("@UserKey", SqlDbType.Int) : myparam(0).Value = VARS_LOGIN_HEADUSER_KEY
            myparam(1) = New SqlClient.SqlParameter("@MainLogoImage", strMainLogoFile)

            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_LOGOMAIN_UPDATE", myparam)) > 0 Then
                blnRtn = True
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

        Return blnRtn

    End Function

    Private Sub cboPayUIType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPayUIType.SelectedIndexChanged
        ' The item size combo is enabled only when the selected pay UI type key is 1; every other
        ' key disables it.
        cboPayItemSize.Enabled = cboPayUIType.fnGetSelectedKey() = 1
    End Sub


    ''' <summary>
    ''' The plan option depends on the business option. Unchecking the business option also unchecks
    ''' and locks the plan option, while checking it again only unlocks the plan option and leaves
    ''' it unchecked.
    ''' </summary>
    Private Sub chkUseBizTF_CheckedChanged() Handles chkUseBizTF.CheckedChanged
        If chkUseBizTF.Checked = False Then
            chkUsePlanTF.Checked = False
            chkUsePlanTF.Enabled = False
        Else
            chkUsePlanTF.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Opens the help page in a browser. Setting Cancel stops the default help behaviour of the
    ''' title-bar help button.
    ''' </summary>
    Private Sub Form_HelpButtonClicked(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        RiverControl.RcUserLib.fnShowWebPage("https://blog.naver.com/sampleuser/220872473757")
        e.Cancel = True
    End Sub

#End Region

End Class
