' Edits one automatic notification setting, chosen by talk type, for the logged-in user. The
' constructor stores the type, and Load fills the combos and then calls update_info, which reads
' the saved row through CS_USER_AUTOTALK_SELECT into the controls and into intTempKey,
' strDefaultMessage and blnRealTimeSendTF. Choosing a template or restoring the default changes
' only the message text and intTempKey. OK validates, asks for confirmation, then writes every
' value through CS_USER_AUTOTALK_INSERT and sets DialogResult to OK, so the fields loaded by
' update_info must be in place before saving.
Imports RiverControl

Public Class frmConfigAutoTalkEdit
    ''' <summary>
    ''' Set only by the constructor and passed to both stored procedures and to the work log text.
    ''' </summary>
    Private intTalkType As Integer = 0
    Private blnRealTimeSendTF As Boolean = False
    Private intTempKey As Integer = 0
    ''' <summary>
    ''' Kept from the loaded row so that restoring the default needs no second query.
    ''' </summary>
    Private strDefaultMessage As String = ""

    Public Sub New(ByVal TalkType As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intTalkType = TalkType

    End Sub
    Private Sub frmConfigAutoSmsEdit_Load(sender As Object, e As EventArgs) Handles Me.Load
        FUNC_COMBO.fnSetAutoComboSmsReceiver(cboReceiver)
        FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "발신번호")

        ' Each item pairs display text with an hour code from 9 to 20; saving converts the
        ' selected code with CInt, so the 3 PM item saves 15.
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

        ' Gives the combo a valid selection even when the loaded SendTime matches no item.
        cboSendTime.SelectedIndex = 0
        Call update_info()

    End Sub
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_SELECT",
            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
            New SqlClient.SqlParameter("@TalkType", intTalkType)
            )

            If dt.Rows.Count > 0 Then

                ' If several rows come back, the values of the last row are the ones left on the
                ' form.
                For Each dr As DataRow In dt.Rows

                    txtSmsTypeName.Text = dr("TalkTypeName").ToString
                    txtSmsTypeDesc.Text = dr("TalkTypeDesc").ToString
                    strDefaultMessage = dr("DefaultMessage").ToString
                    intTempKey = dr("TempKey")
                    ' A positive template key overrides both the default message and the default
                    ' button name.
                    If intTempKey > 0 Then
                        txtSmsMessage.Text = dr("TempMessage").ToString
                        btnButton1.Text = dr("TempButtonName")
                    Else
                        txtSmsMessage.Text = strDefaultMessage
                        btnButton1.Text = dr("ButtonName")
                    End If
                    ' An empty button name leaves the button disabled with a placeholder label.
                    If btnButton1.Text.Length > 0 Then
                        btnButton1.Enabled = True
                    Else
                        btnButton1.Text = "버튼 없음"
                        btnButton1.Enabled = False
                    End If
                    ' A saved sender wins; otherwise the user's own mobile number is matched
                    ' against each item's SenderNumber code.
                    If dr("Sender").ToString.Length > 0 Then
                        cboSender.fnSetKey("") = 0
                        RiverControl.RcCode.fnSetComboValue(cboSender, dr("Sender").ToString, "SenderNumber")
                    Else
                        RiverControl.RcCode.fnSetComboValue(cboSender, VARS_LOGIN_USER_MOBILE, "SenderNumber")
                    End If
                    RiverControl.RcCode.fnSetComboValue(cboReceiver, dr("Receiver").ToString, "")

                    blnRealTimeSendTF = CType(dr("RealTimeSendTF"), Boolean)
                    ' Real-time types send immediately, so only scheduled types restore SendTime
                    ' and enable its combo.
                    If blnRealTimeSendTF Then
                        txtRealTimeSmsType.fnSetText = "해당 이벤트 발생시 즉시 전송됩니다."
                        cboSendTime.Enabled = False
                    Else
                        txtRealTimeSmsType.fnSetText = "조건 만족시 설정한 시간에 자동으로 발송됩니다."
                        cboSendTime.Enabled = True
                        RiverControl.RcCode.fnSetComboValue(cboSendTime, dr("SendTime").ToString, "")
                    End If

                    ' When this changes the value, chkUseTF_CheckedChanged re-derives the enabled
                    ' state from blnRealTimeSendTF, which is why the flag is set first.
                    chkUseTF.Checked = CType(dr("UseTF"), Boolean)

                Next

            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    Private Function fnFormValidCheck() As Boolean

        ' Inputs are locked here; a False return leaves them locked for btnOk_Click to unlock, and
        ' on True they are unlocked in its Finally block.
        pnlMain.Enabled = False : btnOk.Enabled = False : btnCancel.Enabled = False

        If chkUseTF.Checked = True Then
            ' A sender number is required only when the setting is switched on.
            If cboSender.Items.Count = 0 Then
                FUNC_MSGBOX.ShowMsg("발신번호 등록 후 설정하여 주세요.", vbExclamation)
                cboSender.Focus()
                Return False
            End If
        End If

        If FUNC_MSGBOX.ShowMsg("알림톡 설정은 프로그램을 재시작해야 변경된 내용이 반영됩니다. 계속하시겠습니까?", vbQuestion + vbYesNo) = DialogResult.No Then
            Return False
        Else
            Return True
        End If

    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Receiver and send time codes must be numeric for CInt, and an empty sender is sent
            ' when nothing is selected; SendTime is saved even for real-time types.
            DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOTALK_INSERT",
            New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
            New SqlClient.SqlParameter("@TalkType", intTalkType),
            New SqlClient.SqlParameter("@UseTF", chkUseTF.Checked),
            New SqlClient.SqlParameter("@Receiver", CInt(RcCode.fnGetComboValue(cboReceiver))),
            New SqlClient.SqlParameter("@Sender", If(cboSender.SelectedItem Is Nothing, "", RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString)),
            New SqlClient.SqlParameter("@SendTime", CInt(RcCode.fnGetComboValue(cboSendTime))),
            New SqlClient.SqlParameter("@TempKey", intTempKey)
            )

            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 알림톡 설정 변경(" & intTalkType & ")", 0, 0, 0, 0, False) ' *** WORKING LOG 저장

            Call FUNC_MSGBOX.ShowMsg("알림톡 설정이 변경되었습니다.", MsgBoxStyle.Information)
            Me.DialogResult = DialogResult.OK

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True : btnOk.Enabled = True : btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub
    ''' <summary>
    ''' A template replaces only the message and its key; the send conditions stay as they are.
    ''' </summary>
    Private Sub btnTemplateApply_Click(sender As Object, e As EventArgs) Handles btnTemplateApply.Click
        Try
            Dim Frm As frmKakaoTemplateSelect = New frmKakaoTemplateSelect

            If Frm.ShowDialog = DialogResult.OK Then
                intTempKey = Frm.fnGetTempKey
                txtSmsMessage.Text = Frm.fnGetTempMessage
                FUNC_MSGBOX.ShowMsg("개별로 등록한 템플릿 선택시 메시지 내용만 변경되며, 발송 조건은 그대로 적용됩니다.", vbInformation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub btnRestoreDefault_Click(sender As Object, e As EventArgs) Handles btnRestoreDefault.Click
        ' Resetting the key to zero makes the save record no template.
        intTempKey = 0
        txtSmsMessage.Text = strDefaultMessage
    End Sub

    Private Sub chkUseTF_CheckedChanged() Handles chkUseTF.CheckedChanged
        cboSender.Enabled = chkUseTF.Checked
        ' The send time stays disabled for real-time types even when the setting is switched on.
        cboSendTime.Enabled = chkUseTF.Checked And blnRealTimeSendTF = False
    End Sub
End Class
