''' <summary>
''' A dialog that cancels a KSNET card transaction and can record refunds for the sales that
''' transaction paid for. The constructor stores the member key, the key of the transaction to
''' cancel and a code record whose fields fill the form on load and configure the cancel request. On
''' OK, the user confirms how linked sales are handled, then a KsNetPrint object sends the request.
''' A non-empty "key:company" reply leads to sbPayProcess, which cancels on the terminal, inserts
''' refund rows, prints and logs. The ksnet field is created in btnOk_Click and reused by
''' sbPayProcess, so that call order is required.
''' </summary>
Public Class frmKsNetCancelReq

    Dim intMemberKey As Integer = 0
    ''' <summary>
    ''' Key of the original KSNET transaction being cancelled; it is used both for the terminal
    ''' cancel and to look up the payments to refund.
    ''' </summary>
    Dim intCancelKsCatKey As Integer = 0
    ''' <summary>
    ''' Key returned by the new cancel request; it is reset to 0 on each OK click and stored on
    ''' refund rows and the receipt.
    ''' </summary>
    Dim intKsCatKey As Integer = 0

    Dim code As RiverControl.RcCode
    ''' <summary>
    ''' Stays Nothing until an OK click creates it, and sbPayProcess reads the instance made by that
    ''' click.
    ''' </summary>
    Dim ksnet As KsNetPrint = Nothing

    Public Sub New(MemberKey As Integer, CancelKaCatKey As Integer, codeData As RiverControl.RcCode)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
        intCancelKsCatKey = CancelKaCatKey
        code = codeData

    End Sub

    Private Sub frmKsNetCancelReq_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboPaymentUserName, "미지정", True)
        ' The code record must hold these keys; the amount is shown comma-formatted, so 15000
        ' appears as 15,000.
        txtAuthDate.Text = code.fnCode("ResultAuthDate").ToString
        txtAuthNum.Text = code.fnCode("ResultAuthNum").ToString
        txtAmount.Text = RiverControl.RcUserLib.fnFormatComma(code.fnCode("KsAmount"))
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' Removing sales asks for confirmation, and with neither box checked the user is warned
        ' that sales must be handled separately; checking refund alone skips both prompts.
        If chkPayRemoveTF.Checked = True Then
            If FUNC_MSGBOX.ShowMsg("결제시 등록한 판매 내역도 삭제하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.No Then
                Exit Sub
            End If
        Else
            If chkPayRefundTF.Checked = False Then
                If FUNC_MSGBOX.ShowMsg("결제시 등록한 판매 내역의 환불 또는 삭제 등의 처리는 별도로 해주셔야 합니다." & vbCrLf & "결제 취소를 진행하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If

        Try
            intKsCatKey = 0
            If VARS_KSNET.VAR_KSNET_VALID_TF = True Then
                pnlProcessing.Dock = DockStyle.Fill
                pnlProcessing.Visible = True
                pnlProcessing.BringToFront()

                Dim returnTF As Boolean = True
                ' A1 gives True, C1 gives False, and any other code keeps the True default; the
                ' value is passed as the first argument of fnKsNetReq.
                Select Case code.fnCode("KsCode").ToString.ToUpper
                    Case "A1"
                        returnTF = True
                    Case "C1"
                        returnTF = False
                End Select

                ksnet = New KsNetPrint(Handle)
                ksnet.fnSetMemberKey = intMemberKey
                ksnet.strPayUserName = cboPaymentUserName.fnGetSelectedText
                ksnet.intCancelKsCatKey = intCancelKsCatKey
                ksnet.blnCancelPayRemoveTF = chkPayRemoveTF.Checked
                ksnet.intInstallment = code.fnCode("Installment")
                ksnet.intConsumer = code.fnCode("Consumer")
                ksnet.intAmount = code.fnCode("KsAmount")
                ksnet.intAmountTaxFree = code.fnCode("KsAmountTaxFree")
                ksnet.strAuthNum = code.fnCode("ResultAuthNum").ToString
                ksnet.strAuthDate = code.fnCode("ResultAuthDate").ToString

                Dim strResult As String = ksnet.fnKsNetReq(returnTF, False) '결제 승인
                If strResult.Length > 0 Then
                    ' The reply is expected as "key:company", so "123:XYZ" sets intKsCatKey to 123
                    ' and hands "XYZ" on; an empty reply instead shows that the cancel cannot
                    ' proceed.
                    intKsCatKey = (strResult.Split(":"))(0)
                    Dim strResultCreditCom As String = (strResult.Split(":"))(1)
                    ' Only a non-empty company part continues to the terminal cancel and refund
                    ' step.
                    If strResultCreditCom.Length > 0 Then
                        Call sbPayProcess(strResultCreditCom)
                    End If
                Else
                    pnlProcessing.Visible = False
                    FUNC_MSGBOX.ShowMsg("거래 취소를 진행할 수 없습니다.", MsgBoxStyle.Exclamation)
                End If
            Else
                FUNC_MSGBOX.ShowMsg("KSNET 가맹점만 이용할 수 있습니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, including after sbPayProcess has already hidden the panel.
            pnlProcessing.Visible = False
        End Try
    End Sub

    Private Sub sbPayProcess(Optional strResultCreditCom As String = "")
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Refunds are only recorded after the terminal cancel returns True.
            Dim blnCancelTF As Boolean = ksnet.fnKsNetCancel(intCancelKsCatKey)

            ' This inner Try reports refund errors but still lets the receipt and logging run.
            Try
                '판매 환불 처리
                If blnCancelTF = True AndAlso chkPayRefundTF.Checked = True Then
                    ' Each payment row tied to the cancelled transaction becomes one refund insert
                    ' carrying the new cancel key intKsCatKey.
                    dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_KSCAT_SELECT",
                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                            New SqlClient.SqlParameter("@KsCatKey", intCancelKsCatKey))
                    If dt.Rows.Count > 0 Then
                        For Each dRow As DataRow In dt.Rows
                            ' PointCancelTF and ServiceEndTF are passed True and SendSmsTF False
                            ' for every refunded row, and the sell date is the current time.
                            Dim intRefundPaymentKey As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_REFUND_INSERT",
                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                            New SqlClient.SqlParameter("@PaymentKey", dRow("PaymentKey")),
                            New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                            New SqlClient.SqlParameter("@ProductKey", dRow("ProductKey")),
                            New SqlClient.SqlParameter("@OptionName", dRow("OptionName")),
                            New SqlClient.SqlParameter("@PayCount", dRow("PayCount")),
                            New SqlClient.SqlParameter("@SalePrice", dRow("SalePrice")),
                            New SqlClient.SqlParameter("@PayPoint", dRow("PayPoint")),
                            New SqlClient.SqlParameter("@PayPrice", dRow("PayPrice")),
                            New SqlClient.SqlParameter("@PayMethod", dRow("PayMethod")),
                            New SqlClient.SqlParameter("@PayBank", dRow("PayBank")),
                            New SqlClient.SqlParameter("@EtcMemo", ""),
                            New SqlClient.SqlParameter("@SellDate", Now),
                            New SqlClient.SqlParameter("@CashReceiptTF", False),
                            New SqlClient.SqlParameter("@TaxReceiptTF", False),
                            New SqlClient.SqlParameter("@PaymentUserName", RiverControl.RcCode.fnGetComboTextValue(cboPaymentUserName)),
                            New SqlClient.SqlParameter("@KsCatKey", intKsCatKey),
                            New SqlClient.SqlParameter("@PointCancelTF", True),
                            New SqlClient.SqlParameter("@ServiceEndTF", True),
                            New SqlClient.SqlParameter("@SendSmsTF", False))
                        Next
                    End If
                End If
            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try

            ' Receipt, work log and the OK result depend only on the terminal cancel, so they
            ' still run if refund inserts failed; a False cancel leaves the dialog open with no
            ' message from this method.
            If blnCancelTF = True Then
                If chkPrintTF.Checked = True Then
                    ' The receipt is printed for the new cancel key, not the original transaction
                    ' key.
                    Call FUNC_PAYMENT.fnMemberPaymentPrintReceipt(Me, intMemberKey, 0, intKsCatKey, "")
                End If

                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "단말기 거래 취소", intMemberKey, 0, 0, 0, False)
                Call FUNC_MSGBOX.ShowMsg("거래 취소가 완료되었습니다.", MsgBoxStyle.Exclamation)
                ' Setting DialogResult closes a modally shown form and tells the caller the cancel
                ' went through.
                Me.DialogResult = DialogResult.OK
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlProcessing.Visible = False
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The two checkboxes exclude each other: checking one clears the other, while both may be left
    ''' unchecked.
    ''' </summary>
    Private Sub chkPayRefundTF_CheckedChanged() Handles chkPayRefundTF.CheckedChanged
        If chkPayRefundTF.Checked = True Then
            chkPayRemoveTF.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Mirrors the refund handler so that removal and refund are never both selected.
    ''' </summary>
    Private Sub chkPayRemoveTF_CheckedChanged() Handles chkPayRemoveTF.CheckedChanged
        If chkPayRemoveTF.Checked = True Then
            chkPayRefundTF.Checked = False
        End If
    End Sub


End Class
