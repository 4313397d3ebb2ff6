' A dialog that adds or edits one group's marketing SMS setting. The constructor stores the group
' key and the optional setting key, where 0 means a new setting. Load fills the sender and
' send-hour combos, and loads the stored row when the setting key is positive. The two
' CheckedChanged handlers switch the inputs on and off and set the day field's label and range. OK
' runs fnFormValidCheck, saves through one stored procedure and maps its return value to a
' message, closing the dialog with OK only when the result is positive.
Imports RiverControl

Public Class frmConfigGroupMarketingSmsAdd
    Inherits frm00ShowDialog

    Private intGroupKey As Integer = 0
    Private intMarketingSmsKey As Integer = 0

    Public Sub New(GroupKey As Integer, Optional MarketingSmsKey As Integer = 0)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intGroupKey = GroupKey
        intMarketingSmsKey = MarketingSmsKey
    End Sub

    Private Sub frmConfigGroupMarketingSmsAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        FUNC_COMBO.fnSetAutoComboSmsSender(CType(Me.cboSender, RiverCombo), "발신번호")

        ' The code is the hour in 24-hour form (for example "13" for 1 PM); that code is what is
        ' saved as @SendTime and matched again when loading.
        cboSendTime.Items.Add(New RiverControl.RcCode("오전 10시", "10"))
        cboSendTime.Items.Add(New RiverControl.RcCode("오전 11시", "11"))
        cboSendTime.Items.Add(New RiverControl.RcCode("오후 12시", "12"))
        cboSendTime.Items.Add(New RiverControl.RcCode("오후 1시", "13"))
        cboSendTime.Items.Add(New RiverControl.RcCode("오후 2시", "14"))
        cboSendTime.Items.Add(New RiverControl.RcCode("오후 3시", "15"))
        cboSendTime.Items.Add(New RiverControl.RcCode("오후 4시", "16"))
        cboSendTime.Items.Add(New RiverControl.RcCode("오후 5시", "17"))
        cboSendTime.Items.Add(New RiverControl.RcCode("오후 6시", "18"))
        cboSendTime.Items.Add(New RiverControl.RcCode("오후 7시", "19"))
        cboSendTime.Items.Add(New RiverControl.RcCode("오후 8시", "20"))
        cboSendTime.SelectedIndex = 0

        ' This runs after both combos are filled because update_info selects items in them by
        ' value.
        If intMarketingSmsKey > 0 Then
            update_info()
        End If

    End Sub

    Private Sub update_info()

        Try

            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_GROUP_MARKETING_SMS_SELECT",
                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlClient.SqlParameter("@GroupKey", intGroupKey),
                                        New SqlClient.SqlParameter("@MarketingKey", intMarketingSmsKey))

            If dt.Rows.Count > 0 Then

                ' Every row is copied into the same controls, so if several rows come back the
                ' last one wins.
                For Each R As DataRow In dt.Rows

                    ' The order matters: setting chkUseTF and chkSendType fires their handlers,
                    ' which reset txtGroupDday to 1 and set its range. GroupDday is therefore
                    ' assigned afterwards; a stored day outside the new range raises an exception
                    ' that the Catch reports.
                    chkUseTF.Checked = CBool(R("UseTF"))
                    chkSendType.Checked = CBool(R("SendType"))
                    txtGroupDday.Value = CInt(R("GroupDday"))
                    txtSmsMessage.Text = R("SmsMessage").ToString

                    ' An empty stored sender falls back to the logged-in user's mobile number.
                    If R("Sender").ToString.Length > 0 Then
                        RcCode.fnSetComboValue(cboSender, R("Sender").ToString, "SenderNumber")
                    Else
                        RcCode.fnSetComboValue(cboSender, VARS.VARS_LOGIN_USER_MOBILE, "SenderNumber")
                    End If

                    RcCode.fnSetComboValue(cboSendTime, R("SendTime").ToString, "")
                    chkAdverTF.Checked = CBool(R("AdverTF"))

                Next

            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' Inputs stay disabled on every False return; btnOk_Click re-enables them on that path,
        ' and its Finally does so after saving.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' When the setting is switched off, nothing is checked and the current values are saved as
        ' they are.
        If chkUseTF.Checked Then

            If chkSendType.Checked Then

                ' Monthly mode only asks for confirmation, for example "매월 15일..." when the day is
                ' 15. Answering No cancels the save.
                If FUNC_MSGBOX.ShowMsg("매월 " & txtGroupDday.Value & "일 설정한 메시지가 발송됩니다." & vbCrLf &
                                       "계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Return False

            Else

                ' In D+ mode the range allows 0, so 0 is rejected here instead of by the control.
                If txtGroupDday.Value = 0 Then
                    FUNC_MSGBOX.ShowMsg("그룹 변동 당일은 지정할 수 없습니다. 1 이상을 입력하여 주세요." & vbCrLf &
                                        "(그룹 변동은 자동 문자의 그룹 변동 알림 문자를 이용하여 주세요.)", MsgBoxStyle.Exclamation)
                    txtGroupDday.Focus()
                    Return False
                End If

            End If

            ' A selected key of 0 is treated as no sender chosen.
            If cboSender.fnGetSelectedKey = 0 Then
                FUNC_MSGBOX.ShowMsg("발신번호를 선택하여 주세요.", MsgBoxStyle.Exclamation)
                cboSender.Focus()
                Return False
            End If

            If txtSmsMessage.Text.Length = 0 Then
                FUNC_MSGBOX.ShowMsg("전송할 메시지를 입력하여 주세요.", MsgBoxStyle.Exclamation)
                txtSmsMessage.Focus()
                Return False
            End If

        End If

        Return True

    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try

            Me.Cursor = Cursors.WaitCursor

            Dim strSender As String = ""
            ' The sender may still be unselected here when the setting is off, so an empty string
            ' is sent in that case.
            If cboSender.fnGetSelectedKey() > 0 Then
                strSender = RcCode.fnCtype(Me.cboSender.SelectedItem).fnCode("SenderNumber").ToString
            End If

            ' The same procedure handles both insert and update; @MarketingKey tells them apart.
            Dim ResultKey As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_GROUP_MARKETING_SMS_INSERT",
                                        New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                        New SqlClient.SqlParameter("@GroupKey", intGroupKey),
                                        New SqlClient.SqlParameter("@MarketingKey", intMarketingSmsKey),
                                        New SqlClient.SqlParameter("@UseTF", chkUseTF.Checked),
                                        New SqlClient.SqlParameter("@SendType", chkSendType.Checked),
                                        New SqlClient.SqlParameter("@GroupDday", txtGroupDday.Value),
                                        New SqlClient.SqlParameter("@SmsMessage", txtSmsMessage.Text),
                                        New SqlClient.SqlParameter("@Sender", strSender),
                                        New SqlClient.SqlParameter("@SendTime", cboSendTime.fnGetSelectedKey),
                                        New SqlClient.SqlParameter("@AdverTF", chkAdverTF.Checked)))

            ' A positive result means the save succeeded, -2 means another setting already uses
            ' the same send day, and any other value gets the generic error message.
            If ResultKey > 0 Then

                If intMarketingSmsKey = 0 Then
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "[설정] 마케팅 문자 등록", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("마케팅 문자 설정이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "[설정] 마케팅 문자 수정", 0, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("마케팅 문자 설정이 변경되었습니다.", MsgBoxStyle.Information)
                End If

                ' Setting DialogResult closes the dialog when it is shown modally, so the caller
                ' can refresh its list.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            ElseIf ResultKey = -2 Then
                FUNC_MSGBOX.ShowMsg("발송일자가 같은 마케팅 문자가 이미 등록되어 있습니다.", MsgBoxStyle.Exclamation)
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Every dependent input follows chkUseTF, so a disabled setting cannot be edited.
    ''' </summary>
    Private Sub chkUseTF_CheckedChanged() Handles chkUseTF.CheckedChanged

        chkSendType.Enabled = chkUseTF.Checked
        txtGroupDday.Enabled = chkUseTF.Checked
        txtSmsMessage.Enabled = chkUseTF.Checked
        cboSender.Enabled = chkUseTF.Checked
        cboSendTime.Enabled = chkUseTF.Checked
        chkAdverTF.Enabled = chkUseTF.Checked

        If chkUseTF.Checked Then
            ' The current day is kept because chkSendType_CheckedChanged resets it to 1. It is put
            ' back only if it fits the new range. For example, D+20 switched to monthly gives
            ' 1..31 and 20 is restored, while D+45 stays at 1.
            Dim decDday As Decimal = txtGroupDday.Value
            chkSendType_CheckedChanged()
            If decDday >= txtGroupDday.Minimum AndAlso decDday <= txtGroupDday.Maximum Then txtGroupDday.Value = decDday
        End If

    End Sub

    Private Sub chkSendType_CheckedChanged() Handles chkSendType.CheckedChanged

        ' While the setting is off, toggling the send type leaves the day field alone;
        ' chkUseTF_CheckedChanged calls this again once it is enabled.
        If chkSendType.Enabled Then

            If chkSendType.Checked Then
                lblGroupDday.Text = "매월 "
                ' Value is set to 1 before the bounds change because 1 lies inside both ranges
                ' (1..31 and 0..3000), so no assignment falls out of range.
                txtGroupDday.Value = 1
                txtGroupDday.Minimum = 1
                txtGroupDday.Maximum = 31
            Else
                lblGroupDday.Text = "D+"
                txtGroupDday.Value = 1
                txtGroupDday.Minimum = 0
                txtGroupDday.Maximum = 3000
            End If

        End If

    End Sub
End Class
