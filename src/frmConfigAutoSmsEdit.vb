' Lets the logged-in user edit one automatic text-message setting, chosen by the type number
' passed to the constructor. On load it fills the sender, receiver and send-hour combos and the
' macro list, then reads the stored row through CS_USER_AUTOSMS_SELECT and copies it into the
' controls, falling back to the type's default message when no custom message is saved. Enable
' states follow the use checkbox and the row's real-time and reservation flags, and the byte
' counter is refreshed whenever the message or the long-message checkbox changes. Saving validates
' the entries and writes them through CS_USER_AUTOSMS_INSERT. Only when an image was picked or
' removed in this session does it then upload or delete the remote image over FTP before closing
' with OK.
Imports System.Data.SqlClient
Imports FluentFTP
Imports RiverControl
Imports System.Text

Public Class frmConfigAutoSmsEdit

    '부모에게서 전달 받은 문자타입
    Private intSmsType As Integer = 0
    '문자 바이트 카운트
    Private intSmsByteCount As Integer = 0
    '실시간 전송 문자인지
    Private blnRealTimeSendTF As Boolean = False
    '예약관련 문자인지 (예약 확인 URL 전송 여부 설정 포함)
    Private blnReserveTF As Boolean = False
    '기본 메시지
    Private strDefaultMessage As String = ""
    '신규 이미지 첨부 여부
    Private blnNewAttachTF As Boolean = False
    '폼 성격상 폼로드 완료 이전에 CheckedChange 가 발생되어 오류가 유발됨.
    '따라서, FORM_LOAD_COMPLETE_TF 를 사용하여 체크체인지 이벤트 처리 여부를 제어 함.
    Private FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' The type number is used by both the select and the insert procedure and in the remote image
    ''' file name, so one form instance always reads and writes a single type.
    ''' </summary>
    Public Sub New(ByVal InSmsType As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intSmsType = InSmsType

    End Sub

    ''' <summary>
    ''' Order matters here. The combos must hold their items before update_info selects stored
    ''' values in them. The flag stays False until update_info finishes, so setting chkUseTF from
    ''' the row does not run sbCheckedChange. The explicit call at the end then applies the enable
    ''' states once, using the loaded values.
    ''' </summary>
    Private Sub frmConfigAutoSmsEdit_Load(sender As Object, e As EventArgs) Handles Me.Load

        '문자 수신자 콤보 설정
        Call FUNC_COMBO.fnSetAutoComboSmsReceiver(cboReceiver)

        '문자 발신자 콤보 설정 (디폴트는 로그인계정의 문자발신번호)
        Call FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "발신번호")


        ' Each item pairs a label with the hour as text, 9 through 20. That code is what
        ' fnSetComboValue matches against the stored SendTime and what btnOk_Click saves.
        cboSendTime.Items.Add(New RcCode("오전 9시", "9"))
        cboSendTime.Items.Add(New RcCode("오전 10시", "10"))
        cboSendTime.Items.Add(New RcCode("오전 11시", "11"))
        cboSendTime.Items.Add(New RcCode("오후 12시", "12"))
        cboSendTime.Items.Add(New RcCode("오후 1시", "13"))
        cboSendTime.Items.Add(New RcCode("오후 2시", "14"))
        cboSendTime.Items.Add(New RcCode("오후 3시", "15"))
        cboSendTime.Items.Add(New RcCode("오후 4시", "16"))
        cboSendTime.Items.Add(New RcCode("오후 5시", "17"))
        cboSendTime.Items.Add(New RcCode("오후 6시", "18"))
        cboSendTime.Items.Add(New RcCode("오후 7시", "19"))
        cboSendTime.Items.Add(New RcCode("오후 8시", "20"))
        ' 9 am is the starting selection before the stored row is applied.
        cboSendTime.SelectedIndex = 0

        '사용가능 매크로 등록
        Call update_macro()

        '문자 템플릿 로드
        Call update_info()

        '폼로드 완료
        FORM_LOAD_COMPLETE_TF = True

        '체크체인지 이벤트 발생
        Call sbCheckedChange()

    End Sub

    ''' <summary>
    ''' Reads the rows for the current user and type and copies them into the controls, so with
    ''' several rows the last one wins, and with none every control keeps its load-time state.
    ''' Exceptions are reported and the cursor is restored either way.
    ''' </summary>
    Private Sub update_info()

        Dim dr As DataRow
        Dim pa(1) As SqlParameter

        Try
            Me.Cursor = Cursors.WaitCursor

            pa(0) = New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            pa(1) = New SqlParameter("@SmsType", intSmsType)

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOSMS_SELECT", pa)

            If dt.Rows.Count > 0 Then
                For Each dr In dt.Rows
                    txtSmsTypeName.Text = dr.Item("SmsTypeName").ToString
                    txtSmsTypeDesc.Text = dr.Item("SmsTypeDesc").ToString
                    ' This raises CheckedChanged, which sbCheckedChange ignores here because the
                    ' load flag is still False.
                    chkUseTF.Checked = dr.Item("UseTF")

                    '디폴트 메세지
                    strDefaultMessage = dr.Item("DefaultMessage").ToString

                    '문자 내용
                    If dr.Item("SmsMessage").ToString.Length > 0 Then
                        ' An empty stored message means none was customized, so the default text
                        ' is shown. Assigning Text also raises TextChanged, which refreshes the
                        ' byte counter.
                        txtSmsMessage.Text = dr.Item("SmsMessage").ToString
                    Else
                        txtSmsMessage.Text = strDefaultMessage
                    End If

                    '문자 발신번호
                    If dr.Item("Sender").ToString.Length > 0 Then

                        '문자 발신자 콤보 설정 (사용자설정 문자발신번호가 있을때 자동콤보설정 처리후 발신번호를 넣어줌)
                        cboSender.fnSetKey("") = 0
                        ' A stored sender number takes precedence. Otherwise the logged-in user's
                        ' mobile number is matched against each item's SenderNumber code.
                        Call RcCode.fnSetComboValue(cboSender, dr.Item("Sender").ToString, "SenderNumber")
                    Else
                        '문자 발신자 콤보 설정 (디폴트는 로그인계정의 문자발신번호)
                        Call RcCode.fnSetComboValue(cboSender, VARS.VARS_LOGIN_USER_MOBILE, "SenderNumber")
                    End If

                    '문자 수신자
                    Call RcCode.fnSetComboValue(cboReceiver, dr.Item("Receiver").ToString, "")

                    '실시간 건송 문자 여부
                    blnRealTimeSendTF = dr.Item("RealTimeSendTF")
                    ' For real-time types the stored send hour is ignored and the combo stays
                    ' disabled. btnOk_Click also saves 0 as the hour in that case.
                    If blnRealTimeSendTF Then
                        txtRealTimeSmsType.fnSetText = "해당 이벤트 발생시 즉시 전송됩니다."
                        cboSendTime.Enabled = False
                    Else
                        txtRealTimeSmsType.fnSetText = "조건 만족시 설정한 시간에 자동으로 발송됩니다."
                        cboSendTime.Enabled = True
                        '발송시간
                        Call RcCode.fnSetComboValue(cboSendTime, dr.Item("SendTime").ToString, "")
                    End If

                    '장문 메시지 전송
                    chkLmsTF.Checked = dr.Item("LmsTF")

                    '첨부 이미지
                    txtMmsImage.Text = dr.Item("MmsImage").ToString
                    ' An attached image makes the message a multimedia one, so long-message mode
                    ' is forced on and locked. Checking the box raises CheckedChanged, which
                    ' recalculates the counter label.
                    If txtMmsImage.Text.Length > 0 Then
                        btnMmsImage.Text = "이미지삭제"
                        chkLmsTF.Checked = True
                        chkLmsTF.Enabled = False
                    End If

                    '예약 관련 문자
                    blnReserveTF = dr.Item("ReserveTF")
                    ' The URL option applies only to reservation types; for other types it is
                    ' cleared, so the saved value is False.
                    If blnReserveTF Then
                        '예약 확인 URL 첨부 여부
                        chkReserveUrlTF.Checked = dr.Item("ReserveUrlTF")
                        chkReserveUrlTF.Enabled = True
                    Else
                        chkReserveUrlTF.Checked = False
                        chkReserveUrlTF.Enabled = False
                    End If

                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Fills the reference list of placeholders the user can type into the message. Column one
    ''' holds the token and column two its meaning; the dashed rows only separate groups. Items are
    ''' appended, so the load handler calls this once.
    ''' </summary>
    Private Sub update_macro()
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
        lvMacro.Items.Add("-----------------", 0).SubItems.Add("")
        lvMacro.Items.Add("{상품}", 0).SubItems.Add("판매시 판매 대상 상품")
        lvMacro.Items.Add("{가격}", 0).SubItems.Add("판매시 금액")
        lvMacro.Items.Add("{시작일자}", 0).SubItems.Add("회원권 시작 일자")
        lvMacro.Items.Add("{만기일자}", 0).SubItems.Add("회원권 만기 일자")
        lvMacro.Items.Add("{만료일자}", 0).SubItems.Add("{만기일자}와 동일")
        lvMacro.Items.Add("{이용정보}", 0).SubItems.Add("회원권의 남은 쿠폰, 시간")
        lvMacro.Items.Add("{택배}", 0).SubItems.Add("택배 발송시 택배사 이름")
        lvMacro.Items.Add("{운송장}", 0).SubItems.Add("택배 발송시 운송장 번호")
        lvMacro.Items.Add("-----------------", 0).SubItems.Add("")
        lvMacro.Items.Add("{종료시간}", 0).SubItems.Add("예약 종료 시간")
        lvMacro.Items.Add("{소요시간}", 0).SubItems.Add("종료 시간 - 시작 시간의 분 표시")
        lvMacro.Items.Add("{예약유형}", 0).SubItems.Add("예약 등록시 예약 유형")
        lvMacro.Items.Add("{방이름}", 0).SubItems.Add("예약 등록시 예약 방 이름")
        lvMacro.Items.Add("{방비번}", 0).SubItems.Add("예약 등록시 예약 방의 비밀번호")
        lvMacro.Items.Add("{예약인원}", 0).SubItems.Add("예약 등록시 예약 인원")
        lvMacro.Items.Add("{예약상품}", 0).SubItems.Add("예약 등록시 예약 상품")
        lvMacro.Items.Add("{예약상품합계}", 0).SubItems.Add("예약 등록시 예약 상품의 금액 합계")
        lvMacro.Items.Add("{예약담당자}", 0).SubItems.Add("예약 등록시 예약 담당자")
        lvMacro.Items.Add("{예약별도요청}", 0).SubItems.Add("예약 등록시 예약 별도요청")
        lvMacro.Items.Add("-----------------", 0).SubItems.Add("")
        lvMacro.Items.Add("{상담일자}", 0).SubItems.Add("상담 등록시 상담 일자")
        lvMacro.Items.Add("{상담구분}", 0).SubItems.Add("상담 등록시 구분명")
        lvMacro.Items.Add("-----------------", 0).SubItems.Add("")
        lvMacro.Items.Add("{사용쿠폰}", 0).SubItems.Add("출입시 사용한 쿠폰")
        lvMacro.Items.Add("{사용시간}", 0).SubItems.Add("출입시 사용한 시간")
        lvMacro.Items.Add("{남은쿠폰}", 0).SubItems.Add("출입시 쿠폰제 상품의 남은 횟수")
        lvMacro.Items.Add("{남은횟수}", 0).SubItems.Add("{남은쿠폰}과 동일")
        lvMacro.Items.Add("{남은시간}", 0).SubItems.Add("출입시 시간제 상품의 남은 시간")
        lvMacro.Items.Add("-----------------", 0).SubItems.Add("")
        lvMacro.Items.Add("{날짜}", 0).SubItems.Add("이벤트 발생 날짜(출입시 출입시간, 판매시 판매일자 등)")
        lvMacro.Items.Add("{시간}", 0).SubItems.Add("이벤트 발생 시간")
        lvMacro.Items.Add("{년}", 0).SubItems.Add("이벤트 발생 년")
        lvMacro.Items.Add("{월}", 0).SubItems.Add("이벤트 발생 월")
        lvMacro.Items.Add("{일}", 0).SubItems.Add("이벤트 발생 일")
        lvMacro.Items.Add("{시}", 0).SubItems.Add("이벤트 발생 시")
        lvMacro.Items.Add("{분}", 0).SubItems.Add("이벤트 발생 분")
    End Sub

    ''' <summary>
    ''' Returns True only when the entries pass and the user confirms the restart notice. It
    ''' disables the panel and both buttons first; the caller re-enables them on False, and the
    ''' caller's Finally re-enables them after a save. The field checks run only when the setting is
    ''' in use, so a disabled setting skips them.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        '사용일 경우
        If chkUseTF.Checked Then
            '문자 발신번호
            If cboSender.fnGetSelectedKey = 0 Then
                ' A selected key of 0 is treated as no sender chosen.
                Call FUNC_MSGBOX.ShowMsg("발신번호를 선택하여 주세요.", MsgBoxStyle.Exclamation)
                txtSmsMessage.Focus()
                Return False
            End If
            '문자발신 내용
            If txtSmsMessage.Text.Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("전송할 메시지를 입력하여 주세요.", MsgBoxStyle.Exclamation)
                txtSmsMessage.Focus()
                Return False
            End If
            '문자수신자 코드
            If RcCode.fnGetComboValue(cboReceiver).Length = 0 Then
                Call FUNC_MSGBOX.ShowMsg("발송 대상을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                cboReceiver.Focus()
                Return False
            End If
            '단문 전송시 내용이 길면 경고 (70바이트 이상이면 문자내용 일부 유실 될수 있음을 경고)
            If chkLmsTF.Checked = False AndAlso intSmsByteCount >= 70 Then
                ' The warning threshold is 70 bytes, lower than the 80 shown by the counter, which
                ' leaves room for macros that expand and for the prefix the message names. For
                ' example, 35 Hangul characters count 70 bytes and already trigger it. Answering
                ' No cancels the save.
                If FUNC_MSGBOX.ShowMsg("단문으로 메시지를 전송하면 수신자에 따라 치환되는 매크로나 ""[Web발신]"" 등의 문구가 포함되어 " & _
                                       "메시지 일부가 전송되지 않을 수 있습니다. 그래도 계속하시겠습니까?", _
                                       MsgBoxStyle.YesNo _
                                       Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If
        End If

        ' This confirmation is asked on every save, whether or not the setting is in use.
        If FUNC_MSGBOX.ShowMsg("자동 문자 설정은 프로그램을 재시작해야 변경된 내용이 반영됩니다. 계속하시겠습니까?", _
                               MsgBoxStyle.YesNo _
                               Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.No Then
            Return False
        End If

        Return True
    End Function


    ''' <summary>
    ''' Validates the entries and saves the setting through the insert procedure. It then finishes
    ''' directly, or through sbDocUpdate when the image was picked or removed.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intRtn As Integer = 0
            '발신번호
            Dim strSender As String = ""
            ' Only a real selection (key above 0) supplies a number, read from the selected item's
            ' SenderNumber code.
            If cboSender.fnGetSelectedKey > 0 Then
                strSender = RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
            Else
                strSender = ""
            End If

            '발송시간
            Dim intSendTime As Integer = RcCode.fnGetComboValue(cboSendTime)
            ' The combo value is the hour as text and is converted on assignment, for example "14"
            ' becomes 14. Real-time types always save 0.
            If blnRealTimeSendTF Then intSendTime = 0

            Dim pa(9) As SqlParameter
            pa(0) = New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
            pa(1) = New SqlParameter("@SmsType", intSmsType)
            pa(2) = New SqlParameter("@UseTF", chkUseTF.Checked)
            ' CInt needs numeric text here; a conversion failure lands in the Catch below and is
            ' reported.
            pa(3) = New SqlParameter("@Receiver", CInt(RcCode.fnGetComboValue(cboReceiver)))
            pa(4) = New SqlParameter("@SmsMessage", txtSmsMessage.Text)
            pa(5) = New SqlParameter("@Sender", strSender)
            pa(6) = New SqlParameter("@SendTime", intSendTime)
            pa(7) = New SqlParameter("@LmsTF", chkLmsTF.Checked)
            pa(8) = New SqlParameter("@MmsImage", txtMmsImage.Text)
            pa(9) = New SqlParameter("@ReserveUrlTF", chkReserveUrlTF.Checked)

            ' The procedure's scalar result must be above 0 to count as success. A result of 0 or
            ' less shows the generic error message and leaves the form open.
            intRtn = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOSMS_INSERT", pa)

            If intRtn > 0 Then

                '파일 첨부가 신규일 경우에 업로드
                If blnNewAttachTF Then
                    '서버에 업로드 진행
                    Call sbDocUpdate()
                Else

                    ' Without an image change no FTP work is needed, so the change is logged and
                    ' the dialog closes here. With one, sbDocUpdate decides whether and how the
                    ' form closes.
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, _
                                                        "[설정] 자동 문자 설정 변경(" & intSmsType.ToString & ")", _
                                                        0, 0, _
                                                        0, 0, _
                                                        False)

                    Call FUNC_MSGBOX.ShowMsg("자동 발송 문자 설정이 변경되었습니다.", MsgBoxStyle.Information)
                    Me.DialogResult = DialogResult.OK
                End If

            Else
                Call FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 " & _
                                         "고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            ' Re-enabled in every outcome, including after DialogResult has been set.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Restores the text captured from the row's DefaultMessage when the setting was loaded.
    ''' </summary>
    Private Sub btnRestoreDefault_Click(sender As Object, e As EventArgs) Handles btnRestoreDefault.Click
        txtSmsMessage.Text = strDefaultMessage
    End Sub

    ''' <summary>
    ''' Applies the image change on the FTP server after the setting has been saved: it uploads the
    ''' chosen file when one is set, otherwise deletes the stored one. The remote name depends only
    ''' on the user key and type, so each upload replaces the previous file. For example, user 1234
    ''' with type 5 gives mms/4/1234_5.jpg under the work directory, the folder being the key modulo
    ''' 10.
    ''' </summary>
    Private Sub sbDocUpdate()
        Try
            Me.Cursor = Cursors.WaitCursor

            '파일 저장 시작 프로그래스바 노출
            ProgressBar.Visible = True
            ProgressBar.Invalidate()

            Using client = New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)

                ' The progress callback keeps the bar value within 0–100 before assigning it and
                ' repaints after each update.
                Dim act = New Action(Of FtpProgress)(Sub(p)

                                                         If p.Progress = 100 Then
                                                             ProgressBar.Value = 100
                                                             ProgressBar.Invalidate()
                                                         Else
                                                             ProgressBar.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                                             ProgressBar.Invalidate()
                                                         End If

                                                     End Sub)

                client.Connect()

                '첨부파일 있는 경우와 없는 경우.
                If txtMmsImage.Text.Length > 0 Then

                    ' The local path comes from the Tag set when the file was picked, not from the
                    ' displayed name. The remote file is overwritten, missing folders are created
                    ' and no verification is done. The upload is always stored with a .jpg
                    ' extension, whatever the chosen file's type.
                    Dim status = client.UploadFile(
                            CStr(txtMmsImage.Tag),
                            VARS_FTP.FtpWorkDir & "mms/" & CStr(VARS.VARS_LOGIN_USER_KEY Mod 10) & "/" & CStr(VARS.VARS_LOGIN_USER_KEY) & "_" & CStr(intSmsType) & ".jpg",
                              FtpRemoteExists.Overwrite, True, FtpVerify.None, act)

                    ' A status other than Success or Failed shows no message and leaves the form
                    ' open.
                    If status = FtpStatus.Success Then

                        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, _
                                                            "[설정] 자동 문자 설정 변경(" & intSmsType.ToString & ")", _
                                                            0, 0, _
                                                            0, 0, _
                                                            False)

                        Call FUNC_MSGBOX.ShowMsg("자동 발송 문자 설정이 변경되었습니다.", MsgBoxStyle.Information)

                        Me.DialogResult = DialogResult.OK
                    ElseIf status = FtpStatus.Failed Then
                        Call FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                    End If

                Else

                    ' Delete errors are swallowed, so a missing remote file still lets the removal
                    ' finish. This branch closes without a work-log entry or the success message.
                    Try
                        'ftp상 파일 삭제
                        Call client.DeleteFile(VARS_FTP.FtpWorkDir & "mms/" & CStr(VARS.VARS_LOGIN_USER_KEY Mod 10) & "/" & CStr(VARS.VARS_LOGIN_USER_KEY) & "_" & CStr(intSmsType) & ".jpg")
                    Catch tex As Exception

                    End Try

                    ' Setting DialogResult closes a modal form; Close covers the modeless case.
                    Me.DialogResult = Windows.Forms.DialogResult.OK

                    If Not Me.Modal Then
                        Close()
                    End If
                End If
            End Using


        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        Finally
            ProgressBar.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '첨부 이미지 선택 또는 삭제
    Private Sub btnMmsImage_Click(sender As Object, e As EventArgs) Handles btnMmsImage.Click

        ' Toggles on whether an image is set: with none it picks and checks a file, otherwise it
        ' removes the current one. Both paths set blnNewAttachTF so the next save uploads or
        ' deletes on the server.
        Try
            If txtMmsImage.Text.Length = 0 Then
                If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

                    ' The file must be at most 256000 bytes and decode as an image no larger than
                    ' 1500 px on either side. Exit Sub inside the Using blocks still disposes the
                    ' stream and the image. A file that does not decode raises an exception, which
                    ' is reported below.
                    Using dataStream As System.IO.Stream = OpenFileDialog1.OpenFile()

                    '크기 체크
                    If dataStream.Length > 256000 Then
                        Call FUNC_MSGBOX.ShowMsg("이미지 파일의 크기는 256KB 보다 작아야 합니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If

                    Using myTempImage As System.Drawing.Image = System.Drawing.Image.FromStream(dataStream)

                    If myTempImage.Width > 1500 Or myTempImage.Height > 1500 Then
                        Call FUNC_MSGBOX.ShowMsg("이미지 크기는 1500px × 1500px 이하만 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                    End Using

                    End Using

                    '파일 첨부 신규 일경우 설정
                    blnNewAttachTF = True

                    ' The text box shows only the file name, while Tag keeps the full path that
                    ' sbDocUpdate uploads.
                    txtMmsImage.Text = OpenFileDialog1.SafeFileName
                    txtMmsImage.Tag = OpenFileDialog1.FileName
                    btnMmsImage.Text = "이미지삭제"
                    chkLmsTF.Checked = True
                    chkLmsTF.Enabled = False
                End If
            Else
                '파일 첨부 신규 경우
                blnNewAttachTF = True

                ' Long-message mode is unlocked but stays checked, so the user must clear it to go
                ' back to a short message.
                txtMmsImage.Text = ""
                txtMmsImage.Tag = ""
                btnMmsImage.Text = "불러오기"
                chkLmsTF.Enabled = True
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try

    End Sub


    Private Sub chkUseTF_CheckedChanged() Handles chkUseTF.CheckedChanged
        '단문 메시지로 변환은, 사용 체크 이벤트 후에 실행 되어야 함.
        '전송할 문자 내용 로딩 설정에서 해당 체크 변경이 일어나면 FORM_LOAD_COMPLETE_TF 값이 false
        Call sbCheckedChange()
    End Sub

    ''' <summary>
    ''' Sets the enable states from the use checkbox and the loaded flags. The flag also works as a
    ''' guard: it is False before load ends, so calls made during update_info do nothing. It is
    ''' cleared while the block runs so a nested CheckedChanged cannot re-enter, then set back.
    ''' </summary>
    Private Sub sbCheckedChange()

        '폼로드 완료 이후 처리
        If FORM_LOAD_COMPLETE_TF Then
            '로딩이 완료 되고 나면 이 변수를 false로 해서 최초 한번만 수행되게 하기 위함.
            FORM_LOAD_COMPLETE_TF = False

            ' Every editing control follows the use checkbox, so an unused setting cannot be
            ' edited.
            cboReceiver.Enabled = chkUseTF.Checked
            txtSmsMessage.Enabled = chkUseTF.Checked

            '이미지 첨부가 없어야 장문전송 체크 설정 가능
            chkLmsTF.Enabled = chkUseTF.Checked And (txtMmsImage.Text.Length = 0)

            cboSender.Enabled = chkUseTF.Checked
            '실시간 문자는 발송 시간 사용 불가능 해야함. (연관관계)
            cboSendTime.Enabled = chkUseTF.Checked And Not blnRealTimeSendTF
            ' The URL option opens only for reservation types, just as the send hour above never
            ' opens for real-time types.
            chkReserveUrlTF.Enabled = chkUseTF.Checked And blnReserveTF

            txtMmsImage.Enabled = chkUseTF.Checked
            btnMmsImage.Enabled = chkUseTF.Checked

            '체카체인지 이벤트 처리 가능
            FORM_LOAD_COMPLETE_TF = True
        End If
    End Sub

    Private Sub chkLmsTF_CheckedChanged() Handles chkLmsTF.CheckedChanged
        Call sbContentsLengthCal()
    End Sub

    Private Sub txtSmsMessage_TextChanged(sender As Object, e As EventArgs) Handles txtSmsMessage.TextChanged
        Call sbContentsLengthCal()
    End Sub

    ''' <summary>
    ''' Recomputes intSmsByteCount, which fnFormValidCheck also reads, and labels the mode. An
    ''' attached image wins over long mode, which wins over short mode. Long and multimedia messages
    ''' show a 2,000 limit with comma formatting. Short messages turn orange at 80 bytes or more,
    ''' for example 30 Hangul plus 20 ASCII characters.
    ''' </summary>
    Private Sub sbContentsLengthCal()

        Try

            ' Counted in bytes of the Korean code page 949, not characters: each Hangul character
            ' counts 2, so 40 Hangul characters reach the 80 shown for short messages.
            intSmsByteCount = Encoding.GetEncoding(949).GetByteCount(txtSmsMessage.Text)
            ' The image check reads txtMmsImage, so the label reflects whatever image state exists
            ' when the text or checkbox last changed.
            If txtMmsImage.Text.Length > 0 Then
                txtSmsDiv.Text = "멀티 (" & RcUserLib.fnFormatComma(CStr(intSmsByteCount)) & "/2,000)"
                txtSmsDiv.ForeColor = Color.SteelBlue
            ElseIf chkLmsTF.Checked Then
                txtSmsDiv.Text = "장문 (" & RcUserLib.fnFormatComma(CStr(intSmsByteCount)) & "/2,000)"
                txtSmsDiv.ForeColor = Color.SteelBlue
            Else
                txtSmsDiv.Text = "단문 (" & CStr(intSmsByteCount) & "/80)"
                If intSmsByteCount >= 80 Then
                    txtSmsDiv.ForeColor = Color.OrangeRed
                Else
                    txtSmsDiv.ForeColor = Color.SteelBlue
                End If
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub
End Class
