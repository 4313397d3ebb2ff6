' Edits one saved message template for the logged-in user. The constructor stores the sender key
' and template key. Load fills the placeholder list and then reads the template row. When the
' stored status is neither COM nor REJ, it asks RcKakao.fnKakaoTemplateSearch for the live status
' and latest comment and writes them back through a database procedure. The field blnTempModifyTF
' is set only when a status is REJ; it keeps the message and button controls editable and makes OK
' also send the edited text through RcKakao.fnKakaoTemplateUpdate. fnFormValidCheck disables the
' form before validating, and btnOk_Click re-enables it on both the failure and the success path.
Imports Newtonsoft.Json.Linq
Imports RiverControl

Public Class frmConfigTalkTemplateModify
    ''' <summary>
    ''' Sender key, passed only to the two RcKakao calls (search and update), never to the database
    ''' procedures.
    ''' </summary>
    Dim strSenderKey As String = ""
    ''' <summary>
    ''' Row key used by every database procedure in this form to pick the template.
    ''' </summary>
    Dim intTempKey As Integer = 0
    ''' <summary>
    ''' Template code and name come from the stored row and are reused by the live search and by the
    ''' remote update on OK.
    ''' </summary>
    Dim strTempCode As String = ""
    Dim strTempName As String = ""
    ''' <summary>
    ''' Becomes True only on a REJ status, from either the stored row or the live result, and is
    ''' never set back to False in this class. It decides whether the editing controls stay enabled
    ''' and whether OK goes through the remote update.
    ''' </summary>
    Dim blnTempModifyTF As Boolean = False
    Public Sub New(SenderKey As String, TempKey As Integer)
        ' 이 호출은 디자이너에 필수적입니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        strSenderKey = SenderKey
        intTempKey = TempKey
    End Sub
    ''' <summary>
    ''' The placeholder list is filled first, then the template is loaded, which may also trigger
    ''' the live refresh.
    ''' </summary>
    Private Sub frmConfigTalkTemplateAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_kakao_vars()
        update_kakao_template()
    End Sub
    Private Sub update_kakao_template()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The row is selected by both the logged-in user key and the template key. If more
            ' than one row came back, each later row would overwrite the values set by the earlier
            ' one.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_TEMPLATE_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@TempKey", intTempKey))
            If dt.Rows.Count > 0 Then
                For Each d As DataRow In dt.Rows
                    strTempCode = d("TempCode").ToString
                    strTempName = d("TempName").ToString
                    txtTempMessage.Text = d("TempMessage").ToString
                    txtButtonName.Text = d("ButtonName").ToString
                    txtButtonLink.Text = d("ButtonLink").ToString
                    ' A button counts as present only when both name and link are non-empty.
                    ' Setting Checked here fires chkButtonTF_CheckedChanged, which enables the
                    ' button fields; the lock at the end of the loop runs afterwards, so a locked
                    ' template stays locked.
                    If d("ButtonName").ToString.Length > 0 And d("ButtonLink").ToString.Length > 0 Then
                        chkButtonTF.Checked = True
                    End If
                    chkHiddenTF.Checked = d("HiddenTF")
                    ' Maps the stored status code to a display label and colour. Any unknown code
                    ' falls to Case Else and leaves txtTempStatus as the designer set it.
                    Select Case d("TempStatus").ToString
                        Case "REG"
                            txtTempStatus.Text = "접수"
                            txtTempStatus.ForeColor = Color.DodgerBlue
                        Case "APL"
                            txtTempStatus.Text = "등록"
                            txtTempStatus.ForeColor = Color.DodgerBlue
                        Case "INS"
                            txtTempStatus.Text = "검수중"
                            txtTempStatus.ForeColor = Color.DodgerBlue
                        Case "COM"
                            txtTempStatus.Text = "승인"
                            txtTempStatus.ForeColor = Color.MediumSeaGreen
                        Case "REJ"
                            txtTempStatus.Text = "반려"
                            txtTempStatus.ForeColor = Color.OrangeRed
                            blnTempModifyTF = True
                        Case Else

                    End Select
                    ' The stored comment is shown before the live refresh, so a fresh comment from
                    ' it replaces the stored one.
                    txtCommentContents.Text = d("CommentContents").ToString
                    ' COM and REJ are treated as final, so only REG, APL, INS or unknown statuses
                    ' trigger the live lookup.
                    If d("TempStatus").ToString = "COM" Or d("TempStatus").ToString = "REJ" Then

                    Else
                        update_kakao_template_realtime()        '실시간 업데이트
                    End If
                    ' Only a rejected template may be edited; every other status locks the message
                    ' and button controls.
                    If blnTempModifyTF Then

                    Else
                        txtTempMessage.Enabled = False
                        chkButtonTF.Enabled = False
                        txtButtonName.Enabled = False
                        txtButtonLink.Enabled = False
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub update_kakao_template_realtime()
        Try
            Dim jsonResult As String = RcKakao.fnKakaoTemplateSearch(strSenderKey, strTempCode)
            ' An empty reply skips the whole refresh, including the database write, and leaves the
            ' stored values on screen.
            If jsonResult.Length > 0 Then
                Dim json As JObject = JObject.Parse(jsonResult)
                ' The code is compared as text, so the reply must carry "200". The "data" token is
                ' then turned back into a string and parsed again as its own object.
                If json.SelectToken("code").ToString = "200" Then
                    jsonResult = json.SelectToken("data").ToString
                    Dim json_data As JObject = JObject.Parse(jsonResult)

                    Dim StatusCode As String = json_data.SelectToken("inspectionStatus").ToString
                    Dim strCommentId As String = "" : Dim strCommentContents As String = ""
                    Dim strCommentUserName As String = "" : Dim strCommentCreateDate As String = ""
                    Dim strCommentStatus As String = ""
                    ' The live status overrides the label set from the stored row. A REJ here also
                    ' unlocks editing, because blnTempModifyTF is still False when this runs from
                    ' the load path.
                    Select Case StatusCode
                        Case "REG"
                            txtTempStatus.Text = "접수"
                            txtTempStatus.ForeColor = Color.DodgerBlue
                        Case "APL"
                            txtTempStatus.Text = "등록"
                            txtTempStatus.ForeColor = Color.DodgerBlue
                        Case "INS"
                            txtTempStatus.Text = "검수중"
                            txtTempStatus.ForeColor = Color.DodgerBlue
                        Case "COM"
                            txtTempStatus.Text = "승인"
                            txtTempStatus.ForeColor = Color.MediumSeaGreen
                        Case "REJ"
                            txtTempStatus.Text = "반려"
                            txtTempStatus.ForeColor = Color.OrangeRed
                            blnTempModifyTF = True
                        Case Else

                    End Select
                    If blnTempModifyTF Then

                    Else
                        txtTempMessage.Enabled = False
                        chkButtonTF.Enabled = False
                        txtButtonName.Enabled = False
                        txtButtonLink.Enabled = False
                    End If
                    '코멘트
                    Dim strComment As String = json_data("commentsList").ToString.Trim
                    ' An empty commentsList skips comment parsing, but the insert procedure below
                    ' still runs, with the new status and empty comment fields.
                    If strComment.Length > 0 Then
                        Dim commentJson As JArray = JArray.Parse(strComment)
                        If commentJson.Count > 0 Then
                            ' Only the last element of the array is read. For example, with three
                            ' comments it takes index 2.
                            Dim cjson As JToken = commentJson(commentJson.Count - 1)
                            strCommentId = cjson.SelectToken("id").ToString
                            strCommentContents = cjson.SelectToken("content").ToString
                            strCommentUserName = cjson.SelectToken("userName").ToString
                            strCommentCreateDate = cjson.SelectToken("createdAt").ToString
                            strCommentStatus = cjson.SelectToken("status").ToString
                        End If
                        ' The textbox changes only when that comment has content, so an empty
                        ' latest comment keeps the text already shown.
                        If strCommentContents.Length > 0 Then
                            txtCommentContents.Text = strCommentContents
                        End If
                    End If
                    '코멘트 업데이트
                    DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_TEMPLATE_COMMENT_INSERT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@TempKey", intTempKey), New SqlClient.SqlParameter("@TempStatus", StatusCode), New SqlClient.SqlParameter("@CommentId", strCommentId), New SqlClient.SqlParameter("@CommentUserName", strCommentUserName), New SqlClient.SqlParameter("@CommentStatus", strCommentStatus), New SqlClient.SqlParameter("@CommentContents", strCommentContents), New SqlClient.SqlParameter("@CreateDate", strCommentCreateDate))
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Each item's text is the placeholder that a double-click appends to the message, and its
    ''' subitem is the description column. Any exception while adding items is swallowed silently.
    ''' </summary>
    Private Sub update_kakao_vars()
        Try
            With lvKakaoVars.Items
                .Add("#{번호}", 0).SubItems.Add("회원 번호")
                .Add("#{이름}", 0).SubItems.Add("회원 이름")
                .Add("#{이름2}", 0).SubItems.Add("성을 제외한 이름")
                .Add("#{별명}", 0).SubItems.Add("회원 별명")
                .Add("#{호칭}", 0).SubItems.Add("회원 호칭")
                .Add("#{그룹}", 0).SubItems.Add("회원 그룹명")
                .Add("#{주소}", 0).SubItems.Add("회원 주소")
                .Add("#{담당자}", 0).SubItems.Add("회원 정보상의 담당자")
                .Add("#{담당자전화}", 0).SubItems.Add("회원 정보상의 담당자 휴대폰")
                .Add("#{포인트}", 0).SubItems.Add("회원의 현재 포인트 잔액")
            End With
        Catch ex As Exception

        End Try
    End Sub
    Private Function fnFormValidCheck() As Boolean
        ' The panel and both buttons are disabled before any check. Every Return False leaves them
        ' disabled, which is why btnOk_Click re-enables them when this returns False.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False
        If txtTempMessage.Text.Length = 0 Then
            ShowMsg("템플릿 내용을 입력하여 주세요.", vbExclamation)
            txtTempMessage.Focus() : Return False
        End If
        If chkButtonTF.Checked = True Then
            ' A single-character button name is rejected; two characters is the minimum.
            If txtButtonName.Text.Length < 2 Then
                ShowMsg("버튼 이름을 2자 이상으로 입력하여 주세요.", vbExclamation)
                txtButtonName.Focus() : Return False
            End If
            If txtButtonLink.Text.Length = 0 Then
                ShowMsg("버튼 클릭시 연결된 주소를 입력하여 주세요.", vbExclamation)
                txtButtonLink.Focus() : Return False
            End If
        End If
        ' Bare and already-prefixed braces are normalised to the same form. For example, "{a}
        ' #{b}" becomes "{a} {b}" after the first replace, then "#{a} #{b}" after the second.
        txtTempMessage.Text = txtTempMessage.Text.Replace("#{", "{").Replace("{", "#{")
        ' The number of parts is one more than the number of "{" characters. So 29 placeholders
        ' give 30 parts and pass, while 30 give 31 parts and are rejected.
        If txtTempMessage.Text.Split("{"c).Length > 30 Then
            ShowMsg("너무 많은 변수를 입력하였습니다. 변수로만 구성되었거나 변수가 너무 많으면 등록을 할 수 없습니다.", vbExclamation)
            txtTempMessage.Focus() : Return False
        End If
        ' Confirmation is asked only when the save will also go through the remote update.
        If blnTempModifyTF = True Then
            If ShowMsg("알림톡 템플릿을 등록하시겠습니까? (등록 신청한 템플릿은 카카오 검수 완료 후 사용이 가능합니다.)", vbQuestion Or vbYesNo) = DialogResult.No Then
                Return False
            End If
        End If
        Return True
    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True : Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            ' With the button option off, both fields are cleared so the update stores empty
            ' strings and the remote call gets no button.
            If chkButtonTF.Checked = False Then
                txtButtonName.Text = ""
                txtButtonLink.Text = ""
            End If
            ' A scalar greater than 0 is treated as a successful row update. The row is written
            ' first; if the remote call then returns False, the row keeps the new values and the
            ' dialog stays open.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_TEMPLATE_UPDATE", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), New SqlClient.SqlParameter("@TempKey", intTempKey), New SqlClient.SqlParameter("@TempMessage", txtTempMessage.Text), New SqlClient.SqlParameter("@ButtonName", txtButtonName.Text), New SqlClient.SqlParameter("@ButtonLink", txtButtonLink.Text), New SqlClient.SqlParameter("@HiddenTF", chkHiddenTF.Checked))) > 0 Then
                If blnTempModifyTF Then
                    If RcKakao.fnKakaoTemplateUpdate(strSenderKey, strTempCode, strTempName, txtTempMessage.Text, txtButtonName.Text, txtButtonLink.Text) = True Then
                        fnAddWorking(WORK_UPDATE, "[설정] 알림톡 템플릿 수정", 0, 0, 0, 0, False)
                        ShowMsg("템플릿 수정 신청이 완료되었습니다.", vbInformation)
                        Me.DialogResult = DialogResult.OK
                    Else
                        ShowMsg("템플릿을 수정할 수 없습니다.", vbExclamation)
                    End If

                Else
                    ' The editing controls are locked on this path, so the logged action names it
                    ' a display-state change.
                    fnAddWorking(WORK_UPDATE, "[설정] 알림톡 템플릿 표시 상태 변경", 0, 0, 0, 0, False)
                    ShowMsg("템플릿이 변경되었습니다.", vbInformation)
                    Me.DialogResult = DialogResult.OK
                End If
            Else
                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", vbExclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub lvKakaoVars_DoubleClick(sender As Object, e As EventArgs) Handles lvKakaoVars.DoubleClick
        If lvKakaoVars.SelectedItems.Count = 0 Then Exit Sub
        ' AppendText always adds at the end of the message, not at the caret, and uses the first
        ' selected item only.
        txtTempMessage.AppendText(lvKakaoVars.SelectedItems(0).Text)
    End Sub

    Private Sub btnTemplateGuide_Click(sender As Object, e As EventArgs) Handles btnTemplateGuide.Click
        RcUserLib.fnShowWebPage("https://guide.example/talk-template-guide")
    End Sub

    Private Sub btnKakaoEmoticon_Click(sender As Object, e As EventArgs) Handles btnKakaoEmoticon.Click
        Try
            Dim frmEmoticon As New frmTalkKakaoEmoticonInput(My.Resources.vitamin_icon)
            If frmEmoticon.ShowDialog = DialogResult.OK Then
                ' The returned characters are appended at the end of the message; Cancel or any
                ' other result leaves it unchanged.
                txtTempMessage.AppendText(frmEmoticon.fnGetChars)
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub btnSpCharAdd_Click(sender As Object, e As EventArgs) Handles btnSpCharAdd.Click
        Try
            Dim frmSpChar As New frmSmsSpCharInput(My.Resources.vitamin_icon)
            If frmSpChar.ShowDialog() = DialogResult.OK Then
                txtTempMessage.AppendText(frmSpChar.fnGetChars)
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        End Try
    End Sub
    Private Sub btnLinkConfirm_Click(sender As Object, e As EventArgs) Handles btnLinkConfirm.Click
        ' The link is opened as typed, with no format check beyond being non-empty.
        If txtButtonLink.Text.Length = 0 Then
            ShowMsg("접속할 URL을 입력하여 주세요.", vbExclamation) : Exit Sub
        Else
            RcUserLib.fnShowWebPage(txtButtonLink.Text)
        End If
    End Sub

    ''' <summary>
    ''' Links the button name, link and check controls to the checkbox. This handler also fires when
    ''' the load code sets Checked.
    ''' </summary>
    Private Sub chkButtonTF_CheckedChanged() Handles chkButtonTF.CheckedChanged
        txtButtonName.Enabled = chkButtonTF.Checked
        txtButtonLink.Enabled = chkButtonTF.Checked
        btnLinkConfirm.Enabled = chkButtonTF.Checked
    End Sub
End Class
