' Which constructor is used picks the mode. In message mode the form only edits text, and the
' caller reads it back through fnGetSmsMessage after OK. In coupon mode Load fetches the stored
' message, and on OK sbCouponResend sends it to every holder before the dialog closes. A positive
' intCouponKey is the switch that Load and btnOk_Click both check. In either mode btnOk_Click
' needs a selected sender and non-blank text.
Imports System.Data.SqlClient

''' <summary>
''' Edits the text of a coupon message and picks sender, receiver number and coupon number
''' length. Given a message, the caller issues and sends the coupon after OK. Given a coupon key,
''' the coupon's stored message is sent again here to each holder of a number of that coupon.
''' </summary>
Public Class frmCouponSmsSend
    ''' <summary>
    ''' Stays 0 in message mode; only a positive key switches on coupon mode.
    ''' </summary>
    Private intCouponKey As Integer = 0

    Public Sub New(SmsMessage As String)
        InitializeComponent()
        txtSmsMessage.Text = SmsMessage
    End Sub

    Public Sub New(CouponKey As Integer)
        InitializeComponent()
        intCouponKey = CouponKey
    End Sub

    Public Function fnGetSmsMessage() As String
        Return txtSmsMessage.Text
    End Function

    Private Sub frmCouponSmsSend_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "")
        FUNC_COMBO.fnSetAutoComboSmsReceiver(cboReceiver)

        ' The loaded message replaces the text box. If no row comes back, the box stays empty and
        ' OK refuses to go on.
        If intCouponKey > 0 Then
            ' The numbers already exist, so their length is not chosen again.
            rdoNumberType.Enabled = False
            rdoNumberType8.Enabled = False
            Try
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_COUPON_SELECT",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@CouponKey", intCouponKey))
                If dt.Rows.Count > 0 Then txtSmsMessage.Text = dt.Rows(0)("SmsMessage").ToString
            Catch ex As Exception
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If cboSender.SelectedItem Is Nothing Then
            FUNC_MSGBOX.ShowMsg("발신 번호를 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If txtSmsMessage.Text.Trim.Length = 0 Then
            FUNC_MSGBOX.ShowMsg("전송할 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' In coupon mode the dialog stays open when the resend is declined, finds no holders or
        ' fails; message mode closes straight away.
        If intCouponKey > 0 Then
            If Not sbCouponResend() Then Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Sends the message again with each holder's own coupon number, framed as the first send
    ''' frames it (ad prefix, free opt-out footer).
    ''' </summary>
    Private Function sbCouponResend() As Boolean
        Try
            ' One row per issued number, with the member, both mobiles and that holder's coupon
            ' number.
            Dim dtNumber As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_COUPON_NUMBER_SELECT",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@CouponKey", intCouponKey))
            If dtNumber.Rows.Count = 0 Then
                FUNC_MSGBOX.ShowMsg("쿠폰을 받은 회원이 없습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If
            ' The count shown is the number of rows, which can differ from the number of messages,
            ' since receiver choice 2 sends up to two per row.
            If FUNC_MSGBOX.ShowMsg(dtNumber.Rows.Count & "명에게 할인쿠폰을 다시 전송하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) <> DialogResult.Yes Then
                Return False
            End If

            ' The sender number is read from the SenderNumber column of the row behind the
            ' selected combo item.
            Dim strSender As String = RiverControl.RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
            ' The receiver choice (0 to 3) decides below which mobiles get the message.
            Dim intReceiver As Integer = CInt(RiverControl.RcCode.fnGetComboValue(cboReceiver))
            Dim intCount As Integer = 0

            For Each dr As DataRow In dtNumber.Rows
                Dim intMemberKey As Integer = CInt(dr("MemberKey"))
                Dim strMemberName As String = dr("MemberName").ToString
                Dim strMobile1 As String = dr("Mobile1").ToString
                Dim strMobile2 As String = dr("Mobile2").ToString
                ' A second mobile equal to the first is blanked, so the same phone is not messaged
                ' twice.
                If strMobile1 = strMobile2 Then strMobile2 = ""

                ' The message is built inside the loop because each holder's own number replaces
                ' "{쿠폰번호}". The ad prefix and opt-out footer are added here, not taken from the
                ' stored text.
                Dim strMessage As String = "(광고)" & txtSmsMessage.Text & vbCrLf & "무료수신거부" & vbCrLf & RiverControl.RcUserLib.fnFormatPhoneNumber(VARS.VARS_ARS_080_NUMBER)
                strMessage = strMessage.Replace("{쿠폰번호}", dr("CouponNumber").ToString)

                ' Receiver choices: 0 is the first mobile, 1 the second, 2 both, and 3 the first.
                ' With 3 and an empty Mobile1, both conditions are true and the second mobile is
                ' also sent to. The count rises only when fnSmsSend returns above 0.
                If intReceiver = 0 Or intReceiver = 2 Or intReceiver = 3 Then
                    If FUNC_SMS.fnSmsSend(strMobile1, strSender, strMessage, intMemberKey, strMemberName, Now.AddMinutes(10), "", True) > 0 Then intCount += 1
                End If
                If intReceiver = 1 Or intReceiver = 2 Or (intReceiver = 3 And strMobile1.Length = 0) Then
                    If FUNC_SMS.fnSmsSend(strMobile2, strSender, strMessage, intMemberKey, strMemberName, Now.AddMinutes(10), "", True) > 0 Then intCount += 1
                End If
            Next

            ' intCount counts messages, not holders; for example, 5 holders with choice 2 and two
            ' distinct mobiles each can give 10.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "할인쿠폰 재전송(" & intCount & "건)", 0, 0, 0, 0, False)
            FUNC_MSGBOX.ShowMsg(intCount & "건의 할인쿠폰 전송이 완료되었습니다.", MsgBoxStyle.Information)
            ' True lets btnOk_Click close the dialog with OK.
            Return True
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Return False
        End Try
    End Function
End Class
