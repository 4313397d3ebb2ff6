' Adds or edits a notice, with an optional image attachment, and can send a push message to all
' members. A key passed to the constructor switches the form to edit mode, where update_info fills
' the controls from the database. On save, btnOk_Click validates the input, inserts or updates the
' row through a stored procedure and optionally queues a push message per member. If the
' attachment was picked or cleared, sbDocUpdate then uploads or deletes the file over FTP and
' finishes the form; otherwise btnOk_Click finishes it. The fields carry the notice key,
' attachment state and size between these steps.
Imports System.IO
Imports FluentFTP

''' <summary>
''' 홈피 관리 - 공지사항 작성
''' </summary>
Public Class frmOnlineNoticeAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Zero means a new notice and any positive value means editing that notice; after a failed
    ''' upload it takes the key just saved, so the next save updates that row instead of inserting
    ''' again.
    ''' </summary>
    Dim intNoticeKey As Int32 = 0
    ''' <summary>
    ''' Set whenever the user picks or clears an attachment; when True, saving goes through
    ''' sbDocUpdate, which then finishes the form.
    ''' </summary>
    Dim blnNewAttachTF As Boolean = False
    ''' <summary>
    ''' Extension of the stored attachment in edit mode, used to build the remote name of the old
    ''' file so it can be deleted.
    ''' </summary>
    Dim strOldFileExt As String = ""
    '첨부문서
    Dim intDocFileSize As Int32 = 0

    ''' <summary>
    ''' NoticeKey defaults to 0, which opens an empty form for a new notice.
    ''' </summary>
    Sub New(Optional NoticeKey As Integer = 0)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intNoticeKey = NoticeKey
    End Sub

    ''' <summary>
    ''' 폼 로드
    ''' </summary>
    Private Sub frmCustomerBoardAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        '수정상태면 폼로드
        If intNoticeKey > 0 Then update_info()

    End Sub

    ''' <summary>
    ''' Runs only when intNoticeKey is positive; if several rows come back, the controls keep the
    ''' values of the last one.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_NOTICE_SELECT", _
                                         New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                         New SqlClient.SqlParameter("@NoticeKey", intNoticeKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Pushes are offered only for new notices, so the checkbox is locked while
                    ' editing.
                    chkSendPushTF.Enabled = False

                    txtNoticeTitle.Text = dr("NoticeTitle").ToString
                    ' Strips every CR and then turns each LF into CRLF so the multiline TextBox
                    ' shows line breaks. For example, "a\r\nb" becomes "a\nb" and then "a\r\nb",
                    ' and "a\nb" also becomes "a\r\nb".
                    txtNoticeContents.Text = dr("NoticeContents").ToString.Replace(vbCr, "").Replace(vbLf, vbCrLf)
                    txtNoticeImageFile.Text = dr("NoticeImageFile").ToString
                    chkCommentTF.Checked = CBool(dr("CommentTF"))
                    chkTopFixTF.Checked = CBool(dr("TopFixTF"))

                    ' Loaded so that an unchanged attachment keeps its stored size when the row is
                    ' saved again.
                    intDocFileSize = CInt(dr("NoticeImageFileSize"))
                    strOldFileExt = Path.GetExtension(dr("NoticeImageFile").ToString)
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try


    End Sub


    ''' <summary>
    ''' 입력폼 유효성 체크
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        '-----------------------------------------------------------------------------------------------------------------------------------
        '컨트롤 사용여부
        pnlMain.Enabled = False
        ' Controls are disabled before checking, and on a failed check they stay disabled until
        ' btnOk_Click re-enables them in its Else branch.
        btnOk.Enabled = False
        btnCancel.Enabled = False

        '-----------------------------------------------------------------------------------------------------------------------------------
        '제목 유무 확인
        If txtNoticeTitle.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("제목을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtNoticeTitle.Focus()
            ' Title is checked first, so an empty title and empty contents report only the title.
            Return False
        Else
            If txtNoticeContents.Text.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
                txtNoticeContents.Focus()
                Return False
            End If
        End If


        Return True

    End Function

    ''' <summary>
    ''' 저장
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Validation failure skips the whole save; the Else branch at the end restores the
        ' controls.
        If fnFormValidCheck() Then

            '-----------------------------------------------------------------------------------------------------------------------------------
            Try
                Me.Cursor = Cursors.WaitCursor

                ' The insert procedure returns the saved notice key; a positive value means
                ' success.
                Dim intNewKey As Int32 = 0

                '-----------------------------------------------------------------------------------------------------------------------------------
                '등록 및 수정 실행
                intNewKey = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_NOTICE_INSERT", _
                                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                           New SqlClient.SqlParameter("@NoticeKey", intNoticeKey), _
                                                           New SqlClient.SqlParameter("@NoticeTitle", txtNoticeTitle.Text), _
                                                           New SqlClient.SqlParameter("@NoticeContents", txtNoticeContents.Text), _
                                                           New SqlClient.SqlParameter("@NoticeImageFile", txtNoticeImageFile.Text), _
                                                           New SqlClient.SqlParameter("@NoticeImageFileSize", intDocFileSize), _
                                                           New SqlClient.SqlParameter("@CommentTF", chkCommentTF.Checked), _
                                                           New SqlClient.SqlParameter("@TopFixTF", chkTopFixTF.Checked), _
                                                           New SqlClient.SqlParameter("@RegLoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY), _
                                                           New SqlClient.SqlParameter("@RegLoginUserName", VARS.VARS_LOGIN_USER_NAME)))

                ' The rest of the save runs only when a positive key comes back.
                If intNewKey > 0 Then
                    '-----------------------------------------------------------------------------------------------------------------------------------
                    '전체 회원들한테 푸쉬 알림 보내기
                    '-----------------------------------------------------------------------------------------------------------------------------------
                    If chkSendPushTF.Checked Then
                        ' Push errors are caught here on their own, so the attachment upload and
                        ' the completion message still run after a failed push.
                        Try
                            Me.Cursor = Cursors.WaitCursor

                            '회원리스트 가져오기
                            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_MEMBER_JOINMEMBER_SELECT_PUSH", _
                                                         New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

                            'PUSH메세지
                            Dim strMsg As String = "새로운 공지가 있습니다. [" & txtNoticeTitle.Text & "]"

                            '푸쉬메세지 추가
                            If dt.Rows.Count > 0 Then
                                ' One push row is inserted per member returned, all with the same
                                ' "SYSTEM" type and title text; the scalar results are ignored.
                                For Each dr As DataRow In dt.Rows
                                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_MEMBER_PUSHMSG_INSERT", _
                                            New SqlClient.SqlParameter("@AppMemberKey", dr("AppMemberKey")), _
                                            New SqlClient.SqlParameter("@SenderUserKey", VARS.VARS_LOGIN_USER_KEY), _
                                            New SqlClient.SqlParameter("@MemberKey", 0), _
                                            New SqlClient.SqlParameter("@PushMsg", strMsg), _
                                            New SqlClient.SqlParameter("@PushType", "SYSTEM"))
                                Next
                            End If

                        Catch ex As Exception
                            FUNC_COMMON.fnErrorReport(Me.Text, ex)
                        Finally
                            Me.Cursor = Cursors.Default
                        End Try
                    End If


                    '-----------------------------------------------------------------------------------------------------------------------------------
                    '문서 등록
                    If blnNewAttachTF Then
                        '문서 업데이트
                        Call sbDocUpdate(intNewKey)
                    Else
                        '수정
                        If intNoticeKey = 0 Then
                            ' No attachment change, so this branch writes the work log, shows the
                            ' message and closes the form itself; with a new attachment,
                            ' sbDocUpdate does the same after the upload.
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원앱 공지사항 작성", 0, 0, 0, 0, False)

                            '메세지
                            FUNC_MSGBOX.ShowMsg("공지사항 작성이 완료되었습니다.", MsgBoxStyle.Information)
                        Else
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "회원앱 공지사항 수정", 0, 0, 0, 0, False)

                            '메세지
                            FUNC_MSGBOX.ShowMsg("공지사항 수정이 완료되었습니다.", MsgBoxStyle.Information)
                        End If

                        '-----------------------------------------------------------------------------------------------------------------------------------
                        '폼 종료

                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        ' A modal dialog closes when DialogResult is set, so Close is called only
                        ' when the form was shown modeless.
                        If Me.Modal = False Then
                            Me.Close()
                        End If
                    End If

                ElseIf intNewKey = -99 Then
                    ' -99 gets a generic error message; any other non-positive result leaves the
                    ' form open with no message.
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If


            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Finally
                ' Runs on both success and error, so the user can retry after a failed upload or
                ' exception.
                pnlMain.Enabled = True
                btnOk.Enabled = True
                btnCancel.Enabled = True

                Me.Cursor = Cursors.Default
            End Try

        Else

            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

        End If


    End Sub

    ''' <summary>
    ''' 이미지 업로드 버튼 클릭
    ''' </summary>
    Private Sub btnFileOpen_Click(sender As Object, e As EventArgs) Handles btnFileOpen.Click

        ' The single button toggles: with no attachment it opens the picker, otherwise it clears
        ' the current attachment.
        Try

            '-----------------------------------------------------------------------------------------------------------------------------------
            '이미지 등록
            If txtNoticeImageFile.Text.Length = 0 Then

                '-----------------------------------------------------------------------------------------------------------------------------------
                '이미지 추가
                If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

                    '-----------------------------------------------------------------------------------------------------------------------------------
                    '이미지 사이즈 확인
                    Dim fileInfo As New FileInfo(OpenFileDialog1.FileName)
                    Dim FileSize As Long = fileInfo.Length

                    ' The limit is 5 × 1024 × 1024 = 5,242,880 bytes; a file of exactly that size
                    ' is accepted. Because of this cap, the CInt conversion below cannot overflow.
                    If FileSize > 5 * 1024 * 1024 Then  '5MB 초과
                        FUNC_MSGBOX.ShowMsg("첨부 문서는 최대 5MB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                    Else
                        blnNewAttachTF = True
                        ' The text box shows only the file name, while Tag keeps the full local
                        ' path that sbDocUpdate uploads from.
                        txtNoticeImageFile.Text = OpenFileDialog1.SafeFileName
                        txtNoticeImageFile.Tag = OpenFileDialog1.FileName
                        intDocFileSize = CInt(FileSize)

                        btnFileOpen.Text = "첨부삭제"
                    End If
                End If

            Else
                '-----------------------------------------------------------------------------------------------------------------------------------
                '첨부 문서 삭제
                blnNewAttachTF = True

                ' Clearing still sets blnNewAttachTF, so on save sbDocUpdate takes the delete
                ' branch and removes the remote file.
                txtNoticeImageFile.Text = ""
                txtNoticeImageFile.Tag = ""
                intDocFileSize = 0

                btnFileOpen.Text = "사진선택"
            End If


        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' 문서 업로드
    ''' </summary>
    Private Sub sbDocUpdate(intFileKey As Int32)

        Try
            Me.Cursor = Cursors.WaitCursor

            pgbUpload.Visible = True
            pgbUpload.Invalidate()

            ' The FTP client is disposed at the end of the Using block on every path, including
            ' after exceptions.
            Using ftp As FtpClient = New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)

                '진행상태 체크
                Dim progress As Action(Of FtpProgress) = Sub(p)
                                                             ' Progress values are clamped to 0–100 before they
                                                             ' reach the progress bar, whose Value rejects
                                                             ' anything outside its range.
                                                             If p.Progress = 100 Then
                                                                 pgbUpload.Value = 100
                                                                 pgbUpload.Invalidate()
                                                             Else
                                                                 pgbUpload.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                                 pgbUpload.Invalidate()
                                                             End If
                                                         End Sub

                'FTP 연결
                ftp.Connect()

                '-----------------------------------------------------------------------------------------------------------------------------------
                'FTP 작업 폴더 경로
                Dim FTPPath As String = VARS_FTP.FtpWorkDir & "notice/" & CStr(VARS.VARS_LOGIN_USER_KEY Mod 10) & "/" & VARS.VARS_LOGIN_USER_KEY

                ' Only Success and Failed are handled; any other status leaves the form open with
                ' no message.
                Dim status As FtpStatus
                ' Taken from the full path in Tag, so the extension is that of the newly chosen
                ' file.
                Dim strExt As String = Path.GetExtension(txtNoticeImageFile.Tag.ToString)

                '-----------------------------------------------------------------------------------------------------------------------------------
                '이미지 업로드
                If txtNoticeImageFile.Text.Length > 0 Then

                    ' Remote names include the extension, so a file with a different extension
                    ' would not be overwritten and the old one is deleted. A file with the same
                    ' extension is replaced by the Overwrite option instead. Delete errors are
                    ' ignored.
                    If strOldFileExt.Length > 0 AndAlso strOldFileExt <> strExt Then
                        Try
                            ftp.DeleteFile(FTPPath & "/on_" & CStr(intFileKey) & strOldFileExt & ".crm")
                        Catch ex As Exception
                            '삭제실패
                        End Try
                    End If

                    ' Files go to FtpWorkDir + "notice/" + (user key Mod 10) + "/" + user key,
                    ' named "on_" + notice key + extension + ".crm". For example, user 1234,
                    ' notice 57 and a ".jpg" file give "notice/4/1234/on_57.jpg.crm". Missing
                    ' directories are created, the upload is not verified, and progress feeds the
                    ' bar.
                    status = ftp.UploadFile(CStr(txtNoticeImageFile.Tag), FTPPath & "/on_" & CStr(intFileKey) & strExt & ".crm", FtpRemoteExists.Overwrite, True, FtpVerify.None, progress)

                    If status = FtpStatus.Success Then
                        If intNoticeKey = 0 Then
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원앱 공지사항 작성", 0, 0, 0, 0, False)

                            '메세지
                            FUNC_MSGBOX.ShowMsg("공지사항 작성이 완료되었습니다.", MsgBoxStyle.Information)
                        Else
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "회원앱 공지사항 수정", 0, 0, 0, 0, False)

                            '메세지
                            FUNC_MSGBOX.ShowMsg("공지사항 수정이 완료되었습니다.", MsgBoxStyle.Information)
                        End If

                        '-----------------------------------------------------------------------------------------------------------------------------------
                        '폼 종료
                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        If Me.Modal = False Then
                            Me.Close()
                        End If
                    ElseIf status = FtpStatus.Failed Then
                        ' The notice row is already saved, so the key is kept for a retry. Pushes
                        ' are unchecked and locked so a retry does not send them a second time.
                        intNoticeKey = intFileKey
                        chkSendPushTF.Checked = False
                        chkSendPushTF.Enabled = False
                        '업로드에 실패하였습니다.
                        FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Else
                    '파일을 삭제
                    Try
                        ' The attachment was cleared, so the file stored under the old extension
                        ' is removed. Errors are ignored so a missing remote file does not block
                        ' completion.
                        ftp.DeleteFile(FTPPath & "/on_" & CStr(intFileKey) & strOldFileExt & ".crm")
                    Catch ex As Exception
                        '삭제실패
                    End Try
                    If intNoticeKey = 0 Then
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "회원앱 공지사항 작성", 0, 0, 0, 0, False)

                        '메세지
                        FUNC_MSGBOX.ShowMsg("공지사항 작성이 완료되었습니다.", MsgBoxStyle.Information)
                    Else
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "회원앱 공지사항 수정", 0, 0, 0, 0, False)

                        '메세지
                        FUNC_MSGBOX.ShowMsg("공지사항 수정이 완료되었습니다.", MsgBoxStyle.Information)
                    End If
                    Me.DialogResult = DialogResult.OK
                    '폼 사라지기
                    If Me.Modal = False Then Me.Close()
                End If


            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' The progress bar is hidden after success, failure or exception alike.
            pgbUpload.Visible = False

            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
