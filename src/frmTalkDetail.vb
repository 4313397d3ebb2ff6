''' <summary>
''' Shows the details of one sent message, looked up by a talk index and a send date. The
''' constructor stores both keys, and the Load handler runs UpdateList_TALK once. UpdateList_TALK
''' fills the read-only fields from the first returned row: it picks a type label, formats the phone
''' numbers, shows the image and parses the first button from stored JSON. The two link buttons open
''' whatever URL UpdateList_TALK put in their Tag, so their handlers rely on that method having run.
''' </summary>
Public Class frmTalkDetail
    Dim intTalkIdx As Integer = 0
    Dim strSendDate As String = ""

    Public Sub New(ByVal TalkIdx As Integer, ByVal inSendDate As String)
        InitializeComponent()
        ' Both keys are stored here, before Load fires, because UpdateList_TALK reads them to
        ' query the message.
        intTalkIdx = TalkIdx
        strSendDate = inSendDate
    End Sub

    Private Sub frmTalkDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateList_TALK()
    End Sub

    Private Sub UpdateList_TALK()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The program code is fixed, the user key comes from the login, and SendingViewTF is
            ' always passed as True.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MSG, "CO_SMS..SP_TALK_SEL",
                New SqlClient.SqlParameter("@ProgramCode", "Vitamin"),
                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                New SqlClient.SqlParameter("@TalkIdx", intTalkIdx),
                New SqlClient.SqlParameter("@SendDate", strSendDate),
                New SqlClient.SqlParameter("@SendingViewTF", True))
            If dt.Rows.Count > 0 Then
                ' Exit For at the end of the body means only the first row is used. An empty
                ' result leaves every field at its designer default.
                For Each dr As DataRow In dt.Rows
                    ' A non-empty TempCode takes priority even when file1 is also set. Otherwise
                    ' file1 decides between the image label and the text label.
                    If dr.Item("TempCode").ToString.Length > 0 Then
                        txtTempCode.Text = "알림톡"
                    ElseIf dr.Item("file1").ToString.Length > 0 Then
                        txtTempCode.Text = "친구톡-이미지"
                    Else
                        txtTempCode.Text = "친구톡-텍스트"
                    End If

                    ' Only the recipient number passes the mobile-mask setting. The sender number
                    ' is formatted without it.
                    txtPhone.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dr.Item("Phone").ToString(), VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)
                    txtSender.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(dr.Item("Sender").ToString())
                    txtMessage.Text = dr.Item("Message").ToString()

                    ' When there is an image, the photo control is shown and the message box and
                    ' button are resized to 256 pixels wide.
                    If dr.Item("file1").ToString.Length > 0 Then
                        UcMemberPhoto1.Visible = True
                        UcMemberPhoto1.fnSetMemberPhoto(dr.Item("file1").ToString)
                        txtMessage.Size = New Size(256, 176)
                        btnButtonName.Size = New Size(256, 24)
                    End If
                    ' Tag is set even when empty, but the button is only made visible for a
                    ' non-empty link.
                    btnImageLink.Tag = dr.Item("img_link").ToString
                    If dr.Item("img_link").ToString.Length > 0 Then
                        btnImageLink.Visible = True
                    End If
                    If dr.Item("ButtonType").ToString = "2" Then
                        If dr.Item("ButtonInfo").ToString.Length > 0 Then
                            Try
                                Dim strButtonInfo As String = dr.Item("ButtonInfo").ToString
                                Dim strName As String = ""
                                Dim strUrl As String = ""
                                ' This strips the wrapper, so {"button":[{A}, {B}]} becomes {A},
                                ' {B}. The cut at the first ", {" then leaves {A}, so only the
                                ' first button is shown.
                                strButtonInfo = strButtonInfo.Replace("{""button"":[", "")
                                strButtonInfo = strButtonInfo.Replace("]}", "")
                                If strButtonInfo.Contains(", {") Then
                                    strButtonInfo = strButtonInfo.Substring(0, strButtonInfo.IndexOf(", {"))
                                End If
                                Dim objJson As Newtonsoft.Json.Linq.JObject = Newtonsoft.Json.Linq.JObject.Parse(strButtonInfo)
                                strName = objJson.Value(Of String)("name")
                                strUrl = objJson.Value(Of String)("url_mobile")
                                ' A missing "url_mobile" key falls back to "url_pc". A missing "name" key
                                ' gives Nothing, so .Length throws into the inner Catch and the button stays disabled.
                                If String.IsNullOrEmpty(strUrl) Then
                                    strUrl = objJson.Value(Of String)("url_pc")
                                End If
                                ' If both url keys are missing, strUrl is Nothing and this Length
                                ' call also throws into the inner Catch.
                                If strName.Length > 0 And strUrl.Length > 0 Then
                                    btnButtonName.Text = strName
                                    btnButtonName.Tag = strUrl
                                    btnButtonName.Enabled = True
                                End If

                            Catch ex As Exception
                                ' Button errors are reported here without leaving the row, so the
                                ' result and dates below are still filled.
                                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
                            End Try
                        End If
                    End If
                    ' "-1" gets the blue branch, and "6", "06" and "1000" share the green branch.
                    ' Any other code, including an empty one, shows the row's ResultText in
                    ' orange-red.
                    Select Case dr.Item("Result").ToString
                        Case "-1"
                            txtResult.Text = "전송중"
                            txtResult.ForeColor = Color.DodgerBlue
                            txtResultDesc.fnSetText = "카카오톡 전송중입니다."
                        Case "6", "06", "1000"
                            txtResult.Text = "성공"
                            txtResult.ForeColor = Color.MediumSeaGreen
                            txtResultDesc.fnSetText = "전송이 완료되었습니다."
                        Case Else
                            txtResult.Text = "실패"
                            txtResult.ForeColor = Color.OrangeRed
                            txtResultDesc.fnSetText = dr.Item("ResultText").ToString
                    End Select

                    txtSendDate.Text = dr.Item("SendDate").ToString()
                    txtResultDate.Text = dr.Item("ResDate").ToString()
                    Exit For
                Next
            End If
        Catch ex As Exception
            ' Query or field errors are reported, and Finally still restores the cursor.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnButtonName_Click(sender As Object, e As EventArgs) Handles btnButtonName.Click
        ' Opens the URL that UpdateList_TALK stored in Tag, with url_mobile preferred over url_pc.
        Call RiverControl.RcUserLib.fnShowWebPage(btnButtonName.Tag.ToString)
    End Sub

    Private Sub btnImageLink_Click(sender As Object, e As EventArgs) Handles btnImageLink.Click
        Call RiverControl.RcUserLib.fnShowWebPage(btnImageLink.Tag.ToString)
    End Sub
End Class
