' Event handlers for four list tabs of the ucSms control: sent talk messages, call history, call
' recordings and faxes. Each handler reads the selected ListView row, mostly by wrapping the
' item's Tag with RcCode.fnCtype. It then runs a stored procedure, opens a dialog, raises
' MemberPhoneCall, plays or copies a recording, or downloads fax files over FTP. After a change
' succeeds, handlers call update_list to reload the lists, and the search, date and refresh
' controls call it directly. Errors go to fnErrorReport, and server calls show a wait cursor that
' is restored in Finally.
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports RiverControl
Imports WMPLib

Partial Public Class ucSms
    Inherits RenriLia.uc00UserControl

#Region " Grobal Define "

#End Region

#Region " Talk Control "

    ''' <summary>
    ''' Cancels every selected talk row one by one through fnTalkCancel and counts only the rows the
    ''' server accepted. If three rows are selected and one is accepted, the message reports 1 and
    ''' the list is reloaded; if none are accepted, no reload happens.
    ''' </summary>
    Private Sub btnTalkCancel_Click(sender As Object, e As EventArgs) Handles btnTalkCancel.Click
        If lvSmsTalkList.SelectedItems.Count = 0 Then
            ShowMsg("취소할 카카오톡 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        If ShowMsg("카카오톡 전송 취소는 아직 발송되지 않은 예약 건만 취소할 수 있으며, 시스템 상황에 따라 취소가 불가능할 수 있습니다.", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Return

        Try
            Dim intCancel As Integer = 0
            ' Each row's Tag carries the record fields, and "Idx" is the talk record key passed to
            ' the cancel procedure.
            For Each ListItem As ListViewItem In lvSmsTalkList.SelectedItems
                Dim rc As RcCode = RcCode.fnCtype(ListItem.Tag)
                If fnTalkCancel(rc.fnCode("Idx")) = True Then
                    intCancel += 1
                End If
            Next
            If intCancel > 0 Then
                ShowMsg(intCancel & "건의 예약 건이 취소되었습니다.", MsgBoxStyle.Information)
                update_list()
            Else
                ShowMsg("취소할 수 있는 카카오톡이 없습니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when CS_TALK_UPDATE_CANCEL returns exactly 1. Any other value, or an
    ''' exception that fnErrorReport has already reported, leaves the default False. This way a
    ''' failed row only lowers the caller's count.
    ''' </summary>
    Private Function fnTalkCancel(ByVal intSmsIdx As Integer) As Boolean
        fnTalkCancel = False
        Try
            ' This is called once per selected row, so the cursor switches to waiting and back for
            ' each row; Finally restores it even when the procedure throws.
            Me.Cursor = Cursors.WaitCursor

            Dim ReturnValue As Integer = fnGetExecProcScalar(SV_MAIN, "CS_TALK_UPDATE_CANCEL", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                                         New SqlClient.SqlParameter("@TalkIdx", intSmsIdx))
            If ReturnValue = 1 Then
                fnTalkCancel = True
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Resends each selected talk message as a text message, reusing the row's phone, sender,
    ''' message and member fields with the current time. A row is counted, and marked as resent,
    ''' only when fnSmsSend reports success.
    ''' </summary>
    Private Sub btnTalkSendSms_Click(sender As Object, e As EventArgs) Handles btnTalkSendSms.Click
        If lvSmsTalkList.SelectedItems.Count = 0 Then
            ShowMsg("문자로 재전송할 카카오톡 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        If ShowMsg("카카오톡을 문자로 재전송시에 80바이트가 초과하면 LMS 장문메시지로 전송됩니다. 그래도 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Return

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intSend As Integer = 0
            For Each ListItem As ListViewItem In lvSmsTalkList.SelectedItems
                Dim rc As RcCode = RcCode.fnCtype(ListItem.Tag)
                If fnSmsSend(rc.fnCode("Phone"), rc.fnCode("Sender"), rc.fnCode("Message"), rc.fnCode("MemberKey"), rc.fnCode("MemberName"), Now, "", True) Then

                    ' 문자 전환됨 표시
                    sbUpdateTalkSendRepeat(rc.fnCode("Idx"))
                    intSend += 1
                End If
                rc = Nothing
            Next

            ' With no successful send there is no message and no reload, so the user sees the list
            ' unchanged.
            If intSend > 0 Then
                ShowMsg(intSend & "건의 카카오톡이 문자메시지로 재전송되었습니다.", MsgBoxStyle.Information)
                update_list()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Flags one talk record as resent by text. The SendDate argument is the talk tab's start date
    ''' formatted as yyyyMM, a six-digit year and month, so the flag applies within the month the
    ''' tab is showing. The procedure's return value is ignored, and failures are only reported.
    ''' </summary>
    Private Sub sbUpdateTalkSendRepeat(ByVal idx As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor
            fnGetExecProcScalar(SV_MAIN, "CO_SMS..SP_TALK_UPD_SMS_REPEAT", New SqlClient.SqlParameter("@ProgramCode", "VITAMIN"),
                                                                     New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                     New SqlClient.SqlParameter("@TalkIdx", idx),
                                                                     New SqlClient.SqlParameter("@SendDate", CDate(dtpTalkDate.fnGetStartDate).ToString("yyyyMM")))
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens member editing for the first selected talk row only. Rows with MemberKey 0 have no
    ''' member to edit and are refused.
    ''' </summary>
    Private Sub btnMemberModifyTalk_Click(sender As Object, e As EventArgs) Handles btnMemberModifyTalk.Click
        If lvSmsTalkList.SelectedItems.Count = 0 Then
            ShowMsg("번호를 수정할 카카오톡 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Dim rc As RcCode = RcCode.fnCtype(lvSmsTalkList.SelectedItems(0).Tag)
        Dim intMemberKey As Integer = rc.fnCode("MemberKey")
        Dim strResult As String = rc.fnCode("Result")
        If intMemberKey = 0 Then
            ShowMsg("번호를 수정할 수 없는 전송 내역입니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Result codes "6", "06" and "1000" go straight to the member editor; any other result
        ' first asks the user to confirm before opening it.
        If strResult = "6" Or strResult = "06" Or strResult = "1000" Then
            ' 수정가능한 번호
        Else
            If ShowMsg("전송 실패된 카카오톡 내역의 번호를 수정하는 기능입니다. 회원 정보를 변경하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Return
        End If

        fnMemberModify(Me.ParentForm, intMemberKey)

    End Sub

    ''' <summary>
    ''' Exports the talk list as it is shown, using the configured Excel code page, then logs the
    ''' export as a work entry.
    ''' </summary>
    Private Sub btnTalkExcel_Click(sender As Object, e As EventArgs) Handles btnTalkExcel.Click
        RcExcel.fnExcelOutput(lvSmsTalkList, "카카오톡현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "카카오톡 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

#End Region

#Region " Call Control "

    ''' <summary>
    ''' Refresh, date, keyword and search controls on the call tab all just reload through
    ''' update_list.
    ''' </summary>
    Private Sub btnCallRefresh_Click(sender As Object, e As EventArgs) Handles btnCallRefresh.Click
        update_list()
    End Sub

    Private Sub btnCallMemberPopup_Click(sender As Object, e As EventArgs) Handles btnCallMemberPopup.Click
        ' Uses the control's intMemberKey field, not the MemberKey of the selected call row.
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnCallModify_Click(sender As Object, e As EventArgs) Handles btnCallModify.Click
        sbMemberCallModify()
    End Sub

    Private Sub lvSmsCallList_DoubleClick(sender As Object, e As EventArgs) Handles lvSmsCallList.DoubleClick
        sbMemberCallModify()
    End Sub

    ''' <summary>
    ''' Shared by the Modify button and double-click on the call list. If reading the row's keys
    ''' throws, the error is reported and CallKey stays 0. The check below then stops before the
    ''' dialog opens.
    ''' </summary>
    Private Sub sbMemberCallModify()
        If lvSmsCallList.SelectedItems.Count = 0 Then Return

        Dim intCallMemberKey As Integer = 0
        Dim intCallKey As Integer = 0
        Try
            intCallMemberKey = RcCode.fnCtype(lvSmsCallList.SelectedItems(0).Tag).fnCodeRow("MemberKey")
            intCallKey = RcCode.fnCtype(lvSmsCallList.SelectedItems(0).Tag).fnCodeRow("CallKey")
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

        If intCallKey = 0 Then
            ShowMsg("수정할 통화 목록을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Dim myDialog As New frmMemberCallModify(intCallMemberKey, intCallKey)
        ' The list is reloaded only when the edit dialog closes with OK, so a cancelled edit costs
        ' no server round trip.
        If myDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            update_list()
        End If
    End Sub

    ''' <summary>
    ''' Opens the call list for the selected row's phone number. If reading the row fails, the
    ''' dialog still opens, with the empty phone number.
    ''' </summary>
    Private Sub btnUsMemberCallList_Click(sender As Object, e As EventArgs) Handles btnUsMemberCallList.Click
        If lvSmsCallList.SelectedItems.Count = 0 Then Return

        Dim intCallMemberKey As Integer = 0
        Dim strPhoneNumber As String = ""
        Try
            intCallMemberKey = RcCode.fnCtype(lvSmsCallList.SelectedItems(0).Tag).fnCodeRow("MemberKey")
            strPhoneNumber = RcCode.fnCtype(lvSmsCallList.SelectedItems(0).Tag).fnCodeRow("PhoneNumber")
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

        Dim myDialog As New frmUnMemberCallList(strPhoneNumber)
        ' Setting Owner keeps the dialog tied to the hosting form while it is modal.
        myDialog.Owner = Me.ParentForm
        If myDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            update_list()
        End If

    End Sub

    ''' <summary>
    ''' A MemberKey above 0 means the caller is already a member, so registration is refused.
    ''' Otherwise the member-add form opens with the row's phone number, in the configured add mode.
    ''' </summary>
    Private Sub btnMemberAdd_Click(sender As Object, e As EventArgs) Handles btnMemberAdd.Click
        If lvSmsCallList.SelectedItems.Count = 0 Then
            ShowMsg("회원으로 등록할 통화 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Dim strPhoneNumber As String = ""

        Dim intCallMemberKey As Integer = RcCode.fnCtype(lvSmsCallList.SelectedItems(0).Tag).fnCodeRow("MemberKey")
        strPhoneNumber = RcCode.fnCtype(lvSmsCallList.SelectedItems(0).Tag).fnCodeRow("PhoneNumber").ToString

        If intCallMemberKey > 0 Then
            ShowMsg("이미 회원으로 등록된 통화 내역입니다.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' fnMemberAdd returning a value above 0 is taken as a member having been created, which
        ' triggers the reload.
        If fnMemberAdd(Me.ParentForm, My.Settings.CONFIG_MEMBER_ADD_MODE, 0, strPhoneNumber) > 0 Then
            update_list()
        End If

    End Sub

    ''' <summary>
    ''' Opens a reservation for the selected call. A known member is passed by key alone; an unknown
    ''' caller is passed by phone number with key 0.
    ''' </summary>
    Private Sub btnReserveAdd_Click(sender As Object, e As EventArgs) Handles btnReserveAdd.Click

        If lvSmsCallList.SelectedItems.Count = 0 Then
            ShowMsg("예약 등록할 통화 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Dim intMemkerKey As Integer = 0
        Dim strPhoneNumber As String = ""

        intMemkerKey = RcCode.fnCtype(lvSmsCallList.SelectedItems(0).Tag).fnCodeRow("MemberKey")
        strPhoneNumber = RcCode.fnCtype(lvSmsCallList.SelectedItems(0).Tag).fnCodeRow("PhoneNumber").ToString

        If intMemkerKey > 0 Then
            fnMemberReserveAdd(Me.ParentForm, intMemkerKey, 0)
        Else
            fnMemberReserveAdd(Me.ParentForm, 0, 0, "", strPhoneNumber, "", "")
        End If

    End Sub

    ''' <summary>
    ''' Lets the user type a number and dials it only when the key-in dialog closes with OK.
    ''' </summary>
    Private Sub btnCallKeyIn_Click(sender As Object, e As EventArgs) Handles btnCallKeyIn.Click
        Try
            Dim myDialog As New frmCallKeyIn
            If myDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
                sbKtCall(myDialog.fnGetTelNum)
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnCallCall_Click(sender As Object, e As EventArgs) Handles btnCallCall.Click
        If lvSmsCallList.SelectedItems.Count = 0 Then
            ShowMsg("통화 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Dim rc As RcCode = RcCode.fnCtype(lvSmsCallList.SelectedItems(0).Tag)

        sbKtCall(rc.fnCode("PhoneNumber"))
        rc = Nothing
    End Sub

    ''' <summary>
    ''' Normalizes a phone number and raises MemberPhoneCall with it and the control's intMemberKey.
    ''' An empty string returns before the event is raised. The separators '.', '_', '-' and space
    ''' are removed, so "02.123_4567" becomes "021234567".
    ''' </summary>
    Private Sub sbKtCall(ByVal strPhoneNumber As String)
        If strPhoneNumber.Length = 0 Then Return

        Try

            strPhoneNumber = strPhoneNumber.Replace(".", "")
            strPhoneNumber = strPhoneNumber.Replace("_", "")
            strPhoneNumber = strPhoneNumber.Replace("-", "")
            strPhoneNumber = strPhoneNumber.Replace(" ", "")

            RaiseEvent MemberPhoneCall(intMemberKey, strPhoneNumber)

        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Sends text to the call list's selection through fnMemberSmsSend, with the list itself passed
    ''' and the control's intMemberKey.
    ''' </summary>
    Private Sub btnCallSms_Click(sender As Object, e As EventArgs) Handles btnCallSms.Click
        If lvSmsCallList.SelectedItems.Count = 0 Then
            ShowMsg("통화 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        fnMemberSmsSend(Me.ParentForm, intMemberKey, Me.lvSmsCallList, True)

    End Sub

    ''' <summary>
    ''' Exports the call list with the configured code page and logs the export as a work entry.
    ''' </summary>
    Private Sub btnCallExcel_Click(sender As Object, e As EventArgs) Handles btnCallExcel.Click
        RcExcel.fnExcelOutput(lvSmsCallList, "통화목록", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "통화 목록 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub dtpCallDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCallDate.DateValueChanged
        update_list()
    End Sub

    Private Sub txtCallKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtCallKeyword.KeyEnter
        update_list()
    End Sub
    Private Sub btnCallSearch_Click(sender As Object, e As EventArgs) Handles btnCallSearch.Click
        update_list()
    End Sub

#End Region

#Region " Record Control "

    ''' <summary>
    ''' Refresh, date, keyword and search controls on the record tab all just reload through
    ''' update_list.
    ''' </summary>
    Private Sub btnRecordRefresh_Click(sender As Object, e As EventArgs) Handles btnRecordRefresh.Click
        update_list()
    End Sub

    Private Sub dtpRecordDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpRecordDate.DateValueChanged
        update_list()
    End Sub

    Private Sub txtRecordSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtRecordSearchKeyword.KeyEnter
        update_list()
    End Sub
    Private Sub RiverButton1_Click(sender As Object, e As EventArgs) Handles RiverButton1.Click
        update_list()
    End Sub

    Private Sub lvRecordOn_DoubleClick(sender As Object, e As EventArgs) Handles lvRecordOn.DoubleClick
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' Plays the selected recording by pointing the Windows Media Player control at the row's
    ''' FileName. Volume 100 is the top of the player's 0 to 100 range. If no player exists, nothing
    ''' happens.
    ''' </summary>
    Private Sub btnRecordPlay_Click(sender As Object, e As EventArgs) Handles btnRecordPlay.Click
        If lvRecordOn.SelectedItems.Count = 0 Then
            ShowMsg("녹취 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            If player IsNot Nothing Then
                player.URL = lvRecordOn.fnSelectKey("FileName")
                player.settings.volume = 100
                player.controls.play()
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)

        End Try


    End Sub

    ''' <summary>
    ''' Stops playback; any exception from the player is ignored without a report.
    ''' </summary>
    Private Sub btnRecordStop_Click(sender As Object, e As EventArgs) Handles btnRecordStop.Click
        Try
            If player IsNot Nothing Then
                player.controls.stop()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies the selected recording to a location the user picks. The suggested name is the phone
    ''' number, then the start time as yyyyMMdd_HHmmss, with a .wav extension.
    ''' </summary>
    Private Sub btnRecordDownload_Click(sender As Object, e As EventArgs) Handles btnRecordDownload.Click
        If lvRecordOn.SelectedItems.Count = 0 Then
            ShowMsg("녹취 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        Dim myDialog As New SaveFileDialog
        myDialog.FileName = lvRecordOn.fnSelectKey("PhoneNumber") & "_" & CDate(lvRecordOn.fnSelectKey("StartDate")).ToString("yyyyMMdd_HHmmss") & ".wav"
        If myDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Overwrite is allowed because SaveFileDialog has already asked about replacing an
            ' existing file.
            File.Copy(lvRecordOn.fnSelectKey("FileName"), myDialog.FileName, True)
            ShowMsg("파일 저장이 완료되었습니다.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Dials the selected recording's phone number through the same normalizing path as the call
    ''' tab.
    ''' </summary>
    Private Sub btnRecordCall_Click(sender As Object, e As EventArgs) Handles btnRecordCall.Click
        If lvRecordOn.SelectedItems.Count = 0 Then
            ShowMsg("녹취 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If
        sbKtCall(lvRecordOn.fnSelectKey("PhoneNumber"))
    End Sub

    Private Sub btnRecordSms_Click(sender As Object, e As EventArgs) Handles btnRecordSms.Click
        If lvRecordOn.SelectedItems.Count = 0 Then
            ShowMsg("녹취 내역을 먼저 선택하여주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        ' Same text send as the call tab, but built from the recording list.
        fnMemberSmsSend(Me.ParentForm, intMemberKey, Me.lvRecordOn, True)

    End Sub

    ''' <summary>
    ''' Exports the recording list with the configured code page and logs the export as a work
    ''' entry.
    ''' </summary>
    Private Sub btnRecordExcel_Click(sender As Object, e As EventArgs) Handles btnRecordExcel.Click
        RcExcel.fnExcelOutput(lvRecordOn, "녹취목록", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "녹취 목록 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

#End Region

#Region " Fax Control "

    ''' <summary>
    ''' Refresh, date, keyword and search controls on the fax tab all just reload through
    ''' update_list.
    ''' </summary>
    Private Sub btnFaxRefresh_Click(sender As Object, e As EventArgs) Handles btnFaxRefresh.Click
        update_list()
    End Sub


    Private Sub dtpFaxFade_DateValueChanged_1(sender As Object, e As EventArgs) Handles dtpFaxFade.DateValueChanged
        update_list()
    End Sub

    Private Sub txtFaxKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtFaxKeyword.KeyEnter
        update_list()
    End Sub
    Private Sub btnFaxSearch_Click(sender As Object, e As EventArgs) Handles btnFaxSearch.Click
        update_list()
    End Sub

    Private Sub btnFaxMemberPopup_Click(sender As Object, e As EventArgs) Handles btnFaxMemberPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnFaxDetail_Click(sender As Object, e As EventArgs) Handles btnFaxDetail.Click
        sbFaxDetail()
    End Sub

    Private Sub lvFax_DoubleClick(sender As Object, e As EventArgs) Handles lvSmsFaxList.DoubleClick
        sbFaxDetail()
    End Sub

    ''' <summary>
    ''' Opens the selected fax's attachments. TR_DOCNAME holds one or more server paths separated by
    ''' "|". Each file lands in the Print folder under VARS_PATH. A copy already present there is
    ''' reused, and any other is downloaded. Only the first accepted file of the list is opened with
    ''' its associated program; the rest are only downloaded.
    ''' </summary>
    Private Sub sbFaxDetail()
        If lvSmsFaxList.SelectedItems.Count = 0 Then
            ShowMsg("팩스 내역을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return
        End If

        Dim FilesName As String = ""
        Dim strFullFile As String = ""

        ' The target field is cleared on every call, so the first accepted entry of this fax, and
        ' not one from an earlier fax, becomes the file to open.
        strTargetFileNameStart = ""
        Try
            FilesName = RcCode.fnCtype(lvSmsFaxList.SelectedItems(0).Tag).fnCode("TR_DOCNAME")
            If FilesName.Length > 0 Then
                Using ftpClient As New FluentFTP.FtpClient(FtpHostnameFax, FtpPortFax, FtpUsernameFax, FtpPasswordFax)
                    ftpClient.Connect()
                    Dim ftpStatus As FluentFTP.FtpStatus
                    For Each FtpFile As String In FilesName.Split("|")
                        ' The local name is the text after the first "/". For "abc/doc1.tif" it is
                        ' doc1.tif; with no "/", IndexOf gives -1 and the whole name is kept.
                        strFullFile = VARS_PATH.TrimEnd("\") & "\Print\" & FtpFile.Substring(FtpFile.IndexOf("/") + 1)
                        ' Entries whose name resolves outside the Print folder are skipped, such
                        ' as one ending in "..\x.tif". A skipped first entry never becomes the
                        ' file to open.
                        If Not fnIsInsideFolder(VARS_PATH.TrimEnd("\") & "\Print\", strFullFile) Then
                            Continue For
                        End If
                        If Not Directory.Exists(VARS_PATH.TrimEnd("\") & "\Print\") Then
                            Directory.CreateDirectory(VARS_PATH.TrimEnd("\") & "\Print\")
                        End If

                        ' The target is chosen before the existence checks, so the first accepted
                        ' file is opened whether it was cached or freshly downloaded.
                        If strTargetFileNameStart.Length = 0 Then strTargetFileNameStart = strFullFile

                        If Not File.Exists(strFullFile) Then
                            If ftpClient.FileExists(FtpWorkDirFax & FtpFile) Then
                                ' FtpWorkDirFax is joined to the full server entry, not the
                                ' trimmed local name.
                                ftpStatus = ftpClient.DownloadFile(strFullFile, FtpWorkDirFax & FtpFile)
                                If ftpStatus = FluentFTP.FtpStatus.Success Then
                                    ' Only the target file is launched after download; later files
                                    ' finish downloading without opening.
                                    If strTargetFileNameStart.Equals(strFullFile) Then
                                        System.Diagnostics.Process.Start(strTargetFileNameStart)
                                    End If
                                ElseIf ftpStatus = FluentFTP.FtpStatus.Failed Then
                                    ShowMsg("파일 다운로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                                End If
                            Else
                                ShowMsg("유효기간이 만료되어 서버에 파일이 존재하지 않습니다.", MsgBoxStyle.Exclamation)
                            End If
                        Else
                            If strTargetFileNameStart.Equals(strFullFile) Then System.Diagnostics.Process.Start(strTargetFileNameStart)
                        End If

                    Next
                End Using
            Else
                ShowMsg("첨부 파일이 없습니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when strPath resolves inside strBaseDir. Both paths pass through GetFullPath,
    ''' so "..\" segments are resolved before comparing. The base always gets exactly one trailing
    ''' separator. With base C:\app\Print, a file in C:\app\Printer is therefore rejected even
    ''' though it shares the prefix.
    ''' </summary>
    Private Function fnIsInsideFolder(ByVal strBaseDir As String, ByVal strPath As String) As Boolean
        Dim strFullBase As String = Path.GetFullPath(strBaseDir).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        Dim strFullPath As String = Path.GetFullPath(strPath)
        ' Windows paths are case-insensitive, so an ordinal ignore-case prefix test matches
        ' however the folder's letters are cased.
        Return strFullPath.StartsWith(strFullBase, StringComparison.OrdinalIgnoreCase)
    End Function

#End Region

End Class
