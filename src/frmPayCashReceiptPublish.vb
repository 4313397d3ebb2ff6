''' <summary>
''' A dialog that checks whether one payment can get a cash receipt and, if so, issues one through a
''' KSNET terminal. On load it fills the consumer-type combo, queries the payment, and sets the
''' status text and the OK button from that row. Clicking OK sends a KSNET request built from the
''' fields captured at load. On a usable reply, sbPayProcess records the receipt in the database,
''' optionally prints, and logs the work. The load query has to run before OK, and btnOk_Click has
''' to set ksnet and intKsCatKey before sbPayProcess runs, because these methods pass data only
''' through the form's fields.
''' </summary>
Public Class frmPayCashReceiptPublish
    Private intMemberKey As Integer = 0
    Private intPaymentKey As Integer = 0
    Private strProductName As String = ""
    Private strPaymentUserName As String = ""
    ''' <summary>
    ''' MemberKey goes into the KSNET request and the work log; PaymentKey selects the payment row
    ''' at load and is the key for the receipt update.
    ''' </summary>
    Public Sub New(MemberKey As Integer, PaymentKey As Integer)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        intMemberKey = MemberKey
        intPaymentKey = PaymentKey
    End Sub
    Private Sub frmPayCashReceiptPublish_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The values "0" (consumer income deduction) and "1" (business expense proof) are what
        ' btnOk_Click reads back through fnGetSelectedKey; index 0 makes the consumer option the
        ' default.
        cboCashReceiptConsumer.Items.Add(New RiverControl.RcCode("소비자소득공제", "0"))
        cboCashReceiptConsumer.Items.Add(New RiverControl.RcCode("사업자지출증빙", "1"))
        cboCashReceiptConsumer.SelectedIndex = 0
        UpdateList_Payment()
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order and the first one that fails sets the status: a terminal
    ''' key, then an existing receipt, then the payment method, then a zero amount. If no row comes
    ''' back, the status and the button keep their designer state, and with several rows the last
    ''' row's values stand.
    ''' </summary>
    Private Sub UpdateList_Payment()
        Try
            Me.Cursor = Cursors.WaitCursor


            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_SELECT",
                                                  New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                  New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                  New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                  New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                  New SqlClient.SqlParameter("@PaymentKey", intPaymentKey)
                                                 )
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' A row with KsCatKey 5 is blocked here, whatever its method or amount.
                    If CInt(dr("KsCatKey")) > 0 Then
                        Me.txtReceiptStatus.Text = "발행 불가"
                        Me.txtReceiptStatus.ForeColor = Color.OrangeRed
                        Me.txtReceiptStatusMessage.Text = "이미 KSNET 단말기로 결제된 내역입니다."
                        Me.btnOk.Enabled = False
                    Else
                        If CBool(dr("CashReceiptTF")) = True Then
                            Me.txtReceiptStatus.Text = "발행 불가"
                            Me.txtReceiptStatus.ForeColor = Color.OrangeRed
                            Me.txtReceiptStatusMessage.Text = "이미 현금영수증 처리된 거래입니다."
                            Me.btnOk.Enabled = False
                        Else
                            ' Only the methods "현금" (cash) and "무통장" (bank deposit) pass; a card
                            ' payment stops here.
                            If dr("PayMethod") <> "현금" And dr("PayMethod") <> "무통장" Then
                                Me.txtReceiptStatus.Text = "발행 불가"
                                Me.txtReceiptStatus.ForeColor = Color.OrangeRed
                                Me.txtReceiptStatusMessage.Text = "현금 결제한 거래가 아닙니다."
                                Me.btnOk.Enabled = False
                            Else
                                If dr("PayPrice") = 0 Then
                                    Me.txtReceiptStatus.Text = "발행 불가"
                                    Me.txtReceiptStatus.ForeColor = Color.OrangeRed
                                    Me.txtReceiptStatusMessage.Text = "결제한 금액이 0원입니다."
                                    Me.btnOk.Enabled = False
                                Else
                                    Me.txtReceiptStatus.Text = "발행 가능"
                                    Me.txtReceiptStatus.ForeColor = Color.MediumSeaGreen
                                    Me.txtReceiptStatusMessage.Text = ""
                                    Me.btnOk.Enabled = True
                                End If
                            End If
                        End If
                    End If
                    ' These lines also run for blocked rows, so the amount still shows;
                    ' btnOk_Click later reads it back from txtKsNetPrice.
                    strProductName = dr("ProductName").ToString
                    txtKsNetPrice.SetMoneyValue = dr("PayPrice")
                    strPaymentUserName = dr("PaymentUserName").ToString
                Next
            End If

        Catch ex As Exception
            ' The report carries the user key and the payment key so the failing row can be found.
            FUNC_COMMON.fnErrorReport(Me.Text, ex, "납부정보 로드오류 - " & VARS.VARS_LOGIN_USER_KEY & "; " & intPaymentKey)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' These fields are kept at form level so sbPayProcess can use the same request object for
    ''' printing and the same key for the update.
    ''' </summary>
    Private ksnet As KsNetPrint = Nothing
    Private intKsCatKey As Integer = 0
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            ' The key is cleared so that a value from an earlier attempt is not saved.
            intKsCatKey = 0
            If VARS_KSNET.VAR_KSNET_VALID_TF = True Then
                ' The overlay covers the form during the terminal request, and every path that
                ' fails hides it again.
                pnlProcessing.Dock = DockStyle.Fill
                pnlProcessing.Visible = True
                pnlProcessing.BringToFront()

                ksnet = New KsNetPrint(Me.Handle)
                ksnet.fnSetMemberKey = intMemberKey
                ksnet.strProductTitle = strProductName
                ksnet.strPayUserName = strPaymentUserName
                ksnet.intConsumer = cboCashReceiptConsumer.fnGetSelectedKey
                ksnet.intAmount = txtKsNetPrice.GetMoneyValueInt


                ' The reply is read as "key:rest". For example, "123:ABC" stores 123 and runs
                ' sbPayProcess, while "123:" stores the key but only hides the overlay.
                Dim strRet As String = ksnet.fnKsNetReq(False, True)
                If strRet.Length > 0 Then
                    intKsCatKey = CInt(strRet.Split(":")(0))
                    If strRet.Split(":")(1).Length > 0 Then
                        sbPayProcess()
                    Else
                        pnlProcessing.Visible = False
                    End If
                Else
                    pnlProcessing.Visible = False
                    FUNC_MSGBOX.ShowMsg("KSNET 결제 연동을 진행할 수 없습니다.", MsgBoxStyle.Exclamation)
                End If
            Else
                FUNC_MSGBOX.ShowMsg("KSNET 가맹점만 이용할 수 있습니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            pnlProcessing.Visible = False
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    Private Sub sbPayProcess()
        Try
            Dim intRetValue As Integer = 0

            ' The scalar result counts as success only when it is greater than zero.
            intRetValue = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PAYMENT_UPDATE_CASHRECEIPT",
                                                                                      New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                                      New SqlClient.SqlParameter("@PaymentKey", intPaymentKey),
                                                                                      New SqlClient.SqlParameter("@KsCatKey", intKsCatKey)
                                                                                     )
            If intRetValue > 0 Then
                If Me.chkPrintTF.Checked = True Then
                    ' Printing happens only after the database update succeeds, and it reuses the
                    ' request object that btnOk_Click built.
                    ksnet.fnKsNetPrint()
                End If
                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "KSNET 현금영수증 발행", intMemberKey,
                                               0, 0, 0, False)
                FUNC_MSGBOX.ShowMsg("현금영수증이 발행되었습니다.", MsgBoxStyle.Exclamation)
                ' Setting DialogResult closes the modal form with OK for the caller.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                pnlProcessing.Visible = False
                ' The terminal step succeeded but the update did not, so the form stays open with
                ' a message that tells the user to contact support.
                FUNC_MSGBOX.ShowMsg("현금영수증 발행 처리는 완료되었지만, DB 처리에 오류가 발생하였습니다. 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            pnlProcessing.Visible = False
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
