' Shows one customer-board article in a dialog and lets the signed-in user comment on it, vote on
' it, mark it complete and download its attachment. Every server action goes through a stored
' procedure keyed by the article key given to the constructor. Each action that succeeds and keeps
' the form open calls update_info again, so the form is rebuilt from the server's current state.
' update_info fills the article fields, decides which panels and buttons are shown or enabled, and
' recreates the comment list; it also keeps the attachment name and size in fields for the
' download click. Layout is computed in code: the reply panel and comment list are placed below
' the article text, using heights derived from line counts.
Imports System.Data.SqlClient

Public Class frmCustomerBoardDetail
    Inherits RenriLia.frm00ShowDialog

    ''' <summary>
    ''' The article key defaults to 0 when omitted; both keys are stored right after
    ''' InitializeComponent so the Load handler already sees them.
    ''' </summary>
    Public Sub New(BoardDivKey As Integer, Optional ByVal BoardArticleKey As Integer = 0)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요. 
        intBoardDivKey = BoardDivKey
        intBoardArticleKey = BoardArticleKey
    End Sub

    Private intBoardDivKey As Integer = 0
    Private intBoardArticleKey As Integer = 0
    ''' <summary>
    ''' Attachment name and size from the last update_info call; the download click reuses them
    ''' instead of querying again.
    ''' </summary>
    Private strDocFileName As String = ""
    Private intDocFileSize As String = ""
    ''' <summary>
    ''' Point size for the article and reply text; the zoom buttons step it by one and keep it
    ''' between 7 and 19.
    ''' </summary>
    Private intFontSize As Integer = 11
    ''' <summary>
    ''' Local path chosen in the save dialog; it is reset to empty on each download attempt.
    ''' </summary>
    Private strLocalFileName As String = ""

    ''' <summary>
    ''' The comment author box is prefilled with the login name before loading, so the user can post
    ''' without typing a nickname but may still change it.
    ''' </summary>
    Private Sub frmCustomerBoardDetail_Load(sender As Object, e As EventArgs) Handles Me.Load
        txtCommentUserNickName.Text = VARS_LOGIN_USER_NAME

        Call update_info()
    End Sub

    ''' <summary>
    ''' Rebuilds the whole view from two queries: the article row, which reflects the viewer because
    ''' both login keys are sent, and its comments. The article's author keys are remembered so
    ''' comments by the same author can be marked. Any exception is reported, and the cursor is
    ''' restored in Finally.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor


            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_CSID, "CO_CALROFEN..CS_BOARD_ARTICLE_SELECT_READ",
                               New SqlParameter("@ArticleKey", intBoardArticleKey),
                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                               New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY))
            ' Author keys of the article, taken from the article row; they stay 0 if no row comes
            ' back, so a comment then counts as the author's only if its own keys are also 0.
            Dim CommentUserKey As Integer = 0
            Dim CommentLoginUserKey As Integer = 0
            If dt.Rows.Count > 0 Then
                ' If more than one row arrives, each row overwrites the same controls and the last
                ' one wins.
                For Each dr As DataRow In dt.Rows
                    CommentUserKey = CInt(dr("UserKey"))
                    CommentLoginUserKey = CInt(dr("LoginUserKey"))
                    txtArticleTitle.Text = dr("ArticleTitle").ToString()
                    txtUserNickName.Text = dr("UserNickName").ToString()
                    txtRegDate.Text = dr("RegDate").ToString()

                    strDocFileName = dr("DocFileName").ToString()
                    intDocFileSize = CInt(dr("DocFileSize"))
                    If strDocFileName.Length > 0 Then
                        txtDocFileName.Visible = True
                        ' Below 10240 bytes the size is shown in bytes; otherwise it is divided by
                        ' 1024, e.g. 20480 becomes 20 with the KB unit.
                        If intDocFileSize < 10240 Then
                            txtDocFileName.Text = "     " & strDocFileName & " (" & RiverControl.RcUserLib.fnFormatComma(intDocFileSize) & "바이트)"
                        Else
                            txtDocFileName.Text = "     " & strDocFileName & " (" & RiverControl.RcUserLib.fnFormatComma(intDocFileSize / 1024) & "KB)"
                        End If
                    Else
                        txtDocFileName.Visible = False
                    End If

                    ' Stored text may use LF, CRLF or a lone CR; dropping every CR and then
                    ' turning each LF into CRLF gives the text box uniform line breaks, while a
                    ' lone CR is lost rather than kept as a break.
                    txtArticleContents.Text = dr("ArticleContents").ToString().Replace(vbCr, "").Replace(vbLf, vbCrLf)
                    ' Height grows by 30 pixels per line with a 180-pixel floor: 3 lines give 98,
                    ' so 180 is used; 10 lines give 308.
                    txtArticleContents.Size = New Size(txtArticleContents.Width, Math.Max(180, txtArticleContents.Text.Split(vbCr).Length * 30 + 8))
                    txtAdminReply.Text = dr("AdminReplyContents").ToString().Replace(vbCr, "").Replace(vbLf, vbCrLf)
                    ' The reply panel starts one pixel under the resized article box and adds 39
                    ' pixels to the same height formula.
                    pnlReply.Location = New Point(0, txtArticleContents.Height + 1)
                    pnlReply.Size = New Size(pnlReply.Width, Math.Max(180, txtAdminReply.Text.Split(vbCr).Length * 30 + 8 + 39))

                    ' A reply panel with no reply is still sized and placed but hidden, so the
                    ' comment layout below checks Visible to decide where to start.
                    If dr("AdminReplyContents").ToString.Length = 0 Then
                        pnlReply.Visible = False
                    Else
                        pnlReply.Visible = True
                    End If

                    ' CommentTF switches the whole comment area on or off; the completed-status
                    ' check below can hide the input part again, so it must run after this block.
                    If CBool(dr("CommentTF")) = True Then
                        pnlCommentList.Visible = True
                        lblCommentLine.Visible = True
                        pnlComment.Visible = True
                    Else
                        pnlCommentList.Visible = False
                        lblCommentLine.Visible = False
                        pnlComment.Visible = False
                    End If

                    ' For a completed consultation, existing comments stay visible but the input
                    ' is locked and hidden; the message goes into the disabled text box so the
                    ' reason shows in place.
                    If dr("ArticleStatus") = "상담완료" Then
                        txtCommentUserNickName.Enabled = False
                        txtCommentText.Text = "완료된 상담은 더이상 댓글을 작성할 수 없습니다."
                        txtCommentText.Enabled = False
                        btnCommentAdd.Enabled = False
                        lblCommentLine.Visible = False
                        pnlComment.Visible = False
                    End If

                    If CBool(dr("VoteTF")) = True Then
                        lblVoteLine.Visible = True
                        pnlVote.Visible = True
                    Else
                        lblVoteLine.Visible = False
                        pnlVote.Visible = False
                    End If

                    If CBool(dr("LikeTF")) = True Then
                        btnLike.Visible = True
                    Else
                        btnLike.Visible = False
                    End If

                    ' A viewer who has already voted either way gets all three vote buttons
                    ' locked, while the counts are still shown.
                    If CBool(dr("GoodTF")) Or CBool(dr("BadTF")) Then
                        btnGood.Enabled = False
                        btnBad.Enabled = False
                        btnLike.Enabled = False
                    End If
                    lblGoodCount.Text = RiverControl.RcUserLib.fnFormatComma(CStr(dr("GoodCount"))) & "명"
                    lblBadCount.Text = RiverControl.RcUserLib.fnFormatComma(CStr(dr("BadCount"))) & "명"

                    ' Authors cannot vote on their own article; a viewer counts as the author only
                    ' when both the user key and the login-user key match.
                    If CInt(dr("UserKey")) = VARS_LOGIN_USER_KEY And CInt(dr("LoginUserKey")) = VARS_LOGIN_LOGINUSER_KEY Then
                        btnGood.Enabled = False
                        btnBad.Enabled = False
                        btnLike.Enabled = False
                    End If

                    ' The complete button appears only for the author and only on boards without
                    ' voting; once the consultation is complete it stays visible but disabled.
                    If CBool(dr("VoteTF")) = False AndAlso (CInt(dr("UserKey")) = VARS_LOGIN_USER_KEY And CInt(dr("LoginUserKey")) = VARS_LOGIN_LOGINUSER_KEY) Then
                        btnOk.Visible = True

                        If dr!ArticleStatus = "상담완료" Then
                            btnOk.Enabled = False
                        End If
                    End If
                Next
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_CSID, "CO_CALROFEN..CS_BOARD_ARTICLE_COMMENT_SELECT",
                               New SqlParameter("@ArticleKey", intBoardArticleKey))
            Dim intCommentLoginKey As Integer = 0
            Dim intCommentHeight As Integer = 0
            ' Old comment controls are disposed from the last index down, because disposing
            ' removes a control from the collection and would shift the remaining indexes in a
            ' forward loop; Clear then empties anything left.
            For i As Integer = pnlCommentList.Controls.Count - 1 To 0 Step -1
                pnlCommentList.Controls(i).Dispose()
            Next
            pnlCommentList.Controls.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Role code passed to each comment control: 2 for an admin reply, 1 for the
                    ' article's author, 0 for anyone else; the admin check comes first, so it wins
                    ' even when the keys also match the author.
                    If CInt(dr("AdminUserKey")) > 0 Then
                        intCommentLoginKey = 2
                    ElseIf CInt(dr("UserKey")) = CommentUserKey And CInt(dr("LoginUserKey")) = CommentLoginUserKey Then
                        intCommentLoginKey = 1
                    Else
                        intCommentLoginKey = 0
                    End If
                    Dim DocControl As New ucComment(CInt(dr("CommentKey")), CInt(dr("UserKey")), CInt(dr("LoginUserKey")), intCommentLoginKey, CStr(dr("UserNickName")), CStr(dr("CommentContents")), CDate(dr("RegDate")))
                    DocControl.Dock = DockStyle.Bottom
                    AddHandler DocControl.evDoubleClick, AddressOf CommentDoubleClick
                    pnlCommentList.Controls.Add(DocControl)
                    ' The list panel's height is the sum of its children's heights, e.g. three
                    ' 60-pixel comments give 180.
                    intCommentHeight += DocControl.Height
                Next

                pnlCommentList.Visible = True
                ' The list goes 8 pixels below the lowest visible block: the reply panel when it
                ' is shown, otherwise the article text.
                If pnlReply.Visible = True Then
                    pnlCommentList.Location = New Point(0, pnlReply.Location.Y + pnlReply.Height + 8)
                Else
                    pnlCommentList.Location = New Point(0, txtArticleContents.Location.Y + txtArticleContents.Height + 8)
                End If
                pnlCommentList.Size = New Size(pnlCommentList.Width, intCommentHeight)
                ' After rebuilding, the outer panel is scrolled back to the top.
                If pnlContents.VerticalScroll.Visible Then pnlContents.VerticalScroll.Value = pnlContents.VerticalScroll.Minimum
            Else
                ' With no comments the list is hidden, even if the board allows comments.
                pnlCommentList.Visible = False
            End If
        Catch ex As Exception
            Call fnErrorReport(MyBase.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Uses the name and size saved by the last update_info.
    ''' </summary>
    Private Sub txtDocFileName_Click(sender As Object, e As EventArgs) Handles txtDocFileName.Click
        Try
            Call fnCustomerBoardFileDownload(strDocFileName, intDocFileSize)
        Catch ex As Exception
            Call fnErrorReport(MyBase.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Downloads the attachment over FTP to a place the user picks, then opens it with the shell.
    ''' The server file name is not the original name: it is built from the article key and the
    ''' original extension, e.g. article 57 with report.pdf maps to /Service/Customer/&lt;current
    ''' year&gt;/c_57.pdf.crm.
    ''' </summary>
    Sub fnCustomerBoardFileDownload(strDocFileName As String, intDocFileSize As Integer)

        ' An empty name means there is no attachment; the user is told and nothing else runs.
        If strDocFileName.Length = 0 Then
            ShowMsg("첨부 문서가 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim fileExt As String = IO.Path.GetExtension(strDocFileName)
            Const strFileOpenFolder As String = "/Service/Customer/"
            Dim onlyfilePath As String = strFileOpenFolder & Now.Year & "/c_" & intBoardArticleKey & fileExt & ".crm"

            Using dlg As New SaveFileDialog
            dlg.FileName = strDocFileName
            strLocalFileName = ""

            ' Cancelling the dialog ends the method without connecting to the server.
            If dlg.ShowDialog() = DialogResult.OK Then
                strLocalFileName = dlg.FileName
                Using Ftp As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                    Ftp.Connect()
                    ' A file missing on the server is reported as an expired file rather than as
                    ' an error.
                    If Ftp.FileExists(onlyfilePath) = True Then
                        ' An existing local file is overwritten, and no verification runs after
                        ' the transfer.
                        Dim tt As FluentFTP.FtpStatus = Ftp.DownloadFile(strLocalFileName, onlyfilePath, FluentFTP.FtpLocalExists.Overwrite, FluentFTP.FtpVerify.None, Nothing)
                        ' Any status other than Success or Failed shows no message.
                        If tt = FluentFTP.FtpStatus.Success Then

                            If strLocalFileName.Length > 0 Then
                                ' Opens the saved file with its associated program.
                                Process.Start(strLocalFileName)
                            Else
                                ShowMsg("파일 다운로드가 완료되었습니다.", MsgBoxStyle.Information)
                            End If
                        ElseIf tt = FluentFTP.FtpStatus.Failed Then
                            ShowMsg("파일 다운로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                        End If
                    Else
                        ShowMsg("유효기간이 만료되어 서버에 파일이 존재하지 않습니다.", MsgBoxStyle.Exclamation)
                    End If
                End Using
            End If
            End Using
        Catch ex As Exception
            Call fnErrorReport("FUNC_FILE:fnMemberFileDownload", ex)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Marks the article complete after a confirmation warning that no further answer will follow.
    ''' The procedure's scalar decides the outcome: above 0 logs the action and closes with OK so
    ''' the caller can react; -1 shows a generic error; 0 or any other value leaves the form open
    ''' silently.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If ShowMsg("이 문의를 완료처리 하시겠습니까?" & vbCrLf _
                   & "(아직 답변이 작성되지 않은 경우도 완료시 별도의 답변을 드리지 않습니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intRec As Integer = 0
            intRec = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_CSID, "CO_CALROFEN..CS_BOARD_ARTICLE_UPDATE_COMPLETE",
                               New SqlParameter("@ArticleKey", intBoardArticleKey),
                               New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                               New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY)))

            If intRec > 0 Then
                Call fnAddWorking(WORK_RUN, "상담 완료", 0, 0, 0, 0, False)
                ShowMsg("상담이 완료되었습니다.", MsgBoxStyle.Information)

                Me.DialogResult = DialogResult.OK
                Me.Close()
            ElseIf intRec = -1 Then
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call fnErrorReport(MyBase.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' While the comment box has focus, Enter submits the comment; leaving the box hands Enter back
    ''' to the complete button.
    ''' </summary>
    Private Sub txtCommentText_GotFocus(sender As Object, e As EventArgs) Handles txtCommentText.GotFocus
        AcceptButton = btnCommentAdd
    End Sub

    Private Sub txtCommentText_Leave(sender As Object, e As EventArgs) Handles txtCommentText.Leave
        AcceptButton = btnOk
    End Sub

    ''' <summary>
    ''' KeyEnter is the text box control's own event and takes the same path as the button.
    ''' </summary>
    Private Sub txtCommentText_KeyEnter(sender As Object, e As EventArgs) Handles txtCommentText.KeyEnter
        sbCommentAdd()
    End Sub

    Private Sub btnCommentAdd_Click(sender As Object, e As EventArgs) Handles btnCommentAdd.Click
        sbCommentAdd()
    End Sub

    ''' <summary>
    ''' Validates and posts a comment. The input panel is disabled first, so a second Enter or click
    ''' cannot post twice while the call runs; every exit path, including Finally, enables it again.
    ''' </summary>
    Private Sub sbCommentAdd()
        pnlComment.Enabled = False

        ' The author name needs at least 2 characters; a single letter is rejected and focus goes
        ' back to the name box.
        If txtCommentUserNickName.Text.Length < 2 Then
            ShowMsg("작성자를 2자 이상으로 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlComment.Enabled = True
            txtCommentUserNickName.Focus()
            Exit Sub
        End If

        If txtCommentText.Text.Length = 0 Then
            ShowMsg("댓글 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlComment.Enabled = True
            txtCommentText.Focus()
            Exit Sub
        End If

        Dim strNickNameCheck As String = ""
        ' The name is upper-cased before the reserved-word search, and a name that contains any
        ' listed word is refused.
        strNickNameCheck = txtCommentUserNickName.Text.ToUpper
        If InStr(strNickNameCheck, "beltarix") > 0 Or InStr(strNickNameCheck, "ZALSANIX") > 0 _
            Or InStr(strNickNameCheck, "ZENSATEC") > 0 Or InStr(strNickNameCheck, "공지") > 0 _
            Or InStr(strNickNameCheck, "공지사항") > 0 Or InStr(strNickNameCheck, "NOTICE") > 0 _
            Or InStr(strNickNameCheck, "비타민") > 0 Or InStr(strNickNameCheck, "VITAMIN") > 0 _
            Or InStr(strNickNameCheck, "관리자") > 0 Or InStr(strNickNameCheck, "ADMIN") > 0 _
            Then
            ShowMsg("사용할 수 없는 작성자명입니다. 다른 작성자명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            pnlComment.Enabled = True
            txtCommentUserNickName.Focus()
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intRec As Integer = 0
            ' Both login keys and the typed nickname go to the server, so the stored author name
            ' can differ from the login name.
            intRec = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_CSID, "CO_CALROFEN..CS_BOARD_ARTICLE_COMMENT_INSERT",
                                                New SqlParameter("@ArticleKey", intBoardArticleKey),
                                                New SqlParameter("@CommentContents", txtCommentText.Text),
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                                New SqlParameter("@UserNickName", txtCommentUserNickName.Text)))

            ' On success the text is cleared before update_info, so the rebuilt view shows an
            ' empty box along with the new comment.
            If intRec > 0 Then
                txtCommentText.Text = ""
                Call fnAddWorking(WORK_INSERT, "댓글 작성", 0, 0, 0, 0, False)
                Call update_info()
            ElseIf intRec = -1 Then
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call fnErrorReport(MyBase.Text, ex)
        Finally
            pnlComment.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the double-clicked comment after confirmation. The sender is the comment control,
    ''' which carries its own comment and author keys.
    ''' </summary>
    Private Sub CommentDoubleClick(sender As Object, e As EventArgs)
        If ShowMsg("선택한 댓글을 삭제하시겠습니까?" & vbCrLf _
                   & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub

        Try

            Dim cmt As ucComment = sender
            Dim CommentKey As Integer = cmt.fnGetCommentKey()
            Dim CommentUserKey As Integer = cmt.fnGetUserKey()
            Dim CommentLoginKey As Integer = cmt.fnGetLoginKey()

            '로그인 정보가 작성자일 경우에만 삭제 허용
            If Not (CommentUserKey = VARS_LOGIN_USER_KEY And CommentLoginKey = VARS_LOGIN_LOGINUSER_KEY) Then
                ShowMsg("자신이 작성한 댓글만 삭제할 수 있습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If

            Dim intRec As Integer = 0
            intRec = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_CSID, "CO_CALROFEN..CS_BOARD_ARTICLE_COMMENT_DELETE",
                                                New SqlParameter("@ArticleKey", intBoardArticleKey),
                                                New SqlParameter("@CommentKey", CommentKey),
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY)))

            ' A successful delete rebuilds the whole view rather than removing only this control.
            If intRec > 0 Then
                Call fnAddWorking(WORK_DELETE, "댓글 삭제", 0, 0, 0, 0, False)
                ShowMsg("댓글이 삭제되었습니다.", MsgBoxStyle.Information)
                Call update_info()
            ElseIf intRec = -1 Then
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call fnErrorReport(MyBase.Text, ex)
        End Try
    End Sub

    Private Sub btnGood_Click(sender As Object, e As EventArgs) Handles btnGood.Click
        sbVote(True)
    End Sub

    Private Sub btnBad_Click(sender As Object, e As EventArgs) Handles btnBad.Click
        sbVote(False)
    End Sub

    Private Sub btnLike_Click(sender As Object, e As EventArgs) Handles btnLike.Click
        sbVote(True)
    End Sub

    ''' <summary>
    ''' Good and Like both send a good vote; BadTF is always the negation, so exactly one flag is
    ''' set. After success, update_info reloads the counts and locks the vote buttons, because the
    ''' article row now reports the vote.
    ''' </summary>
    Private Sub sbVote(GoodTF As Boolean)
        Try
            Dim intRec As Integer = 0
            intRec = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_CSID, "CO_CALROFEN..CS_BOARD_ARTICLE_VOTE_INSERT",
                                                New SqlParameter("@ArticleKey", intBoardArticleKey),
                                                New SqlParameter("@GoodTF", GoodTF),
                                                New SqlParameter("@BadTF", Not GoodTF),
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY)))

            If intRec > 0 Then
                Call update_info()
            ElseIf intRec = -1 Then
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call fnErrorReport(MyBase.Text, ex)
        End Try
    End Sub

    Private Sub btnNoticeLarge_Click(sender As Object, e As EventArgs) Handles btnNoticeLarge.Click
        ' The bound is checked before the step: 18 grows to 19 and stops there, and from 11 it
        ' takes eight clicks to reach 19.
        If intFontSize <= 18 Then intFontSize += 1
        txtArticleContents.Font = New Font(txtArticleContents.Font.Name, intFontSize)
        txtAdminReply.Font = New Font(txtArticleContents.Font.Name, intFontSize)
    End Sub

    Private Sub btnNoticeSmall_Click(sender As Object, e As EventArgs) Handles btnNoticeSmall.Click
        ' Mirrors the larger-text button: 8 drops to 7, the smallest size reached. Both boxes take
        ' the article box's font name, so they stay alike.
        If intFontSize >= 8 Then intFontSize -= 1
        txtArticleContents.Font = New Font(txtArticleContents.Font.Name, intFontSize)
        txtAdminReply.Font = New Font(txtArticleContents.Font.Name, intFontSize)
    End Sub
End Class
