' Lets a user attach a document to a member record, or edit one already attached. On load the form
' shows the member's name and mobile, and when a file key is given it also shows the stored title,
' file name, memo and size. Saving first writes the record through a stored procedure, which
' returns the file key or a negative quota code. Only when an attachment was picked or cleared in
' this session does it then upload the local file to FTP, or delete the remote copy, under a path
' built from the login user key and that file key. The field intFileKey stays 0 for a new record
' until a save succeeds, and validation, messages and work logs all branch on it, so the order in
' which it is updated matters.
Imports System.IO
Imports FluentFTP

Public Class frmMemberFileAdd
    Inherits RenriLia.frm00ShowDialog

    Dim intMemberKey As Integer = 0
    ''' <summary>
    ''' Zero means a new record. It is set by the second constructor for editing, and it takes the
    ''' returned key after a save that handled an attachment.
    ''' </summary>
    Dim intFileKey As Integer = 0

    Dim strMemberName As String = ""
    Dim strMemberMobile As String = ""

    ''' <summary>
    ''' Set True whenever a file is picked or cleared. It sends the save through sbDocUpdate so the
    ''' FTP copy is uploaded or deleted to match.
    ''' </summary>
    Dim blnNewAttachTF As Boolean = False
    Dim intAttachFileSize As Integer = 0

    ''' <summary>
    ''' Extension of the stored file name, read in update_info. sbDocUpdate uses it to rebuild the
    ''' remote name of the old file when deleting it.
    ''' </summary>
    Dim strOldFileExt As String = ""

    Dim intDocFileSize As Integer = 0

    ''' <summary>
    ''' Opens the form for a new document. intFileKey stays 0.
    ''' </summary>
    Sub New(ByVal InMemberKey As Integer)
        InitializeComponent()
        intMemberKey = InMemberKey
    End Sub

    ''' <summary>
    ''' Opens the form for an existing document. The second argument is stored as the file key.
    ''' </summary>
    Sub New(ByVal MemberKey As Integer, ByVal MemberCounselKey As Integer)
        InitializeComponent()
        intMemberKey = MemberKey
        intFileKey = MemberCounselKey
    End Sub

    ''' <summary>
    ''' Member details load on every open. File details load only when a file key was given, and
    ''' they overwrite the blank fields.
    ''' </summary>
    Private Sub frmMemberFileAdd_Load(sender As Object, e As EventArgs) Handles Me.Load
        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()
        update_member()
        If intFileKey > 0 Then
            update_info()
        End If
    End Sub

    Private Sub sbInitPermit()
        ' Skipped in the designer, where the global permission values are not meant to be read.
        If Not Me.DesignMode Then

            Dim blnAdminPermitTF As Boolean = VARS.VARS_ADMIN_TF
            Dim blnLoginAdminTF As Boolean = (VARS.VARS_LOGIN_LOGINUSER_KEY > 0 And Not VARS_MENUUSE.VARS_ADMIN_PERMIT_TF)

            Dim blnCompanyPermitTF As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF
            Dim blnAgentPermitTF As Boolean = VARS_MENUUSE.VARS_USE_COMPANY_TF

            Dim blnLockerPermitTF As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF
            Dim blnLockerUseTF As Boolean = VARS_MENUUSE.VARS_USE_LOCKER_TF

            Dim blnPayemntPermitTF As Boolean = VARS_MENUUSE.VARS_USE_PAYMENT_TF
            Dim blnPaymentTF As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF
            Dim blnMemberPaymentTF As Boolean = VARS_MENUUSE.VARS_MENU_MEMBER_PAYMENT_TF And VARS_MENUUSE.VARS_USE_PAYMENT_TF
            Dim intIPSRentalCount As Integer = VARS.VARS_PAYMENT_RENT_COUNT
            Dim intIPSServiceCount As Integer = VARS.VARS_PAYMENT_SERVICE_COUNT
            Dim blnMemoTF As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF
            Dim blnMemoPermitTF As Boolean = VARS_MENUUSE.VARS_USE_MEMO_TF

            Dim blnReservePermit As Boolean = VARS_MENUUSE.VARS_USE_RESERVE_TF
            Dim blnReserveTF As Boolean = VARS_MENUUSE.VARS_MENU_RESERVE_TF
            Dim blnCounselPermit As Boolean = VARS_MENUUSE.VARS_USE_COUNSEL_TF
            Dim blnCounselTF As Boolean = VARS_MENUUSE.VARS_MENU_COUNSEL_TF
            Dim blnAttendPermitTF As Boolean = VARS_MENUUSE.VARS_USE_ATTEND_TF
            Dim blnAttendTF As Boolean = VARS_MENUUSE.VARS_MENU_ATTEND_TF
            Dim blnPointPermitTF As Boolean = VARS_MENUUSE.VARS_USE_POINT_TF
            Dim blnPointTF As Boolean = VARS_MENUUSE.VARS_MENU_POINT_TF
            Dim blnFilePermitTF As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF
            Dim blnFileTF As Boolean = VARS_MENUUSE.VARS_MENU_FILE_TF

            Dim blnFitnessFilePermitTF As Boolean = VARS_MENUUSE.VARS_USE_FILE_TF
            Dim blnFitnessInbodyPermitTF As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF
            Dim blnFitnessInbodyTF As Boolean = VARS_MENUUSE.VARS_MENU_LOGIS_TF
            Dim blnInbodyPrintTF As Boolean = VARS_MENUUSE.VARS_USE_LOGIS_TF And VARS_MENUUSE.VARS_MENU_LOGIS_TF

            Dim blnMemberAddTF As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_ADD_TF
            Dim blnMemberRemoveTF As Boolean = VARS_MENUUSE.VARS_PERMIT_MEMBER_REMOVE_TF

            Dim blnInfoAddTF As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            Dim blnInfoRemoveTF As Boolean = VARS_MENUUSE.VARS_PERMIT_INFO_REMOVE_TF

            Dim blnSMSPermitTF As Boolean = VARS_MENUUSE.VARS_SMS_TF
            Dim blnExcelPermitTF As Boolean = VARS_MENUUSE.VARS_EXCEL_TF
            Dim blnPrintPermitTF As Boolean = VARS_MENUUSE.VARS_PRINT_TF
            Dim blnPrintFormPermitTF As Boolean = VARS_MENUUSE.VARS_PRINT_FORM_TF

            Dim blnShopPaymentTF As Boolean = VARS_MENUUSE.VARS_MENU_PAYMENT_TF
            Dim blnShopStatusTF As Boolean = VARS_MENUUSE.VARS_MENU_STATUS_TF
            Dim blnShopProductTF As Boolean = VARS_MENUUSE.VARS_MENU_PRODUCT_TF
            Dim blnShopStockPermitTF As Boolean = VARS_MENUUSE.VARS_USE_STOCK_TF
            Dim blnShopStockTF As Boolean = VARS_MENUUSE.VARS_MENU_STOCK_TF
            Dim blnShopAgentPermitTF As Boolean = VARS_MENUUSE.VARS_USE_AGENT_TF
            Dim blnShopAgentTF As Boolean = VARS_MENUUSE.VARS_MENU_AGENT_TF
            Dim blnShopAccountTF As Boolean = VARS_MENUUSE.VARS_MENU_ACCOUNT_TF

            Dim blnNonMemberUserTF As Boolean = VARS_MENUUSE.VARS_USE_NONMEMBER_TF

            Dim strCID As String = VARS_CID.VAR_CID_OPEN

            Dim strKakaoSenderKey As String = VARS.VARS_KAKAO_SENDER_KEY

            Dim intKakaoLen As Integer = strKakaoSenderKey.Length

            Dim blnLoginTestModeTF As Boolean = VARS.VARS_LOGIN_TEST_MODE_TF

            ' Without the info-add permission, the OK button is both hidden and disabled and no
            ' file can be picked, so the form becomes read-only.
            btnOk.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnOk.Visible = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
            btnFileOpen.Enabled = VARS_MENUUSE.VARS_PERMIT_INFO_ADD_TF
        End If
    End Sub

    Private Sub sbInitCombo()

    End Sub

    Private Sub sbInitCustomName()
        ' The labels keep their designer text unless custom names are configured.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            lblMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
        End If
    End Sub

    Private Sub update_member()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey))
            ' Every row is written to the same fields, so if the procedure returns several rows,
            ' the last one wins.
            If dt.Rows.Count > 0 Then
                For Each rows As DataRow In dt.Rows
                    strMemberName = rows("MemberName").ToString()
                    strMemberMobile = rows("Mobile1").ToString()
                    txtMemberName.Text = FUNC_MEMBER.fnGetName(CInt(rows("MemberKey")), CStr(rows("MemberName")))
                    ' The mobile number is masked or shown in full according to the mobile-mask
                    ' setting.
                    txtMemberMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(strMemberMobile, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_FILE_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@FileKey", intFileKey))
            If dt.Rows.Count > 0 Then
                For Each rows As DataRow In dt.Rows
                    txtDocTitle.Text = rows("DocTitle").ToString()

                    txtDocFileName.Text = rows("DocFileName").ToString()
                    txtEtcMemo.Text = rows("EtcMemo").ToString()

                    ' CInt throws on a null size. The catch then reports it, and strOldFileExt is
                    ' left unset for that row.
                    intDocFileSize = CInt(rows("DocFileSize"))

                    strOldFileExt = IO.Path.GetExtension(rows("DocFileName").ToString())
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Exit Sub
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' Controls are locked here. On a False result the caller unlocks them; on True, the
        ' Finally in btnOk_Click does.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        '=======================================================================
        If txtDocTitle.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("문서 제목을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtDocTitle.Focus()
            Return False
        End If
        '=======================================================================
        If intFileKey = 0 Then
            ' A new record needs a file picked in this session. When editing, an empty name is
            ' allowed and means the attachment is removed.
            If blnNewAttachTF = False OrElse txtDocFileName.Text.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("첨부 문서를 등록하여 주세요.", MsgBoxStyle.Exclamation)
                btnFileOpen.Focus()
                Return False
            End If
        End If
        '=======================================================================
        Return True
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

            Dim intResult As Integer = 0

            ' @FileKey 0 asks for an insert, any other value an update. A positive result is the
            ' record's file key, and 0 or a negative value is an error or quota code.
            intResult = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_FILE_INSERT",
                                                   New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                    New SqlClient.SqlParameter("@FileKey", intFileKey),
                                                    New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                    New SqlClient.SqlParameter("@DocTitle", txtDocTitle.Text),
                                                       New SqlClient.SqlParameter("@EtcMemo", txtEtcMemo.Text),
                                                       New SqlClient.SqlParameter("@DocFileName", txtDocFileName.Text),
                                                       New SqlClient.SqlParameter("@DocFileSize", intDocFileSize)))

            If intResult > 0 Then
                If blnNewAttachTF Then
                    ' Called before intFileKey takes the new key, so inside sbDocUpdate
                    ' Me.intFileKey is still 0 for a new record and the insert message and log are
                    ' chosen.
                    sbDocUpdate(intResult)
                    ' After the record exists, a retry following a failed upload updates the same
                    ' row instead of inserting a second one.
                    intFileKey = intResult
                Else
                    ' With no attachment change, the record write alone completes the save, so
                    ' logging and closing happen here.
                    If intFileKey = 0 Then
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "파일 등록", intMemberKey, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("문서 등록이 완료되었습니다.", MsgBoxStyle.Information)
                    Else
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "파일 수정", intMemberKey, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg("문서 수정이 완료되었습니다.", MsgBoxStyle.Information)
                    End If

                    ' Setting DialogResult closes a modal dialog by itself, so Close is needed
                    ' only when the form was shown modelessly.
                    DialogResult = DialogResult.OK
                    If Not Modal Then
                        Close()
                    End If
                End If
            ElseIf intResult = -5 Then
                ' Codes -5 to -2 each show a total or per-member capacity limit message. Any other
                ' non-positive result falls to the general error message.
                FUNC_MSGBOX.ShowMsg("등록 가능한 총 용량 합계는 최대 50GB입니다.", MsgBoxStyle.Exclamation)
            ElseIf intResult = -4 Then
                FUNC_MSGBOX.ShowMsg("회원당 등록 가능한 용량 합계는 최대 200MB입니다.", MsgBoxStyle.Exclamation)
            ElseIf intResult = -3 Then
                FUNC_MSGBOX.ShowMsg("등록 가능한 총 용량 합계는 최대 500MB입니다.", MsgBoxStyle.Exclamation)
            ElseIf intResult = -2 Then
                FUNC_MSGBOX.ShowMsg("회원당 등록 가능한 용량 합계는 최대 10MB입니다.", MsgBoxStyle.Exclamation)
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
            ' Exit Sub still runs the Finally, so the controls are unlocked on errors too.
            Exit Sub
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The button toggles. With no file name it picks a file, and with one it clears the
    ''' attachment, relabelling itself each way.
    ''' </summary>
    Private Sub btnFileOpen_Click(sender As Object, e As EventArgs) Handles btnFileOpen.Click
        Try
            If txtDocFileName.Text.Length = 0 Then
                If OpenFileDialog1.ShowDialog() = DialogResult.OK Then

                    Dim myFile As FileInfo = New FileInfo(OpenFileDialog1.FileName)

                    ' The limit is 5 × 1024 × 1024 = 5,242,880 bytes. A larger file is rejected
                    ' before any field or flag changes.
                    If myFile.Length > 5 * 1024 * 1024 Then
                        FUNC_MSGBOX.ShowMsg("첨부 문서는 최대 5MB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                    blnNewAttachTF = True

                    txtDocFileName.Text = OpenFileDialog1.SafeFileName
                    ' Tag keeps the full local path for the upload, while Text shows only the file
                    ' name that is stored in the record.
                    txtDocFileName.Tag = OpenFileDialog1.FileName

                    ' The 5 MB limit above keeps this within Integer range.
                    intDocFileSize = CInt(myFile.Length)

                    btnFileOpen.Text = "문서삭제"

                    ' A title the user already typed is kept. Only an empty title is filled from
                    ' the file name, for example "report" from report.pdf.
                    If txtDocTitle.Text.Length = 0 Then
                        txtDocTitle.Text = IO.Path.GetFileNameWithoutExtension(OpenFileDialog1.SafeFileName)
                    End If

                End If
            Else
                ' Clearing also sets the flag, so the save goes through sbDocUpdate, which deletes
                ' the remote copy because the name is now empty.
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
    ''' The parameter hides the field of the same name. Me.intFileKey below still holds the value
    ''' from before this save, which tells insert from update.
    ''' </summary>
    Private Sub sbDocUpdate(ByVal intFileKey As Integer)
        Try
            Cursor = Cursors.WaitCursor

            ProgressBar.Visible = True
            ProgressBar.Invalidate()

            ' Using disposes the client, and with it the connection, even when the upload or the
            ' delete throws.
            Using client As FtpClient = New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                client.Connect()

                Dim strMessage As FtpStatus
                Dim progress As Action(Of FtpProgress) =
                    Sub(p)
                        ' Progress is clamped to 0–100 before it is given to the bar, and a
                        ' finished transfer is set to exactly 100.
                        If p.Progress <> 100.0 Then
                            ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                            ProgressBar.Invalidate()
                        Else
                            ProgressBar.Value = 100
                            ProgressBar.Invalidate()
                        End If
                        Return
                    End Sub

                ' A non-empty name means a file was picked, so it is uploaded. An empty name means
                ' the attachment was cleared, so the old remote file is deleted.
                If txtDocFileName.Text.Length > 0 Then
                    Dim strFileExt As String = IO.Path.GetExtension(txtDocFileName.Tag.ToString())

                    ' Example: login user key 1234, file key 57 and a local .pdf give FtpWorkDir &
                    ' "board/4/1234/f_57.pdf.crm". Missing folders are created and an existing
                    ' file is overwritten.
                    strMessage = client.UploadFile(CStr(txtDocFileName.Tag),
                                                           VARS_FTP.FtpWorkDir & "board/" & (VARS.VARS_LOGIN_USER_KEY Mod 10) & "/" & VARS.VARS_LOGIN_USER_KEY & "/" & "f_" & intFileKey & strFileExt & ".crm",
                                                           FtpRemoteExists.Overwrite,
                                                           True,
                                                           FtpVerify.None,
                                                           progress)

                    ' Only Success closes the form and only Failed shows a message. Any other
                    ' status, such as Skipped, leaves the form open without notice.
                    If strMessage = FtpStatus.Success Then
                        If Me.intFileKey = 0 Then
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "파일 등록", intMemberKey, 0, 0, 0, False)
                            FUNC_MSGBOX.ShowMsg("파일 등록이 완료되었습니다.", MsgBoxStyle.Information)
                        Else
                            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "파일 수정", intMemberKey, 0, 0, 0, False)
                            FUNC_MSGBOX.ShowMsg("파일 수정이 완료되었습니다.", MsgBoxStyle.Information)
                        End If

                        DialogResult = DialogResult.OK
                        If Not Modal Then
                            Close()
                        End If
                    ElseIf strMessage = FtpStatus.Failed Then
                        FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If
                Else
                    Try
                        ' The old name is rebuilt from the extension read in update_info. Any
                        ' error, such as the file already being gone, is ignored so the dialog
                        ' still closes.
                        client.DeleteFile(VARS_FTP.FtpWorkDir & "board/" & (VARS.VARS_LOGIN_USER_KEY Mod 10) & "/" & VARS.VARS_LOGIN_USER_KEY & "/" & "f_" & intFileKey & strOldFileExt & ".crm")
                    Catch ex As Exception
                    End Try

                    DialogResult = DialogResult.OK
                    If Not Modal Then
                        Close()
                    End If
                End If

            End Using

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Exit Sub
        Finally
            ' Runs on every path, so the progress bar is hidden after success, failure or an
            ' exception.
            ProgressBar.Visible = False
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
