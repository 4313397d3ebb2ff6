''' <summary>
''' Edits a member app album (a title, body text and up to ten photos), starting empty when
''' intGalleryKey is 0 or loading the stored album on form load. Each list row's Tag shows its
''' state: a String path for a local file not yet uploaded, or an RcCode built from a data row for a
''' photo already stored. btnOk_Click validates the form, saves the album header through a stored
''' procedure and, if any local files remain, passes the returned key to sbDocUpdate. sbDocUpdate
''' registers, resizes and uploads each file over FTP, then converts its Tag. Removing a stored
''' photo deletes its database record and then its remote file, using a path built from
''' intGalleryYear.
''' </summary>
Public Class frmMemberGalleryAdd
    ''' <summary>
    ''' Key of the album being edited; 0 means a new album. The caller sets it before the form
    ''' loads. sbDocUpdate also sets it after a partial upload failure, so a retry saves against the
    ''' album already created.
    ''' </summary>
    Property intGalleryKey As Integer = 0
    Property intTransactionKey As Integer = 0
    ''' <summary>
    ''' Year folder in the remote photo path. It starts as the current year, takes the album's
    ''' RegDate year on load, and is reset to the current year before uploads.
    ''' </summary>
    Dim intGalleryYear As Integer = Now.Year
    ''' <summary>
    ''' Number of pending local files in one sbDocUpdate pass. intCurrentFileCount counts those
    ''' uploaded, and the two being equal ends the dialog.
    ''' </summary>
    Dim intMaxFileCount As Integer = 0
    Dim intCurrentFileCount As Integer = 0
    Private Sub frmOnlineAlbumAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only an existing album needs its details and photos fetched; a new one starts empty.
        If intGalleryKey > 0 Then update_info()
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' If several detail rows come back, the text boxes keep the values from the last one.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_ALBUM_SELECT_DETAIL",
                                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@AlbumKey", intGalleryKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtAlbumName.Text = dr("AlbumName").ToString
                    ' Removing CR and turning each LF into CRLF makes both stored LF and CRLF
                    ' breaks display in the TextBox; "a\r\nb" becomes "a\nb" and then "a\r\nb".
                    txtAlbumContents.Text = dr("AlbumContents").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)
                    ' This year must match the folder the photos were uploaded to, because
                    ' btnFileRemove_Click builds the delete path from it.
                    intGalleryYear = CDate(dr("RegDate")).Year
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_ALBUM_PHOTO_SELECT",
                                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@AlbumKey", intGalleryKey))

            ' Redraw is suspended while the list is rebuilt; the Finally block resumes it even if
            ' a query throws.
            lvAlbumPhoto.BeginUpdate()

            lvAlbumPhoto.Items.Clear()
            Dim intRow As Integer = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intRow += 1
                    Dim lvItem As ListViewItem = lvAlbumPhoto.Items.Add("", 0)
                    lvItem.UseItemStyleForSubItems = False

                    ' A non-String Tag marks the row as already stored. btnOk_Click,
                    ' btnFileRemove_Click and sbDocUpdate all test the Tag type to tell stored
                    ' rows from pending ones.
                    lvItem.Tag = New RiverControl.RcCode("", dr)
                    lvItem.Text = intRow.ToString
                    lvItem.SubItems.Add(dr("PhotoFilename").ToString)
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvAlbumPhoto.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Checks title, body and at least one photo, in that order, and focuses the first empty field.
    ''' It disables the panel and buttons first; btnOk_Click re-enables them on failure, and its
    ''' Finally re-enables them after saving.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtAlbumName.Text.Length = 0 Then
            ShowMsg("제목을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAlbumName.Focus()
            Return False
        ElseIf txtAlbumContents.Text.Length = 0 Then
            ShowMsg("내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAlbumContents.Focus()
            Return False
        ElseIf lvAlbumPhoto.Items.Count = 0 Then
            ShowMsg("앨범의 사진은 최소 1개 이상 등록하여 주세요.", MsgBoxStyle.Exclamation)
            Return False

        Else
            Return True
        End If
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

            Dim intFileKey As Integer = 0
            Dim boolDocFile As Boolean = False

            ' The scalar result is the album key that sbDocUpdate uploads against. A non-positive
            ' value means failure, and -99 is reported as a program error.
            intFileKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_ALBUM_INSERT",
                                                       New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                       New SqlClient.SqlParameter("@AlbumKey", intGalleryKey),
                                                       New SqlClient.SqlParameter("@AlbumName", txtAlbumName.Text),
                                                       New SqlClient.SqlParameter("@AlbumContents", txtAlbumContents.Text),
                                                       New SqlClient.SqlParameter("@PhotoCount", lvAlbumPhoto.Items.Count))

            If intFileKey > 0 Then
                For Each lvFile As ListViewItem In lvAlbumPhoto.Items
                    ' Any String Tag means at least one local file still needs uploading; stored
                    ' photos alone need no FTP work.
                    If lvFile.Tag.GetType = "".GetType Then
                        boolDocFile = True
                        Exit For
                    End If
                Next

                ' sbDocUpdate shows the completion message and closes the form itself once every
                ' pending file uploads, so nothing more is done here.
                If boolDocFile Then
                    sbDocUpdate(intFileKey)

                Else
                    If intGalleryKey = 0 Then
                        fnAddWorking(WORK_INSERT, "회원앱 앨범 작성", 0, 0, 0, 0, False)
                        ShowMsg("앨범 작성이 완료되었습니다.", MsgBoxStyle.Information)
                    Else
                        fnAddWorking(WORK_UPDATE, "회원앱 앨범 수정", 0, 0, 0, 0, False)
                        ShowMsg("앨범 수정이 완료되었습니다.", MsgBoxStyle.Information)
                    End If


                    Me.DialogResult = DialogResult.OK
                    ' Setting DialogResult closes a modal form; a modeless form has to be closed
                    ' explicitly.
                    If Me.Modal = False Then Me.Close()
                End If

            Else
                ' Non-positive results other than -99 end without a message.
                If intFileKey = -99 Then ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnFileOpen_Click(sender As Object, e As EventArgs) Handles btnFileOpen.Click
        ' The ten-photo limit is checked before the dialog opens and again after each added file.
        ' With 8 rows and 5 files selected, only the first 2 are added.
        If lvAlbumPhoto.Items.Count >= 10 Then
            ShowMsg("앨범당 사진은 최대 10개까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.Cursor = Cursors.WaitCursor

                For idx As Integer = 0 To OpenFileDialog1.FileNames.Count - 1
                    Dim itemL As ListViewItem = Me.lvAlbumPhoto.Items.Add("", 0)
                    itemL.UseItemStyleForSubItems = False

                    ' A String Tag holds the full local path, which later marks the row as pending
                    ' upload.
                    itemL.Tag = OpenFileDialog1.FileNames(idx)
                    ' The count is read after Add, so numbering continues from the existing rows;
                    ' it is 4 when 3 rows existed.
                    itemL.Text = lvAlbumPhoto.Items.Count.ToString
                    itemL.SubItems.Add(OpenFileDialog1.SafeFileNames(idx))

                    If lvAlbumPhoto.Items.Count >= 10 Then
                        ShowMsg("앨범당 사진은 최대 10개까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnFileRemove_Click(sender As Object, e As EventArgs) Handles btnFileRemove.Click
        If lvAlbumPhoto.SelectedItems.Count = 0 Then
            ShowMsg("삭제할 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Only stored photos need server-side deletion; a pending file is just dropped from
            ' the list. Only the first selected row is handled.
            If lvAlbumPhoto.SelectedItems(0).Tag.GetType <> "".GetType Then
                Dim intPhotoKey As Integer = RiverControl.RcCode.fnCtype(lvAlbumPhoto.SelectedItems(0).Tag).fnCode("PhotoKey")
                ' The database record is removed first, and the remote file is deleted only when
                ' this returns a positive value.
                Dim intDelete As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_ALBUM_PHOTO_DELETE",
                                                                          New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                          New SqlClient.SqlParameter("@AlbumKey", intGalleryKey),
                                                                          New SqlClient.SqlParameter("@PhotoKey", intPhotoKey))

                If intDelete > 0 Then
                    ' FTP errors are ignored, so the row is still removed even if the remote file
                    ' remains.
                    Try
                        Using conn As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                            conn.Connect()

                            ' The path must match sbDocUpdate's layout: work dir, album, a bucket
                            ' of the user key mod 10, the user key, the year, then
                            ' albumKey_photoKey.jpg. User 1234 goes under album/4/1234/.
                            Dim strFullPath As String = $"{VARS_FTP.FtpWorkDir}album/{VARS_LOGIN_USER_KEY Mod 10}/{VARS_LOGIN_USER_KEY}/{intGalleryYear}/{intGalleryKey}_{intPhotoKey}.jpg"
                            conn.DeleteFile(strFullPath)
                        End Using
                    Catch ex As Exception
                    End Try

                Else
                    ' Returning before the row is removed keeps the list matching the database
                    ' when the delete fails.
                    If intDelete = -99 Then ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            End If

            ' This runs for new files and for stored photos whose delete succeeded.
            lvAlbumPhoto.SelectedItems(0).Remove()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Uses one FTP connection for all pending files of album intFileKey. Each file is registered,
    ''' resized to fit 900x600, saved as a JPEG in the Temp folder and uploaded as
    ''' albumKey_photoKey.jpg. Its Tag is then replaced, so a later save does not upload it again.
    ''' </summary>
    Private Sub sbDocUpdate(ByVal intFileKey As Integer)
        Me.pgbUpload.Visible = True
        pgbUpload.Invalidate()

        Using conn As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
            conn.Connect()

            ' Uploads always go to the current year's folder. intGalleryYear is updated too, so a
            ' removal later in this session builds the same path.
            intGalleryYear = Now.Year
            Dim strFullPath As String = $"{VARS_FTP.FtpWorkDir}album/{VARS_LOGIN_USER_KEY Mod 10}/{VARS_LOGIN_USER_KEY}/{intGalleryYear}/"
            Dim intDelete As Integer = 0
            Dim strResizeFile As String = ""
            Dim strUploadFile As String = ""

            ' Counters are reset on each pass and count only pending rows, so a retry after a
            ' partial failure covers just the files that are left.
            intMaxFileCount = 0
            intCurrentFileCount = 0
            For Each itm As ListViewItem In lvAlbumPhoto.Items
                If itm.Tag.GetType = "".GetType Then intMaxFileCount += 1
            Next

            pgbUpload.Maximum = intMaxFileCount
            Me.Cursor = Cursors.WaitCursor

            For Each itm As ListViewItem In lvAlbumPhoto.Items
                If itm.Tag.GetType = "".GetType Then
                    ' The returned value is the new photo key and names the uploaded file. A
                    ' non-positive result skips that file; the failure is reported after the loop.
                    intDelete = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_ALBUM_PHOTO_INSERT",
                                                           New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                           New SqlClient.SqlParameter("@AlbumKey", intFileKey),
                                                           New SqlClient.SqlParameter("@PhotoFileName", itm.SubItems(chFileName.Index).Text))

                    If intDelete > 0 Then
                        ' These defaults are overwritten in every branch below.
                        Dim intResizeWidth As Integer = 900
                        Dim intResizeHeight As Integer = 600

                        Dim Original As System.Drawing.Image = System.Drawing.Image.FromFile(itm.Tag.ToString)
                        ' Images wider than 900:600 are scaled to 900 wide, others to 600 high,
                        ' keeping the aspect ratio. 1800x1200 gives 900x600; 1200x1600 gives
                        ' floor(600*1200/1600) = 450 by 600. Images within 900x600 keep their
                        ' size.
                        If Original.Width > 900 Or Original.Height > 600 Then
                            ' Comparing aspect ratios by cross-multiplying in Long avoids both
                            ' floating division and Integer overflow on width*600.
                            If CLng(Original.Width) * 600 > CLng(Original.Height) * 900 Then
                                intResizeWidth = 900
                                intResizeHeight = CInt(Math.Floor(900 * Original.Height / Original.Width))
                            Else
                                intResizeWidth = CInt(Math.Floor(600 * Original.Width / Original.Height))
                                intResizeHeight = 600
                            End If
                        Else
                            intResizeWidth = Original.Width
                            intResizeHeight = Original.Height
                        End If

                        ' The copy is drawn into a new bitmap of the target size with bicubic
                        ' interpolation. The source images are disposed before saving, which
                        ' releases the local file.
                        Dim bm As New System.Drawing.Bitmap(Original)
                        Dim newbm As New System.Drawing.Bitmap(intResizeWidth, intResizeHeight)
                        Dim grp As Drawing.Graphics = System.Drawing.Graphics.FromImage(newbm)

                        grp.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
                        grp.CompositingQuality = Drawing2D.CompositingQuality.HighQuality
                        grp.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic

                        grp.DrawImage(bm, New System.Drawing.Rectangle(0, 0, intResizeWidth, intResizeHeight),
                                                 New System.Drawing.Rectangle(0, 0, bm.Width, bm.Height),
                                                 System.Drawing.GraphicsUnit.Pixel)

                        grp.Dispose()
                        bm.Dispose()
                        Original.Dispose()

                        ' The temporary file name matches the remote name, so each photo key gets
                        ' its own temp file.
                        strResizeFile = $"{VARS_PATH}\Temp\{intFileKey}_{intDelete}.jpg"
                        newbm.Save(strResizeFile, System.Drawing.Imaging.ImageFormat.Jpeg)
                        newbm.Dispose()

                        strUploadFile = $"{intFileKey.ToString}_{intDelete}.jpg"
                        ' Overwrite replaces an existing remote file of the same name, and True
                        ' creates missing remote directories.
                        Dim ftpStatus As FluentFTP.FtpStatus = conn.UploadFile(strResizeFile, strFullPath & strUploadFile, FluentFTP.FtpRemoteExists.Overwrite, True)

                        ' A failed upload keeps its String Tag and is not counted, which triggers
                        ' the error message after the loop.
                        If ftpStatus = FluentFTP.FtpStatus.Success Then
                            Dim dtPhoto As New DataTable
                            dtPhoto.Columns.Add("PhotoKey", GetType(Integer))
                            dtPhoto.Columns.Add("PhotoFilename", GetType(String))
                            ' A one-row table with PhotoKey and PhotoFilename gives the uploaded
                            ' row the same RcCode shape as a loaded row, so removal can read its
                            ' PhotoKey.
                            itm.Tag = New RiverControl.RcCode("", dtPhoto.Rows.Add(intDelete, itm.SubItems(chFileName.Index).Text))
                            intCurrentFileCount += 1
                            pgbUpload.Value = intCurrentFileCount
                            pgbUpload.Invalidate()

                            ' The success message and close happen inside the loop, on the upload
                            ' that brings the count level with the pending total.
                            If intCurrentFileCount = intMaxFileCount Then
                                Me.Cursor = Cursors.Default

                                If intGalleryKey = 0 Then
                                    fnAddWorking(WORK_INSERT, "회원앱 앨범 작성", 0, 0, 0, 0, False)
                                    ShowMsg("앨범 작성이 완료되었습니다.", MsgBoxStyle.Information)
                                Else
                                    fnAddWorking(WORK_UPDATE, "회원앱 앨범 수정", 0, 0, 0, 0, False)
                                    ShowMsg("앨범 수정이 완료되었습니다.", MsgBoxStyle.Information)
                                End If

                                Me.DialogResult = DialogResult.OK
                                If Me.Modal = False Then Me.Close()
                            End If
                        End If
                    End If
                End If
            Next

            ' After a partial failure, intGalleryKey takes the album key, so the next OK sends
            ' that key as @AlbumKey and reports an update. Only rows still holding a String Tag
            ' are uploaded again.
            If intCurrentFileCount < intMaxFileCount Then
                intGalleryKey = intFileKey
                Me.Cursor = Cursors.Default
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        End Using
    End Sub

End Class
