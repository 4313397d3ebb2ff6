' Sends one file as a fax to a member and can also send an SMS notice once the fax is recorded.
' The constructor stores the member, mobile and fax number with dashes stripped; Load fills and
' locks the known fields, and sbInitSmsStatus loads the sender lists and enables sending only when
' sender numbers exist and the login is name-authenticated. Pressing OK runs sbSendSms, which
' validates, registers the fax on the message server to get intFaxIdx, then calls sbDocUpdate to
' upload the file over FTP. A successful upload calls sbUpdateFax, which records the send on the
' main server under a file name built from intFaxIdx and strFileName, the same state the upload
' used.
Imports RiverControl

Public Class frmFaxSend
    Inherits RenriLia.frm00ShowDialog

    Dim intFaxIdx As Integer = 0
    Dim intMemberKey As Integer = 0
    Dim strMemberName As String = ""
    Dim strMemberMobile As String = ""
    Dim strFaxNumber As String = ""
    Dim strFaxTitle As String = ""
    ''' <summary>
    ''' Local path of the attachment, set by the constructor or by picking an image; an empty value
    ''' makes validation fail, and its extension becomes the remote file's extension.
    ''' </summary>
    Dim strFileName As String = ""
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    Public Sub New(ByVal MemberKey As Integer, ByVal MemberName As String, ByVal MemberMobile As String, ByVal FaxNumber As String, Optional FaxTitle As String = "", Optional FileName As String = "")
        InitializeComponent()

        intMemberKey = MemberKey
        strMemberName = MemberName
        ' Dashes are removed here, so "02-123-4567" is kept as "021234567"; an empty mobile later
        ' disables the SMS option.
        strMemberMobile = MemberMobile.Replace("-", "")
        strFaxNumber = FaxNumber.Replace("-", "")
        strFaxTitle = FaxTitle
        strFileName = FileName
    End Sub

    Private Sub frmFaxSend_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fields passed in by the caller are shown read-only and skipped by Tab, so only a blank
        ' name or fax number can be typed by the user.
        If strMemberName.Length > 0 Then
            txtMemberName.Text = FUNC_MEMBER.fnGetName(intMemberKey, strMemberName)
            txtMemberName.ReadOnly = True
            txtMemberName.TabStop = False
        End If

        If strFaxNumber.Length > 0 Then
            txtFaxNum.Text = RcUserLib.fnFormatPhoneNumber(strFaxNumber)
            txtFaxNum.ReadOnly = True
            txtFaxNum.TabStop = False
        End If

        If strMemberMobile.Length = 0 Then
            chkSmsSendTF.Checked = False
            chkSmsSendTF.Enabled = False
        End If

        ' The reservation date defaults to tomorrow at the current time; these pickers are used
        ' only when chkReserveTF is checked.
        dtpReserveDate.Value = Now.AddDays(1)
        dtpReserveTime.Value = Now

        txtFaxTitle.Text = strFaxTitle
        txtSmsMessage.Text = "[" & VARS.VARS_LOGIN_COMPANY_TITLE & "] {이름}님께 팩스를 전송하였으니 확인 부탁드립니다. 감사합니다."

        If strFileName.Length > 0 Then
            ' A file given to the constructor is only previewed here, scaled by fnResizeImage with
            ' 350; the path itself is what gets uploaded.
            picMmsImage.Image = RcUserLib.fnResizeImage(strFileName, 350)
        End If

        If VARS.VARS_LOGIN_TEST_MODE_TF Then
            btnSmsRecharge.Enabled = False
        End If

        sbInitSmsStatus()
        FORM_LOAD_COMPLETE_TF = True
    End Sub
    ''' <summary>
    ''' Can run again after recharging, so both combos are cleared before refilling to avoid
    ''' duplicate sender entries.
    ''' </summary>
    Private Sub sbInitSmsStatus()
        '등록된 문자 발신자번호 리스트를 가져온다.
        cboFaxSender.Items.Clear()
        Call FUNC_COMBO.fnSetAutoComboSmsSender(cboFaxSender, "")
        cboSmsSender.Items.Clear()
        Call FUNC_COMBO.fnSetAutoComboSmsSender(cboSmsSender, "")
        ' Both combos are filled the same way, so only the fax list is counted; with no sender
        ' numbers, or without name authentication, attaching and OK stay disabled.
        If cboFaxSender.Items.Count = 0 Then
            txtErrorMsg.Text = "등록된 발신번호가 없습니다. 발신번호를 먼저 등록하여 주세요. 아래 [발신번호 등록] 버튼을 클릭하면 등록할 수 있습니다."
            txtErrorMsg.Visible = True

            btnAttachImage.Enabled = False
            btnOk.Enabled = False
        Else
            If VARS.VARS_LOGIN_NAME_AUTH_TF = False Then
                txtErrorMsg.Text = "개정 정보 통신망법에 따라서 메시지를 보내기 위해서는 반드시 본인 확인을 거쳐야 합니다. 아래 [본인 인증] 버튼을 클릭하면 인증이 가능합니다."
                txtErrorMsg.Visible = True

                btnAttachImage.Enabled = False
                btnOk.Enabled = False
            Else
                txtErrorMsg.Text = ""
                txtErrorMsg.Visible = False

                btnAttachImage.Enabled = True
                btnOk.Enabled = True
            End If
        End If

        'SMS 잔액을 가져온다.
        txtRemidInfo.Text = RcUserLib.fnFormatComma(FUNC_SMS.fnGetSmsMoney("SmsMoney").ToString) & "원"
    End Sub

    ''' <summary>
    ''' After the payment request returns, the sender lists, button state and balance are reloaded
    ''' to show any change.
    ''' </summary>
    Private Sub btnSmsRecharge_Click(sender As Object, e As EventArgs) Handles btnSmsRecharge.Click
        Try
            Call FUNC_PAY.sbSmsPayReq(0, "")
            Call sbInitSmsStatus()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub
    Private Sub btnAttachImage_Click(sender As Object, e As EventArgs) Handles btnAttachImage.Click
        Try
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The picture is copied into a new Bitmap so the stream can be closed right away;
                ' Image.FromStream alone needs its stream open for the image's lifetime.
                Dim ImageStream As System.IO.Stream = OpenFileDialog1.OpenFile
                picMmsImage.Image = New Bitmap(Image.FromStream(ImageStream))
                ImageStream.Close()

                ' The path is stored only after the image loaded, so an unreadable file leaves the
                ' earlier attachment in place.
                strFileName = OpenFileDialog1.FileName
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Locks the form before checking; on False the caller unlocks it, and on True the Finally in
    ''' sbSendSms unlocks it after the send.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        pnlTarget.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        If strFileName.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("팩스로 전송할 첨부 파일을 등록하여 주세요.", MsgBoxStyle.Exclamation)
            Call btnAttachImage.Focus()
            Return False
        End If
        If txtFaxTitle.Text.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("팩스 제목을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Call txtFaxTitle.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Call sbSendSms()
    End Sub
    Private Sub sbSendSms()
        Dim ReserveDateTiem As DateTime

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            pnlTarget.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor

            ReserveDateTiem = Now
            ' The reservation moment takes its date from dtpReserveDate and its hour and minute
            ' from dtpReserveTime with seconds zeroed, so picking 14:35 gives that day at
            ' 14:35:00.
            ReserveDateTiem = New DateTime(dtpReserveDate.Value.Year, dtpReserveDate.Value.Month, dtpReserveDate.Value.Day, dtpReserveTime.Value.Hour, dtpReserveTime.Value.Minute, 0)

            ' Only a reserved send is checked against the clock; an unreserved send uses Now, and
            ' leaving here still runs the outer Finally that unlocks the form.
            If chkReserveTF.Checked Then
                '과거 예약일시 오류 추가.
                If ReserveDateTiem < Now Then
                    Call FUNC_MSGBOX.ShowMsg("팩스 전송 예약은 과거 일시를 지정할 수 없습니다.", MsgBoxStyle.Exclamation)
                    Call dtpReserveDate.Focus()
                    Exit Sub
                End If
            Else
                ReserveDateTiem = Now
            End If

            Try
                Cursor = Cursors.WaitCursor

                ' Registers the fax on the message server and returns its new index as a scalar.
                Dim intNewFaxIdx As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MSG, _
                                                          "CO_SMS_FAX..USP_Fax_Send_FOR_FileName", _
                                                         New SqlClient.SqlParameter("@ProgramCode", "RenriLia"), _
                                                         New SqlClient.SqlParameter("@CompanyKey", Vars.VARS_LOGIN_USER_KEY), _
                                                         New SqlClient.SqlParameter("@UserIdx", Vars.VARS_LOGIN_USER_KEY), _
                                                         New SqlClient.SqlParameter("@MemberIdx", intMemberKey), _
                                                         New SqlClient.SqlParameter("@MemberName", txtMemberName.Text))
                ' A result of zero or less ends the send with no message; only a positive index
                ' goes on to upload.
                If intNewFaxIdx > 0 Then
                    intFaxIdx = intNewFaxIdx
                    Call sbDocUpdate()
                End If
            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                Cursor = Cursors.Default
            End Try
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            pnlMain.Enabled = True
            pnlTarget.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub sbDocUpdate()
        Try
            Cursor = Cursors.WaitCursor

            ProgressBar.Visible = True
            ProgressBar.Invalidate()

            ' The Using block disposes the FTP client whether the upload succeeds, fails or
            ' throws.
            Using ftpClient = New FluentFTP.FtpClient(VARS_FTP.FtpHostnameFax, VARS_FTP.FtpPortFax, VARS_FTP.FtpUsernameFax, VARS_FTP.FtpPasswordFax)
                ' Upload progress is clamped to 0..100 before it reaches the bar, so an
                ' out-of-range report such as -1 shows as 0.
                Dim progress = New Action(Of FluentFTP.FtpProgress)(
                                Sub(p)
                                    If p.Progress = 100.0 Then
                                        ProgressBar.Value = 100
                                        ProgressBar.Invalidate()
                                    Else
                                        ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                        ProgressBar.Invalidate()
                                    End If
                                End Sub)

                ' The client must connect before UploadFile; a connection error falls to the Catch
                ' below and no send is recorded.
                ftpClient.Connect()
                Dim FileExt As String = System.IO.Path.GetExtension(strFileName)
                ' Remote path is the work folder, the month folder plus vcrm_{user key}_{fax index
                ' Mod 10}{extension}; a fax index of 1237 with a .jpg file gives vcrm_{key}_7.jpg. It
                ' must stay in step with @FileName in sbUpdateFax, which builds the same name
                ' without the work folder (the list's viewer reads the work folder and that name).
                Dim ftpStatus = ftpClient.UploadFile(strFileName, String.Format("{0}{1}/vcrm_{2}_{3}{4}", VARS_FTP.FtpWorkDirFax, Now.ToString("yyyyMM"), VARS.VARS_LOGIN_USER_KEY, intFaxIdx Mod 10, FileExt), FluentFTP.FtpRemoteExists.Overwrite, True, FluentFTP.FtpVerify.None, progress)
                ' Only Success goes on to record the send; Failed shows a retry message, and any
                ' other status ends without one.
                If ftpStatus = FluentFTP.FtpStatus.Success Then
                    Call sbUpdateFax()
                ElseIf ftpStatus = FluentFTP.FtpStatus.Failed Then
                    Call FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End Using
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            ProgressBar.Visible = False
            Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Runs only after the upload, so the reservation is checked again: if the chosen time has
    ''' passed meanwhile, nothing is recorded although the file is already on the server.
    ''' </summary>
    Private Sub sbUpdateFax()
        Dim intSendCount As Integer = 0
        Dim OverFlowSend As Boolean = False
        Dim FileExt As String = System.IO.Path.GetExtension(strFileName)
        Dim ReserveDateTiem As DateTime

        ReserveDateTiem = Now
        ReserveDateTiem = New DateTime(dtpReserveDate.Value.Year, dtpReserveDate.Value.Month, dtpReserveDate.Value.Day, dtpReserveTime.Value.Hour, dtpReserveTime.Value.Minute, 0)

        If chkReserveTF.Checked Then
            '과거 예약일시 오류 추가.
            If ReserveDateTiem < Now Then
                Call FUNC_MSGBOX.ShowMsg("팩스 전송 예약은 과거 일시를 지정할 수 없습니다.", MsgBoxStyle.Exclamation)
                Call dtpReserveDate.Focus()
                Exit Sub
            End If
        Else
            ReserveDateTiem = Now
        End If

        Try
            Cursor = Cursors.WaitCursor

            ' The file name passed here must match the uploaded path minus the work folder; the
            ' month folder is again taken from Now.
            Dim ireturn As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, _
                                                                "CS_SMS_FAX_SEND", _
                                                                New SqlClient.SqlParameter("@UserKey", Vars.VARS_LOGIN_USER_KEY), _
                                                                New SqlClient.SqlParameter("@FaxIdx", intFaxIdx), _
                                                                New SqlClient.SqlParameter("@FileName", String.Format("{0}/vcrm_{1}_{2}{3}", Now.ToString("yyyyMM"), VARS.VARS_LOGIN_USER_KEY, intFaxIdx Mod 10, FileExt)), _
                                                                New SqlClient.SqlParameter("@FileNameReal", strFileName), _
                                                                New SqlClient.SqlParameter("@FaxNumber", txtFaxNum.Text.Replace("-", "")), _
                                                                New SqlClient.SqlParameter("@Sender", CType(RcCode.fnCtype(cboFaxSender.SelectedItem), RcCode).fnCode("SenderNumber").ToString), _
                                                                New SqlClient.SqlParameter("@FaxTitle", txtFaxTitle.Text), _
                                                                New SqlClient.SqlParameter("@SendDate", ReserveDateTiem))
            ' A positive return means the fax was recorded; -1 means the balance was too low; any
            ' other value counts as nothing sent.
            If ireturn > 0 Then
                intSendCount += 1

                ' The SMS goes out only after the fax is recorded and is sent at Now, not at the
                ' reserved fax time.
                If chkSmsSendTF.Checked Then
                    Dim strMessage As String = txtSmsMessage.Text
                    Call FUNC_SMS.fnSmsSend(strMemberMobile, CType(RcCode.fnCtype(cboSmsSender.SelectedItem), RcCode).fnCode("SenderNumber").ToString, strMessage, intMemberKey, txtMemberName.Text, Now, "", True)
                End If
            ElseIf ireturn = -1 Then
                '이용잔액 부족.
                OverFlowSend = True
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

        ' With a recorded send, the work log is written and DialogResult is set to OK, which
        ' closes the modal dialog; otherwise the form stays open for another try.
        If intSendCount > 0 Then
            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "팩스 전송", intMemberKey, 0, 0, 0, False)

            If OverFlowSend Then
                Call FUNC_MSGBOX.ShowMsg("팩스 전송이 완료되었습니다. 일부 팩스는 잔액 부족으로 전송이 되지않았습니다. 전송 목록을 확인하여 주세요.", MsgBoxStyle.Information)
            Else
                Call FUNC_MSGBOX.ShowMsg("팩스 전송이 완료되었습니다.", MsgBoxStyle.Information)
            End If
            Me.DialogResult = DialogResult.OK
        Else
            If OverFlowSend Then
                Call FUNC_MSGBOX.ShowMsg("잔액 부족으로 팩스를 전송할 수 없습니다. 충전 후 이용하여 주세요.", MsgBoxStyle.Exclamation)
            Else
                Call FUNC_MSGBOX.ShowMsg("전송된 팩스가 없습니다." & vbCrLf & "전송 대상을 다시 한번 확인하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The date and time pickers are editable only while a reservation is requested.
    ''' </summary>
    Private Sub chkReserveTF_CheckedChanged() Handles chkReserveTF.CheckedChanged
        dtpReserveDate.Enabled = chkReserveTF.Checked
        dtpReserveTime.Enabled = chkReserveTF.Checked
    End Sub
    ''' <summary>
    ''' The SMS sender and message can be edited only while the SMS option is checked; Load unchecks
    ''' and disables it when there is no mobile number.
    ''' </summary>
    Private Sub chkSmsSendTF_CheckedChanged() Handles chkSmsSendTF.CheckedChanged
        cboSmsSender.Enabled = chkSmsSendTF.Checked
        txtSmsMessage.Enabled = chkSmsSendTF.Checked
    End Sub
End Class
