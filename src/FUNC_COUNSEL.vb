''' <summary>
''' Keeps today's scheduled counsel list for the logged-in user and wraps the counsel dialogs and
''' database actions. sbCheckNewCounsel replaces the shared dtCounselToday table, and
''' fnMemberCounselReserveModify calls it again after a successful edit so the list stays current.
''' The detail, add and reply helpers open their form modally. A DialogResult.No reopens the same
''' form modelessly under the owner form, while OK makes the helper return True. The complete and
''' remove helpers call stored procedures directly, and remove also deletes the attachment over FTP
''' first.
''' </summary>
Module FUNC_COUNSEL
    ''' <summary>
    ''' Replaced as a whole on each successful refresh. If a refresh fails, the previous table stays
    ''' in place.
    ''' </summary>
    Public dtCounselToday As New DataTable
    Sub sbCheckNewCounsel()
        ' Nothing is fetched while the reservation popup setting is off, so the table keeps its
        ' last contents.
        If Not VARS_COUNSEL.VARS_COUNSEL_RESERVE_POPUP_TF Then Exit Sub
        Try
            ' The range spans the whole current local day, from 00:00:00 to 23:59:59, formatted as
            ' text.
            dtCounselToday = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_RESERVECOUNSEL", {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                         New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                                                         New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                                                         New SqlClient.SqlParameter("@LoginUserKey", VARS_LOGIN_LOGINUSER_KEY),
                                                                                         New SqlClient.SqlParameter("@StartDate", Now.ToString("yyyy-MM-dd 00:00:00")),
                                                                                         New SqlClient.SqlParameter("@EndDate", Now.ToString("yyyy-MM-dd 23:59:59"))})
        Catch ex As Exception
            fnErrorReport("FUNC_COUNSEL:sbCheckNewCounsel", ex)
        End Try
    End Sub
    Function fnMemberCounselDetail(ByVal OwnerForm As Form, ByVal intMemberKey As Integer) As Boolean
        Dim blnResult As Boolean = False
        ' Member key 0 means no member is selected and -1 means a non-member; both stop the call
        ' before any form opens.
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        If intMemberKey = -1 Then
            FUNC_MSGBOX.ShowMsg("비회원은 상세 내역 조회를 할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If
        Try
            Dim frmMemberCounselView = New frmMemberCounselDetail(intMemberKey)
            Dim result As DialogResult = frmMemberCounselView.ShowDialog
            If result = System.Windows.Forms.DialogResult.OK Then
                blnResult = True
            ElseIf result = System.Windows.Forms.DialogResult.No Then
                ' A No result keeps the form and shows it again without blocking, at its current
                ' position and owned by OwnerForm. The function still returns False.
                frmMemberCounselView.StartPosition = FormStartPosition.Manual
                frmMemberCounselView.Owner = OwnerForm
                frmMemberCounselView.Show()
            End If
            ' The form is disposed only when it was not reshown, because a disposed form cannot be
            ' shown.
            If result <> System.Windows.Forms.DialogResult.No Then frmMemberCounselView.Dispose()
        Catch ex As Exception
            fnErrorReport("FUNC_COUNSEL:fnMemberCounselDetail", ex)
        End Try
        Return blnResult
    End Function
    Function fnMemberCounselAdd(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, ByVal intMemberCounselKey As Integer) As Boolean
        Dim blnResult As Boolean = False
        Try
            Dim frmMemberCounselAdd = New RenriLia.frmMemberCounselAdd(intMemberKey, intMemberCounselKey)
            Dim result As DialogResult = frmMemberCounselAdd.ShowDialog
            If result = System.Windows.Forms.DialogResult.OK Then
                blnResult = True
            ElseIf result = System.Windows.Forms.DialogResult.No Then
                frmMemberCounselAdd.StartPosition = FormStartPosition.Manual
                frmMemberCounselAdd.Owner = OwnerForm
                frmMemberCounselAdd.Show()
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_COUNSEL:fnMemberCounselAdd", ex)
        End Try
        Return blnResult
    End Function
    Function fnMemberCounselReserveModify(ByVal intMemberKey As Integer) As Boolean
        Dim blnResult As Boolean = False
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        If intMemberKey = -1 Then
            FUNC_MSGBOX.ShowMsg("비회원의 예정일은 설정할 수 없습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If
        Try
            Dim frmView = New frmMemberCounselReserveModify(intMemberKey)
            Dim result As DialogResult = frmView.ShowDialog
            ' Only the result is needed, so the form is disposed at once. On OK, today's list is
            ' refreshed, which does nothing when the popup setting is off.
            frmView.Dispose()
            If result = System.Windows.Forms.DialogResult.OK Then
                sbCheckNewCounsel()
                blnResult = True
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_COUNSEL:fnMemberCounselReserveModify", ex)
        End Try
        Return blnResult
    End Function
    Function fnMemberCounselReply(ByVal OwnerForm As Form, ByVal intMemberKey As Integer, ByVal intMemberCounselKey As Integer) As Boolean
        Dim blnResult As Boolean = False
        If intMemberKey = 0 Then
            FUNC_MSGBOX.ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        ' Both a member and a counsel entry must be chosen before the reply form opens.
        If intMemberCounselKey = 0 Then
            FUNC_MSGBOX.ShowMsg("답변할 상담 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        Try
            Dim frmMemberCounselReply = New RenriLia.frmMemberCounselReply(intMemberKey, intMemberCounselKey)
            Dim result As DialogResult = frmMemberCounselReply.ShowDialog
            If result = System.Windows.Forms.DialogResult.OK Then
                blnResult = True
            ElseIf result = System.Windows.Forms.DialogResult.No Then
                frmMemberCounselReply.StartPosition = FormStartPosition.Manual
                frmMemberCounselReply.Owner = OwnerForm
                frmMemberCounselReply.Show()
            End If
        Catch ex As Exception
            fnErrorReport("FUNC_COUNSEL:fnMemberCounselReply", ex)
        End Try
        Return blnResult
    End Function
    Function fnMemberCounselComplete(ByVal intMemberCounselKey As Integer, ByVal strCounselStatus As String) As Boolean
        Dim blnResult As Boolean = False
        Try
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_UPDATE_COMPLETE", {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                               New SqlClient.SqlParameter("@CounselKey", intMemberCounselKey),
                               New SqlClient.SqlParameter("@CounselStatus", strCounselStatus)})
            ' Success means only that the procedure call did not throw; its scalar result is not
            ' checked.
            blnResult = True
        Catch ex As Exception
            fnErrorReport("FUNC_COUNSEL:fnMemberCounselComplete", ex)
        End Try
        Return blnResult
    End Function
    Function fnMemberCounselRemove(ByVal intMemberCounselKey As Integer, ByVal strAttachFile As String) As Boolean
        Dim blnResult As Boolean = False
        Try
            ' A Nothing attachment throws here, which the outer handler reports, and the function
            ' returns False.
            If strAttachFile.Length > 0 Then
                Try
                    Dim strExt As String = IO.Path.GetExtension(strAttachFile)
                    Using ftp As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                        ftp.Connect()
                        ' The file is named from the counsel key plus the attachment's extension.
                        ' For example, user 1234, counsel 55 and ".jpg" give
                        ' counsel/4/1234/c_55.jpg under the work directory; Mod runs before the &
                        ' joins.
                        ftp.DeleteFile(VARS_FTP.FtpWorkDir & "counsel/" & VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS_LOGIN_USER_KEY & "/c_" & intMemberCounselKey & strExt)
                    End Using
                Catch ex As Exception

                End Try
            End If
            ' FTP errors were swallowed above, so the database row is deleted even if the file
            ' could not be removed.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_COUNSEL_DELETE", {New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                       New SqlClient.SqlParameter("@CounselKey", intMemberCounselKey)})
            blnResult = True
        Catch ex As Exception
            fnErrorReport("FUNC_COUNSEL:fnMemberCounselRemove", ex)
        End Try
        Return blnResult
    End Function
End Module
