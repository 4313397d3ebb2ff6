' A dialog for writing a new board article or editing an existing one, with an optional attached
' document of up to 5 MB. On load it fills the category list and, when an article key was passed
' in, reads the stored article into the controls. OK validates the input and saves through a
' stored procedure that takes the article key. A positive result is treated as the key for naming
' the attachment on the FTP server. Only when the attachment was picked or cleared in this session
' does saving go on to upload the new file or delete the old one before the dialog closes with OK.
Imports System.IO
Imports FluentFTP
Imports System.Data.SqlClient

Public Class frmBoardArticleAdd
    Inherits RenriLia.frm00ShowDialog
    ''' <summary>
    ''' Category to preselect. It is replaced by the stored category when editing.
    ''' </summary>
    Dim intCategoryKey As Integer = 0
    ''' <summary>
    ''' Zero means a new article. A positive key switches the form into edit mode and is sent to the
    ''' save procedure.
    ''' </summary>
    Dim intArticleKey As Integer = 0

    ''' <summary>
    ''' Set whenever the attach button picks or clears a file. After a successful save, it routes
    ''' control through the FTP step instead of finishing directly.
    ''' </summary>
    Dim blnNewAttachTF As Boolean = False
    ''' <summary>
    ''' Extension of the attachment already stored, such as ".pdf". It rebuilds the remote name to
    ''' delete when the attachment is cleared.
    ''' </summary>
    Dim strOldFileExt As String = ""
    ''' <summary>
    ''' Size in bytes of the attachment sent with the save. A picked file is capped at 5 MB, so the
    ''' size fits in an Integer.
    ''' </summary>
    Dim intDocFileSize As Integer = 0
    Public Sub New(CategoryKey As Integer, Optional ArticleKey As Integer = 0)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intCategoryKey = CategoryKey
        intArticleKey = ArticleKey
    End Sub

    Private Sub frmCustomerBoardAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        '게시판 콤보 만들기
        FUNC_COMBO.fnSetAutoComboBoardCategory(cboBoardCategory, "게시판 선택")
        ' Preselect the category given by the caller.
        cboBoardCategory.fnSetKey("") = intCategoryKey
        txtUserName.Text = VARS.VARS_LOGIN_USER_NAME


        '수정일 경우 원내용을 읽어온다.
        If intArticleKey > 0 Then
            ' Only an existing article has stored content to load. With a key of 0 the form stays
            ' empty apart from the user name.
            update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                         "CS_BOARD_ARTICLE_SELECT",
                         New SqlParameter() {
                                          New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlParameter("@ArticleKey", intArticleKey)
                                          })

            ' Each row overwrites the same controls, so if several rows come back, the last one
            ' wins.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' The category is set before the contents. If selecting it loads a category
                    ' template into the body, the stored text assigned below still replaces it.
                    cboBoardCategory.fnSetKey("") = dr("CategoryKey")
                    txtBoardTitle.Text = dr("ArticleTitle").ToString
                    txtUserName.Text = dr("UserName").ToString
                    ' RichTextBox 때문에, 문자열 정리
                    txtBoardContents.Text = dr("ArticleContents").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)
                    txtBoardImageFile.Text = dr("DocFileName").ToString
                    intDocFileSize = dr("DocFileSize")
                    ' Kept so the remote file named after the old extension can be found if the
                    ' attachment is later cleared.
                    strOldFileExt = Path.GetExtension(dr("DocFileName").ToString)
                    chkNoticeTF.Checked = dr("NoticeTF")
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons before checking, so they stay locked during the save. A
    ''' failed check returns False and leaves re-enabling to the caller. The checks run in order:
    ''' category, then title, then contents. Each failure shows a message and focuses the field at
    ''' fault.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False : btnCancel.Enabled = False

        If cboBoardCategory.fnGetSelectedKey = 0 Then
            FUNC_MSGBOX.ShowMsg("게시판을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            cboBoardCategory.Focus()
            Return False
        Else
            If txtBoardTitle.Text.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("제목을 입력하여 주세요.",
                                     MsgBoxStyle.Exclamation)
                txtBoardTitle.Focus()
                Return False
            Else
                If txtBoardContents.Text.Length = 0 Then
                    FUNC_MSGBOX.ShowMsg("내용을 입력하여 주세요.",
                                     MsgBoxStyle.Exclamation)
                    txtBoardContents.Focus()
                    Return False
                Else
                    Return True
                End If
            End If
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' On a failed check the save never runs, so the controls that validation disabled are
        ' re-enabled here.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True : btnCancel.Enabled = True
            Return
        End If
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim RowAffected As Integer = 0

            ' One procedure serves both insert and update, told apart by @ArticleKey being 0 or
            ' positive. The scalar it returns is read as a status code: positive means success and
            ' is used as the file key, -2 means a repeated identical post, and -99 means a
            ' server-side error.
            RowAffected = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN,
                                                     "CS_BOARD_ARTICLE_INSERT",     ' Stored Procedure
                                                     New SqlParameter() {           ' Parameter
                                                        New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                        New SqlParameter("@ArticleKey", intArticleKey),
                                                        New SqlParameter("@CategoryKey", cboBoardCategory.fnGetSelectedKey),
                                                        New SqlParameter("@NoticeTF", chkNoticeTF.Checked),
                                                        New SqlParameter("@ArticleTitle", txtBoardTitle.Text),
                                                        New SqlParameter("@ArticleContents", txtBoardContents.Text),
                                                        New SqlParameter("@DocFileName", txtBoardImageFile.Text),
                                                        New SqlParameter("@DocFileSize", intDocFileSize),
                                                        New SqlParameter("@LoginKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                        New SqlParameter("@UserName", txtUserName.Text)
                                                        })

            If RowAffected > 0 Then
                ' With a changed attachment, the success message and closing are handled inside
                ' sbDocUpdate, after the file transfer.
                If blnNewAttachTF Then
                    sbDocUpdate(RowAffected)
                Else
                    If intArticleKey = 0 Then
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "글 작성", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("게시물 작성이 완료되었습니다.", MsgBoxStyle.Information)
                    Else
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "글 수정", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("게시물 수정이 완료되었습니다.", MsgBoxStyle.Information)
                    End If
                    Me.DialogResult = DialogResult.OK
                    ' A modal dialog closes when DialogResult is set. A form shown modelessly has
                    ' to close itself.
                    If Me.Modal = False Then
                        Me.Close()
                    End If
                End If

            ElseIf RowAffected = -2 Then
                FUNC_MSGBOX.ShowMsg("반복해서 같은 게시물을 작성할 수 없습니다.", MsgBoxStyle.Exclamation)
            ElseIf RowAffected = -99 Then
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.",
                                    MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on success, on failure and after an exception, so the controls disabled during
            ' validation are always restored.
            pnlMain.Enabled = True
            btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnFileOpen_Click(sender As Object, e As EventArgs) Handles btnFileOpen.Click
        Try
            ' The button toggles. An empty file name means pick a file; otherwise it clears the
            ' current attachment and changes the caption back.
            If txtBoardImageFile.Text.Length = 0 Then

                If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                    Dim fn As New FileInfo(OpenFileDialog1.FileName)
                    ' 1024 * 1024 * 5 = 5,242,880 bytes. A file of exactly that size is accepted.
                    If fn.Length > (1024 * 1024 * 5) Then
                        FUNC_MSGBOX.ShowMsg("첨부 문서는 최대 5MB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Return
                    Else
                        blnNewAttachTF = True
                        ' The text box shows only the file name. Tag keeps the full local path
                        ' that the upload reads from.
                        txtBoardImageFile.Text = OpenFileDialog1.SafeFileName
                        txtBoardImageFile.Tag = OpenFileDialog1.FileName
                        intDocFileSize = fn.Length
                        btnFileOpen.Text = "첨부삭제"
                    End If
                End If
            Else
                ' Clearing also counts as a change, so saving will go on to delete the remote
                ' copy.
                blnNewAttachTF = True
                txtBoardImageFile.Text = ""
                txtBoardImageFile.Tag = ""
                intDocFileSize = 0
                btnFileOpen.Text = "사진선택"
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Receives the key returned by the save procedure and uses it to name the remote file.
    ''' Connects with the shared FTP settings. Then it either uploads the picked file or deletes the
    ''' old one, depending on whether a file name is present. The connection is disposed when the
    ''' Using block ends.
    ''' </summary>
    Private Sub sbDocUpdate(intFileKey As Integer)
        pgbUpload.Visible = True
        pgbUpload.Invalidate()
        Using conn As New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
            Dim result As FtpStatus
            ' Handles FluentFTP progress reports. Values are clamped to 0..100 and rounded by
            ' CInt, so 37.6 shows as 38.
            Dim onProgress As Action(Of FtpProgress) = Sub(p As FtpProgress)
                                                           If p.Progress = 100 Then
                                                               pgbUpload.Value = 100
                                                               pgbUpload.Invalidate()
                                                           Else
                                                               ' update progress bar
                                                               pgbUpload.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                               pgbUpload.Invalidate()
                                                           End If
                                                       End Sub

            ' connect to the server
            conn.Connect()

            ' Files are spread by the last digit of the user key. For user key 1234 the path is
            ' the work directory plus "board/4/1234/".
            Dim strDirectory As String = VARS_FTP.FtpWorkDir & "board/" & (VARS.VARS_LOGIN_USER_KEY Mod 10) & "/" & VARS.VARS_LOGIN_USER_KEY & "/"

            Dim strDocExt As String = Path.GetExtension(txtBoardImageFile.Tag.ToString)

            If txtBoardImageFile.Text.Length > 0 Then
                ' The remote name has the form b_<key><ext>.crm. For key 57 and ".pdf" that is
                ' "b_57.pdf.crm". Overwrite replaces an existing copy, and True creates missing
                ' directories.
                result = conn.UploadFile(txtBoardImageFile.Tag,
                                     strDirectory & "b_" & intFileKey & strDocExt & ".crm",
                                     FtpRemoteExists.Overwrite, True, FtpVerify.None, onProgress)
                If result = FtpStatus.Success Then
                    If intArticleKey = 0 Then
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "글 작성", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("게시물 작성이 완료되었습니다.", MsgBoxStyle.Information)
                    Else
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "글 수정", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("게시물 수정이 완료되었습니다.", MsgBoxStyle.Information)
                    End If
                    Me.DialogResult = DialogResult.OK
                    If Me.Modal = False Then
                        Me.Close()
                    End If

                ElseIf result = FtpStatus.Failed Then
                    FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.",
                                        MsgBoxStyle.Exclamation)
                End If
            Else
                Try
                    ' Uses the extension recorded when the article was loaded. A missing remote
                    ' file or a delete error is ignored, so clearing still closes the dialog with
                    ' OK.
                    conn.DeleteFile(strDirectory & "b_" & intFileKey & strOldFileExt & ".crm")
                Catch ex As Exception

                End Try

                Me.DialogResult = DialogResult.OK
                If Me.Modal = False Then
                    Me.Close()
                End If
            End If
        End Using
    End Sub
    ''' <summary>
    ''' A positive key hides the category label. It also loads that category's document template
    ''' into the body, but only when the template is not empty, and it replaces whatever text was
    ''' there.
    ''' </summary>
    Private Sub cboBoardCategory_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBoardCategory.SelectedIndexChanged
        If cboBoardCategory.fnGetSelectedKey > 0 Then
            lblBoardCategory.Visible = False

            Dim strTemplate As String
            strTemplate = cboBoardCategory.fnGetSelectedRcCode.fnCode("DocTemplate").ToString
            If strTemplate.Length > 0 Then
                txtBoardContents.Text = strTemplate
            End If
        Else
            lblBoardCategory.Visible = True
        End If
    End Sub


End Class
