' Dialog that adds or edits one document attached to a staff login. It shows the staff member's
' details and collects a title, a memo and a local file. It saves the record through a stored
' procedure and uploads the file over FTP. The constructor sets the mode: a file key of 0 means a
' new record, and a positive key means an existing one, which Load reads into the fields.
' btnFileOpen toggles between picking and clearing a file and sets blnNewAttachTF, so btnOk_Click
' calls sbDocUpdate after the database save. The upload runs only after the procedure returns a
' positive file key, which also names the remote file.
Imports FluentFTP
Imports System.IO

Public Class frmStaffFileAdd
    ''' <summary>
    ''' Creates the form for a new document; intFileKey stays 0, so Load skips update_info and
    ''' validation demands a file.
    ''' </summary>
    Public Sub New(LoginKey As Integer)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intLoginKey = LoginKey
    End Sub
    ''' <summary>
    ''' Opens an existing document record; a positive FileKey makes Load fill the fields, and later
    ''' saves take the edit branches.
    ''' </summary>
    Public Sub New(LoginKey As Integer, FileKey As Integer)
        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intLoginKey = LoginKey
        intFileKey = FileKey
    End Sub

    Dim intLoginKey As Integer = 0
    Dim intFileKey As Integer = 0
    ''' <summary>
    ''' Set by btnFileOpen whenever a file is picked or cleared; only then does btnOk_Click hand off
    ''' to sbDocUpdate instead of finishing itself.
    ''' </summary>
    Dim blnNewAttachTF As Boolean = False
    ''' <summary>
    ''' Extension of the stored file name, read in update_info; sbDocUpdate uses it to build the
    ''' remote name of the old copy to delete.
    ''' </summary>
    Dim strOldFileExt As String = ""
    Dim intDocFileSize As Integer = 0

    Private Sub frmMemberFileAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        update_staff()
        If intFileKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub update_staff()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' With several rows each one overwrites the fields, so the last row wins; the Trim
            ' drops the joining space when a grade or position name is empty.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_SELECT_DETAIL", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@LoginKey", intLoginKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtStaffCode.Text = dr("StaffCode").ToString()
                    txtLoginGroupName.Text = (dr("LoginGroupName").ToString() & " " & dr("LoginGradeName").ToString()).Trim()
                    txtLoginName.Text = (dr("LoginName").ToString() & " " & dr("LoginPositionName").ToString()).Trim()
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_LOGINUSER_FILE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@FileKey", intFileKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtDocTitle.Text = dr("DocTitle").ToString()
                    txtDocFileName.Text = dr("DocFileName").ToString()
                    txtEtcMemo.Text = dr("EtcMemo").ToString()
                    intDocFileSize = CInt(dr("DocFileSize"))
                    ' Taken from the stored name, not from the text box, so it still names the
                    ' remote file after the user clears or replaces the attachment.
                    strOldFileExt = Path.GetExtension(dr("DocFileName").ToString())
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled before checking; on failure btnOk_Click re-enables them, and on
        ' success its Finally does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtDocTitle.Text.Length = 0 Then
            ShowMsg("문서 제목을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtDocTitle.Focus()
            Return False
        ElseIf intFileKey = 0 AndAlso txtDocFileName.Text.Length = 0 Then
            ShowMsg("첨부 문서를 등록하여 주세요.", MsgBoxStyle.Exclamation)
            btnFileOpen.Focus()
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

            Dim intReturnFileKey As Integer = 0
            ' A positive result is the saved record's key and a negative one a rejection code;
            ' @FileKey carries 0 for a new record or the edited key.
            intReturnFileKey = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_FILE_INSERT",
                                                          New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                          New SqlClient.SqlParameter("@FileKey", intFileKey),
                                                          New SqlClient.SqlParameter("@LoginKey", intLoginKey),
                                                          New SqlClient.SqlParameter("@DocTitle", txtDocTitle.Text),
                                                          New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text),
                                                          New SqlClient.SqlParameter("@DocFileName", txtDocFileName.Text),
                                                          New SqlClient.SqlParameter("@DocFileSize", intDocFileSize)))

            If intReturnFileKey > 0 Then
                ' With a changed attachment, messages, the work log and closing are left to
                ' sbDocUpdate, which names the remote file after the returned key.
                If blnNewAttachTF Then
                    sbDocUpdate(intReturnFileKey)
                    ' If the upload did not end with OK, the returned key is kept so the next
                    ' click sends it as @FileKey and sbDocUpdate treats the retry as an edit of
                    ' the same record.
                    If Me.DialogResult <> Windows.Forms.DialogResult.OK Then intFileKey = intReturnFileKey
                Else
                    If intFileKey = 0 Then
                        fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "직원 파일 등록", 0, 0, 0, 0, False)
                        ShowMsg("문서 등록이 완료되었습니다.", MsgBoxStyle.Information)
                    Else
                        fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "직원 파일 수정", 0, 0, 0, 0, False)
                        ShowMsg("문서 수정이 완료되었습니다.", MsgBoxStyle.Information)
                    End If

                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    ' A non-modal form must close itself; a modal one closes once DialogResult is
                    ' set.
                    If Me.Modal = False Then
                        Me.Close()
                    End If
                End If
            Else
                ' Negative codes map to messages: -5 and -3 report total quotas of 5GB and 500MB,
                ' -4 and -2 per-staff quotas of 200MB and 10MB, -1 a general error; any other
                ' value shows nothing.
                If intReturnFileKey = -5 Then
                    ShowMsg("등록 가능한 총 용량 합계는 최대 5GB입니다.", MsgBoxStyle.Exclamation)
                ElseIf intReturnFileKey = -4 Then
                    ShowMsg("직원당 등록 가능한 용량 합계는 최대 200MB입니다.", MsgBoxStyle.Exclamation)
                ElseIf intReturnFileKey = -3 Then
                    ShowMsg("등록 가능한 총 용량 합계는 최대 500MB입니다.", MsgBoxStyle.Exclamation)
                ElseIf intReturnFileKey = -2 Then
                    ShowMsg("직원당 등록 가능한 용량 합계는 최대 10MB입니다.", MsgBoxStyle.Exclamation)
                ElseIf intReturnFileKey = -1 Then
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Restores the controls disabled by fnFormValidCheck whether the save succeeded, was
            ' rejected or threw.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnFileOpen_Click(sender As Object, e As EventArgs) Handles btnFileOpen.Click
        Try
            ' The button doubles as pick and remove: an empty name means pick, otherwise the
            ' current attachment is cleared.
            If txtDocFileName.Text.Length = 0 Then
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Dim FileInfo1 As FileInfo = New FileInfo(OpenFileDialog1.FileName)
                    ' The limit is 1024*1024*5 = 5,242,880 bytes; a 6,000,000-byte file is refused
                    ' and no field changes.
                    If FileInfo1.Length > (1024 * 1024 * 5) Then
                        ShowMsg("첨부 문서는 최대 5MB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                    blnNewAttachTF = True
                    txtDocFileName.Text = OpenFileDialog1.SafeFileName
                    ' SafeFileName is only the name stored in the database; the full path kept in
                    ' Tag is what sbDocUpdate uploads and takes the extension from.
                    txtDocFileName.Tag = OpenFileDialog1.FileName
                    intDocFileSize = CInt(FileInfo1.Length)
                    btnFileOpen.Text = "문서삭제"

                    If txtDocTitle.Text.Length = 0 Then
                        ' A blank title defaults to the file name without extension, so report.pdf
                        ' gives report.
                        txtDocTitle.Text = Path.GetFileNameWithoutExtension(OpenFileDialog1.SafeFileName)
                    End If
                End If
            Else
                ' Clearing also counts as a new attachment so that saving runs sbDocUpdate, which
                ' deletes the remote file.
                blnNewAttachTF = True
                txtDocFileName.Text = ""
                txtDocFileName.Tag = ""
                intDocFileSize = 0
                btnFileOpen.Text = "불러오기"
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The parameter is the key returned by the save and shadows the field; Me.intFileKey still
    ''' tells whether the form was opened for an edit.
    ''' </summary>
    Private Sub sbDocUpdate(ByVal intFileKey As Integer)
        Try
            'ftp 파일 업로드
            Me.Cursor = Cursors.WaitCursor
            ProgressBar.Visible = True
            ProgressBar.Invalidate()

            Using cli As New FluentFTP.FtpClient(FtpHostname, FtpPort, FtpUsername, FtpPassword)
                Dim strResult As FluentFTP.FtpStatus
                Dim progress As Action(Of FluentFTP.FtpProgress) =
                    Sub(p)
                        ' Progress is a percentage; values are clamped to the 0 to 100 range the
                        ' bar accepts.
                        If p.Progress = 100.0 Then
                            ProgressBar.Value = 100
                            ProgressBar.Invalidate()
                            Exit Sub
                        End If

                        ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                        ProgressBar.Invalidate()
                    End Sub

                cli.Connect()

                ' After a clear, Tag holds an empty string, so this extension is empty and only
                ' the else branch is used, with the old extension.
                Dim strFileExt As String = Path.GetExtension(txtDocFileName.Tag.ToString())

                If txtDocFileName.Text.Length > 0 Then
                    ' The remote path groups files by user key mod 10, then by user key: user 1234
                    ' and file 56 with .pdf give board/4/1234/s_56.pdf.crm under FtpWorkDir,
                    ' overwritten if present.
                    strResult = cli.UploadFile(CStr(txtDocFileName.Tag), FtpWorkDir & "board/" & CStr(VARS_LOGIN_USER_KEY Mod 10) & "/" & CStr(VARS_LOGIN_USER_KEY) & "/s_" & CStr(intFileKey) & strFileExt & ".crm", FtpRemoteExists.Overwrite, True, FluentFTP.FtpVerify.None, progress)

                    If strResult = FtpStatus.Success Then
                        ' The extension is part of the remote name, so Overwrite cannot replace a
                        ' copy with another extension; the old one is deleted, and a failed delete
                        ' does not block success.
                        If Me.intFileKey > 0 AndAlso strOldFileExt <> strFileExt Then
                            Try
                                cli.DeleteFile(FtpWorkDir & "board/" & CStr(VARS_LOGIN_USER_KEY Mod 10) & "/" & CStr(VARS_LOGIN_USER_KEY) & "/s_" & CStr(intFileKey) & strOldFileExt & ".crm")
                            Catch ex As Exception
                                '에러 무시
                            End Try
                        End If
                        If Me.intFileKey = 0 Then
                            fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "파일 등록", intLoginKey, 0, 0, 0, False)
                            ShowMsg("파일 등록이 완료되었습니다.", MsgBoxStyle.Information)
                        Else
                            fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "파일 수정", intLoginKey, 0, 0, 0, False)
                            ShowMsg("파일 수정이 완료되었습니다.", MsgBoxStyle.Information)
                        End If

                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        If Me.Modal = False Then
                            Me.Close()
                        End If
                    ElseIf strResult = FtpStatus.Failed Then
                        ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Else
                    ' An empty name here means the attachment was cleared on an existing record;
                    ' the old remote copy is removed and the form closes without a message.
                    Try
                        cli.DeleteFile(FtpWorkDir & "board/" & CStr(VARS_LOGIN_USER_KEY Mod 10) & "/" & CStr(VARS_LOGIN_USER_KEY) & "/s_" & CStr(intFileKey) & strOldFileExt & ".crm")
                    Catch ex As Exception
                        '에러 무시
                    End Try
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    If Me.Modal = False Then
                        Me.Close()
                    End If
                End If
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' The bar is hidden whether or not the upload finished.
            ProgressBar.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
