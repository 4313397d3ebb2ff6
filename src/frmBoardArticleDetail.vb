''' <summary>
''' Shows one board article with its attachment and comments in a dialog, and lets the user add or
''' delete comments. The constructor stores the keys, and Load fills in the commenter name and calls
''' update_info, which reads the article row and then rebuilds the comment panel from a second
''' stored-procedure query. Adding or deleting a comment calls the matching stored procedure and, on
''' a positive result, runs update_info again so the panel matches the database. Clicking the
''' attachment name downloads the file over FTP to a path the user picks, and two buttons resize the
''' article text.
''' </summary>
Public Class frmBoardArticleDetail
    Inherits frm00ShowDialog

    Dim intCategoryKey As Integer = 0
    ''' <summary>
    ''' Article key passed to the constructor; the article and comment procedures and the FTP
    ''' download path all use it, and the default of 0 is passed through unchanged.
    ''' </summary>
    Dim intBoardArticleKey As Integer = 0
    ''' <summary>
    ''' Attachment name from the last update_info; an empty name hides the attachment link and makes
    ''' the download routine show a warning instead.
    ''' </summary>
    Dim strDocFileName As String = ""
    ''' <summary>
    ''' Attachment size in bytes as read by update_info; txtDocFileName_Click converts it back to
    ''' Integer before downloading.
    ''' </summary>
    Dim intDocFileSize As String = ""
    ''' <summary>
    ''' Current point size of the article text; it starts at 11, and the two font buttons keep it
    ''' between 7 and 19.
    ''' </summary>
    Dim intFontSize As Integer = 11
    ''' <summary>
    ''' Path chosen in the save dialog; it is reset to empty before each dialog is shown.
    ''' </summary>
    Dim strLocalFileName As String = ""

    ''' <summary>
    ''' The keys are only stored here; they are first used when Load runs update_info.
    ''' </summary>
    Public Sub New(CategoryKey As Integer, Optional BoardArticleKey As Integer = 0)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        intCategoryKey = CategoryKey
        intBoardArticleKey = BoardArticleKey
    End Sub

    ''' <summary>
    ''' Prefills the comment author with the logged-in user's name, which sbCommentAdd requires to
    ''' be at least two characters.
    ''' </summary>
    Private Sub frmCustomerBoardDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtCommentUserName.Text = VARS_LOGIN_USER_NAME
        update_info()
    End Sub

    ''' <summary>
    ''' Reloads everything shown: first the article row, whose LoginKey is kept, and then the
    ''' comments, each flagged when its LoginKey matches the article's. It runs on load and after
    ''' each successful comment insert or delete, and the cursor is restored in Finally even when an
    ''' error is reported.
    ''' </summary>
    Private Sub update_info()

        Try
            Cursor = Cursors.WaitCursor
            ' Author LoginKey of the article; it stays 0 when the article query returns no rows.
            Dim iLoginKey As Integer

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BOARD_ARTICLE_SELECT_READ",
                                 New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                 New SqlClient.SqlParameter("@ArticleKey", intBoardArticleKey),
                                 New SqlClient.SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY)
                                 )
            With dt
                iLoginKey = 0
                If dt.Rows.Count > 0 Then
                    ' If several rows come back, each one overwrites the fields, so the last row
                    ' wins.
                    For Each dr As DataRow In dt.Rows
                        iLoginKey = CInt(dr.Item("LoginKey"))
                        txtArticleTitle.Text = dr.Item("ArticleTitle").ToString
                        txtUserNickName.Text = dr.Item("UserName").ToString
                        txtRegDate.Text = dr.Item("RegDate").ToString
                        strDocFileName = dr.Item("DocFileName").ToString
                        intDocFileSize = CInt(dr.Item("DocFileSize"))
                        If strDocFileName.Length > 0 Then
                            txtDocFileName.Visible = True
                            ' Sizes under 10240 bytes are shown in bytes and larger ones in KB;
                            ' for example, 5000 is shown as a byte count, while 20480 is divided
                            ' by 1024 and shown as 20 with the KB suffix.
                            If intDocFileSize < 10240 Then
                                txtDocFileName.Text = "     " + strDocFileName + " (" + RiverControl.RcUserLib.fnFormatComma(intDocFileSize) + "바이트)"
                            Else
                                txtDocFileName.Text = "     " + strDocFileName + " (" + RiverControl.RcUserLib.fnFormatComma(intDocFileSize / 1024) + "KB)"
                            End If
                        Else
                            txtDocFileName.Visible = False
                        End If
                        ' Removes carriage returns and then turns each line feed into CR LF, so
                        ' text stored with either LF or CRLF line endings displays correctly; a
                        ' lone CR is dropped.
                        txtArticleContents.Text = dr.Item("ArticleContents").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)
                        ' The height is 30 pixels per line plus 8, with a floor of 180; for
                        ' example, 4 lines give 128, so 180 is used, while 10 lines give 308.
                        txtArticleContents.Size = New Size(txtArticleContents.Width, Math.Max(180, ((txtArticleContents.Text.Split(vbCr).Length * 30) + 8)))
                    Next
                End If
            End With
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_BOARD_ARTICLE_COMMENT_SELECT",
                                 New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                 New SqlClient.SqlParameter("@ArticleKey", intBoardArticleKey)
                                 )

            ' Disposes the old comment controls from last to first, because disposing a child
            ' removes it from the collection and a forward loop would skip entries.
            For i As Integer = pnlCommentList.Controls.Count - 1 To 0 Step -1
                pnlCommentList.Controls(i).Dispose()
            Next
            pnlCommentList.Controls.Clear()

            Dim ucComment As ucComment
            Dim iFlag As Integer = 0
            Dim iTotalHeight As Integer = 0
            With dt
                iFlag = 0
                iTotalHeight = 0
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        ' iFlag is 1 when the comment was written under the same LoginKey as the
                        ' article and 0 otherwise, and ucComment receives it.
                        If CInt(dr.Item("LoginKey")) = iLoginKey Then
                            iFlag = 1
                        Else
                            iFlag = 0
                        End If
                        ucComment = New ucComment(CInt(dr.Item("CommentKey")),
                                                VARS_LOGIN_USER_KEY,
                                                CInt(dr.Item("LoginKey")),
                                                iFlag,
                                                CStr(dr.Item("UserName")),
                                                CStr(dr.Item("CommentContents")),
                                                CDate(dr.Item("RegDate"))
                                                )
                        ucComment.Dock = DockStyle.Bottom
                        ' The handler is attached again on each rebuild because the previous
                        ' controls were disposed; double-clicking a comment is how it gets
                        ' deleted.
                        AddHandler ucComment.evDoubleClick, AddressOf CommentDoubleClick
                        pnlCommentList.Controls.Add(ucComment)
                        iTotalHeight += ucComment.Height
                    Next
                    pnlCommentList.Visible = True

                    ' Places the comment list 8 pixels below the article box, whose height was
                    ' just set from its line count.
                    pnlCommentList.Location = New Point(0, txtArticleContents.Height + 8)
                    ' The panel height is the sum of the comment heights, so the docked controls
                    ' fill it exactly.
                    pnlCommentList.Size = New Size(pnlCommentList.Width, iTotalHeight)

                    ' Scrolls the outer panel back to the top after the rebuild.
                    If pnlContents.VerticalScroll.Visible = True Then
                        pnlContents.VerticalScroll.Value = pnlContents.VerticalScroll.Minimum
                    End If
                Else
                    pnlCommentList.Visible = False
                End If

            End With
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub txtDocFileName_Click(sender As Object, e As EventArgs) Handles txtDocFileName.Click
        Try
            Call fnCustomerBoardFileDownload(strDocFileName, CInt(intDocFileSize))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the server path from the logged-in user key and the article key, and uses only the
    ''' extension of the file name; for example, user key 1234, article 56 and report.pdf give
    ''' FtpWorkDir + board/4/1234/b_56.pdf.crm. The full name prefills the save dialog.
    ''' </summary>
    Public Sub fnCustomerBoardFileDownload(ByVal strDocFileName As String,
                                           ByVal intDocFileSize As Integer)
        If strDocFileName.Length = 0 Then
            ShowMsg("첨부 문서가 없습니다.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim strExt As String = System.IO.Path.GetExtension(strDocFileName)
                Dim strDownloadFileFolder As String = FtpWorkDir + "board/" +
                    CStr(VARS_LOGIN_USER_KEY Mod 10) + "/" + CStr(VARS_LOGIN_USER_KEY) + "/" +
                    "b_" + CStr(intBoardArticleKey) + strExt + ".crm"

                Dim SaveFileDialog As New SaveFileDialog()
                SaveFileDialog.FileName = strDocFileName
                strLocalFileName = ""
                ' Nothing is downloaded if the dialog is cancelled.
                If SaveFileDialog.ShowDialog = DialogResult.OK Then
                    strLocalFileName = SaveFileDialog.FileName

                    ' The Using block disposes the FTP client even when the download throws, and
                    ' the exception then reaches the Catch below.
                    Using conn As New FluentFTP.FtpClient(FtpHostname, FtpPort, FtpUsername, FtpPassword)
                        conn.Connect()

                        ' A missing remote file is reported as expired rather than as an error.
                        If conn.FileExists(strDownloadFileFolder) Then
                            Dim status As FluentFTP.FtpStatus = conn.DownloadFile(strLocalFileName, strDownloadFileFolder)
                            ' On success, Process.Start opens the saved file with its associated
                            ' program; a Failed status shows a retry message, and other statuses
                            ' show nothing.
                            If status = FluentFTP.FtpStatus.Success Then
                                If strLocalFileName.Length > 0 Then
                                    Process.Start(strLocalFileName)
                                Else
                                    ShowMsg("파일 다운로드가 완료되었습니다.", MsgBoxStyle.Information)
                                End If
                            ElseIf status = FluentFTP.FtpStatus.Failed Then
                                ShowMsg("파일 다운로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                            End If
                        Else
                            ShowMsg("유효기간이 만료되어 서버에 파일이 존재하지 않습니다.", MsgBoxStyle.Exclamation)
                        End If
                    End Using
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub txtCommentText_GotFocus(sender As Object, e As EventArgs) Handles txtCommentText.GotFocus
        ' While the comment box has focus, Enter submits the comment; on leaving the box, Enter
        ' goes back to btnOk.
        Me.AcceptButton = btnCommentAdd
    End Sub

    Private Sub txtCommentText_Leave(sender As Object, e As EventArgs) Handles txtCommentText.Leave
        Me.AcceptButton = btnOk
    End Sub

    Private Sub txtCommentText_KeyEnter(sender As Object, e As EventArgs) Handles txtCommentText.KeyEnter
        Call sbCommentAdd()
    End Sub

    Private Sub btnCommentAdd_Click(sender As Object, e As EventArgs) Handles btnCommentAdd.Click
        Call sbCommentAdd()
    End Sub

    ''' <summary>
    ''' Disables the comment panel for the whole attempt to block double submission; both validation
    ''' exits and the Finally block re-enable it. Text made only of whitespace passes the empty
    ''' check.
    ''' </summary>
    Private Sub sbCommentAdd()
        pnlComment.Enabled = False

        If Me.txtCommentUserName.Text.Length < 2 Then
            ShowMsg("작성자를 2자 이상으로 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlComment.Enabled = True
            Me.txtCommentUserName.Focus()
            Exit Sub
        ElseIf Me.txtCommentText.Text.Length = 0 Then
            ShowMsg("댓글 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlComment.Enabled = True
            Me.txtCommentText.Focus()
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            Dim result As Integer = 0

            result = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BOARD_ARTICLE_COMMENT_INSERT",
                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                New SqlClient.SqlParameter("@ArticleKey", intBoardArticleKey),
                                New SqlClient.SqlParameter("@CommentContents", txtCommentText.Text),
                                New SqlClient.SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY),
                                New SqlClient.SqlParameter("@UserName", txtCommentUserName.Text)
                                )
            ' A positive scalar means the comment was inserted, so the box is cleared, the work is
            ' logged and the view is reloaded; -1 shows the generic error, and 0 or other negative
            ' values do nothing.
            If result > 0 Then
                Me.txtCommentText.Text = ""
                Call fnAddWorking(WORK_INSERT, "댓글 작성", 0, 0, 0, 0, False)
                Call update_info()
            ElseIf result = -1 Then
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlComment.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub CommentDoubleClick(sender As Object, e As EventArgs)
        If ShowMsg("선택한 댓글을 삭제하시겠습니까?" + vbCrLf +
                   "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
            Exit Sub
        End If

        Try
            Dim ucComment As ucComment = CType(sender, ucComment)
            Dim iCommentKey As Integer = ucComment.fnGetCommentKey

            If ucComment.fnGetLoginKey <> VARS_LOGIN_LOGINUSER_KEY Then
                ShowMsg("자신이 작성한 댓글만 삭제할 수 있습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim result As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BOARD_ARTICLE_COMMENT_DELETE",
                                                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                New SqlClient.SqlParameter("@ArticleKey", intBoardArticleKey),
                                                                New SqlClient.SqlParameter("@CommentKey", iCommentKey),
                                                                New SqlClient.SqlParameter("@LoginKey", VARS_LOGIN_LOGINUSER_KEY)
                                                                )
            If result > 0 Then
                Call fnAddWorking(WORK_DELETE, "댓글 삭제", 0, 0, 0, 0, False)
                ShowMsg("댓글이 삭제되었습니다.", MsgBoxStyle.Information)
                Call update_info()
            ElseIf result = -1 Then
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnNoticeLarge_Click(sender As Object, e As EventArgs) Handles btnNoticeLarge.Click
        ' The check runs before the increment, so 18 still steps to 19; from the starting size of
        ' 11 that takes 8 clicks. The new Font takes only the name and size, so it uses the
        ' regular style.
        If intFontSize <= 18 Then
            intFontSize += 1
        End If
        txtArticleContents.Font = New Font(txtArticleContents.Font.Name, intFontSize)
    End Sub

    Private Sub btnNoticeSmall_Click(sender As Object, e As EventArgs) Handles btnNoticeSmall.Click
        ' Likewise, 8 still steps down to 7, the smallest size that can be reached.
        If intFontSize >= 8 Then
            intFontSize -= 1
        End If
        txtArticleContents.Font = New Font(txtArticleContents.Font.Name, intFontSize)
    End Sub
End Class
