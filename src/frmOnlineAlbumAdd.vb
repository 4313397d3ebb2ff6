''' <summary>
''' Creates a new album or edits an existing one, holding its title, text and up to 20 photos in a
''' list view. When the form is opened with a key above zero, Load fills the fields and lists the
''' stored photos, tagging each row with an RcCode built from its database row. Rows added through
''' the file dialog are tagged with their local path as a String instead, and the OK, remove and
''' upload code tell new photos from saved ones by that Tag type. OK saves the album record first;
''' if any row still carries a path, sbDocUpdate then inserts, resizes and uploads those photos over
''' FTP, while removing a saved photo deletes its database row and then its remote file.
''' </summary>
Public Class frmOnlineAlbumAdd
    ''' <summary>
    ''' Zero means a new album; it is set from the constructor and replaced by the returned key
    ''' after uploads, and it is part of every photo file name on the server.
    ''' </summary>
    Private intAlbumKey As Integer = 0
    ''' <summary>
    ''' Reset to the current year before each upload run to pick the server folder; removal rebuilds
    ''' that folder from the photo's RegDate year instead.
    ''' </summary>
    Private intAlbumYear As Integer = Now.Year
    ''' <summary>
    ''' Counts rows still tagged with a path at the start of an upload run, so it becomes the
    ''' progress bar maximum and the target for the completion check.
    ''' </summary>
    Private intMaxFileCount As Integer = 0
    ''' <summary>
    ''' Counts uploads that returned Success in the current run; the finish message only appears
    ''' once it equals intMaxFileCount.
    ''' </summary>
    Private intCurrentFileCount As Integer = 0

    Public Sub New(Optional AlbumKey As Integer = 0)
        MyBase.New()
        Call InitializeComponent()

        '매개변수 받아오기
        Me.intAlbumKey = AlbumKey
    End Sub

    Private Sub frmOnlineAlbumAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only an existing album loads anything; a new one starts empty.
        If intAlbumKey > 0 Then
            Call update_info()
        End If
    End Sub

    Private Sub update_info()
        Dim SortNo As Integer = 0

        Try
            Me.Cursor = Cursors.WaitCursor

            ' dt is not local to this method and is overwritten by the photo query below, so the
            ' detail rows are gone once the list loads.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_ALBUM_SELECT_DETAIL",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AlbumKey", Me.intAlbumKey))

            If dt.Rows.Count > 0 Then
                ' If more than one row came back, the last one's values stay in the text boxes.
                For Each dr As DataRow In dt.Rows
                    Me.txtAlbumName.Text = dr.Item("AlbumName").ToString
                    ' Strips every CR, then turns each LF into CRLF, so text stored as "a" CR LF
                    ' "b" or as "a" LF "b" both show as two lines in the box.
                    Me.txtAlbumContents.Text = dr.Item("AlbumContents").ToString.Replace(Chr(13), "").Replace(Chr(10), vbCrLf)
                Next dr
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_ALBUM_PHOTO_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@AlbumKey", Me.intAlbumKey))

            ' EndUpdate sits in Finally so the list redraws even when a query throws.
            Me.lvAlbumPhoto.BeginUpdate()
            Me.lvAlbumPhoto.Items.Clear()

            SortNo = 0
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    SortNo += 1

                    With Me.lvAlbumPhoto.Items.Add("", 0)
                        .UseItemStyleForSubItems = False

                        ' An RcCode tag marks the row as already saved; removal reads PhotoKey and
                        ' RegDate from it.
                        .Tag = New RiverControl.RcCode("", dr)
                        ' The number shown is the 1-based position from the server order.
                        .Text = SortNo.ToString
                        .SubItems.Add(dr.Item("PhotoFilename").ToString)
                    End With
                Next dr
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.lvAlbumPhoto.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Disables input before checking; on False the caller re-enables it, on True it stays
        ' disabled until btnOk's Finally runs.
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        ' Checks run in order and only the first failure is reported.
        If Me.txtAlbumName.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("제목을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Me.txtAlbumName.Focus()

            Return False
        ElseIf Me.txtAlbumContents.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Me.txtAlbumContents.Focus()

            Return False
        ElseIf Me.lvAlbumPhoto.Items.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("앨범의 사진은 최소 1개 이상 등록하여 주세요.", MsgBoxStyle.Exclamation)

            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True

            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intRegKey As Integer = 0
            Dim blnUploadFile As Boolean = False

            ' A positive result is the album key, -99 is reported as a program error, and any
            ' other value ends the click without a message; PhotoCount counts every row, saved or
            ' not.
            intRegKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_ALBUM_INSERT",
                                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                   New SqlClient.SqlParameter("@AlbumKey", Me.intAlbumKey),
                                                   New SqlClient.SqlParameter("@AlbumName", Me.txtAlbumName.Text),
                                                   New SqlClient.SqlParameter("@AlbumContents", Me.txtAlbumContents.Text),
                                                   New SqlClient.SqlParameter("@PhotoCount", Me.lvAlbumPhoto.Items.Count))
            If intRegKey > 0 Then
                ' One path-tagged row is enough to send the save through the upload path.
                For Each item As ListViewItem In Me.lvAlbumPhoto.Items
                    If item.Tag.GetType = "".GetType Then
                        blnUploadFile = True
                        Exit For
                    End If
                Next item

                If blnUploadFile = True Then
                    ' The key is stored only after sbDocUpdate returns, because that method picks
                    ' its "created" or "updated" message from whether intAlbumKey is still zero.
                    sbDocUpdate(intRegKey)
                    Me.intAlbumKey = intRegKey
                Else
                    ' With no new files the save finishes here; otherwise sbDocUpdate logs and
                    ' reports once every upload succeeds.
                    If Me.intAlbumKey = 0 Then
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원앱 앨범 작성", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("앨범 작성이 완료되었습니다.", MsgBoxStyle.Information)
                    Else
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "회원앱 앨범 수정", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("앨범 수정이 완료되었습니다.", MsgBoxStyle.Information)
                    End If

                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    ' A modal dialog closes by having DialogResult set; a modeless one has to be
                    ' closed.
                    If Me.Modal = False Then Me.Close()
                End If
            ElseIf intRegKey = -99 Then
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnFileOpen_Click(sender As Object, e As EventArgs) Handles btnFileOpen.Click
        ' This first check only stops the dialog from opening; the loop checks again because a
        ' multiple selection can pass the limit.
        If Me.lvAlbumPhoto.Items.Count >= 20 Then
            FUNC_MSGBOX.ShowMsg("앨범당 사진은 최대 20개까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            If Me.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Me.Cursor = Cursors.WaitCursor

                ' With 18 rows and 5 files picked, rows 19 and 20 are added, the message shows,
                ' and the other three files are skipped.
                For index As Integer = 0 To Me.OpenFileDialog1.FileNames.Count - 1
                    With Me.lvAlbumPhoto.Items.Add("", 0)
                        .UseItemStyleForSubItems = False

                        ' The full path is kept in the Tag; the list only shows the short name.
                        .Tag = Me.OpenFileDialog1.FileNames(index)
                        ' The count taken after adding gives the new row's number, so with 3 rows
                        ' the new one reads "4".
                        .Text = Me.lvAlbumPhoto.Items.Count.ToString
                        .SubItems.Add(Me.OpenFileDialog1.SafeFileNames(index))
                    End With

                    If Me.lvAlbumPhoto.Items.Count >= 20 Then
                        FUNC_MSGBOX.ShowMsg("앨범당 사진은 최대 20개까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit For
                    End If
                Next index
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnFileRemove_Click(sender As Object, e As EventArgs) Handles btnFileRemove.Click
        If Me.lvAlbumPhoto.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Try
            ' Only the first selected row is handled; a path-tagged row is just taken off the list
            ' without touching the server.
            If Me.lvAlbumPhoto.SelectedItems(0).Tag.GetType <> "".GetType Then
                Dim intPhotoKey As Integer = CInt(RiverControl.RcCode.fnCtype(Me.lvAlbumPhoto.SelectedItems(0).Tag).fnCode("PhotoKey"))
                ' The database row is deleted first, and the remote file only when this returns a
                ' positive value.
                Dim intRegKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_ALBUM_PHOTO_DELETE",
                                                                      New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                      New SqlClient.SqlParameter("@AlbumKey", Me.intAlbumKey),
                                                                      New SqlClient.SqlParameter("@PhotoKey", intPhotoKey))
                If intRegKey > 0 Then
                    Try
                        Dim strTargetDir As String = ""
                        Dim strFileName As String = ""

                        ' The folder mirrors the upload path, e.g. user key 1234 gives
                        ' "album/4/1234/" plus the RegDate year; Mod binds tighter than &, so the
                        ' last digit is used.
                        strTargetDir = VARS_FTP.FtpWorkDir & "album/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS.VARS_LOGIN_USER_KEY & "/" & CDate(RiverControl.RcCode.fnCtype(Me.lvAlbumPhoto.SelectedItems(0).Tag).fnCode("RegDate")).Year & "/"
                        strFileName = Me.intAlbumKey & "_" & intPhotoKey & ".jpg"

                        ' Any FTP error is dropped by the empty Catch, so the row is still removed
                        ' once the database delete succeeded.
                        Using client As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                            client.Connect()
                            client.DeleteFile(strTargetDir & strFileName)
                        End Using
                    Catch ex As Exception

                    End Try
                ElseIf intRegKey = -99 Then
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
                ' When the delete gives zero or less, the row stays in the list.
                If intRegKey <= 0 Then Return
            End If

            Me.lvAlbumPhoto.SelectedItems(0).Remove()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' intFileKey is the album key returned by the album insert; each path-tagged row gets a photo
    ''' record, a resized local JPEG and an FTP upload.
    ''' </summary>
    Private Sub sbDocUpdate(ByVal intFileKey As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor

            Me.pgbUpload.Visible = True
            Me.pgbUpload.Invalidate()
            Me.intAlbumYear = Now.Year

            Using ftpServer As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                Dim upload_result As FluentFTP.FtpStatus
                Dim strTargetDir As String
                Dim intInsertID As Integer
                Dim strFilename As String
                Dim strSaveFilename As String

                ftpServer.Connect()

                strTargetDir = VARS_FTP.FtpWorkDir & "album/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS.VARS_LOGIN_USER_KEY & "/" & Me.intAlbumYear & "/"
                intInsertID = 0
                strFilename = ""
                strSaveFilename = ""

                ' Counting runs as a separate pass before any upload so the progress bar has its
                ' maximum set first.
                Me.intMaxFileCount = 0
                Me.intCurrentFileCount = 0
                For Each item As ListViewItem In Me.lvAlbumPhoto.Items
                    If item.Tag.GetType = "".GetType Then
                        Me.intMaxFileCount += 1
                    End If
                Next item
                Me.pgbUpload.Maximum = Me.intMaxFileCount

                '파일 저장
                For Each item As ListViewItem In Me.lvAlbumPhoto.Items
                    If item.Tag.GetType = "".GetType Then
                        ' The photo key returned here names both the temporary and the remote
                        ' file; when it is not positive the row is skipped and keeps its path tag.
                        intInsertID = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_ALBUM_PHOTO_INSERT",
                                                                 New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                 New SqlClient.SqlParameter("@AlbumKey", intFileKey),
                                                                 New SqlClient.SqlParameter("@PhotoFileName", item.SubItems(chFileName.Index).Text))

                        If intInsertID > 0 Then
                            Dim intResizeWidth As Integer = 900
                            Dim intResizeHeight As Integer = 600

                            Dim OriginalImage As System.Drawing.Image = Bitmap.FromFile(item.Tag.ToString) '그림파일
                            ' Fits the image inside 900x600 while keeping its aspect ratio;
                            ' smaller images keep their size and are never enlarged.
                            If OriginalImage.Width > 900 Or OriginalImage.Height > 600 Then
                                'If 가로세로비가 900:600보다 넓으면 then
                                If OriginalImage.Width * 600 > OriginalImage.Height * 900 Then
                                    ' For 1800x900, 1800*600 is above 900*900, so width is 900 and
                                    ' height is floor(900*900/1800) = 450.
                                    intResizeWidth = 900
                                    intResizeHeight = Math.Floor((900 * OriginalImage.Height) / OriginalImage.Width)
                                Else
                                    ' For 1000x1000 the image is not wider than 3:2, so height is
                                    ' 600 and width is floor(600*1000/1000) = 600.
                                    intResizeWidth = Math.Floor((600 * OriginalImage.Width) / OriginalImage.Height)
                                    intResizeHeight = 600
                                End If
                            Else
                                intResizeWidth = OriginalImage.Width
                                intResizeHeight = OriginalImage.Height
                            End If

                            Dim re_image As New System.Drawing.Bitmap(OriginalImage)
                            Dim ResizeImage As New System.Drawing.Bitmap(intResizeWidth, intResizeHeight) '크기 조절한 그림

                            '새 Bitmap을 기반으로 Graphics를 생성한다.
                            Dim drawg As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(ResizeImage)
                            drawg.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias '그래픽에 계단이래 비슷한 것이 생기지 않도록한다.
                            drawg.CompositingQuality = Drawing2D.CompositingQuality.HighQuality '합성이 높은 쪽의 품질을 우선시한다.
                            drawg.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic 'BilinearやBicubicに比べて陰やジャギーが生じ難いNearestNeighborはやめ。

                            ' Draws the whole source rectangle into the full target, which
                            ' performs the scaling.
                            drawg.DrawImage(re_image, New Rectangle(0, 0, intResizeWidth, intResizeHeight), New Rectangle(0, 0, re_image.Width, re_image.Height), GraphicsUnit.Pixel)
                            drawg.Dispose()
                            re_image.Dispose()
                            OriginalImage.Dispose()

                            ' The local temporary name and the remote name built below share the
                            ' pattern albumKey_photoKey.jpg.
                            strFilename = VARS.VARS_PATH & "\Temp\" & intFileKey & "_" & intInsertID & ".jpg"
                            ' Written through a stream: Mono's image saver takes the path's
                            ' backslashes as part of the name, where the upload that reads it back
                            ' maps them to folders.
                            Using fs As New IO.FileStream(strFilename, IO.FileMode.Create)
                                ResizeImage.Save(fs, System.Drawing.Imaging.ImageFormat.Jpeg)
                            End Using
                            ResizeImage.Dispose()

                            strSaveFilename = intFileKey.ToString & "_" & intInsertID & ".jpg"

                            '업로드
                            upload_result = ftpServer.UploadFile(strFilename, strTargetDir & strSaveFilename,, True)
                            ' The True argument lets the upload create missing remote folders; on
                            ' success the row gets a saved tag, so a later OK does not upload it
                            ' again.
                            If upload_result = FluentFTP.FtpStatus.Success Then
                                item.Tag = fnSavedPhotoTag(intInsertID, item.SubItems(chFileName.Index).Text)
                                Me.intCurrentFileCount += 1
                                Me.pgbUpload.Value = Me.intCurrentFileCount
                                Me.pgbUpload.Invalidate()

                                ' The finish steps run only after the last counted upload, so one
                                ' failure leaves the dialog open with that row still path-tagged.
                                If Me.intCurrentFileCount = Me.intMaxFileCount Then
                                    Me.Cursor = Cursors.Default

                                    If Me.intAlbumKey = 0 Then
                                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원앱 앨범 작성", 0, 0, 0, 0, False)
                                        FUNC_MSGBOX.ShowMsg("앨범 작성이 완료되었습니다.", MsgBoxStyle.Information)
                                    Else
                                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "회원앱 앨범 수정", 0, 0, 0, 0, False)
                                        FUNC_MSGBOX.ShowMsg("앨범 수정이 완료되었습니다.", MsgBoxStyle.Information)
                                    End If

                                    Me.DialogResult = Windows.Forms.DialogResult.OK
                                    If Me.Modal = False Then Me.Close()
                                End If
                            ElseIf upload_result = FluentFTP.FtpStatus.Failed Then
                                ' Any other status neither counts toward completion nor shows a
                                ' message.
                                FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                            End If
                        End If
                    End If
                Next item
            End Using
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' The progress bar is hidden however the run ends.
            Me.pgbUpload.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Builds a one-row table with the same columns removal reads from loaded photos, so a freshly
    ''' uploaded row can be deleted like a stored one.
    ''' </summary>
    Private Function fnSavedPhotoTag(ByVal intPhotoKey As Integer, ByVal strPhotoFilename As String) As RiverControl.RcCode
        Dim dtPhoto As New DataTable
        dtPhoto.Columns.Add("PhotoKey", GetType(Integer))
        dtPhoto.Columns.Add("PhotoFilename", GetType(String))
        dtPhoto.Columns.Add("RegDate", GetType(Date))
        ' RegDate is set to now, which removal later uses for the folder year.
        Return New RiverControl.RcCode("", dtPhoto.Rows.Add(intPhotoKey, strPhotoFilename, Now))
    End Function
End Class
