' Handles the album tab and the push-history tab of the online list control. Selecting a row
' stores its keys in shared fields (intDataKey, intAppMemberKey, intMemberKey), and the action
' handlers read those fields later. Search, filter and refresh events just call update_list, and
' successful add, modify, delete and resend actions call it again to reload. Album deletion
' removes the photo files over FTP first and only then deletes the album in the database. Push
' actions open a modal dialog, then pass its result to a stored procedure or the SMS routine.
Imports System.Data.SqlClient

Partial Public Class ucOnlineList
    Inherits uc00UserControl

#Region "푸시-공통"
    ''' <summary>
    ''' Both keys must be nonzero, and they are set only by lvOnlinePushList_SelectedIndexChanged,
    ''' so a push record has to be selected before a push can be sent.
    ''' </summary>
    Private Sub btnMemberReqPush_Click(sender As Object, e As EventArgs) Handles btnMemberReqPush.Click
        If intAppMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frm As New frmAppMemberPush
            If frm.ShowDialog = DialogResult.OK Then
                ' The scalar result picks the message: a positive value means sent, -1 means the
                ' member cannot receive pushes, and zero or any other negative value is shown as a
                ' general error. PushType is fixed to USER for pushes sent by hand.
                Dim r As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_MEMBER_PUSHMSG_INSERT",
                                                       New SqlParameter("@AppMemberKey", intAppMemberKey),
                                                       New SqlParameter("@SenderUserKey", VARS_LOGIN_USER_KEY),
                                                       New SqlParameter("@MemberKey", intMemberKey),
                                                       New SqlParameter("@PushMsg", frm.fnGetPushMsg()),
                                                       New SqlParameter("@PushType", "USER"))
                If r > 0 Then
                    ShowMsg("푸시 전송이 완료되었습니다.", MsgBoxStyle.Information)
                ElseIf r = -1 Then
                    ShowMsg("선택한 회원은 푸시를 수신할 수 없는 회원입니다.", MsgBoxStyle.Exclamation)
                Else
                        ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region

#Region "앨범"

    Private Sub lvAlbum_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvAlbum.SelectedIndexChanged
        ' The key goes into the shared intDataKey that sbAlbumModify and btnAlbumRemove_Click
        ' check. A value of zero or less means no album is selected, so the photo panel is emptied
        ' instead of reloaded.
        intDataKey = lvAlbum.fnSelectKey("AlbumKey")
        If intDataKey > 0 Then
            UpdateList_Album_Photo()
        Else
            ' Disposing a child removes it from the collection. The loop runs from the last index
            ' down so that the remaining indices do not shift and no control is skipped.
            For i As Integer = pnlPhotoList.Controls.Count - 1 To 0 Step -1
                pnlPhotoList.Controls(i).Dispose()
            Next
        End If
    End Sub

    Private Sub dtpAlbumDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpAlbumDate.DateValueChanged
        update_list()
    End Sub

    Private Sub txtAlbumKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtAlbumKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub btnAlbumSearch_Click(sender As Object, e As EventArgs) Handles btnAlbumSearch.Click
        update_list()
    End Sub

    Private Sub btnAlbumRefresh_Click(sender As Object, e As EventArgs) Handles btnAlbumRefresh.Click
        update_list()
    End Sub

    Private Sub btnAlbumAdd_Click(sender As Object, e As EventArgs) Handles btnAlbumAdd.Click
        Try
            ' The constructor gets 0 here, where sbAlbumModify passes the selected album key.
            Dim frm As New frmOnlineAlbumAdd(0)
            If frm.ShowDialog = DialogResult.OK Then
                update_list()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnAlbumModify_Click(sender As Object, e As EventArgs) Handles btnAlbumModify.Click
        sbAlbumModify()
    End Sub

    Private Sub lvAlbum_DoubleClick(sender As Object, e As EventArgs) Handles lvAlbum.DoubleClick
        sbAlbumModify()
    End Sub

    ''' <summary>
    ''' The modify button and the double-click both use this method, so both paths apply the same
    ''' selection check.
    ''' </summary>
    Private Sub sbAlbumModify()
        If intDataKey = 0 Then
            ShowMsg("앨범을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frm As New frmOnlineAlbumAdd(intDataKey)
            If frm.ShowDialog = DialogResult.OK Then
                update_list()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnAlbumRemove_Click(sender As Object, e As EventArgs) Handles btnAlbumRemove.Click
        ' The album must be recorded in intDataKey and still selected in the list, because the
        ' RegDate used for the FTP path below is read from the current selection.
        If intDataKey = 0 Or lvAlbum.SelectedItems.Count = 0 Then
            ShowMsg("앨범을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Only an answer of No cancels; any other result goes ahead with the deletion.
        If ShowMsg("선택한 앨범을 삭제하시겠습니까?" & vbNewLine & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) <> DialogResult.No Then
            Try
                Me.Cursor = Cursors.WaitCursor

                ' The photo rows are fetched before the album is deleted, because their PhotoKey
                ' values are needed to build the file names on the FTP server.
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_APP_ALBUM_PHOTO_SELECT",
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@AlbumKey", intDataKey))
                ' The folder uses the user key modulo 10, then the user key, then the album's
                ' registration year. For example, user key 1234 gives FtpWorkDir & "album/4/1234/"
                ' followed by the year and a slash.
                Dim strFtpFolder As String = VARS_FTP.FtpWorkDir & "album/" & VARS_LOGIN_USER_KEY Mod 10 & "/" & VARS_LOGIN_USER_KEY & "/" & CDate(lvAlbum.fnSelectKey("RegDate")).Year & "/"
                Using ftp As New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)
                    ftp.Connect()
                    Dim strDeleteFile As String = ""
                    If dt.Rows.Count > 0 Then
                        For Each dr As DataRow In dt.Rows
                            Try
                                ' File names follow AlbumKey_PhotoKey.jpg, so album 57 with photo
                                ' 3 gives 57_3.jpg. A failure on one file is caught inside the
                                ' loop, so the remaining files and the database delete still run.
                                strDeleteFile = intDataKey & "_" & dr("PhotoKey") & ".jpg"
                                ftp.DeleteFile(strFtpFolder & strDeleteFile)
                            Catch ex As Exception

                            End Try
                        Next
                    End If

                End Using
                ' This runs only after the FTP connection has closed. If Connect throws, the outer
                ' Catch skips this call and the album record stays in the database.
                Dim sqlResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_APP_ALBUM_DELETE",
                                                                      New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                      New SqlParameter("@AlbumKey", intDataKey))
                If sqlResult > 0 Then
                    intDataKey = 0 ' 다 지우면 선택키릴 초기화한다.
                    fnAddWorking(WORK_DELETE, "앨범 삭제", 0, 0, 0, 0, False)
                    ShowMsg("앨범이 삭제되었습니다.", MsgBoxStyle.Information)
                    update_list()
                Else
                        ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If

    End Sub

#End Region

#Region "푸시"

    Private Sub lvOnlinePushList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvOnlinePushList.SelectedIndexChanged
        ' These four values come from the selected push row. btnMemberReqPush_Click and the member
        ' popup buttons read them later.
        intAppMemberKey = lvOnlinePushList.fnSelectKey("AppMemberKey")
        strAppMemberName = lvOnlinePushList.fnSelectKey("AppMemberName")
        intMemberKey = lvOnlinePushList.fnSelectKey("MemberKey")
        strMemberName = lvOnlinePushList.fnSelectKey("MemberName")
    End Sub

    Private Sub btnPushRefresh_Click(sender As Object, e As EventArgs) Handles btnPushRefresh.Click
        update_list()
    End Sub

    Private Sub dtpSendDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpSendDate.DateValueChanged
        update_list()
    End Sub

    Private Sub txtPushSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtPushSearchKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub btnPushSearchKeyword_Click(sender As Object, e As EventArgs) Handles btnPushSearchKeyword.Click
        update_list()
    End Sub

    Private Sub btnPushSearchMember_Click(sender As Object, e As EventArgs) Handles btnPushSearchMember.Click
        Try
            ' The button's Tag doubles as a toggle that holds the chosen member key. With Tag 0, a
            ' click opens the member search; otherwise a click clears the filter and restores the
            ' default look. The handler reaches the button's members late-bound through sender,
            ' and update_list runs in every case, even when the search is cancelled.
            If sender.Tag = 0 Then
                Dim frm As New frmMemberSearch("")
                If frm.ShowDialog() = DialogResult.OK Then
                    sender.Tag = frm.fnGetMemberKey()
                    sender.Text = "{" & frm.fnGetMemberName() & "}"
                    sender.ForeColor = Color.SteelBlue
                    sender.Image = My.Resources.user_suit
                End If
            Else
                sender.Tag = 0
                sender.Text = "회원선택"
                sender.ForeColor = Color.Silver
                sender.Image = My.Resources.user_gray
            End If
            update_list()
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnPushAppMemberInfo_Click(sender As Object, e As EventArgs) Handles btnPushAppMemberInfo.Click
        sbAppMemberInfoPopup()
    End Sub

    Private Sub btnPushMemberPopup_Click(sender As Object, e As EventArgs) Handles btnPushMemberPopup.Click
        ' The popup opens for the member key stored by the most recent push-row selection.
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnTalkSendSms_Click(sender As Object, e As EventArgs) Handles btnTalkSendSms.Click
        If lvOnlinePushList.SelectedItems.Count = 0 Then
            ShowMsg("문자로 재전송할 푸시 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If ShowMsg("푸시를 문자로 재전송시에 80바이트가 초과하면 LMS 장문메시지로 전송됩니다. 그래도 계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) <> DialogResult.No Then
            Try
                Me.Cursor = Cursors.WaitCursor
                Dim strPhoneNumber As String = ""
                Dim intSendCount As Integer = 0
                ' The sender number picked in this dialog is used for every selected row.
                ' Cancelling leaves through Exit Sub, and the Finally block still restores the
                ' cursor.
                Dim frm As New frmAppMemberSenderSelect
                If frm.ShowDialog = DialogResult.OK Then
                    strPhoneNumber = frm.fnGetSenderNumber()
                Else
                    Exit Sub
                End If
                For Each objLvItem As ListViewItem In lvOnlinePushList.SelectedItems
                    ' Each row's Tag holds an RcCode carrying the mobile number, the push text and
                    ' the member details. Only calls where fnSmsSend returns True are counted.
                    With CType(objLvItem.Tag, RiverControl.RcCode)
                        If fnSmsSend(.fnCode("MobileNumber"), strPhoneNumber, .fnCode("PushMsg"), .fnCode("MemberKey"), .fnCode("MemberName"), Now, "", True, False) Then
                            intSendCount += 1
                        End If
                    End With
                Next
                ' If no message was sent, the handler shows no confirmation and does not reload
                ' the list.
                If intSendCount > 0 Then
                    ShowMsg(intSendCount & "건의 푸시가 문자메시지로 재전송되었습니다.", MsgBoxStyle.Information)
                    update_list()
                End If
            Catch ex As Exception
                fnErrorReport(Me.Text, ex)
            Finally
                Me.Cursor = Cursors.Default
            End Try
        End If
    End Sub

#End Region


End Class
