' Edits one home gallery entry: on load it fills the fields from the stored row when a key was
' passed in, the file button picks or clears a local image, and OK validates the fields and saves
' the row through a stored procedure. Only when the image was changed does the save pass the
' returned key on to the FTP step. The blnNewAttachTF flag links the file button to the save. The
' intGalleryKey property tells a new entry (0) from an edit, both for loading and for the log and
' message texts, and success is reported by setting DialogResult to OK.
Imports System.IO
Imports FluentFTP

Public Class frmVitaHomeGalleryAdd
    Public Property intGalleryKey As Integer = 0
    ''' <summary>
    ''' Set by the file button whenever an image is picked or cleared; it stays False for a loaded
    ''' entry, so saving without touching the image leaves the remote file alone.
    ''' </summary>
    Private blnNewAttachTF As Boolean = False

    Private Sub frmProductModifyOutReserve_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Key 0 means a new entry, so the fields stay blank.
        If intGalleryKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' dt is declared outside this form; each returned row overwrites the same controls, so
            ' with several rows the last one wins. A loaded file name gets no Tag and leaves
            ' blnNewAttachTF False, so it is not uploaded again unless replaced.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_CFG_HOME_GALLERY_SELECT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@GalleryKey", intGalleryKey))
            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    txtGalleryTitle.Text = row("GalleryTitle").ToString
                    txtGalleryContents.Text = row("GalleryContents").ToString
                    txtGalleryFileName.Text = row("GalleryFileName").ToString

                    ' A DBNull value here throws and ends in the Catch report.
                    chkDisplayTF.Checked = CBool(row("DisplayTF"))

                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' Controls are locked before the checks; the caller unlocks them when a check fails, and
        ' the Finally in btnOk_Click unlocks them after a save attempt.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtGalleryTitle.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("제목을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtGalleryTitle.Focus()
            Return False
        ElseIf txtGalleryFileName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("사진을 등록하여 주세요.", MsgBoxStyle.Exclamation)
            btnGalleryFile.Focus()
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

            ' The same procedure serves insert and update, with key 0 for a new entry; its scalar
            ' result is taken as the saved row's key, and 0 or less is treated as failure.
            Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_CFG_HOME_GALLERY_INSERT", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@GalleryKey", intGalleryKey),
                                                          New SqlClient.SqlParameter("@GalleryTitle", txtGalleryTitle.Text),
                                                          New SqlClient.SqlParameter("@GalleryContents", txtGalleryContents.Text),
                                                          New SqlClient.SqlParameter("@GalleryFileName", txtGalleryFileName.Text),
                                                          New SqlClient.SqlParameter("@DisplayTF", chkDisplayTF.Checked)))

            If intResult > 0 Then
                ' A changed image goes to the FTP step, which shows its own message and sets
                ' DialogResult; otherwise the log entry, message and OK result are handled here.
                If blnNewAttachTF Then
                    sbDocUpdate(intResult)
                    ' The row is saved even when the upload does not finish, so the next save updates it.
                    If DialogResult <> DialogResult.OK Then intGalleryKey = intResult
                Else
                    If intGalleryKey = 0 Then
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 갤러리 사진 등록", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("새로운 사진이 등록되었습니다.", MsgBoxStyle.Information)
                    Else
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 갤러리 사진 변경", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("사진 정보가 변경되었습니다.", MsgBoxStyle.Information)
                    End If
                    DialogResult = DialogResult.OK
                End If
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally

            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' The parameter holds the key just saved and shadows the property, so Me.intGalleryKey below
    ''' still tells a new entry (0) from an edited one.
    ''' </summary>
    Private Sub sbDocUpdate(intGalleryKey As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor

            ProgressBar.Visible = True
            ProgressBar.Invalidate()

            Using manager As FtpClient = New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                ' The reported percentage is clamped to 0..100, so an out-of-range value such as
                ' -1 sets the bar to 0 instead of throwing.
                Dim progress As Action(Of FtpProgress) =
                        Sub(p)
                            If p.Progress = 100 Then
                                ProgressBar.Value = 100
                                ProgressBar.Invalidate()
                            Else
                                ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                ProgressBar.Invalidate()
                            End If
                        End Sub

                manager.Connect()

                Dim result As FtpStatus
                If txtGalleryFileName.Text.Length > 0 Then
                    ' The Tag holds the full local path, the text only the file name. Example:
                    ' user key 1234 and gallery key 56 give gallery/4/gallery_1234_56.jpg under
                    ' the work directory, the folder being the user key Mod 10. An existing file
                    ' is overwritten and missing remote folders are created.
                    result = manager.UploadFile(CStr(txtGalleryFileName.Tag), String.Format("{0}gallery/{1}/gallery_{2}_{3}.jpg", VARS_FTP.FtpWorkDir, VARS.VARS_LOGIN_USER_KEY Mod 10, VARS.VARS_LOGIN_USER_KEY, intGalleryKey), FtpRemoteExists.Overwrite, True, FtpVerify.None, progress)

                    If result = FtpStatus.Success Then
                        If Me.intGalleryKey = 0 Then
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 갤러리 사진 등록", 0, 0, 0, 0, False)
                            FUNC_MSGBOX.ShowMsg("새로운 사진이 등록되었습니다.", MsgBoxStyle.Information)
                        Else
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 갤러리 사진 변경", 0, 0, 0, 0, False)
                            FUNC_MSGBOX.ShowMsg("사진 정보가 변경되었습니다.", MsgBoxStyle.Information)
                        End If
                        DialogResult = DialogResult.OK
                    ElseIf result = FtpStatus.Failed Then
                        FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Else
                    ' An empty name means the image was cleared, so the remote file for this key
                    ' is deleted; any delete error is ignored so the form still returns OK.
                    Try
                        '첨부 파일을 삭제할 경우
                        manager.DeleteFile(String.Format("{0}gallery/{1}/gallery_{2}_{3}.jpg", VARS_FTP.FtpWorkDir, VARS.VARS_LOGIN_USER_KEY Mod 10, VARS.VARS_LOGIN_USER_KEY, intGalleryKey))
                    Catch ex As Exception

                    End Try

                    DialogResult = DialogResult.OK

                    ' Setting DialogResult closes a modal form by itself; a modeless one has to be
                    ' closed explicitly.
                    If Modal = False Then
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

    Private Sub btnGalleryFile_Click(sender As Object, e As EventArgs) Handles btnGalleryFile.Click
        Try
            ' The button toggles: with no file it picks one, otherwise it clears the current one.
            If txtGalleryFileName.Text.Length = 0 Then
                If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                    Dim FileSize As FileInfo = New FileInfo(OpenFileDialog1.FileName)
                    ' 800 * 1024 = 819200 bytes; a larger file is refused and the fields stay
                    ' unchanged.
                    If FileSize.Length > 800 * 1024 Then
                        FUNC_MSGBOX.ShowMsg("첨부파일은 최대 800KB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                    blnNewAttachTF = True
                    txtGalleryFileName.Text = OpenFileDialog1.SafeFileName
                    txtGalleryFileName.Tag = OpenFileDialog1.FileName
                    btnGalleryFile.Text = "이미지삭제"
                End If
            Else
                blnNewAttachTF = True
                txtGalleryFileName.Text = ""
                txtGalleryFileName.Tag = ""
                btnGalleryFile.Text = "불러오기"
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
