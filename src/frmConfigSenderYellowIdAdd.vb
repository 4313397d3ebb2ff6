' Registers a messaging channel ID as a sender for the logged-in user. There are two paths. The
' confirm button finds a sender key already stored in the database for the ID. The token button
' requests a token by phone and category, and OK then exchanges the typed token for a sender key.
' Both paths meet in btnOk_Click, which registers the key with a group, saves user, ID and key
' through a stored procedure, and sets DialogResult to OK when it returns a positive value.
' strSenderKey is the shared state that tells btnOk_Click which path was taken.
Imports Newtonsoft.Json.Linq
Imports RiverControl

Public Class frmConfigSenderYellowIdAdd
    ''' <summary>
    ''' Holds the sender key for the current ID. Empty means no key yet, so btnOk_Click must first
    ''' exchange the token. Both lookup buttons reset it before trying.
    ''' </summary>
    Dim strSenderKey As String = ""
    Private Sub frmMobileAuth_Load(sender As Object, e As EventArgs) Handles Me.Load
        update_category()
    End Sub

    ''' <summary>
    ''' Returns the channel ID as typed, without the @ prefix that the token request adds.
    ''' </summary>
    Public Function fnGetNumber() As String
        Return txtYellowId.Text
    End Function

    ''' <summary>
    ''' Fills the category list with a placeholder first, then adds one item per returned category,
    ''' using its name as display text and its code as value. If the fetch returns nothing or
    ''' throws, only the placeholder remains.
    ''' </summary>
    Private Sub update_category()
        Try
            cboCategory.BeginUpdate()
            cboCategory.Items.Clear()
            cboCategory.Items.Add(New RcCode("카테고리 선택", {0}))

            Dim jobCategories As JArray = RcKakao.fnKakaoGetCategory
            If jobCategories IsNot Nothing Then
                If jobCategories.Count > 0 Then
                    For i1 As Integer = 0 To jobCategories.Count - 1
                        With jobCategories(i1)
                            cboCategory.Items.Add(New RcCode(.SelectToken("name").ToString, {.SelectToken("code").ToString}))
                        End With
                    Next

                End If
            End If

        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            ' Runs even after an error, so the placeholder is always selected and the update batch
            ' is always closed.
            cboCategory.SelectedIndex = 0
            cboCategory.EndUpdate()
        End Try
    End Sub


    Private Sub btnConfirmId_Click(sender As Object, e As EventArgs) Handles btnConfirmId.Click
        If txtYellowId.Text.Length = 0 Then
            ShowMsg("카카오톡채널 아이디를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor
            strSenderKey = ""
            ' Looks up whether this channel ID already has a stored sender key.
            Me.dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_CSID, "CO_CALROFEN..CS_KAKAOCHANNEL_SELECT",
                                                    New SqlClient.SqlParameter("@ChannelId", txtYellowId.Text))
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' With several rows the last SenderKey wins. The field is cleared before the
                    ' lookup, so a key from an earlier click does not stay when nothing is found.
                    strSenderKey = dr("SenderKey")
                Next
            End If

            ' A key alone is not enough. The sender search must also succeed before the inputs are
            ' locked.
            If strSenderKey.Length > 0 Then
                Dim bRes As Boolean = RcKakao.fnKakaoSenderSearch(strSenderKey)
                If bRes Then
                    txtYellowId.Enabled = False
                    btnConfirmId.Enabled = False
                    txtPhone.Enabled = False
                    btnGetToken.Enabled = False

                    btnOk.Enabled = True

                    ' With strSenderKey already set, btnOk_Click skips the token exchange and goes
                    ' straight to group registration and saving.
                    btnOk.PerformClick() '바로 클릭 처리
                End If
            End If
        Catch ex As Exception
            fnErrorReport(Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnGetToken_Click(sender As Object, e As EventArgs) Handles btnGetToken.Click
        If txtYellowId.Text.Length = 0 Then
            ShowMsg("카카오톡채널 아이디를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If cboCategory.fnGetSelectedCode.Length = 0 Then
            ShowMsg("카테고리를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Only length is checked: a 5-character number such as 12345 is rejected, while 6
        ' characters pass.
        If txtPhone.Text.Length < 6 Then
            ShowMsg("정확한 전화번호를 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' Clearing the key makes btnOk_Click take the token path even if an earlier confirm
            ' had found a key.
            strSenderKey = ""
            ' The ID is sent with an @ prefix, so abc goes out as @abc. btnOk_Click later sends
            ' the token with the bare ID.
            Dim bRes As Boolean = RcKakao.fnKakaoGetToken("@" & txtYellowId.Text, txtPhone.fnGetNumber(False), cboCategory.fnGetSelectedCode)
            If bRes Then
                txtAuthToken.Enabled = True
                btnOk.Enabled = True
                ShowMsg("카카오톡으로 전송된 토큰 번호를 입력한 후 확인을 클릭해 주세요.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Locks the panel and the OK and Cancel buttons while the requests run. The Finally block in
    ''' btnOk_Click unlocks them again.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Return True

    End Function

    ''' <summary>
    ''' 확인 버튼
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If Not fnFormValidCheck() Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Token path, taken only when no stored key was found.
            If strSenderKey.Length = 0 Then
                Dim strR As String = RcKakao.fnKakaoRegisterToken(txtYellowId.Text, txtAuthToken.Text)
                If strR.Length > 0 Then
                    Dim jRoot As JToken = JObject.Parse(strR)
                    ' The reply is JSON with a code field. On 200, its data field is parsed again
                    ' as its own JSON object, and only status A yields a sender key. Any other
                    ' code shows the reply's message field.
                    If jRoot.SelectToken("code").ToString = "200" Then
                        strR = jRoot.SelectToken("data").ToString
                        jRoot = JObject.Parse(strR)
                        If jRoot.SelectToken("status").ToString = "A" Then
                            strSenderKey = jRoot.SelectToken("senderKey").ToString
                        Else
                            ShowMsg("차단 또는 삭제된 카카오채널입니다.", MsgBoxStyle.Exclamation)
                        End If

                    Else
                        ShowMsg(jRoot.SelectToken("message").ToString, MsgBoxStyle.Exclamation)
                    End If
                End If
            End If

            ' Reached with a key from either path. If the token exchange failed, the key is still
            ' empty and nothing more happens.
            If strSenderKey.Length > 0 Then
                Dim bOk As Boolean = RcKakao.fnKakaoRegisterGroup(strSenderKey)
                If bOk Then
                    Dim _rtv As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_KAKAO_INSERT",
                            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY) _
                            , New SqlClient.SqlParameter("@YellowId", txtYellowId.Text) _
                            , New SqlClient.SqlParameter("@SenderKey", strSenderKey)
                                          )


                    ' DialogResult is set only when the procedure returns a positive value. Zero
                    ' leaves the dialog open with no message.
                    If _rtv > 0 Then
                        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, $"[설정] 카카오톡채널 아이디 등록({txtYellowId.Text})", 0, 0, 0, 0, False)
                        FUNC_MSGBOX.ShowMsg($"카카오채널 아이디가 등록되었습니다. 감사합니다.", MsgBoxStyle.Information)
                        Me.DialogResult = DialogResult.OK
                    End If
                Else
                    ShowMsg("채널 등록을 완료하지 못하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the channel management page in the browser so the user can create or look up a channel
    ''' ID.
    ''' </summary>
    Private Sub btnKakaoLink_Click(sender As Object, e As EventArgs) Handles btnKakaoLink.Click
        RcUserLib.fnShowWebPage("https://center-pf.kakao.com/")
    End Sub

    Private Sub btnChannelError_Click(sender As Object, e As EventArgs) Handles btnChannelError.Click
        RcUserLib.fnShowWebPage("https://help.example/kakao-channel-guide")
    End Sub
End Class
