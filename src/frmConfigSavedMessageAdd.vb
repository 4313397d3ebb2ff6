' Lets the signed-in user create or edit a saved SMS/MMS message with an optional image. Load
' fills the sender combo and a list of text macros, and reads the stored row into the controls
' when a message key above zero was given. OK saves the row through one stored procedure that
' returns a key. Only if the image was picked or cleared in this session does the form then upload
' or delete the image on the FTP server, using that key. blnNewAttachTF links the image button to
' that save path, and intMessageKey chooses the insert or update wording and work-log entry.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports FluentFTP
Imports RiverControl

Public Class frmConfigSavedMessageAdd

    Private intMessageKey As Integer = 0
    ''' <summary>
    ''' Set True whenever an image is picked or cleared. sbDocUpdate sets it False before its FTP
    ''' work, and btnOk sets it True again when the form did not reach OK, so the next OK retries
    ''' the FTP step.
    ''' </summary>
    Private blnNewAttachTF As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' A key above zero makes Load fill the controls from the stored message.
    ''' </summary>
    Public Sub New(ByVal InMessageKey As Integer)
        InitializeComponent()
        intMessageKey = InMessageKey
    End Sub

    Private Sub frmConfigSavedMessageAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "발신번호")
        ' Each macro token is the item text and its description is the subitem; double-clicking a
        ' row appends the token to the message.
        lvMacro.Items.Add("{회사}", 0).SubItems.Add("사업자상의 회사명")
        lvMacro.Items.Add("{번호}", 0).SubItems.Add("회원 번호")
        lvMacro.Items.Add("{이름}", 0).SubItems.Add("회원의 이름")
        lvMacro.Items.Add("{이름2}", 0).SubItems.Add("성을 제외한 이름")
        lvMacro.Items.Add("{별명}", 0).SubItems.Add("회원의 별명")
        lvMacro.Items.Add("{호칭}", 0).SubItems.Add("회원의 호칭")
        lvMacro.Items.Add("{그룹}", 0).SubItems.Add("회원의 그룹명")
        lvMacro.Items.Add("{이메일}", 0).SubItems.Add("회원의 이메일 주소")
        lvMacro.Items.Add("{광고동의}", 0).SubItems.Add("마케팅 수신 동의 여부")
        lvMacro.Items.Add("{동의일자}", 0).SubItems.Add("마케팅 수신 동의(또는 거부) 일자")
        lvMacro.Items.Add("{포인트}", 0).SubItems.Add("적립 포인트")
        lvMacro.Items.Add("{누적포인트}", 0).SubItems.Add("현재 포인트")
        lvMacro.Items.Add("{담당자}", 0).SubItems.Add("담당자 이름")
        lvMacro.Items.Add("{담당자휴대폰}", 0).SubItems.Add("담당자 휴대폰")
        lvMacro.Items.Add("{담당자이메일}", 0).SubItems.Add("담당자 이메일")

        If intMessageKey > 0 Then
            Call update_info()
        End If
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Every returned row overwrites the same controls, so if several rows came back the
            ' last one would win.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOSMS_SAVED_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@MessageKey", intMessageKey))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtContents.Text = dr.Item("MessageText").ToString()
                    If dr.Item("SenderNumber").ToString().Length > 0 Then
                        ' The combo key is reset before the stored sender is selected. If the
                        ' stored number is empty, the combo keeps whatever Load put there.
                        cboSender.fnSetKey() = 0
                        RiverControl.RcCode.fnSetComboValue(cboSender, dr.Item("SenderNumber").ToString(), "SenderNumber")
                    End If
                    chkAdverTF.Checked = CBool(dr.Item("AdverTF"))
                    txtMmsImage.Text = dr.Item("MmsImage").ToString()
                    ' Only the file name is restored; Tag stays unset. That path is never uploaded
                    ' unless the user picks a new file, because upload needs blnNewAttachTF.
                    If txtMmsImage.Text.Length > 0 Then
                        btnMmsImage.Text = "이미지삭제"
                    End If
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the panel and buttons before checking, so the caller must re-enable them. btnOk
    ''' does this on failure and again in Finally. Only empty message text makes it return False.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        fnFormValidCheck = True
        If txtContents.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("메시지를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtContents.Focus()
            fnFormValidCheck = False
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim strSenderNumber As String = ""
            ' A combo key of zero or less saves an empty sender number.
            If cboSender.fnGetSelectedKey() > 0 Then
                strSenderNumber = RiverControl.RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString()
            End If


            ' The same procedure serves insert and update, and its scalar result is the saved
            ' message's key. That key also names the image file; a result of zero or less is shown
            ' as a program error.
            Dim intFileKey As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOSMS_SAVED_INSERT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                   New SqlClient.SqlParameter("@MessageKey", intMessageKey),
                                                                   New SqlClient.SqlParameter("@MessageText", txtContents.Text),
                                                                   New SqlClient.SqlParameter("@SenderNumber", strSenderNumber),
                                                                   New SqlClient.SqlParameter("@AdverTF", chkAdverTF.Checked),
                                                                   New SqlClient.SqlParameter("@MmsImage", txtMmsImage.Text)))

            If intFileKey > 0 Then
                ' When the image changed, sbDocUpdate shows the success message and sets OK, and
                ' only after the FTP step succeeds.
                If blnNewAttachTF Then
                    Call Me.sbDocUpdate(intFileKey)
                    ' The FTP step failed or was skipped, so the flag and key are kept for a
                    ' retry. Exit Sub still runs Finally, which re-enables the controls.
                    If Me.DialogResult <> DialogResult.OK Then
                        blnNewAttachTF = True
                        intMessageKey = intFileKey
                    End If
                    Exit Sub
                Else
                    If intMessageKey = 0 Then
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 저장 메시지 등록", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("새 메시지가 등록되었습니다.", MsgBoxStyle.Information)
                    Else
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 저장 메시지 수정", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("메시지가 수정되었습니다.", MsgBoxStyle.Information)
                    End If
                    ' Setting OK closes the form when it is shown modally.
                    Me.DialogResult = DialogResult.OK
                End If
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True

            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The remote file is FtpWorkDir &amp; "mms/&lt;userkey Mod
    ''' 10&gt;/saved_&lt;userkey&gt;_&lt;key&gt;.jpg". For example, user 1234 and key 56 give
    ''' "mms/4/saved_1234_56.jpg". The name always ends in .jpg, whatever the picked file's type.
    ''' </summary>
    Private Sub sbDocUpdate(ByVal intFileKey As Integer)

        Try
            Me.Cursor = Cursors.WaitCursor
            ProgressBar.Visible = True
            ProgressBar.Invalidate()
            ' Cleared up front; if OK is not reached, btnOk sets it again.
            blnNewAttachTF = False

            Using ftp As FtpClient = New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)

                ' Clamps the reported progress to 0–100 before assigning it to the bar.
                Dim fx As Action(Of FtpProgress) = New Action(Of FtpProgress)(Sub(p)
                                                                                  If p.Progress = 100 Then
                                                                                      ProgressBar.Value = 100
                                                                                      ProgressBar.Invalidate()
                                                                                  Else
                                                                                      ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                                                      ProgressBar.Invalidate()
                                                                                  End If
                                                                              End Sub)

                Dim ftpStatus As FtpStatus

                ftp.Connect()
                If txtMmsImage.Text.Length > 0 Then
                    ' Tag holds the full local path. Overwrite replaces an earlier image for the
                    ' same key, and True lets the client create missing remote folders.
                    ftpStatus = ftp.UploadFile(CStr(txtMmsImage.Tag), VARS_FTP.FtpWorkDir & "mms/" & (VARS_LOGIN_USER_KEY Mod 10) & "/saved_" & VARS_LOGIN_USER_KEY & "_" & intFileKey.ToString() & ".jpg", FtpRemoteExists.Overwrite, True, FtpVerify.None, fx)
                    ' Any status other than Success or Failed shows no message and leaves
                    ' DialogResult unset.
                    If ftpStatus = FtpStatus.Success Then
                        If intMessageKey = 0 Then
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 저장 메시지 등록", 0, 0, 0, 0, False)
                            FUNC_MSGBOX.ShowMsg("새 메시지가 등록되었습니다.", MsgBoxStyle.Information)
                        Else
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 저장 메시지 수정", 0, 0, 0, 0, False)
                            FUNC_MSGBOX.ShowMsg("메시지가 수정되었습니다.", MsgBoxStyle.Information)
                        End If
                        Me.DialogResult = DialogResult.OK
                    ElseIf ftpStatus = FtpStatus.Failed Then
                        FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Else
                    ' A failed delete, such as when no file exists, is ignored so that clearing
                    ' the image still completes.
                    Try
                        ftp.DeleteFile(VARS_FTP.FtpWorkDir & "mms/" & (VARS_LOGIN_USER_KEY Mod 10) & "/saved_" & VARS_LOGIN_USER_KEY & "_" & intFileKey.ToString() & ".jpg")
                    Catch ex As Exception

                    End Try
                    Me.DialogResult = DialogResult.OK
                    ' Setting DialogResult closes only a modal form, so a modeless one is closed
                    ' explicitly.
                    If Not Me.Modal Then
                        Me.Close()
                    End If
                End If

            End Using

        Catch ex As Exception
            ' Connection or transfer exceptions leave DialogResult unset, so btnOk keeps the retry
            ' state.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ProgressBar.Visible = False

            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub lvMacro_DoubleClick(sender As Object, e As EventArgs) Handles lvMacro.DoubleClick
        If lvMacro.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        ' Appends at the end of the text, not at the caret. SubItems(0) is the item's own text,
        ' the token.
        txtContents.AppendText(lvMacro.SelectedItems(0).SubItems(0).Text)
    End Sub


    ''' <summary>
    ''' The button toggles: with no image name it picks a file, otherwise it clears the image.
    ''' </summary>
    Private Sub btnMmsImage_Click(sender As Object, e As EventArgs) Handles btnMmsImage.Click
        Try
            If txtMmsImage.Text.Length = 0 Then
                If OpenFileDialog1.ShowDialog = DialogResult.OK Then
                    Using imageStream As Stream = OpenFileDialog1.OpenFile()
                    Dim fileSize As Long = imageStream.Length
                    ' The limit is 256,000 bytes, so a 260,000-byte file is rejected before it is
                    ' decoded.
                    If fileSize > 256000 Then
                        Call FUNC_MSGBOX.ShowMsg("이미지 파일의 크기는 256KB 보다 작아야 합니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                    ' A file that is not a readable image makes FromStream throw, which is
                    ' reported by the outer Catch. Each side may be at most 1500 px, so 1600×900
                    ' is rejected.
                    Using img As Image = Image.FromStream(imageStream)
                    If img.Width > 1500 Or img.Height > 1500 Then
                        Call FUNC_MSGBOX.ShowMsg("이미지 크기는 1500px × 1500px 이하만 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                    ' Only the path is kept; the file is read again from disk at upload time.
                    imageStream.Close()
                    blnNewAttachTF = True
                    txtMmsImage.Text = OpenFileDialog1.SafeFileName
                    txtMmsImage.Tag = OpenFileDialog1.FileName
                    btnMmsImage.Text = "이미지삭제"
                    End Using
                    End Using
                End If
            Else
                ' Marking the change makes the next save delete the remote image instead of
                ' uploading one.
                blnNewAttachTF = True
                txtMmsImage.Text = ""
                txtMmsImage.Tag = ""
                btnMmsImage.Text = "불러오기"
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
