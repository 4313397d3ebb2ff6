''' <summary>
''' Form that checks a member's mobile phone by sending a one-time code and asking the user to type
''' it back. The constructor stores the member key, and Load uses that key to fetch the member's
''' name and mobile number into fields. The send handler checks its preconditions, creates the code,
''' keeps it in strAuthNum and sends it by SMS or by talk message. The confirm handler compares the
''' typed text with that stored code. Confirming therefore only works after a successful send,
''' because that is the only place the code is set and the entry controls are enabled.
''' </summary>
Public Class frmMemberAuth
  Private intMemberKey As Integer = 0
  Private strMemberName As String = ""
  Private strMemberMobile As String = ""
  Public Sub New(InMemberKey As Integer)
    InitializeComponent()

    intMemberKey = InMemberKey
  End Sub

  Private Sub frmMemberPointAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    sbInitCustomName()
    FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "")

    ' With no sender numbers there is nothing to send from, so sending is disabled here; the send
    ' handler also re-checks this.
    If cboSender.Items.Count = 0 Then btnSendAuth.Enabled = False

    Call update_member()

    ' When a talk sender key is set, the talk message is the default (unchecked). Otherwise SMS is
    ' forced on and locked, so the talk path cannot be chosen.
    If VARS.VARS_KAKAO_SENDER_KEY.Length > 0 Then
      chkAuthMethod.Checked = False
    Else
      chkAuthMethod.Checked = True
      chkAuthMethod.Enabled = False
    End If
  End Sub

  Private Sub sbInitCustomName()
    If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
      lblMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
      lblMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
    End If
  End Sub

  Private Sub update_member()
    Try
      Me.Cursor = Cursors.WaitCursor
      Dim Param_Data() As SqlClient.SqlParameter = {}
      ' Grows the empty array to two slots, indices 0 and 1, for the two parameters.
      ReDim Preserve Param_Data(1)
      Param_Data(0) = New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
      Param_Data(1) = New SqlClient.SqlParameter("@MemberKey", intMemberKey)
      dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL", Param_Data)

      ' If several rows come back, each one overwrites the fields, so the last row wins. With no
      ' rows the fields stay empty, and the send handler will refuse to send.
      If dt.Rows.Count > 0 Then
        For Each r As DataRow In dt.Rows
          strMemberName = r("MemberName").ToString()
          strMemberMobile = r("Mobile1").ToString()
          '회원이름 표시
          If r("MemberName").ToString.Length > 0 Then
            txtMemberName.Text = FUNC_MEMBER.fnGetName(CInt(r("MemberKey")), CStr(r("MemberName")))
            txtMemberName.ForeColor = Color.Black
          ElseIf r("MemberName").ToString.Length = 0 Then
            txtMemberName.Text = "(모름)"
            txtMemberName.ForeColor = Color.LightGray
          End If

          '회원 휴대폰1 표시
          txtMemberMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(strMemberMobile, VARS_MENUUSE.VARS_MOBILE_MASK_INFO_TF)

        Next
      End If
    Catch ex As Exception
      Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Sub

  ''' <summary>
  ''' Shared between send and confirm. Each resend replaces it, so only the most recent code is
  ''' accepted.
  ''' </summary>
  Private strAuthNum As String = ""
  Private Sub btnSendAuth_Click(sender As Object, e As EventArgs) Handles btnSendAuth.Click
    If VARS.VARS_LOGIN_NAME_AUTH_TF = False Then
      Call FUNC_MSGBOX.ShowMsg("관리자 본인 인증을 하지 않아서 메시지를 전송할 수 없습니다.", MsgBoxStyle.Exclamation) : Exit Sub
    End If
    If FUNC_SMS.fnGetSmsMoney("SmsMoney") = 0 Then
      Call FUNC_MSGBOX.ShowMsg("충전 잔액이 부족하여 메시지를 전송할 수 없습니다.", MsgBoxStyle.Exclamation) : Exit Sub
    End If
    If cboSender.Items.Count = 0 Then
      Call FUNC_MSGBOX.ShowMsg("메시지를 발송할 발신번호를 먼저 등록하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
    End If
    If strMemberMobile.Length = 0 Then
      Call FUNC_MSGBOX.ShowMsg("등록된 휴대폰 번호가 없어 인증번호를 전송할 수 없습니다.", MsgBoxStyle.Exclamation) : Exit Sub
    End If
    ' PadRight keeps Substring from throwing on short input. For example, "01" becomes "01 " and
    ' falls to Case Else, while "010-1234-5678" passes on "010".
    Select Case strMemberMobile.PadRight(3).Substring(0, 3)
      Case "010", "011", "016", "017", "018", "019"
      Case Else
        Call FUNC_MSGBOX.ShowMsg("입력한 번호는 휴대전화 번호가 아닙니다.", MsgBoxStyle.Exclamation) : Exit Sub
    End Select
    Try
      Me.Cursor = Cursors.WaitCursor

      ' Four-character code from the shared helper. It is kept only in memory on this form.
      strAuthNum = RiverControl.RcUserLib.fnGetRandomString(4, True)

      Dim strMsg As String = ""
      Dim strSender As String = RiverControl.RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
      Dim intResult As Integer = 0
      Dim blnSend As Boolean = False
      If chkAuthMethod.Checked Then
        If VARS.VARS_LOGIN_COMPANY_TITLE.Length > 0 Then
          strMsg = "[" & VARS.VARS_LOGIN_COMPANY_TITLE & "] " & strMemberName & " 고객님의 인증번호 [" & strAuthNum & "]를 정확히 입력하여 주세요."
        Else
          strMsg = strMemberName & " 고객님의 인증번호 [" & strAuthNum & "]를 정확히 입력하여 주세요."
        End If
        intResult = FUNC_SMS.fnSmsSend(strMemberMobile, strSender, strMsg, intMemberKey, strMemberName, Now, "", True)
        ' The send helpers are treated as successful only when they return a positive count.
        If intResult > 0 Then
          blnSend = True
        End If
      Else
        strMsg = strMemberName & " 고객님께서 요청하신 인증번호는 [" & strAuthNum & "]입니다." & vbCrLf & vbCrLf & "인증번호를 정확히 입력하여 주세요." & vbCrLf & "감사합니다."
        intResult = FUNC_SMS.fnTalkSend(strMemberMobile, strSender, strMsg, intMemberKey, strMemberName, Now, "", "", "C009A", False, True, "", "")
        If intResult > 0 Then
          blnSend = True
        End If
      End If
      ' Code entry and the confirm button are enabled only after a successful send. A failed send
      ' leaves them unchanged.
      If blnSend Then
        Call FUNC_MSGBOX.ShowMsg("인증번호가 전송되었습니다. 수신된 메시지상의 인증번호를 입력하여 주세요.", MsgBoxStyle.Information)
        txtAuthNum.Enabled = True
        txtAuthNum.Focus()
        btnAuthConfirm.Enabled = True
      End If
    Catch ex As Exception
      Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
    Finally
      Me.Cursor = Cursors.Default
    End Try
  End Sub

  Private Sub btnAuthConfirm_Click(sender As Object, e As EventArgs) Handles btnAuthConfirm.Click
    If txtAuthNum.Text.Length = 0 Then
      Call FUNC_MSGBOX.ShowMsg("인증번호를 입력하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
    ElseIf txtAuthNum.Text <> strAuthNum Then
      Call FUNC_MSGBOX.ShowMsg("인증번호 확인 후 정확히 입력하여 주세요.", MsgBoxStyle.Exclamation) : Exit Sub
    ElseIf txtAuthNum.Text = strAuthNum Then
      Call FUNC_MSGBOX.ShowMsg("휴대전화 인증이 완료되었습니다.", MsgBoxStyle.Information)
      ' When the form is shown with ShowDialog, setting OK closes it and reports success to the
      ' caller.
      Me.DialogResult = DialogResult.OK
    End If
  End Sub


End Class
