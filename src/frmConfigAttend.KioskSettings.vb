' Holds the attendance settings handlers for the kiosk: logo upload over FTP, background and
' voice-file pickers with preview playback, and management of the visit-purpose list. The logo is
' chosen in btnAppLogo_Click, which keeps the display name in txtAppLogo.Text and the full local
' path in txtAppLogo.Tag; sbDocUpdate later reads both to upload or delete the remote image. Each
' voice category pairs a combo box, a browse button, a text box and a play button, and its
' SelectedIndexChanged handler keeps those controls consistent before the play handler builds a
' path for sbPlayMessage. Visit-purpose edits all depend on the intKey field set from the list
' selection, and each successful edit reloads the list through update_visit.
Imports RiverControl
Imports System.IO
Imports WMPLib
Imports System.Data.SqlClient

Partial Public Class frmConfigAttend
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Uploads or deletes the logo image on the FTP server while showing progress, then sets
    ''' DialogResult. The remote path is built from the login user key: for key 1234 it is
    ''' FtpWorkDir &amp; "logo/4/attend_1234.png", because Key Mod 10 picks one of ten subfolders.
    ''' The Finally block hides the progress bar and restores the cursor on every exit path,
    ''' including an exception.
    ''' </summary>
    Private Sub sbDocUpdate()
        Try
            Me.Cursor = Cursors.WaitCursor
            ProgressBar.Visible = True
            ProgressBar.Invalidate()
            Using rcFTP As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                ' Progress callback passed to UploadFile. Values other than 100 are rounded by
                ' CInt and clamped to 0..100 before being assigned, because ProgressBar.Value
                ' throws outside its Minimum/Maximum. For example, 37.6 becomes 38 and a negative
                ' value becomes 0.
                Dim myMethod As New Action(Of FluentFTP.FtpProgress)(Sub(p)
                                                                         If p.Progress = 100 Then
                                                                             ProgressBar.Value = 100
                                                                             ProgressBar.Invalidate()
                                                                         Else
                                                                             ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                                             ProgressBar.Invalidate()
                                                                         End If
                                                                     End Sub)
                ' Connects before either branch, so a failed login or unreachable host raises into
                ' the outer Catch and nothing is uploaded or deleted.
                rcFTP.Connect()
                Dim intResult As FluentFTP.FtpStatus
                ' A non-empty display name means a logo is selected. The upload source is the full
                ' path kept in Tag, not the displayed file name.
                If txtAppLogo.Text.Length > 0 Then
                    ' Overwrite replaces any existing logo at the same path. The True argument
                    ' lets FluentFTP create missing remote directories, such as the per-digit
                    ' subfolder. No post-upload verification is requested.
                    intResult = rcFTP.UploadFile(CStr(txtAppLogo.Tag), VARS_FTP.FtpWorkDir & "logo/" & CStr(VARS.VARS_LOGIN_USER_KEY Mod 10) & "/attend_" & CStr(VARS.VARS_LOGIN_USER_KEY) & ".png", FluentFTP.FtpRemoteExists.Overwrite, True, FluentFTP.FtpVerify.None, myMethod)
                    ' Only Success and Failed are handled. Any other returned status leaves
                    ' DialogResult unchanged and shows no message.
                    Select Case intResult
                        Case FluentFTP.FtpStatus.Success
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "[설정] 출입 설정 변경")
                            FUNC_MSGBOX.ShowMsg("설정 정보가 변경되었습니다.", MsgBoxStyle.Information)
                            Me.DialogResult = System.Windows.Forms.DialogResult.OK
                        Case FluentFTP.FtpStatus.Failed
                            FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End Select
                Else
                    ' With no logo selected, the remote file is removed. The exception is
                    ' swallowed so that a file that was never uploaded does not stop the dialog
                    ' from completing.
                    Try
                        rcFTP.DeleteFile(VARS_FTP.FtpWorkDir & "logo/" & CStr(VARS.VARS_LOGIN_USER_KEY Mod 10) & "/attend_" & CStr(VARS.VARS_LOGIN_USER_KEY) & ".png")
                    Catch ex As Exception

                    End Try
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    ' A modeless form is not closed by setting DialogResult, so it is closed
                    ' explicitly here.
                    If Me.Modal = False Then
                        Me.Close()
                    End If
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
    ''' Toggles between choosing a logo and clearing it, based on whether a file name is already
    ''' shown. The button caption is switched to match the next action.
    ''' </summary>
    Private Sub btnAppLogo_Click(sender As Object, e As EventArgs) Handles btnAppLogo.Click
        Try
            If txtAppLogo.Text.Length = 0 Then
                If OpenFileDialog3.ShowDialog = DialogResult.OK Then
                    Dim objFileInfo As New FileInfo(OpenFileDialog3.FileName)
                    ' The limit is 800 * 1024 = 819,200 bytes. A larger file is rejected before
                    ' any field changes, so the previous state is kept.
                    If objFileInfo.Length > (800 * 1024) Then
                        FUNC_MSGBOX.ShowMsg("첨부파일은 최대 800KB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Return
                    End If
                    ' This flag is set both when a logo is selected and when it is removed.
                    blnNewAttachTF = True
                    txtAppLogo.Text = OpenFileDialog3.SafeFileName
                    ' Tag keeps the full local path for the later upload, while Text shows only
                    ' the file name.
                    txtAppLogo.Tag = OpenFileDialog3.FileName
                    btnAppLogo.Text = "이미지삭제"
                End If
            Else
                ' Clearing Text to empty is what later makes sbDocUpdate take the delete branch
                ' instead of uploading.
                blnNewAttachTF = True
                txtAppLogo.Text = ""
                txtAppLogo.Tag = ""
                btnAppLogo.Text = "불러오기"
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a fixed store page through the shared web-page helper.
    ''' </summary>
    Private Sub btnVitaminAppAttendView_Click(sender As Object, e As EventArgs) Handles btnVitaminAppAttendView.Click
        RcUserLib.fnShowWebPage("https://play.google.com/store/apps/details?id=kr.zensatec.renrilia.attend2")
    End Sub

    ''' <summary>
    ''' Stores the chosen background file path. Cancelling the dialog leaves the previous value in
    ''' place.
    ''' </summary>
    Private Sub btnOpenBackFile_Click(sender As Object, e As EventArgs) Handles btnOpenBackFile.Click
        Try
            If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                txtKioskBackUserFile.Text = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only background type key 0 allows a user file. Any other type disables browsing and clears
    ''' the stored path, so no stale file stays attached to a non-file type.
    ''' </summary>
    Private Sub cboKioskBackType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboKioskBackType.SelectedIndexChanged
        If cboKioskBackType.fnGetSelectedKey = 0 Then
            btnOpenBackFile.Enabled = True
        Else
            btnOpenBackFile.Enabled = False
            txtKioskBackUserFile.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Each voice browse handler shares OpenFileDialog2 and writes the selected path into its own
    ''' text box. A cancelled dialog keeps the old path.
    ''' </summary>
    Private Sub btnVoiceIn_Click(sender As Object, e As EventArgs) Handles btnVoiceIn.Click
        Try
            If OpenFileDialog2.ShowDialog = DialogResult.OK Then
                txtVoiceIn.Text = OpenFileDialog2.FileName
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnVoiceOut_Click(sender As Object, e As EventArgs) Handles btnVoiceOut.Click
        Try
            If OpenFileDialog2.ShowDialog = DialogResult.OK Then
                txtVoiceOut.Text = OpenFileDialog2.FileName
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnVoiceNoInput_Click(sender As Object, e As EventArgs) Handles btnVoiceNoInput.Click
        Try
            If OpenFileDialog2.ShowDialog = DialogResult.OK Then
                txtVoiceNoInput.Text = OpenFileDialog2.FileName
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnVoiceNoResult_Click(sender As Object, e As EventArgs) Handles btnVoiceNoResult.Click
        Try
            If OpenFileDialog2.ShowDialog = DialogResult.OK Then
                txtVoiceNoResult.Text = OpenFileDialog2.FileName
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnVoiceOver_Click(sender As Object, e As EventArgs) Handles btnVoiceOver.Click
        Try
            If OpenFileDialog2.ShowDialog = DialogResult.OK Then
                txtVoiceOver.Text = OpenFileDialog2.FileName
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnVoiceDelay_Click(sender As Object, e As EventArgs) Handles btnVoiceDelay.Click
        Try
            If OpenFileDialog2.ShowDialog = DialogResult.OK Then
                txtVoiceDelay.Text = OpenFileDialog2.FileName
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnVoiceReIn_Click(sender As Object, e As EventArgs) Handles btnVoiceReIn.Click
        Try
            If OpenFileDialog2.ShowDialog = DialogResult.OK Then
                txtVoiceReIn.Text = OpenFileDialog2.FileName
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Key -1 plays the user-chosen file from the text box. Any other key plays a bundled file
    ''' under StartupPath\mp3 named by prefix plus the key padded to two digits, so key 3 gives
    ''' "\mp3\in03.mp3".
    ''' </summary>
    Private Sub btnPlayIn_Click(sender As Object, e As EventArgs) Handles btnPlayIn.Click
        If cboVoiceIn.fnGetSelectedKey = -1 Then
            sbPlayMessage(txtVoiceIn.Text)
        Else
            sbPlayMessage(Application.StartupPath & "\mp3\in" & cboVoiceIn.fnGetSelectedKey.ToString.PadLeft(2, "0"c) & ".mp3")
        End If
    End Sub

    ''' <summary>
    ''' Same selection rule as the entry sound: key 7 resolves to StartupPath &amp;
    ''' "\mp3\out07.mp3".
    ''' </summary>
    Private Sub btnPlayOut_Click(sender As Object, e As EventArgs) Handles btnPlayOut.Click
        If cboVoiceOut.fnGetSelectedKey = -1 Then
            sbPlayMessage(txtVoiceOut.Text)
        Else
            sbPlayMessage(Application.StartupPath & "\mp3\out" & cboVoiceOut.fnGetSelectedKey.ToString.PadLeft(2, "0"c) & ".mp3")
        End If
    End Sub

    ''' <summary>
    ''' Bundled files for this category use the "noinput" prefix, for example "noinput01.mp3" for
    ''' key 1.
    ''' </summary>
    Private Sub btnPlayNoInput_Click(sender As Object, e As EventArgs) Handles btnPlayNoInput.Click
        If cboVoiceNoInput.fnGetSelectedKey = -1 Then
            sbPlayMessage(txtVoiceNoInput.Text)
        Else
            sbPlayMessage(Application.StartupPath & "\mp3\noinput" & cboVoiceNoInput.fnGetSelectedKey.ToString.PadLeft(2, "0"c) & ".mp3")
        End If
    End Sub

    ''' <summary>
    ''' Bundled files for this category use the "noresult" prefix with the same two-digit padding.
    ''' </summary>
    Private Sub btnPlayNoResult_Click(sender As Object, e As EventArgs) Handles btnPlayNoResult.Click
        If cboVoiceNoResult.fnGetSelectedKey = -1 Then
            sbPlayMessage(txtVoiceNoResult.Text)
        Else
            sbPlayMessage(Application.StartupPath & "\mp3\noresult" & cboVoiceNoResult.fnGetSelectedKey.ToString.PadLeft(2, "0"c) & ".mp3")
        End If
    End Sub

    ''' <summary>
    ''' For bundled files this category builds its path with the "in" prefix, so it plays from the
    ''' same set of files as the entry sound.
    ''' </summary>
    Private Sub btnPlayReIn_Click(sender As Object, e As EventArgs) Handles btnPlayReIn.Click
        If cboVoiceReIn.fnGetSelectedKey = -1 Then
            sbPlayMessage(txtVoiceReIn.Text)
        Else
            sbPlayMessage(Application.StartupPath & "\mp3\in" & cboVoiceReIn.fnGetSelectedKey.ToString.PadLeft(2, "0"c) & ".mp3")
        End If
    End Sub

    ''' <summary>
    ''' Bundled files for this category use the "over" prefix with the same two-digit padding.
    ''' </summary>
    Private Sub btnPlayOver_Click(sender As Object, e As EventArgs) Handles btnPlayOver.Click
        If cboVoiceOver.fnGetSelectedKey = -1 Then
            sbPlayMessage(txtVoiceOver.Text)
        Else
            sbPlayMessage(Application.StartupPath & "\mp3\over" & cboVoiceOver.fnGetSelectedKey.ToString.PadLeft(2, "0"c) & ".mp3")
        End If
    End Sub

    ''' <summary>
    ''' Bundled files for this category use the "delay" prefix with the same two-digit padding.
    ''' </summary>
    Private Sub btnPlayDelay_Click(sender As Object, e As EventArgs) Handles btnPlayDelay.Click
        If cboVoiceDelay.fnGetSelectedKey = -1 Then
            sbPlayMessage(txtVoiceDelay.Text)
        Else
            sbPlayMessage(Application.StartupPath & "\mp3\delay" & cboVoiceDelay.fnGetSelectedKey.ToString.PadLeft(2, "0"c) & ".mp3")
        End If
    End Sub


    ''' <summary>
    ''' Plays a sound file for preview. An empty path or a missing file only shows a warning, and
    ''' the missing-file message includes the path on a new line. Each call creates a new Windows
    ''' Media Player object at full volume, and play() returns without waiting for playback to
    ''' finish.
    ''' </summary>
    Private Sub sbPlayMessage(strFile As String)
        Try
            ' An empty path comes from choosing the custom option without browsing for a file, and
            ' it is rejected before the file-existence check.
            If strFile.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("음원 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                Return
            End If
            If File.Exists(strFile) = True Then
                Dim objPlayer As WindowsMediaPlayer = New WindowsMediaPlayerClass
                If Not objPlayer Is Nothing Then
                    objPlayer.URL = strFile
                    objPlayer.settings.volume = 100
                    objPlayer.controls.play()
                End If
            Else
                FUNC_MSGBOX.ShowMsg("선택한 경로의 파일을 찾을 수 없습니다." & Chr(13) & Chr(10) & "(" & strFile & ")", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Every voice combo handler applies two rules. Key -1 enables browsing for a custom file,
    ''' while any other key disables browsing and clears the custom path. Key 0 disables the play
    ''' button; all other keys, including -1, allow preview.
    ''' </summary>
    Private Sub cboVoiceIn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVoiceIn.SelectedIndexChanged
        If cboVoiceIn.fnGetSelectedKey = -1 Then
            btnVoiceIn.Enabled = True
        Else
            btnVoiceIn.Enabled = False
            txtVoiceIn.Text = ""
        End If
        If cboVoiceIn.fnGetSelectedKey = 0 Then
            btnPlayIn.Enabled = False
        Else
            btnPlayIn.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same two rules as the entry combo, applied to the exit-sound controls.
    ''' </summary>
    Private Sub cboVoiceOut_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVoiceOut.SelectedIndexChanged
        If cboVoiceOut.fnGetSelectedKey = -1 Then
            btnVoiceOut.Enabled = True
        Else
            btnVoiceOut.Enabled = False
            txtVoiceOut.Text = ""
        End If
        If cboVoiceOut.fnGetSelectedKey = 0 Then
            btnPlayOut.Enabled = False
        Else
            btnPlayOut.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same two rules, applied to the no-input sound controls.
    ''' </summary>
    Private Sub cboVoiceNoInput_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVoiceNoInput.SelectedIndexChanged
        If cboVoiceNoInput.fnGetSelectedKey = -1 Then
            btnVoiceNoInput.Enabled = True
        Else
            btnVoiceNoInput.Enabled = False
            txtVoiceNoInput.Text = ""
        End If
        If cboVoiceNoInput.fnGetSelectedKey = 0 Then
            btnPlayNoInput.Enabled = False
        Else
            btnPlayNoInput.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same two rules, applied to the no-result sound controls.
    ''' </summary>
    Private Sub cboVoiceNoResult_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVoiceNoResult.SelectedIndexChanged
        If cboVoiceNoResult.fnGetSelectedKey = -1 Then
            btnVoiceNoResult.Enabled = True
        Else
            btnVoiceNoResult.Enabled = False
            txtVoiceNoResult.Text = ""
        End If
        If cboVoiceNoResult.fnGetSelectedKey = 0 Then
            btnPlayNoResult.Enabled = False
        Else
            btnPlayNoResult.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same two rules, applied to the re-entry sound controls.
    ''' </summary>
    Private Sub cboVoiceReIn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVoiceReIn.SelectedIndexChanged
        If cboVoiceReIn.fnGetSelectedKey = -1 Then
            btnVoiceReIn.Enabled = True
        Else
            btnVoiceReIn.Enabled = False
            txtVoiceReIn.Text = ""
        End If
        If cboVoiceReIn.fnGetSelectedKey = 0 Then
            btnPlayReIn.Enabled = False
        Else
            btnPlayReIn.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same two rules, applied to the over-limit sound controls.
    ''' </summary>
    Private Sub cboVoiceOver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVoiceOver.SelectedIndexChanged
        If cboVoiceOver.fnGetSelectedKey = -1 Then
            btnVoiceOver.Enabled = True
        Else
            btnVoiceOver.Enabled = False
            txtVoiceOver.Text = ""
        End If
        If cboVoiceOver.fnGetSelectedKey = 0 Then
            btnPlayOver.Enabled = False
        Else
            btnPlayOver.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Same two rules, applied to the delay sound controls.
    ''' </summary>
    Private Sub cboVoiceDelay_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVoiceDelay.SelectedIndexChanged
        If cboVoiceDelay.fnGetSelectedKey = -1 Then
            btnVoiceDelay.Enabled = True
        Else
            btnVoiceDelay.Enabled = False
            txtVoiceDelay.Text = ""
        End If
        If cboVoiceDelay.fnGetSelectedKey = 0 Then
            btnPlayDelay.Enabled = False
        Else
            btnPlayDelay.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the Windows Device Manager snap-in so ports can be checked there. A launch failure is
    ''' reported rather than thrown.
    ''' </summary>
    Private Sub btnPortConfirm_Click(sender As Object, e As EventArgs) Handles btnPortConfirm.Click
        Try
            Process.Start("devmgmt.msc")
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sets intKey from the selected row's VisitKey. The modify, remove and move handlers treat 0
    ''' as "nothing selected".
    ''' </summary>
    Private Sub lvVisitPurpose_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvVisitPurpose.SelectedIndexChanged
        intKey = CInt(lvVisitPurpose.fnSelectKey("VisitKey"))
    End Sub

    ''' <summary>
    ''' Blocks adding once the list holds 100 rows, and checks this before the add form opens. The
    ''' list is reloaded only when that form returns OK.
    ''' </summary>
    Private Sub btnVisitAdd_Click(sender As Object, e As EventArgs) Handles btnVisitAdd.Click
        If lvVisitPurpose.Items.Count = 100 Then
            FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            Dim objForm As New frmConfigVisitPurposeAdd
            If objForm.ShowDialog = DialogResult.OK Then
                update_visit()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnVisitModify_Click(sender As Object, e As EventArgs) Handles btnVisitModify.Click
        sbRegReasonModify()
    End Sub

    Private Sub lvVisitPurpose_DoubleClick(sender As Object, e As EventArgs) Handles lvVisitPurpose.DoubleClick
        sbRegReasonModify()
    End Sub

    ''' <summary>
    ''' Shared by the Modify button and the list double-click. It opens the add form with intKey for
    ''' editing and reloads the list only on OK.
    ''' </summary>
    Private Sub sbRegReasonModify()
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            Dim objForm As New frmConfigVisitPurposeAdd(intKey)
            If objForm.ShowDialog = DialogResult.OK Then
                update_visit()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected visit purpose after a Yes/No confirmation, using a stored procedure
    ''' scoped by the login user key.
    ''' </summary>
    Private Sub btnVisitRemove_Click(sender As Object, e As EventArgs) Handles btnVisitRemove.Click
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        If FUNC_MSGBOX.ShowMsg("선택한 구분을 삭제하시겠습니까?" & Chr(13) & Chr(10) & "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then Return
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim sp1 As New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            Dim sp2 As New SqlParameter("@VisitKey", intKey)
            ' A scalar result greater than 0 counts as success. Zero, or any other value, shows
            ' the generic error message and leaves the list unchanged.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_VISITPURPOSE_DELETE", sp1, sp2)) > 0 Then
                ' Resets the selection key before reloading, so a later modify or remove needs a
                ' fresh selection instead of pointing at the deleted row.
                intKey = 0
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 방문 목적 삭제")
                FUNC_MSGBOX.ShowMsg("선택한 방문 목적이 삭제되었습니다.", MsgBoxStyle.Information)
                update_visit()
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
    ''' Moves the selected purpose up by swapping its key with the row above. The neighbor's key
    ''' comes from that row's Tag through RcCode.fnCtype.
    ''' </summary>
    Private Sub btnVisitUp_Click(sender As Object, e As EventArgs) Handles btnVisitUp.Click
        If intKey = 0 Or lvVisitPurpose.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            Dim intKey2 As Integer = 0
            ' The first row has no row above it, so at index 0 nothing happens. At index 2, for
            ' example, the swap is with the row at index 1.
            If lvVisitPurpose.SelectedItems(0).Index > 0 Then
                intKey2 = CInt(RcCode.fnCtype(lvVisitPurpose.Items(lvVisitPurpose.SelectedItems(0).Index - 1).Tag).fnCodeRow("VisitKey"))
                Dim sp1 As New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                Dim sp2 As New SqlParameter("@Key1", intKey)
                Dim sp3 As New SqlParameter("@Key2", intKey2)
                ' The procedure's return value is ignored. The reload that follows shows whatever
                ' order the server now holds.
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_VISITPURPOSE_UPDATE_SWAP", sp1, sp2, sp3)
                update_visit()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of the up handler that swaps with the row below.
    ''' </summary>
    Private Sub btnVisitDown_Click(sender As Object, e As EventArgs) Handles btnVisitDown.Click
        If intKey = 0 Or lvVisitPurpose.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            Dim intKey2 As Integer = 0
            ' The last row, at index Count - 1, cannot move down, so the swap is skipped for it.
            If lvVisitPurpose.SelectedItems(0).Index < (lvVisitPurpose.Items.Count - 1) Then
                intKey2 = CInt(RcCode.fnCtype(lvVisitPurpose.Items(lvVisitPurpose.SelectedItems(0).Index + 1).Tag).fnCodeRow("VisitKey"))
                Dim sp1 As New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                Dim sp2 As New SqlParameter("@Key1", intKey)
                Dim sp3 As New SqlParameter("@Key2", intKey2)
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_VISITPURPOSE_UPDATE_SWAP", sp1, sp2, sp3)
                update_visit()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The two end options are mutually exclusive. Checking this box clears and locks the per-day
    ''' option, and unchecking it only unlocks that option without restoring its previous value.
    ''' </summary>
    Private Sub chkAttendEndMemberTF_CheckedChanged() Handles chkAttendEndMemberTF.CheckedChanged
        If chkAttendEndMemberTF.Checked = True Then
            chkAttendEndDayTF.Checked = False
            chkAttendEndDayTF.Enabled = False
        Else
            chkAttendEndDayTF.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The alarm option depends on notification. Turning notification off also unchecks the alarm,
    ''' so it cannot stay on while disabled.
    ''' </summary>
    Private Sub chkAttendNotifyTF_CheckedChanged() Handles chkAttendNotifyTF.CheckedChanged
        If chkAttendNotifyTF.Checked = True Then
            chkAttendNotifyAlarmTF.Enabled = True
        Else
            chkAttendNotifyAlarmTF.Checked = False
            chkAttendNotifyAlarmTF.Enabled = False
        End If
    End Sub
End Class
