' Creates or edits a counsel chart, which is a name plus one image file. A positive key given to
' the constructor makes Load fill the fields from the select procedure. OK validates the form and
' saves through the insert procedure. When the attachment was picked or removed, it then uploads
' or deletes the image on an FTP server. Three fields carry state between the handlers: the chart
' key, a pending-attachment flag and the size in kilobytes. The dialog result becomes OK only at
' the end of a save path, so a failed upload leaves the form open for a retry.
Imports FluentFTP

Public Class frmConfigCounselChartAdd
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Zero selects the register work log and messages, and a positive value selects the modify
    ''' ones; after a failed upload it takes the key returned by the save.
    ''' </summary>
    Private intCounselChartKey As Integer = 0
    ''' <summary>
    ''' True while a picked or removed attachment has not yet been applied on the FTP server;
    ''' sbDocUpdate clears it and restores it in its Finally unless the dialog finished.
    ''' </summary>
    Private blnNewAttachTF As Boolean = False
    ''' <summary>
    ''' Kilobytes, stored with the chart row; zero when there is no attachment.
    ''' </summary>
    Private intAttachFileSize As Integer = 0

    Public Sub New()

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
    End Sub

    Public Sub New(ByVal CounselChartKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        intCounselChartKey = CounselChartKey
    End Sub

    Private Sub frmConfigCounselChartAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A zero key leaves the fields empty for a new chart.
        If intCounselChartKey > 0 Then
            Call update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            'DB에 CounselChart 관련 정보가 존재하면 해당 정보 불러오기
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COUNSELCHART_SELECT",
                                            New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                            New System.Data.SqlClient.SqlParameter("@CounselChartKey", intCounselChartKey))

            If dt.Rows.Count > 0 Then
                ' If several rows come back, the last row's values remain in the fields.
                For Each dr As DataRow In dt.Rows
                    'CounselChart 정보 할당
                    txtChartName.Text = dr("ChartName").ToString
                    txtChartFileName.Text = dr("ChartFileName").ToString
                    intAttachFileSize = dr("ChartFileSize")
                Next
                ' A stored file name puts the button into remove mode, so the next click clears
                ' the attachment instead of opening the picker.
                If txtChartFileName.Text.Length > 0 Then btnFileOpen.Text = "첨부삭제"
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the controls before checking; on False the caller re-enables them, and on True the
    ''' Finally in btnOk_Click does.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtChartName.Text.Length = 0 Then
            ShowMsg("차트명을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtChartName.Focus()
            Return False
        End If

        If txtChartFileName.Text.Length = 0 Then
            ShowMsg("차트 이미지를 등록하여 주세요.", MsgBoxStyle.Exclamation)
            txtChartFileName.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Me.fnFormValidCheck = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Dim intResult As Integer = 0
        Try
            Me.Cursor = Cursors.WaitCursor

            'CounselChart 정보 저장하기
            intResult = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_COUNSELCHART_INSERT",
                                                   New System.Data.SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                   New System.Data.SqlClient.SqlParameter("@CounselChartKey", intCounselChartKey),
                                                   New System.Data.SqlClient.SqlParameter("@ChartName", txtChartName.Text),
                                                   New System.Data.SqlClient.SqlParameter("@ChartFileName", txtChartFileName.Text),
                                                   New System.Data.SqlClient.SqlParameter("@ChartFileSize", intAttachFileSize))
            ' A positive result is taken as the saved chart's key and is also used to name the
            ' remote file; -1 means a duplicate name; any other value is reported as an error.
            If intResult > 0 Then
                If blnNewAttachTF = True Then
                    'CounselChartKey가 존재할 경우, 파일이 첨부되었다면
                    'FTP 서버로 파일 업로드 후 결과 확인
                    Call sbDocUpdate(intResult)
                    ' Keep the saved key so that a retry updates the same chart.
                    If Me.DialogResult <> Windows.Forms.DialogResult.OK Then intCounselChartKey = intResult
                Else
                    'CounselChartKey가 존재할 경우, 파일에 변경없음
                    If intCounselChartKey = 0 Then
                        ' The log entry and message depend on whether the form started with a key,
                        ' not on the returned key.
                        Call fnAddWorking(WORK_INSERT, "[설정] 상담 차트 등록")
                        ShowMsg("새로운 상담 차트카 등록되었습니다.", MsgBoxStyle.Information)
                    Else
                        Call fnAddWorking(WORK_UPDATE, "[설정] 상담 차트 수정")
                        ShowMsg("상담 차트가 변경되었습니다.", MsgBoxStyle.Information)
                    End If

                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If
            ElseIf intResult = -1 Then
                ShowMsg("이미 등록한 상담 차트명입니다.", MsgBoxStyle.Exclamation)
                txtChartName.Text = ""
                txtChartName.Focus()
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Builds the remote path FtpWorkDir &amp; "chart/&lt;user key Mod 10&gt;/&lt;user
    ''' key&gt;/c_&lt;chart key&gt;.jpg", because Mod binds tighter than &amp;; for user 1234 and
    ''' chart 56 that gives chart/4/1234/c_56.jpg.
    ''' </summary>
    Private Sub sbDocUpdate(ByVal intFileKey As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor
            ProgressBar.Visible = True
            ProgressBar.Invalidate()

            ' Cleared up front so that only an unfinished run turns it back on in Finally.
            blnNewAttachTF = False

            Using ftp As New FtpClient(FtpHostname, FtpPort, FtpUsername, FtpPassword)
                Dim result As FtpStatus
                ' Clamps the reported percentage to 0–100 before assigning it to the bar.
                Dim progress As Action(Of FtpProgress) = Sub(p)
                                                             If p.Progress = 100 Then
                                                                 ProgressBar.Value = 100
                                                                 ProgressBar.Invalidate()
                                                             Else
                                                                 ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                                 ProgressBar.Invalidate()
                                                             End If
                                                         End Sub

                ftp.Connect()
                ' An empty name means the user removed the attachment, so the remote file is
                ' deleted instead.
                If txtChartFileName.Text.Length > 0 Then
                    ' Tag holds the full local path and Text only the file name; Overwrite
                    ' replaces the image for the same chart key, and True creates missing remote
                    ' folders.
                    result = ftp.UploadFile(txtChartFileName.Tag, FtpWorkDir & "chart/" & VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS_LOGIN_USER_KEY & "/c_" & intFileKey & ".jpg", FtpRemoteExists.Overwrite, True, FtpVerify.None, progress)
                    If result = FtpStatus.Success Then
                        If intCounselChartKey = 0 Then
                            Call fnAddWorking(WORK_INSERT, "[설정] 상담 차트 등록")
                            ShowMsg("새로운 상담 차트카 등록되었습니다.", MsgBoxStyle.Information)
                        Else
                            Call fnAddWorking(WORK_UPDATE, "[설정] 상담 차트 수정")
                            ShowMsg("상담 차트가 변경되었습니다.", MsgBoxStyle.Information)
                        End If

                        Me.DialogResult = Windows.Forms.DialogResult.OK
                        ' Setting DialogResult closes the form only when it is shown modally, so a
                        ' modeless form is closed here.
                        If Me.Modal = False Then Me.Close()
                    ElseIf result = FtpStatus.Failed Then
                        ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Else
                    Try
                        ' Delete errors are ignored, for example when no remote file exists, so
                        ' the removal still finishes with OK.
                        ftp.DeleteFile(FtpWorkDir & "chart/" & VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS_LOGIN_USER_KEY & "/c_" & intFileKey & ".jpg")
                    Catch ex As Exception

                    End Try

                    Me.DialogResult = Windows.Forms.DialogResult.OK
                    If Me.Modal = False Then Me.Close()
                End If
            End Using
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            ' Without a completed save the attachment is still pending.
            If Me.DialogResult <> Windows.Forms.DialogResult.OK Then blnNewAttachTF = True
            ProgressBar.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Toggles between picking a file and removing the current one, depending on whether a file
    ''' name is shown.
    ''' </summary>
    Private Sub btnFileOpen_Click(sender As Object, e As EventArgs) Handles btnFileOpen.Click
        Try
            If txtChartFileName.Text.Length = 0 Then
                Dim dlgrst As DialogResult = OpenFileDialog1.ShowDialog()
                If dlgrst = Windows.Forms.DialogResult.OK Then
                    Dim fileinfo As New System.IO.FileInfo(OpenFileDialog1.FileName)
                    ' The limit is 2,097,152 bytes; a larger file is rejected and leaves all state
                    ' unchanged.
                    If fileinfo.Length > (1024 * 1024 * 2) Then
                        ShowMsg("첨부파일은 최대 2MB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                    blnNewAttachTF = True
                    txtChartFileName.Text = OpenFileDialog1.SafeFileName
                    txtChartFileName.Tag = OpenFileDialog1.FileName
                    ' Division gives a Double that is rounded on conversion to Integer; 1,500,000
                    ' bytes gives 1464.84, stored as 1465.
                    intAttachFileSize = fileinfo.Length / 1024
                    btnFileOpen.Text = "첨부삭제"
                End If
            Else
                ' Marking removal as pending makes the next successful save delete the remote
                ' image.
                blnNewAttachTF = True
                txtChartFileName.Text = ""
                txtChartFileName.Tag = ""
                intAttachFileSize = 0
                btnFileOpen.Text = "불러오기"
            End If
        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class
