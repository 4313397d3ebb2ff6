' Attaches, deletes and downloads member and staff documents, with the files on an FTP server and
' the records in the database. Both kinds sit in one per-user folder: FtpWorkDir, then "board/",
' then the login user key Mod 10, a slash, the user key and another slash. Each file name is a
' prefix (f_ for members, s_ for staff), the file key, the original extension and ".crm". Removal
' and download must build the same name. The module-level strLocalFileName is shared by both
' download routines and is reset at the start of each.
Imports System.IO
Module FUNC_FILE

    ''' <summary>
    ''' Path chosen in the save dialog by the latest download; it is empty when that dialog was
    ''' cancelled.
    ''' </summary>
    Dim strLocalFileName As String = ""
    ''' <summary>
    ''' Opens the attach dialog for a member. Key 0 means no member is selected and -1 means a
    ''' non-member, and both are refused. Returns True only when the dialog closes with OK.
    ''' </summary>
    Public Function fnMemberFileAdd(OwnerForm As Form, intMemberKey As Integer, intMemberFileKey As Integer) As Boolean
        Dim blnResult As Boolean = False

        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("문서를 등록할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If

        If intMemberKey = -1 Then
            FUNC_MSGBOX.ShowMsg("비회원은 문서를 등록할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Try
            Dim frmMemberFileAdd As New frmMemberFileAdd(intMemberKey, intMemberFileKey)
            Dim objResult As DialogResult = frmMemberFileAdd.ShowDialog
            If objResult = DialogResult.OK Then
                blnResult = True

            ElseIf objResult = DialogResult.No Then
                ' A No result reopens the same form modeless, owned by OwnerForm, and False is
                ' returned. A form closed from ShowDialog is hidden rather than disposed, so it
                ' can be shown again.
                frmMemberFileAdd.StartPosition = FormStartPosition.Manual
                frmMemberFileAdd.Owner = OwnerForm
                frmMemberFileAdd.Show()
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_FILE:fnMemberFileAdd", ex)
        End Try

        Return blnResult

    End Function

    ''' <summary>
    ''' Deletes the FTP copy, then the database record. An empty document name means no stored file,
    ''' so only the record is removed.
    ''' </summary>
    Public Function fnMemberFileRemove(intMemberFileKey As Integer, strDocFileName As String) As Boolean
        Dim blnResult As Boolean = False

        Try
            If strDocFileName.Length > 0 Then
                ' FTP failures are swallowed here so that the database record is still deleted.
                Try
                    Dim strExt As String = Path.GetExtension(strDocFileName)

                    Using objFtp As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                        objFtp.Connect()

                        ' Login user 1234, file key 56 and "a.pdf" give board/4/1234/f_56.pdf.crm
                        ' under FtpWorkDir. Mod binds tighter than &, so the folder digit is the
                        ' key's last digit.
                        objFtp.DeleteFile(VARS_FTP.FtpWorkDir & "board/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS.VARS_LOGIN_USER_KEY & "/" & "f_" & intMemberFileKey & strExt & ".crm")
                    End Using

                Catch ex As Exception

                End Try
            End If

            ' The procedure's return value is ignored, so True means only that nothing threw.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_FILE_DELETE",
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@FileKey", intMemberFileKey))

            blnResult = True
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_FILE:fnMemberFileRemove", ex)
        End Try

        Return blnResult

    End Function

    ''' <summary>
    ''' Works like fnMemberFileRemove for a staff file, using the s_ prefix for the FTP name and
    ''' CS_LOGINUSER_FILE_DELETE for the record.
    ''' </summary>
    Public Function fnStaffFileRemove(intStaffFileKey As Integer, strDocFileName As String) As Boolean
        Dim blnResult As Boolean = False

        Try
            If strDocFileName.Length > 0 Then
                Try
                    Dim strExt As String = Path.GetExtension(strDocFileName)

                    Using objFtp As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                        objFtp.Connect()

                        objFtp.DeleteFile(VARS_FTP.FtpWorkDir & "board/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS.VARS_LOGIN_USER_KEY & "/" & "s_" & intStaffFileKey & strExt & ".crm")
                    End Using

                Catch ex As Exception

                End Try
            End If

            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_LOGINUSER_FILE_DELETE",
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@FileKey", intStaffFileKey))

            blnResult = True
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_FILE:fnMemberFileRemove", ex)
        End Try

        Return blnResult

    End Function

    ''' <summary>
    ''' Needs a selected key and a document name. It saves the FTP copy where the user chooses and
    ''' then opens it.
    ''' </summary>
    Public Sub fnMemberFileDownload(intMemberFileKey As Integer, strDocFileName As String, intDocFileSize As Integer)
        If intMemberFileKey = 0 Then
            FUNC_MSGBOX.ShowMsg("다운로드 받을 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If strDocFileName.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("첨부 문서가 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim strExt As String = Path.GetExtension(strDocFileName)
            ' Must match the name fnMemberFileRemove deletes. The stored name carries the
            ' extension plus ".crm", while the save dialog suggests the plain document name.
            Dim strFtpFile As String = VARS_FTP.FtpWorkDir & "board/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS.VARS_LOGIN_USER_KEY & "/f_" & intMemberFileKey & strExt & ".crm"

            Dim frmFileSave As New SaveFileDialog
            frmFileSave.FileName = strDocFileName

            strLocalFileName = ""

            If frmFileSave.ShowDialog = DialogResult.OK Then
                strLocalFileName = frmFileSave.FileName

                Using objFtp As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                    objFtp.Connect()

                    ' A missing remote file is reported as expired rather than as an error.
                    If objFtp.FileExists(strFtpFile) Then
                        Dim Result As FluentFTP.FtpStatus = objFtp.DownloadFile(strLocalFileName, strFtpFile)
                        ' Success opens the downloaded file through Process.Start and Failed shows
                        ' a retry message; any other status shows nothing.
                        If Result = FluentFTP.FtpStatus.Success Then
                            If strLocalFileName.Length > 0 Then
                                System.Diagnostics.Process.Start(strLocalFileName)
                            Else
                                FUNC_MSGBOX.ShowMsg("파일 다운로드가 완료되었습니다.", MsgBoxStyle.Information)
                            End If

                        ElseIf Result = FluentFTP.FtpStatus.Failed Then
                            FUNC_MSGBOX.ShowMsg("파일 다운로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)

                        End If
                    Else
                        FUNC_MSGBOX.ShowMsg("유효기간이 만료되어 서버에 파일이 존재하지 않습니다.", MsgBoxStyle.Exclamation)
                    End If
                End Using
            End If

        Catch ex As Exception
            ' Any FTP, dialog or file exception is reported and the sub returns.
            FUNC_COMMON.fnErrorReport("FUNC_FILE:fnMemberFileDownload", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Staff version of fnMemberFileDownload, reading the s_ file name.
    ''' </summary>
    Public Sub fnStaffFileDownload(intStaffFileKey As Integer, strDocFileName As String, intDocFileSize As Integer)
        If intStaffFileKey = 0 Then
            FUNC_MSGBOX.ShowMsg("다운로드 받을 문서를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If strDocFileName.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("첨부 문서가 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim strExt As String = Path.GetExtension(strDocFileName)
            Dim strFtpFile As String = VARS_FTP.FtpWorkDir & "board/" & VARS.VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS.VARS_LOGIN_USER_KEY & "/s_" & intStaffFileKey & strExt & ".crm"

            Dim frmFileSave As New SaveFileDialog
            frmFileSave.FileName = strDocFileName

            strLocalFileName = ""

            If frmFileSave.ShowDialog = DialogResult.OK Then
                strLocalFileName = frmFileSave.FileName

                Using objFtp As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                    objFtp.Connect()

                    If objFtp.FileExists(strFtpFile) Then
                        Dim Result As FluentFTP.FtpStatus = objFtp.DownloadFile(strLocalFileName, strFtpFile)
                        If Result = FluentFTP.FtpStatus.Success Then
                            If strLocalFileName.Length > 0 Then
                                System.Diagnostics.Process.Start(strLocalFileName)
                            Else
                                FUNC_MSGBOX.ShowMsg("파일 다운로드가 완료되었습니다.", MsgBoxStyle.Information)
                            End If

                        ElseIf Result = FluentFTP.FtpStatus.Failed Then
                            FUNC_MSGBOX.ShowMsg("파일 다운로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)

                        End If
                    Else
                        FUNC_MSGBOX.ShowMsg("유효기간이 만료되어 서버에 파일이 존재하지 않습니다.", MsgBoxStyle.Exclamation)
                    End If
                End Using
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport("FUNC_FILE:fnStaffFileDownload", ex)
        End Try

    End Sub

End Module
