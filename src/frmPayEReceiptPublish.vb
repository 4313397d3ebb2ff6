' Shows a payment's details and sends its electronic receipt link by SMS to the member who paid.
' On load, the form fills the receiver and sender combos. It then calls update_payment, which
' reads the user's message title, the payment row and the member's phone numbers into the form's
' fields. Pressing OK first asks for confirmation, then stores the receipt code against the
' payment, and sends the message to one or both numbers only if that store reports success. The
' text-change handler keeps a short/long message size label in step with the message and the link.
Imports System.Data.SqlClient
Imports RiverControl

Public Class frmPayEReceiptPublish
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Payment to publish, set once by the constructor and passed to both the payment query and the
    ''' receipt-code update.
    ''' </summary>
    Private intPaymentKey As Integer = 0

    ''' <summary>
    ''' Filled from the payment row; if it stays at 0, no member was found and sending is blocked.
    ''' </summary>
    Private intMemberKey As Integer = 0
    Private strMemberName As String = ""
    Private strMobile1 As String = ""
    Private strMobile2 As String = ""

    ''' <summary>
    ''' Receipt code taken from the payment row, or generated when that row has none, then saved by
    ''' the OK handler.
    ''' </summary>
    Private strEReceiptCode As String = ""

    Public Sub New(ByVal PaymentKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intPaymentKey = PaymentKey
    End Sub
    Private Sub frmPayEReceiptPublish_Load(sender As Object, e As EventArgs) Handles Me.Load
        FUNC_COMBO.fnSetAutoComboSmsReceiver(Me.cboReceiver)

        ' A saved receiver choice above 0 is restored; otherwise choice 0 is selected, which sends
        ' to Mobile1 only under the send rules below.
        If My.Settings.SMS_RECEIVER_NUMBER > 0 Then
            RcCode.fnSetComboValue(Me.cboReceiver, CStr(My.Settings.SMS_RECEIVER_NUMBER), "")
        Else
            RcCode.fnSetComboValue(Me.cboReceiver, "0", "")
        End If

        FUNC_COMBO.fnSetAutoComboSmsSender(Me.cboSender, "")

        ' Runs after both combos are filled, so a load failure leaves the combos usable but OK
        ' disabled.
        update_payment()
    End Sub


    Private Sub update_payment()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_ERECEIPT_SELECT",
                                            New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)
                                            )

            ' Each row overwrites the message, so only the last row's title is kept; with no rows
            ' a default title is used.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    Me.txtSmsMessage.Text = "{이름}님께서 요청하신 " & dr.Item("eReceiptTitle").ToString & "입니다. 감사합니다."
                Next
            Else
                Me.txtSmsMessage.Text = "{이름}님께서 요청하신 전자영수증입니다. 감사합니다."
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                             New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                             New SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                             New SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                             New SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                             New SqlParameter("@PaymentKey", intPaymentKey)
                                             )

            ' Every row overwrites the fields, so with several rows the last one wins; with none,
            ' intMemberKey stays 0.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows

                    intMemberKey = CInt(dr.Item("MemberKey"))

                    ' Product types outside 0 to 4 leave the type box unchanged.
                    Select Case CInt(dr.Item("ProductType"))
                        Case 0
                            Me.txtProductType.Text = "판매"
                            Me.txtProductType.ForeColor = Color.MediumSeaGreen
                        Case 1
                            Me.txtProductType.Text = "기간"
                            Me.txtProductType.ForeColor = Color.DodgerBlue
                        Case 2
                            Me.txtProductType.Text = "쿠폰"
                            Me.txtProductType.ForeColor = Color.OrangeRed
                        Case 3
                            Me.txtProductType.Text = "시간"
                            Me.txtProductType.ForeColor = Color.Violet
                        Case 4
                            Me.txtProductType.Text = "대여"
                            Me.txtProductType.ForeColor = Color.DarkOrange
                    End Select
                    Me.txtProductName.Text = dr.Item("ProductName").ToString
                    Me.txtEtcMemo.Text = dr.Item("EtcMemo").ToString

                    strEReceiptCode = dr.Item("eReceiptCode").ToString
                    ' An empty stored code gets an 8-character random one, so a link is always
                    ' shown; the new code is stored only when OK is pressed.
                    If strEReceiptCode.Length = 0 Then
                        strEReceiptCode = RcUserLib.fnGetRandomString(8, False)
                    End If
                    Me.txtReceiptUrl.Text = "https://ereceipt.example/" & strEReceiptCode

                Next
            End If

            ' This branch covers both a payment without a member and a payment row that was not
            ' found.
            If intMemberKey > 0 Then
                dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_SELECT_DETAIL",
                                                New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@MemberKey", intMemberKey)
                                                )
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        strMemberName = dr.Item("MemberName").ToString
                        strMobile1 = dr.Item("Mobile1").ToString
                        strMobile2 = dr.Item("Mobile2").ToString
                    Next
                End If
            Else
                FUNC_MSGBOX.ShowMsg("비회원에게 판매된 내역은 전자영수증을 발급할 수 없습니다.", MsgBoxStyle.Exclamation)
                Me.btnOk.Enabled = False
            End If
        Catch ex As Exception
            ' The report includes the user and payment keys so the failed load can be traced.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex, "납부정보 로드오류 - " & VARS.VARS_LOGIN_USER_KEY & "; " & intPaymentKey)
            Me.btnOk.Enabled = False
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    Private Function fnFormValidCheck() As Boolean
        ' Controls are disabled before the question and stay disabled on Yes; the caller
        ' re-enables them on No, and the OK handler's Finally re-enables them after sending.
        Me.pnlMain.Enabled = False
        Me.btnOk.Enabled = False
        Me.btnCancel.Enabled = False

        If FUNC_MSGBOX.ShowMsg("전자영수증을 전송하시겠습니까? 전송된 전자영수증은 메시지 발신시 전송을 취소할 수 없습니다.", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Exit Sub
        End If

        Dim intSmsMsgTransmitCount As Integer = 0

        Try
            Me.Cursor = Cursors.WaitCursor

            ' A result above 0 is taken to mean the code was stored for this payment; messages are
            ' sent only then.
            Dim intResult As Integer = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_UPDATE_ERECEIPT",
                                                   New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                   New SqlParameter("@PaymentKey", intPaymentKey),
                                                   New SqlParameter("@eReceiptCode", strEReceiptCode)
                                                   ))

            If intResult > 0 Then

                ' The receiver choice decides which of the stored numbers get the message,
                ' following the rules below.
                Dim intSmsReceiverNumber As Integer = CInt(RcCode.fnGetComboValue(Me.cboReceiver))

                Dim strSmsSender As String = RcCode.fnCtype(Me.cboSender.SelectedItem).fnCode("SenderNumber").ToString()
                ' This is the same text the size label measures: the message, a newline, then the
                ' link.
                Dim strMessage As String = Me.txtSmsMessage.Text & vbNewLine & Me.txtReceiptUrl.Text

                ' Receiver choice 0 sends to Mobile1, 1 to Mobile2, and 2 to both. Choice 3 sends
                ' to Mobile1 here when it is not empty.
                If intSmsReceiverNumber = 0 Or intSmsReceiverNumber = 2 _
                                            Or (intSmsReceiverNumber = 3 And strMobile1.Length > 0) Then
                    If FUNC_SMS.fnSmsSend(strMobile1, strSmsSender, strMessage, intMemberKey, strMemberName, Now, "", True) > 0 Then
                        intSmsMsgTransmitCount += 1
                    End If
                End If

                ' With choice 3, exactly one of the two sends happens: Mobile2 is used only when
                ' Mobile1 is empty.
                If intSmsReceiverNumber = 1 Or intSmsReceiverNumber = 2 _
                                            Or (intSmsReceiverNumber = 3 And strMobile1.Length = 0) Then
                    If FUNC_SMS.fnSmsSend(strMobile2, strSmsSender, strMessage, intMemberKey, strMemberName, Now, "", True) > 0 Then
                        intSmsMsgTransmitCount += 1
                    End If
                End If

                ' The dialog closes with OK only when at least one send returned above 0;
                ' otherwise it stays open even though the code is already stored.
                If intSmsMsgTransmitCount > 0 Then
                    FUNC_MSGBOX.ShowMsg("전자영수증 전송이 완료되었습니다.", MsgBoxStyle.Information)

                    Me.DialogResult = DialogResult.OK
                Else
                    FUNC_MSGBOX.ShowMsg("전자영수증은 발급되었지만, 메시지 전송에 실패하였습니다.", MsgBoxStyle.Exclamation)
                End If

            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, including success, so the controls are usable again whenever the
            ' form stays open.
            Me.pnlMain.Enabled = True
            Me.btnOk.Enabled = True
            Me.btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Handles both text boxes, because the sent message joins them.
    ''' </summary>
    Private Sub txtSmsMessage_TextChanged(sender As Object, e As EventArgs) Handles txtSmsMessage.TextChanged, txtReceiptUrl.TextChanged
        Try
            ' The count depends on the system default encoding. For example, 60 single-byte
            ' characters across both boxes plus the two-character newline gives 62, shown as a
            ' short message out of 80; 80 or more switches to the long label out of 2,000.
            Dim intByte As Integer = System.Text.Encoding.Default.GetByteCount(Me.txtSmsMessage.Text & vbNewLine & Me.txtReceiptUrl.Text)
            If intByte >= 80 Then
                Me.txtSmsDiv.Text = "장문 (" & RcUserLib.fnFormatComma(CStr(intByte)) & "/2,000)"
            Else
                Me.txtSmsDiv.Text = "단문 (" & intByte & "/80)"
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class
