''' <summary>
''' Sends an email, and optionally an SMS after it, to customers taken from a list view that the
''' caller supplies. On load it fills the sender and template combos, the saved-message list, a
''' recipient list built from the source rows, a macro list built from the source column headers,
''' and the shop details used in the mail footer. The OK click first runs fnFormValidCheck. It then
''' walks the checked recipients, expands {column} macros from each recipient's own source row,
''' inserts a log record to get an email key, wraps the body in HTML with fnGetZalsanixMailForm,
''' sends it and stores the result. lvSourceList is read by the macro list, the recipient list and
''' the send loop, so its columns and row order must not change while the dialog is open.
''' </summary>
Public Class frmEmailSend : Inherits RenriLia.frm00ShowDialog
    '고객 데이터 정보 (메시지 전송을 위한)
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' Caller's list, held by reference. Its column headers define the macro tokens, and its rows
    ''' supply both the recipients and the macro values used at send time.
    ''' </summary>
    Private lvSourceList As ListView
    '샵정보
    Private strShopName As String = ""
    Private strShopTel As String = ""
    Private strShopUrl As String = ""
    Private strShopAddress As String = ""
    '선택한 메시지
    Private intMessageKey As Integer = 0
    '폼 로드 완료
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
#Region " FORM EVENT "
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Keeps the source list itself rather than a snapshot. Recipients store row indexes into it,
    ''' and btnOk_Click reads those rows again when it sends.
    ''' </summary>
    Public Sub New(ByVal MemberKey As Integer, SourceList As RiverControl.RiverLsitView)
        InitializeComponent()
        Me.intMemberKey = MemberKey
        Me.lvSourceList = SourceList
    End Sub
    ''' <summary>
    ''' The list loaders run only after the email server and ID are both non-empty, or after the
    ''' warning box returns DialogResult.None. update_shop runs last, so its default SMS text is
    ''' what the SMS box shows on open.
    ''' </summary>
    Private Sub frmSmsSend_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If (VARS.VARS_EMAIL_SERVER.Length = 0) Or VARS.VARS_EMAIL_ID.Length = 0 Then
            If FUNC_MSGBOX.ShowMsg("이메일을 보내기 위해서는 이메일을 먼저 설정하여야 합니다.", MsgBoxStyle.Exclamation) <> DialogResult.None Then
                Exit Sub
            End If
        End If
        ' The combos are filled before the lists, so a saved message selected later can set the
        ' sender and template it stored.
        Call sbInitCombo()
        FORM_LOAD_COMPLETE_TF = True
        Call UpdateList_Message()
        Call UpdateList_MemberList()
        Call UpdateList_Macro()
        Call update_shop()
    End Sub
#End Region

#Region " FUNC "
    ''' <summary>
    ''' The sender combo lists the SMS sender numbers that the SMS option needs. The second argument
    ''' of each call is the label passed for the combo's default entry.
    ''' </summary>
    Private Sub sbInitCombo()
        FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "")
        FUNC_COMBO.fnSetAutoComboEmailTemplate(cboMailTemplate, "없음")
    End Sub
    ''' <summary>
    ''' Turns each source column header into a macro token by removing its spaces and wrapping it in
    ''' braces. For example, a header "Member Name" becomes {MemberName}. btnOk_Click builds tokens
    ''' by the same rule, so both places must change together.
    ''' </summary>
    Private Sub UpdateList_Macro()
        Try
            Me.Cursor = Cursors.WaitCursor
            lvMacro.Items.Clear()
            lvMacro.BeginUpdate()
            Dim strMacroName As String = ""
            '선택된 타겟에 따라서 기본 매크로를 세팅한다
            For Each col As ColumnHeader In lvSourceList.Columns
                strMacroName = "{" + col.Text.Replace(" ", "") + "}"
                With lvMacro.Items.Add(strMacroName, 0)
                    ' Without this, the list view would ignore the blue ForeColor set on the
                    ' sample sub-item.
                    .UseItemStyleForSubItems = False
                    .Tag = col.Name
                    ' The sample value comes from the first source row and carries a "(예시) "
                    ' prefix. An empty source list gives a blank sample.
                    If lvSourceList.Items.Count > 0 Then
                        .SubItems.Add("(예시) " + lvSourceList.Items(0).SubItems(col.Index).Text).ForeColor = Color.DodgerBlue
                    Else
                        .SubItems.Add("")
                    End If
                End With
            Next
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMacro.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the logged-in user's saved email messages. Each row's DataRow is kept in an RcCode
    ''' tag, which the selection, modify, remove and reorder handlers read.
    ''' </summary>
    Private Sub UpdateList_Message()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_EMAIL_SAVED_SELECT",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))
            lvMessage.BeginUpdate()
            ' Clearing inside BeginUpdate/EndUpdate avoids a redraw for each change. EndUpdate in
            ' Finally runs even when the query fails.
            lvMessage.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvMessage.Items.Add(dr("EmailTitle").ToString, 0)
                        .Tag = New RiverControl.RcCode("", dr)
                        ' Selects the row whose key matches intMessageKey again. After an edit or
                        ' a swap, the same message stays selected and scrolled into view.
                        If intMessageKey = CInt(dr("MessageKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMessage.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Adds one recipient row for each distinct MemberKey in lvSourceList. Rows without a MemberKey
    ''' are never treated as duplicates. For example, source keys 7, 7, 9 give two recipients, keyed
    ''' 7 and 9.
    ''' </summary>
    Private Sub UpdateList_MemberList()
        Try
            Me.Cursor = Cursors.WaitCursor
            '모든 회원을 리스트업 한다
            '중복데이터를 제거한다
            Dim ArrayMemberKey = New Collections.ArrayList()
            ' This local shadows the field. The pre-check rule below reaches the field through
            ' Me.intMemberKey.
            Dim intMemberKey As Integer = 0
            Dim blnDataExists As Boolean = False
            Dim strEmail As String = ""
            ' The list is seeded with -1, so a source row whose MemberKey is -1 is skipped as a
            ' duplicate.
            ArrayMemberKey.Add(-1)
            Dim rcCodeData As RiverControl.RcCode
            For Each lvItem As ListViewItem In lvSourceList.Items
                rcCodeData = RiverControl.RcCode.fnCtype(lvItem.Tag)
                ' Stores the source row index in fnText. btnOk_Click later uses it to find the
                ' recipient's source row for macro values, so the source rows must keep their
                ' order.
                rcCodeData.fnText = lvItem.Index
                blnDataExists = False
                If rcCodeData.fnCodeExists("MemberKey") Then
                    intMemberKey = CInt(rcCodeData.fnCode("MemberKey"))
                    If ArrayMemberKey.Contains(intMemberKey) Then
                        blnDataExists = True
                    Else
                        ArrayMemberKey.Add(intMemberKey)
                    End If
                End If
                If blnDataExists = False Then
                    With lvMember.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = rcCodeData
                        strEmail = ""
                        ' The check starts from the member-key rule. The refusal flags and the
                        ' email test below can only clear it, never set it.
                        If Me.intMemberKey > 0 Then
                            If rcCodeData.fnCodeExists("MemberKey") _
                                AndAlso Me.intMemberKey = rcCodeData.fnCode("MemberKey") Then
                                .Checked = True
                            End If
                        Else
                            .Checked = True
                        End If
                        If rcCodeData.fnCodeExists("MemberName") Then
                            .Text = FUNC_MEMBER.fnGetName(rcCodeData.fnCode("MemberKey").ToString, rcCodeData.fnCode("MemberName").ToString)
                        Else
                            .Text = ""
                        End If
                        If rcCodeData.fnCodeExists("Email") Then
                            strEmail = rcCodeData.fnCode("Email")
                            .SubItems.Add(rcCodeData.fnCode("Email"))
                        Else
                            .SubItems.Add("")
                        End If
                        If rcCodeData.fnCodeExists("EmailTF") Then
                            ' The stored flag is used directly as a Boolean. Any refusal unchecks
                            ' the recipient, even the one matching the caller's member key.
                            If rcCodeData.fnCode("EmailTF") Then
                                .SubItems.Add("수신").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("거부").ForeColor = Color.OrangeRed
                                .Checked = False
                            End If
                        Else
                            .SubItems.Add("")
                        End If
                        If rcCodeData.fnCodeExists("MarketingEmailTF") Then
                            If rcCodeData.fnCode("MarketingEmailTF") Then
                                .SubItems.Add("수신").ForeColor = Color.MediumSeaGreen
                            Else
                                .SubItems.Add("거부").ForeColor = Color.OrangeRed
                                ' Refusing marketing mail also unchecks the recipient. This
                                ' happens even when plain email is accepted, so such a customer
                                ' only gets mail if checked by hand.
                                .Checked = False
                            End If
                        Else
                            .SubItems.Add("")
                        End If
                        ' A recipient with no address is left unchecked. btnOk_Click would also
                        ' skip an empty address.
                        If strEmail.Length = 0 Then
                            .Checked = False
                        End If
                    End With
                End If
            Next
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Loads shop key 1 for the logged-in user. When several rows come back, the last one wins. An
    ''' empty shop name falls back to the login company title.
    ''' </summary>
    Private Sub update_shop()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SHOPINFO_SELECT",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@ShopKey", 1))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    strShopName = dr("ShopName").ToString
                    If strShopName.Length = 0 Then
                        strShopName = VARS.VARS_LOGIN_COMPANY_TITLE
                    End If
                    strShopTel = dr("ShopTel").ToString
                    strShopUrl = dr("ShopUrl").ToString
                    strShopAddress = dr("ShopAddress").ToString
                    ' Resets the SMS box to a default that includes the {이름} token. btnOk_Click
                    ' passes the SMS text unchanged to FUNC_SMS.fnSmsSend, together with the
                    ' member name.
                    txtSmsMessage.Text = "[" + strShopName + "] {이름}님의 이메일 답변이 전송되었습니다. 감사합니다."
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Disables the input panel, the tab control and both buttons first. On False, btnOk_Click
    ''' turns them back on; on True, its Finally block does. The checks run in order and the first
    ''' failure returns False: title, body, advertising prompt, count limit, portal warning, mobile
    ''' auth, SMS fields, then the night-time advertising block.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        TabControl2.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        fnFormValidCheck = True
        '제목을 작성하지 않은 경우
        If txtEmailTitle.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("메일 제목을 작성하여 주세요.", MsgBoxStyle.Exclamation)
            fnFormValidCheck = False
            Exit Function
            '내용을 입력하지 않은 경우
        ElseIf txtContents.Text.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("메일 본문을 작성하여 주세요.", MsgBoxStyle.Exclamation)
            fnFormValidCheck = False
            Exit Function
        End If
        '광고 메시지 미선택 확인
        Try
            ' Asks only when more than one recipient is checked and the advertising box is clear.
            ' Answering No aborts; Yes ticks chkAdverTF, which brings in the "(광고) " title prefix,
            ' the unsubscribe link and the night-time check. Errors in this block are swallowed,
            ' and validation goes on.
            If lvMember.CheckedItems.Count > 1 And chkAdverTF.Checked = False Then
                If New RiverControl.frmSmsNotice(My.Resources.vitamin_icon).ShowDialog <> DialogResult.OK Then
                    If FUNC_MSGBOX.ShowMsg("광고 메일을 체크하면 간편하게, 정보통신망법을 준수하여 이메일를 보낼 수 있습니다." + vbCrLf +
                                    "광고 메일로 전송하시겠습니까? (별도 비용이 발생하지 않습니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
                        fnFormValidCheck = False
                        Exit Function
                    Else
                        chkAdverTF.Checked = True
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
        '고객서비스용 계정은 1일 5000건의 문자를 보낼 수 있다
        Dim intMaxEmailCount As Integer = Math.Min(FUNC_MEMBER.fnGetMemberCount, 5000)
        If lvMember.CheckedItems.Count > intMaxEmailCount Then
            FUNC_MSGBOX.ShowMsg("한번에 최대 " + RiverControl.RcUserLib.fnFormatComma(intMaxEmailCount) + "건의 메일을 전송할 수 있습니다.", MsgBoxStyle.Exclamation)
            fnFormValidCheck = False
            Exit Function
        End If
        If lvMember.CheckedItems.Count >= 100 Then
            ' At 100 or more recipients, a server host containing any of these portal names, in
            ' any letter case, shows a warning. Answering Yes continues.
            If InStr(VARS.VARS_EMAIL_SERVER.ToLower, "naver") > 0 Or
                    InStr(VARS.VARS_EMAIL_SERVER.ToLower, "daum") > 0 Or
                    InStr(VARS.VARS_EMAIL_SERVER.ToLower, "hanmail") > 0 Then
                If FUNC_MSGBOX.ShowMsg("네이버, 다음 등의 포털 사이트 계정으로 메일 전송시 제공되는 업체에 따라 일발송량 제한이 있을 수 있습니다. 그래도 계속하시겠습니까?",
                                               MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then
                    fnFormValidCheck = False
                    Exit Function
                End If
            End If
        End If
        '500건 이상의 대량 메시지 전송시 휴대폰 인증을 할것
        If lvMember.CheckedItems.Count >= 500 Then
            Try
                Dim frmAuth As New RiverControl.frmMobileAuth("비타민CRM", VARS.VARS_LOGIN_USER_MOBILE, My.Resources.vitamin_icon)
                ' Only Cancel blocks the send. If the auth dialog throws, the error is reported
                ' and validation continues.
                If frmAuth.ShowDialog = DialogResult.Cancel Then
                    FUNC_MSGBOX.ShowMsg("500건 이상 대량 메시지 전송시 휴대폰 인증을 하셔야 합니다.", MsgBoxStyle.Exclamation)
                    fnFormValidCheck = False
                    Exit Function
                End If
            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
        If chkSmsSendTF.Checked Then
            ' OrElse keeps fnCode from being read when no sender item is selected.
            If cboSender.SelectedItem Is Nothing OrElse RiverControl.RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("발신번호를 선택하여 주세요.", MsgBoxStyle.Exclamation)
                fnFormValidCheck = False
                Exit Function
            End If
            If txtSmsMessage.Text.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("문자 메시지를 입력하여 주세요.", MsgBoxStyle.Exclamation)
                fnFormValidCheck = False
                Exit Function
            End If
        End If
        If chkAdverTF.Checked Then
            ' Uses the local clock hour. Sending is blocked from 21:00 to 07:59: 20:59 passes,
            ' 21:00 fails and 08:00 passes.
            If (Now.Hour >= 21 Or Now.Hour < 8) Then
                FUNC_MSGBOX.ShowMsg("광고 메시지 전송은 야간 발송(21:00~익일 08:00)을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                fnFormValidCheck = False
                Exit Function
            End If
        End If
    End Function
#End Region

#Region " BUTTONS EVENT "
    ''' <summary>
    ''' On failed validation, this re-enables the controls that fnFormValidCheck disabled.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            TabControl2.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If
        Dim strResult As String
        Dim intSuccessCount As Integer = 0 '전송성공건수
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim intMemberKey As Integer = 0
            Dim strMemberName As String = ""
            Dim strPhoneNumber As String = ""
            Dim strEmailAddr As String = ""
            Dim strMacroName As String = ""
            Dim strMacroValue As String = ""
            Dim intEmailKey As Integer = 0
            Dim strEmailTitle As String = ""
            Dim strEmailContents As String = ""
            '이메일 메시지가 여러명에게 발송될 경우 EMAIL_Username과
            '실제 메시지 SEND로 보내야 하는 이메일 주소를 정확히 고쳐주어야 한다.
            Dim ArraySendEmail = New Collections.ArrayList()
            For Each lvItem As ListViewItem In lvMember.CheckedItems
                intMemberKey = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCodeRow("MemberKey")
                strMemberName = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCodeRow("MemberName").ToString
                strPhoneNumber = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCodeRow("Mobile1").ToString
                strEmailAddr = RiverControl.RcCode.fnCtype(lvItem.Tag).fnCodeRow("Email").ToString
                If ArraySendEmail.Contains(strEmailAddr) Then strEmailAddr = ""
                If strEmailAddr.Length > 0 Then
                    ArraySendEmail.Add(strEmailAddr)
                    If chkAdverTF.Checked Then
                        ' Title and body are rebuilt from the text boxes for each recipient, so
                        ' one recipient's macro values never leak into the next.
                        strEmailTitle = "(광고) " + txtEmailTitle.Text
                    Else
                        strEmailTitle = txtEmailTitle.Text
                    End If
                    strEmailContents = txtContents.Text
                    ' Tokens are built by the same rule as UpdateList_Macro, and values come from
                    ' this recipient's source row. For example, body "Hi {Name}" with the row's
                    ' Name cell "Kim" becomes "Hi Kim". Only the title and body are expanded;
                    ' txtContentsTitle is used as typed.
                    For Each col As ColumnHeader In lvSourceList.Columns
                        strMacroName = "{" + col.Text.Replace(" ", "") + "}"
                        strMacroValue = lvSourceList.Items(CInt(RiverControl.RcCode.fnCtype(lvItem.Tag).fnText)).SubItems(col.Index).Text
                        strEmailTitle = strEmailTitle.Replace(strMacroName, strMacroValue)
                        strEmailContents = strEmailContents.Replace(strMacroName, strMacroValue)
                    Next
                    intEmailKey = 0
                    Try
                        ' Logging comes before sending because the returned key goes into the
                        ' links in the HTML. If the insert throws, the key stays 0 and this
                        ' recipient gets no mail.
                        intEmailKey = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_EMAIL_INSERT",
                                                                      New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                      New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                                      New SqlClient.SqlParameter("@EmailUserName", strMemberName),
                                                                      New SqlClient.SqlParameter("@EmailAddr", strEmailAddr),
                                                                      New SqlClient.SqlParameter("@EmailTitle", strEmailTitle),
                                                                      New SqlClient.SqlParameter("@EmailContents", txtContentsTitle.Text + vbCrLf + strEmailContents),
                                                                      New SqlClient.SqlParameter("@AttachFileName", txtAttachFile.Text),
                                                                      New SqlClient.SqlParameter("@TemplateKey", cboMailTemplate.fnGetSelectedKey))
                    Catch ex As Exception
                        Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
                    End Try
                    If intEmailKey > 0 Then
                        ' fnGetZalsanixMailForm inserts the body as raw HTML, so line breaks
                        ' become <br> here. Three extra <br> are added as bottom padding.
                        strEmailContents = strEmailContents.Replace(vbCrLf, "<br>") + "<br>" + "<br>" + "<br>"
                        strEmailContents = fnGetZalsanixMailForm(intEmailKey, txtContentsTitle.Text, strEmailContents, cboMailTemplate.fnGetSelectedKey, chkAdverTF.Checked, strShopName, strShopTel, strShopUrl, strShopAddress)
                        strResult = RiverControl.RcEmail.fnSendMail(VARS.VARS_EMAIL_SERVER, VARS.VARS_EMAIL_PORT, VARS.VARS_EMAIL_ID, VARS.VARS_EMAIL_PWD,
                                                                        strEmailAddr, VARS.VARS_EMAIL_SENDER, strEmailTitle, strEmailContents, txtAttachFile.Text,
                                                                        strShopName, strMemberName, "", VARS.VARS_EMAIL_SSL)
                        ' An empty result counts as success. Any other text is kept as the failure
                        ' reason. The SMS goes out only after a successful email.
                        If strResult.Length = 0 Then
                            intSuccessCount = intSuccessCount + 1
                            If chkSmsSendTF.Checked Then
                                Dim strSmsMessage As String = txtSmsMessage.Text
                                FUNC_SMS.fnSmsSend(strPhoneNumber, RiverControl.RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString,
                                               strSmsMessage, intMemberKey, strMemberName, Now, "", True)
                            End If
                        End If
                        Try
                            ' Runs for every recipient that got a log key, whether the send worked
                            ' or not. The success flag and reason come from strResult.
                            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_EMAIL_UPDATE_SEND",
                                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                        New SqlClient.SqlParameter("@EmailKey", intEmailKey),
                                                        New SqlClient.SqlParameter("@SuccessTF", strResult.Length = 0),
                                                        New SqlClient.SqlParameter("@FailReason", strResult))
                        Catch ex As Exception
                            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
                        End Try
                    End If
                End If
            Next
            ' The work log entry and the success message need at least one success. Otherwise the
            ' user is sent to the send-status view for the reasons.
            If intSuccessCount > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "메일 전송(" & intSuccessCount & "건)", 0, 0, 0, 0, False)
                Call FUNC_MSGBOX.ShowMsg(intSuccessCount & "건의 메일 전송이 완료되었습니다.", MsgBoxStyle.Information)
            Else
                Call FUNC_MSGBOX.ShowMsg("메일 전송에 실패하였습니다. 실패 사유는 메일 전송 현황을 확인하여 주세요.", MsgBoxStyle.Exclamation)
            End If
            ' Set even when nothing succeeded. This closes the dialog when it is shown modally.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' The Finally block re-enables the controls that fnFormValidCheck disabled after a
            ' validated run, including one that threw.
            pnlMain.Enabled = True
            TabControl2.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Builds the HTML mail. The header row is a plain top border for key 0 or an 80px banner for
    ''' keys 1–6. An optional bold title row, the body row and a grey footer follow, then a 1-pixel
    ''' image. strContents is inserted without escaping, so the caller must already have converted
    ''' it. Any exception returns strContents alone.
    ''' </summary>
    Public Shared Function fnGetZalsanixMailForm(intEmailKey As Integer, strContentsTitle As String, strContents As String, intTemplateKey As Integer,
                                           chkAdverTF As Boolean, strShopName As String, strShopTel As String, strShopUrl As String, strShopAddress As String) As String
        fnGetZalsanixMailForm = ""
        Try
            fnGetZalsanixMailForm = "<html><head><title>비타민CRM 웹메일</title><style>body, table, tr, td, a { line-height:160%; font-family:" + Chr(34) + "맑은 고딕" + Chr(34) + "; border:0; text-decoration:none; </style></head>" +
                "<body style=" + Chr(34) + "line-height:160%; font-family:" + "'" + "맑은 고딕" + "'" + "; border:0; text-decoration:none;" + Chr(34) + ">" +
                                    "<div align=" + Chr(34) + "left" + Chr(34) + "><table width=" + Chr(34) + "700px" + Chr(34) + " border=" + Chr(34) + "0" + Chr(34) + " cellpadding=" + Chr(34) + "0" + Chr(34) + " cellspacing=" + Chr(34) + "0" + Chr(34) + ">"
            Select Case intTemplateKey
                Case 0
                    fnGetZalsanixMailForm = fnGetZalsanixMailForm + "<tr>" +
                                                                   "<td style=" + Chr(34) + "padding:0px; border-left:1px solid #dedede; border-right:1px solid #dedede; border-top:1px solid #dedede;" + Chr(34) + "></td>" +
                                                                "</tr>"
                Case Else
                    Dim strTemplateName As String = ""
                    ' This key-to-name table matches the one in cboPayMethod_SelectedIndexChanged.
                    ' A key outside 1–6 leaves the name empty in the banner address.
                    Select Case intTemplateKey
                        Case 1 : strTemplateName = "notice"
                        Case 2 : strTemplateName = "help"
                        Case 3 : strTemplateName = "event"
                        Case 4 : strTemplateName = "qna"
                        Case 5 : strTemplateName = "thanks"
                        Case 6 : strTemplateName = "receipt"
                    End Select
                    fnGetZalsanixMailForm = fnGetZalsanixMailForm + "<tr>" +
                        "<td background=" + Chr(34) + "https://mailform.example:14010/service/emailform/mailmain_top_v_" + strTemplateName + ".png" + Chr(34) + " width=" + Chr(34) + "700px" + Chr(34) + " height=" + Chr(34) + "80px" + Chr(34) + "></td>" +
                    "</tr>"
            End Select

            ' An empty contents title leaves out the title row entirely.
            If strContentsTitle.Length > 0 Then
                fnGetZalsanixMailForm = fnGetZalsanixMailForm + "<tr>" +
                                                                    "<td style=" + Chr(34) + "font-family:" + "'" + "맑은 고딕" + "'" + "; padding:20px 20px 0px 20px; border-left:1px solid #dedede; border-right:1px solid #dedede" + Chr(34) + ">" +
                                                                        "<font size=" + Chr(34) + "4" + Chr(34) + ">" +
                                                                            "<strong>" + strContentsTitle + "</strong>" +
                                                                        "</font>" +
                                                                    "</td>" +
                                                                "</tr>"
            End If

            fnGetZalsanixMailForm = fnGetZalsanixMailForm + "<tr>" +
                                                                "<td style=" + Chr(34) + "font-family:" + "'" + "맑은 고딕" + "'" + "; padding:20px; border-left:1px solid #dedede; border-right:1px solid #dedede;" + Chr(34) + ">" +
                                                                    "<font size=" + Chr(34) + "3" + Chr(34) + ">" +
                                                                        strContents +
                                                                    "</font>" +
                                                                "</td>" +
                                                            "</tr>" +
                                                        "<tr>" +
                                                        "<td style=" + Chr(34) + "font-family:" + "'" + "맑은 고딕" + "'" + "; padding:20px; border-left:1px solid #dedede; border-right:1px solid #dedede; border-bottom:1px solid #dedede; background-color:#f8f8f8; text-align:left;" + Chr(34) + " width=" + Chr(34) + "700px" + Chr(34) + ">" +
                                                        "<font size=" + Chr(34) + "2" + Chr(34) + ">"
            ' The shop name is always shown. Each non-empty detail adds a grey bar and the value.
            ' For example, a tel only gives "<b>Shop</b> | tel".
            fnGetZalsanixMailForm = fnGetZalsanixMailForm + "<b>" + strShopName + "</b>"
            If strShopTel.Length > 0 Then fnGetZalsanixMailForm = fnGetZalsanixMailForm + "<font color='#aaaaaa'> | </font>" + strShopTel
            If strShopUrl.Length > 0 Then fnGetZalsanixMailForm = fnGetZalsanixMailForm + "<font color='#aaaaaa'> | </font>" + strShopUrl
            If strShopAddress.Length > 0 Then fnGetZalsanixMailForm = fnGetZalsanixMailForm + "<font color='#aaaaaa'> | </font>" + strShopAddress
            fnGetZalsanixMailForm = fnGetZalsanixMailForm + "<br>"
            If chkAdverTF Then
                ' Advertising mail gets an unsubscribe link. Its query is the AES-encrypted text
                ' "U=<user key>&E=<email key>", which ties a click to this log record.
                fnGetZalsanixMailForm = fnGetZalsanixMailForm + "<font color='#aaaaaa'>본 메일을 더이상 수신하고 싶지않을 경우 [<a href=" + Chr(34) + "https://crmservice.example/Service/Email/Deny.aspx?q=" + RiverControl.RcUserLib.fnGetEncryptAES("U=" & VARS.VARS_LOGIN_USER_KEY & "&E=" & intEmailKey, "ENCRYPTION_KEY_PLACEHOLDER") + Chr(34) + " target=" + Chr(34) + "_blank" + Chr(34) + ">수신 거부</a>]를 클릭하여 주세요.</font>"
            End If
            ' Closes the table and adds a 1-pixel image. Its request carries the same encrypted
            ' user and email keys for each rendered mail.
            fnGetZalsanixMailForm = fnGetZalsanixMailForm + "</font>" +
                                            "</td>" +
                                            "</tr>" +
                                            "</table></div><img width=" + Chr(34) + "1px" + Chr(34) + " height=" + Chr(34) + "1px" + Chr(34) + " src=" + Chr(34) + "http://crmservice.example/Service/Email/_email_confirm.aspx?q=" + RiverControl.RcUserLib.fnGetEncryptAES("U=" & VARS.VARS_LOGIN_USER_KEY & "&E=" & intEmailKey, "ENCRYPTION_KEY_PLACEHOLDER") + Chr(34) + ">" +
                                        vbCrLf +
                                    "</body></html>"
        Catch ex As Exception
            fnGetZalsanixMailForm = strContents
        End Try
    End Function
#End Region

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        lvMember.fnSelectAll()
    End Sub

    Private Sub btnDeSelectAll_Click(sender As Object, e As EventArgs) Handles btnDeSelectAll.Click
        lvMember.fnSelectAllCancel()
    End Sub

    Private Sub btnSelectReverse_Click(sender As Object, e As EventArgs) Handles btnSelectReverse.Click
        lvMember.fnSelectInvert()
    End Sub

    ''' <summary>
    ''' Works as a toggle. With no attachment it opens the file picker; with one it clears the path
    ''' and restores the button text.
    ''' </summary>
    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        Try
            If txtAttachFile.Text.Length = 0 Then
                If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim fiFileInfo As New System.IO.FileInfo(OpenFileDialog1.FileName)
                    ' Files over 5,242,880 bytes (5 × 1024 × 1024) are rejected, and the previous
                    ' state is kept.
                    If fiFileInfo.Length > 5242880 Then
                        FUNC_MSGBOX.ShowMsg("첨부 문서는 최대 5MB까지 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                    txtAttachFile.Text = OpenFileDialog1.FileName
                    btnLoad.Text = "첨부삭제"
                End If
            Else
                txtAttachFile.Text = ""
                btnLoad.Text = "불러오기"
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSaveMessageAdd_Click(sender As Object, e As EventArgs) Handles btnSaveMessageAdd.Click
        Try
            Dim frm As New frmEmailSavedMessageAdd
            ' The saved list is reloaded only when the editor returns OK.
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Call UpdateList_Message()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnSaveMessageModify_Click(sender As Object, e As EventArgs) Handles btnSaveMessageModify.Click
        sbSaveMessageModify()
    End Sub

    Private Sub lvMessage_DoubleClick(sender As Object, e As EventArgs) Handles lvMessage.DoubleClick
        sbSaveMessageModify()
    End Sub
    ''' <summary>
    ''' The modify button and a double-click share this. It opens the editor on the selected
    ''' message's key and reloads the list when the editor returns OK.
    ''' </summary>
    Private Sub sbSaveMessageModify()
        If lvMessage.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 메시지를 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            Try
                Dim frm As New frmEmailSavedMessageAdd(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow("MessageKey"))
                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Call UpdateList_Message()
                End If
            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
    Private Sub btnSaveMessageRemove_Click(sender As Object, e As EventArgs) Handles btnSaveMessageRemove.Click
        If lvMessage.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 메시지를 선택하여 주세요.", MsgBoxStyle.Exclamation)
        Else
            If FUNC_MSGBOX.ShowMsg("선택한 메시지를 삭제하시겠습니까?" + vbCrLf + "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.No Then Exit Sub
            Try
                ' The list is reloaded and logged only when the delete procedure returns a count
                ' above zero.
                If DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_EMAIL_SAVED_DELETE", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                  New SqlClient.SqlParameter("@MessageKey", CInt(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow("MessageKey")))) > 0 Then
                    Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 이메일 저장 메시지 삭제", 0, 0, 0, 0, False)
                    Call UpdateList_Message()
                End If
            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Swaps the selected message with the one above; nothing happens at the top. intMessageKey
    ''' still holds the moved message's key, so the reload selects it at its new place.
    ''' </summary>
    Private Sub btnSaveMessageUp_Click(sender As Object, e As EventArgs) Handles btnSaveMessageUp.Click
        If lvMessage.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 메시지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim intMessageOrderKey As Integer = 0
            If lvMessage.SelectedItems(0).Index > 0 Then
                intMessageOrderKey = RiverControl.RcCode.fnCtype(lvMessage.Items(lvMessage.SelectedItems(0).Index - 1).Tag).fnCodeRow("MessageKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_EMAIL_SAVED_UPDATE_SWAP", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlClient.SqlParameter("@Key1", CInt(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow("MessageKey"))),
                                        New SqlClient.SqlParameter("@Key2", intMessageOrderKey))
                Call UpdateList_Message()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub btnSaveMessageDown_Click(sender As Object, e As EventArgs) Handles btnSaveMessageDown.Click
        If lvMessage.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 메시지를 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim intMessageOrderKey As Integer = 0
            ' Only swaps when a next row exists. The bottom row is left as it is.
            If lvMessage.SelectedItems(0).Index < lvMessage.Items.Count - 1 Then
                intMessageOrderKey = RiverControl.RcCode.fnCtype(lvMessage.Items(lvMessage.SelectedItems(0).Index + 1).Tag).fnCodeRow("MessageKey")
                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_EMAIL_SAVED_UPDATE_SWAP", New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlClient.SqlParameter("@Key1", CInt(RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag).fnCodeRow("MessageKey"))),
                                        New SqlClient.SqlParameter("@Key2", intMessageOrderKey))
                Call UpdateList_Message()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub lvMacro_DoubleClick(sender As Object, e As EventArgs) Handles lvMacro.DoubleClick
        If lvMacro.SelectedItems.Count = 0 Then Exit Sub
        Try
            ' The token is appended to the end of the body, not at the caret. It is expanded per
            ' recipient at send time.
            txtContents.Text += lvMacro.SelectedItems(0).Text
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes the total and checked counts in the status strip.
    ''' </summary>
    Private Sub lvMember_CheckedCountChange(CheckedCount As Integer) Handles lvMember.CheckedCountChange
        stMember.fnSetText1("전체 " + lvMember.Items.Count.ToString + "명")
        stMember.fnSetText2("선택" + lvMember.CheckedItems.Count.ToString + "명")
    End Sub

    ''' <summary>
    ''' Previews the banner for the chosen template. Key 0 clears the preview, and other keys map to
    ''' banner names as in fnGetZalsanixMailForm.
    ''' </summary>
    Private Sub cboPayMethod_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboMailTemplate.SelectedIndexChanged
        Dim intTemplate As Integer = cboMailTemplate.fnGetSelectedKey
        If intTemplate = 0 Then
            pnlTemplatePreview.BackgroundImage = Nothing
            Exit Sub
        End If
        Dim strTemplateName As String = ""
        Select Case intTemplate
            Case 1 : strTemplateName = "notice"
            Case 2 : strTemplateName = "help"
            Case 3 : strTemplateName = "event"
            Case 4 : strTemplateName = "qna"
            Case 5 : strTemplateName = "thanks"
            Case 6 : strTemplateName = "receipt"
        End Select
        pnlTemplatePreview.BackgroundImage = RiverControl.RcUserLib.fnGetUrlImage("http://mailform.example/service/emailform/mailmain_top_v_" + strTemplateName + ".png")
    End Sub

    ''' <summary>
    ''' Copies the selected saved message into the editor. An empty selection only resets
    ''' intMessageKey. The SMS text and sender are replaced only when the saved values are
    ''' non-empty, so otherwise the defaults stay.
    ''' </summary>
    Private Sub lvMessage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMessage.SelectedIndexChanged
        If lvMessage.SelectedItems.Count = 0 Then
            intMessageKey = 0
            Exit Sub
        End If
        Try
            Dim rcCode As RiverControl.RcCode = RiverControl.RcCode.fnCtype(lvMessage.SelectedItems(0).Tag)
            intMessageKey = rcCode.fnCode("MessageKey")
            txtEmailTitle.Text = rcCode.fnCode("EmailTitle")
            txtAttachFile.Text = rcCode.fnCode("AttachLocalFile")
            cboMailTemplate.fnSetKey("") = CStr(rcCode.fnCode("TemplateKey"))
            txtContentsTitle.Text = rcCode.fnCode("EmailContentsTitle")
            txtContents.Text = rcCode.fnCode("EmailContents")
            chkAdverTF.Checked = rcCode.fnCode("AdverTF")
            ' Setting this box raises chkSmsSendTF_CheckedChanged. That handler enables or
            ' disables the sender combo and SMS box to match.
            chkSmsSendTF.Checked = rcCode.fnCode("SmsSendTF")
            If rcCode.fnCode("SmsMessage").ToString.Length > 0 Then
                txtSmsMessage.Text = rcCode.fnCode("SmsMessage")
            End If
            If rcCode.fnCode("Sender").ToString.Length > 0 Then
                RiverControl.RcCode.fnSetComboValue(cboSender, rcCode.fnCode("Sender").ToString, "SenderNumber")
            End If
            rcCode = Nothing
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The sender and SMS text can be edited only while the SMS option is ticked. fnFormValidCheck
    ''' checks them only then too.
    ''' </summary>
    Private Sub chkSmsSendTF_CheckedChanged() Handles chkSmsSendTF.CheckedChanged
        cboSender.Enabled = chkSmsSendTF.Checked
        txtSmsMessage.Enabled = chkSmsSendTF.Checked
    End Sub

End Class
