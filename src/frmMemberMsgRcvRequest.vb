' Sends one member a request to agree to the terms of use, by SMS or KakaoTalk, with a link whose
' query is the user key and member key encrypted with AES. The constructor stores the member key.
' Load fills the sender-number combo, loads the member's name and mobile number into fields and
' text boxes, and picks the delivery method. The OK click validates and then sends. A member key
' of zero or less means batch mode: the dialog shows the count as the negated key, and OK only
' returns DialogResult.OK without sending anything itself.
Imports RiverControl
Imports System.Data.SqlClient

Public Class frmMemberMsgRcvRequest
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Positive values identify one member; zero or negative values mean batch mode, where the
    ''' absolute value is the message count.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' Set by update_member and read by btnOk_Click; the mobile number keeps the raw, unformatted
    ''' value for sending.
    ''' </summary>
    Private strMemberName As String = ""
    Private strMemberMobile As String = ""

    Public Sub New(ByVal InMemberKey As Integer)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        intMemberKey = InMemberKey

    End Sub

    Private Sub frmMemberPointAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        sbInitCustomName()

        fnSetAutoComboSmsSender(cboSender, "")

        ' With no registered sender number, OK is disabled here, and btnOk_Click checks the same
        ' condition again.
        If cboSender.Items.Count = 0 Then
            btnOk.Enabled = False
        End If

        update_member()


        ' Checked means SMS. Without a KakaoTalk sender key, SMS is forced and the box is locked;
        ' otherwise KakaoTalk is the default.
        If VARS_KAKAO_SENDER_KEY.Length > 0 Then
            chkAuthMethod.Checked = False
        Else
            chkAuthMethod.Checked = True
            chkAuthMethod.Enabled = False
        End If
    End Sub

    Private Sub sbInitCustomName()

    End Sub
    Private Sub update_member()

        Try
            Cursor = Cursors.WaitCursor

            If intMemberKey > 0 Then

                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_DETAIL", New SqlParameter() _
                                            {
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@MemberKey", intMemberKey)
                                            })

                If dt.Rows.Count > 0 Then
                    ' Each row overwrites the fields, so if several rows come back, the last one
                    ' wins.
                    For Each drow As DataRow In dt.Rows
                        strMemberName = drow("MemberName").ToString
                        strMemberMobile = drow("Mobile1").ToString

                        ' An empty name shows a light-gray placeholder instead of the formatted
                        ' name.
                        If drow("MemberName").ToString.Length > 0 Then
                            txtMemberName.Text = fnGetName(drow("MemberKey"), drow("MemberName"))
                            txtMemberName.ForeColor = Color.Black
                        ElseIf drow("MemberName").ToString.Length = 0 Then
                            txtMemberName.Text = "(모름)"
                            txtMemberName.ForeColor = Color.LightGray

                        End If

                        ' The displayed number is formatted with the masking flag, while
                        ' strMemberMobile stays raw.
                        txtMemberMobile.Text = RiverControl.RcUserLib.fnFormatPhoneNumber(strMemberMobile, VARS_MOBILE_MASK_INFO_TF)
                    Next
                End If
            Else
                txtMemberName.Text = "일괄 요청"
                txtMemberName.ForeColor = Color.Black
                ' For example, a key of -12 displays "12건 전송".
                txtMemberMobile.Text = String.Format("{0}건 전송", intMemberKey * -1)
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click


        '#01. Validation Check 
        If VARS_LOGIN_NAME_AUTH_TF = False Then
            ShowMsg("관리자 본인 인증을 하지 않아서 메시지를 전송할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Only a balance of exactly zero blocks sending; any other value passes.
        If fnGetSmsMoney("SmsMoney") = 0 Then
            ShowMsg("충전 잔액이 부족하여 메시지를 전송할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If cboSender.Items.Count = 0 Then
            ShowMsg("메시지를 발송할 발신번호를 먼저 등록하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The mobile checks apply only to a single member; batch mode skips them.
        If intMemberKey > 0 Then
            If strMemberMobile.Length = 0 Then
                ShowMsg("등록된 휴대폰 번호가 없어 인증번호를 전송할 수 없습니다.", MsgBoxStyle.Exclamation)
                Exit Sub
            Else
                ' The first three characters must be a listed mobile prefix, so "0212345678" is
                ' rejected because it starts with "021".
                Select Case strMemberMobile.Substring(0, 3)
                    Case "010", "011", "016", "017", "018", "019"
                    Case Else
                        ShowMsg("입력한 번호는 휴대전화 번호가 아닙니다.", MsgBoxStyle.Exclamation)
                        Exit Sub
                End Select
            End If
        End If


        Try
            Cursor = Cursors.WaitCursor

            ' In batch mode the else branch only closes with OK and sends nothing here.
            If intMemberKey > 0 Then
                Dim strMsgText As String = ""
                ' This plain text, for example "U=3&M=57", is encrypted and appended as the q
                ' parameter of the agreement link.
                Dim strEncryptText = String.Format("U={0}&M={1}", VARS_LOGIN_USER_KEY, intMemberKey)
                Dim strURL = String.Format("https://agree.example/agree/?q={0}", RiverControl.RcUserLib.fnGetEncryptAES(strEncryptText, "csid"))

                ' The sender number comes from the SenderNumber code of the selected combo item.
                Dim SenderNumber As String = RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString()
                Dim blRet As Boolean = False

                If VARS_LOGIN_COMPANY_TITLE.Length > 0 Then
                    strMsgText = String.Format("{0} 서비스를 선택해 주셔서 감사합니다.", VARS_LOGIN_COMPANY_TITLE) & Chr(13) & Chr(10) & Chr(13) & Chr(10) &
                                "회원 가입 진행을 위하여 아래의 이용약관을 확인 후 동의하여 주시기 바랍니다."
                Else
                    strMsgText = "저희 서비스를 선택해 주셔서 감사합니다." & Chr(13) & Chr(10) & Chr(13) & Chr(10) &
                                "회원 가입 진행을 위하여 아래의 이용약관을 확인 후 동의하여 주시기 바랍니다."
                End If

                ' SMS puts the label and URL into the message text, while KakaoTalk passes them as
                ' separate arguments.
                If chkAuthMethod.Checked Then
                    'SMS로 발송
                    strMsgText += Chr(13) & Chr(10) + "약관 동의" + Chr(13) & Chr(10) + strURL

                    If fnSmsSend(strMemberMobile, SenderNumber, strMsgText, intMemberKey, strMemberName, Now(), "", True) > 0 Then
                        blRet = True
                    End If

                Else
                    ' #04-2. 카카오톡 발송
                    If fnTalkSend(strMemberMobile, SenderNumber, strMsgText, intMemberKey, strMemberName, Now(), "약관 동의", strURL, "VC46", False, True, "", "") > 0 Then
                        blRet = True
                    End If

                End If

                ' Only a send call returning more than zero logs the work and closes the dialog;
                ' on failure the dialog stays open with no message.
                If blRet Then
                    fnAddWorking(WORK_RUN, "이용약관 동의 요청", intMemberKey, 0, 0, 0, False)

                    ShowMsg("이용약관 동의 요청이 전송되었습니다.", MsgBoxStyle.Information)
                    Me.DialogResult = DialogResult.OK
                End If
            Else
                '일괄 전송
                Me.DialogResult = DialogResult.OK
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

End Class
