''' <summary>
''' Dialog for creating or editing an automatic discount coupon setting for the logged-in user. The
''' constructor stores a key. On load the combos are filled, and when the key is positive,
''' update_info copies the row returned by CS_USER_AUTOCOUPON_SELECT into the controls. OK runs
''' fnFormValidCheck, which disables the panel and buttons and zeroes the unused discount fields. It
''' then sends every field to CS_USER_AUTOCOUPON_INSERT, whose scalar result selects the success,
''' duplicate or error path. Change handlers on the checkbox, radio button and publish-case combo
''' keep the dependent controls enabled or disabled and prefill the SMS template.
''' </summary>
Public Class frmConfigAutoCouponAdd
    ''' <summary>
    ''' Zero means a new coupon and a positive value is the key being edited. It is passed unchanged
    ''' to the save procedure and decides whether a successful save is logged and reported as a
    ''' registration or as a change.
    ''' </summary>
    Private intAutoCouponKey As Integer = 0

    Sub New(Optional AutoCouponKey As Integer = 0)
        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()
        ' Loading is deferred to the Load event because update_info selects combo keys, and the
        ' combo items only exist after Load fills them.
        intAutoCouponKey = AutoCouponKey
    End Sub

    Private Sub frmConfigAutoCouponAdd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Keys 0, 1 and 2 are what fnGetSelectedKey returns, and fnFormValidCheck and the
        ' SelectedIndexChanged handler branch on them, so reordering these items changes the saved
        ' values. Setting SelectedIndex to 0 fires that handler, which enables the value box and
        ' shows the help text.
        cboAutoPubCase.Items.Add(New RiverControl.RcCode("설정 확률로 무작위 발행", 0))
        cboAutoPubCase.Items.Add(New RiverControl.RcCode("설정 금액 이상 구매시", 1))
        cboAutoPubCase.Items.Add(New RiverControl.RcCode("무조건 발행", 2))
        cboAutoPubCase.SelectedIndex = 0

        ' Keys 0 to 5 are saved as LimitDate. Index 2 makes the key-2 item the default.
        cboCouponLimitDate.Items.Add(New RiverControl.RcCode("발행일로부터 1주일", 0))
        cboCouponLimitDate.Items.Add(New RiverControl.RcCode("발행일로부터 2주일", 1))
        cboCouponLimitDate.Items.Add(New RiverControl.RcCode("발행일로부터 1개월", 2))
        cboCouponLimitDate.Items.Add(New RiverControl.RcCode("발행일로부터 3개월", 3))
        cboCouponLimitDate.Items.Add(New RiverControl.RcCode("발행일로부터 6개월", 4))
        cboCouponLimitDate.Items.Add(New RiverControl.RcCode("발행일로부터 1년", 5))
        cboCouponLimitDate.SelectedIndex = 2

        ' A selected key of 0 in this combo is treated by fnFormValidCheck as no sender chosen.
        fnSetAutoComboSmsSender(cboSender, "발신번호")

        If intAutoCouponKey > 0 Then
            update_info()
        End If
    End Sub

    ''' <summary>
    ''' Reads the coupon for the logged-in user and key. If several rows come back, each one
    ''' overwrites the controls, so the last row wins. An exception is reported, and the controls
    ''' filled before the failure keep their new values.
    ''' </summary>
    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_AUTOCOUPON_SELECT",
                                              New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                              New SqlClient.SqlParameter("@AutoCouponKey", intAutoCouponKey))

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    txtAutoCouponTitle.Text = dr("AutoCouponTitle").ToString
                    txtAutoCouponDesc.Text = dr("AutoCouponDesc").ToString

                    ' Rate takes priority: a positive SaleRate is shown as a percentage discount,
                    ' otherwise a positive SalePrice is shown as a fixed amount. If both are zero,
                    ' the radio state and discount boxes are left as they were.
                    If dr("SaleRate") > 0 Then
                        rdoSaleType.Checked = True
                        txtSaleRate.SetMoneyValue = dr("SaleRate")
                        txtMaxSalePrice.SetMoneyValue = dr("MaxSalePrice")
                    ElseIf dr("SalePrice") > 0 Then
                        rdoSaleType.Checked = False
                        txtSalePrice.SetMoneyValue = dr("SalePrice")
                    End If
                    txtMinPayPrice.SetMoneyValue = dr("MinPayPrice")

                    cboCouponLimitDate.fnSetKey = CInt(dr("LimitDate"))

                    ' Changing the publish case fires SelectedIndexChanged, which resets the value
                    ' box to 0 for cases 0 and 1. The stored value must therefore be assigned
                    ' after the key, not before.
                    cboAutoPubCase.fnSetKey = CInt(dr("AutoPubCase"))
                    txtAutoPubCaseValue.SetMoneyValue = CInt(dr("AutoPubCaseValue"))

                    txtSmsMessage.Text = dr("SmsMessage").ToString
                    ' Checking the box fires CheckedChanged, which only writes a template into an
                    ' empty message box, so the message loaded just above is kept.
                    chkAutoPubTF.Checked = dr("AutoPubTF")
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)

        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Disables the panel and both buttons first, and every False return leaves them disabled for
    ''' btnOk_Click to re-enable. It also writes to the controls: it zeroes the fields of the
    ''' discount type not chosen, so only one kind of discount reaches the database.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If txtAutoCouponTitle.Text.Length = 0 Then
            ShowMsg("할인쿠폰 제목을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAutoCouponTitle.Focus()
            Return False

        ElseIf txtAutoCouponDesc.Text.Length = 0 Then
            ShowMsg("할인쿠폰 내용을 입력하여 주세요.", MsgBoxStyle.Exclamation)
            txtAutoCouponDesc.Focus()
            Return False

        Else
            If rdoSaleType.Checked = True Then
                txtSalePrice.SetMoneyValue = 0

                ' The rate must be above 0 and at most 100: 15 passes, while 0 and 120 fail. A
                ' maximum of 0 means no cap and needs a Yes confirmation.
                If txtSaleRate.GetMoneyValue <= 0 Or txtSaleRate.GetMoneyValue > 100 Then
                    ShowMsg("할인 비율은 0에서 100사이의 %(퍼센트)로 입력하여 주세요.", MsgBoxStyle.Exclamation)
                    Return False
                ElseIf txtMaxSalePrice.GetMoneyValue = 0 Then
                    If ShowMsg("최대 할인 금액이 0원이면 할인 한도 제한이 없습니다. 그대로 하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
                        Return False
                    End If
                End If

            Else
                txtSaleRate.SetMoneyValue = 0
                txtMaxSalePrice.SetMoneyValue = 0

                ' The fixed amount is checked on its text, so an empty box or a literal "0" is
                ' rejected.
                If txtSalePrice.Text.Length = 0 Or txtSalePrice.Text = "0" Then
                    ShowMsg("할인 금액을 입력하여 주세요.", MsgBoxStyle.Exclamation)
                    Return False
                End If

                If txtMaxSalePrice.GetMoneyValue > 0 And txtSalePrice.GetMoneyValue > txtMaxSalePrice.GetMoneyValue Then
                    ShowMsg("할인 금액이 최대 할인 금액보다 클 수 없습니다.", MsgBoxStyle.Exclamation)
                    Return False
                End If
            End If

            ' The publish condition and the SMS checks apply only when automatic publishing is on.
            ' When it is off, those values are saved without checks.
            If chkAutoPubTF.Checked = True Then
                Select Case cboAutoPubCase.fnGetSelectedKey
                    ' Case 0 is a percentage from 1 to 99: 50 passes and 100 fails. Case 1 only
                    ' needs a nonzero amount, and case 2 has no value to check.
                    Case 0
                        If txtAutoPubCaseValue.GetMoneyValue < 1 Or txtAutoPubCaseValue.GetMoneyValue > 99 Then
                            ShowMsg("조건을 1에서 99사이의 %(퍼센트)로 입력하여 주세요.", MsgBoxStyle.Exclamation)
                            Return False
                        End If
                    Case 1
                        If txtAutoPubCaseValue.GetMoneyValue = 0 Then
                            ShowMsg("쿠폰이 발행될 금액을 입력하여 주세요.", MsgBoxStyle.Exclamation)
                            Return False
                        End If
                End Select

                ' InStr returns 0 when the token is absent, so both the {쿠폰번호} and {유효기간}
                ' placeholders must appear in the message.
                If InStr(txtSmsMessage.Text, "{쿠폰번호}") = 0 Then
                    ShowMsg("전송 내용에는 ""{쿠폰번호}""가 반드시 포함되어야 합니다.", MsgBoxStyle.Exclamation)
                    Return False
                End If

                If InStr(txtSmsMessage.Text, "{유효기간}") = 0 Then
                    ShowMsg("전송 내용에는 ""{유효기간}""이 반드시 포함되어야 합니다.", MsgBoxStyle.Exclamation)
                    Return False
                End If

                If cboSender.fnGetSelectedKey = 0 Then
                    ShowMsg("발신번호를 선택하여 주세요.", MsgBoxStyle.Exclamation)
                    txtSmsMessage.Focus()
                    Return False
                End If
            End If

            Return True
        End If
    End Function

    ''' <summary>
    ''' On a failed check the controls disabled by fnFormValidCheck are re-enabled here, because
    ''' this exit happens before the Try and its Finally.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim smsSender As String = ""

            ' The sender number comes from the selected item's SenderNumber code. An empty string
            ' is sent when no sender is selected, which validation allows only when automatic
            ' publishing is off.
            If cboSender.fnGetSelectedKey > 0 Then
                smsSender = RiverControl.RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString
            End If

            ' Every field is sent whether or not it applies. The scalar result is read as success
            ' when positive, as a duplicate when -1, and as a failure otherwise.
            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AUTOCOUPON_INSERT",
                                                                         New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                         New SqlClient.SqlParameter("@AutoCouponKey", intAutoCouponKey),
                                                                         New SqlClient.SqlParameter("@AutoCouponTitle", txtAutoCouponTitle.Text),
                                                                         New SqlClient.SqlParameter("@AutoCouponDesc", txtAutoCouponDesc.Text),
                                                                         New SqlClient.SqlParameter("@SaleRate", txtSaleRate.GetMoneyValue),
                                                                         New SqlClient.SqlParameter("@SalePrice", txtSalePrice.GetMoneyValue),
                                                                         New SqlClient.SqlParameter("@LimitDate", cboCouponLimitDate.fnGetSelectedKey),
                                                                         New SqlClient.SqlParameter("@MinPayPrice", txtMinPayPrice.GetMoneyValue),
                                                                         New SqlClient.SqlParameter("@MaxSalePrice", txtMaxSalePrice.GetMoneyValue),
                                                                         New SqlClient.SqlParameter("@AutoPubTF", chkAutoPubTF.Checked),
                                                                         New SqlClient.SqlParameter("@AutoPubCase", cboAutoPubCase.fnGetSelectedKey),
                                                                         New SqlClient.SqlParameter("@AutoPubCaseValue", txtAutoPubCaseValue.GetMoneyValue),
                                                                         New SqlClient.SqlParameter("@SmsMessage", txtSmsMessage.Text),
                                                                         New SqlClient.SqlParameter("@SmsSender", smsSender))

            If intResult > 0 Then
                If intAutoCouponKey = 0 Then
                    fnAddWorking(WORK_INSERT, "[설정] 할인 쿠폰 등록(" & txtAutoCouponTitle.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("할인 쿠폰이 등록되었습니다.", MsgBoxStyle.Information)
                Else
                    fnAddWorking(WORK_UPDATE, "[설정] 할인 쿠폰 수정(" & txtAutoCouponTitle.Text & ")", 0, 0, 0, 0, False)
                    ShowMsg("할인 쿠폰이 변경되었습니다.", MsgBoxStyle.Information)
                End If
                ' Setting DialogResult closes the modal dialog and reports OK to the caller. On
                ' the failure paths the dialog stays open for another attempt.
                Me.DialogResult = Windows.Forms.DialogResult.OK

            Else
                If intResult = -1 Then
                    ShowMsg("이미 등록된 할인쿠폰입니다.", MsgBoxStyle.Exclamation)
                    ' On a duplicate the title is cleared and focused, so the user has to enter a
                    ' different one.
                    txtAutoCouponTitle.Text = ""
                    txtAutoCouponTitle.Focus()
                Else
                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)

        Finally
            ' Re-enables the controls after every save attempt, whether it succeeded, failed or
            ' threw.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Enables the publishing panel along with the checkbox. When publishing is turned on and the
    ''' message is empty, it builds a default SMS from the current title, description and discount;
    ''' for example, a rate of 10 gives "10% 할인". The placeholder tokens are written literally, so
    ''' the template passes the checks in fnFormValidCheck.
    ''' </summary>
    Private Sub chkReceiptAutoCouponTF_CheckedChanged() Handles chkAutoPubTF.CheckedChanged
        pnlReceiptAutoCouponTF.Enabled = chkAutoPubTF.Checked

        If chkAutoPubTF.Checked = True AndAlso
           txtSmsMessage.Text.Length = 0 Then

            Dim saleInfo As String = ""

            If rdoSaleType.Checked Then
                saleInfo = txtSaleRate.GetMoneyValue & "% 할인"
            Else
                saleInfo = RiverControl.RcUserLib.fnFormatComma(txtSalePrice.GetMoneyValue) & "원 할인"
            End If

            txtSmsMessage.Text = "{이름} 고객님에게 할인쿠폰이 발행되었습니다." & vbCrLf & vbCrLf &
                                 "★" & txtAutoCouponTitle.Text & "★" & vbCrLf &
                                 txtAutoCouponDesc.Text & vbCrLf & vbCrLf &
                                 "★" & saleInfo & " 쿠폰★" & vbCrLf &
                                 "쿠폰번호: {쿠폰번호}" & vbCrLf &
                                 "유효기간: {유효기간}" & vbCrLf & vbCrLf &
                                 "감사합니다." & vbCrLf & vbCrLf
        End If
    End Sub

    Private Sub cboReceiptCouponCase_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAutoPubCase.SelectedIndexChanged
        ' Guards against the event firing before any items have been added.
        If cboAutoPubCase.Items.Count = 0 Then Exit Sub

        Select Case cboAutoPubCase.fnGetSelectedKey
            ' Choosing case 0 or 1 clears the value. Case 2 disables the box but keeps any earlier
            ' value, and that value is still saved.
            Case 0 '설정 확률로 무작위 발행
                txtAutoPubCaseValue.Enabled = True
                txtAutoPubCaseValue.SetMoneyValue = 0
                txtReceiptCouponCaseHelp.fnSetText = "1~99 사이의 % 확률을 입력하여 주세요."
            Case 1 '설정 금액 이상 구매시
                txtAutoPubCaseValue.Enabled = True
                txtAutoPubCaseValue.SetMoneyValue = 0
                txtReceiptCouponCaseHelp.fnSetText = "쿠폰이 발행될 구매 금액을 입력하여 주세요."
            Case 2 '무조건 발행
                txtAutoPubCaseValue.Enabled = False
                txtReceiptCouponCaseHelp.fnSetText = "쿠폰이 무조건 발행됩니다."
        End Select
    End Sub

    ''' <summary>
    ''' The checked state chooses a percentage (rate plus cap) or a fixed amount, and only the
    ''' fields of the chosen kind stay editable.
    ''' </summary>
    Private Sub rdoSaleType_CheckedChanged() Handles rdoSaleType.CheckedChanged
        txtSaleRate.Enabled = rdoSaleType.Checked
        txtMaxSalePrice.Enabled = rdoSaleType.Checked
        txtSalePrice.Enabled = Not rdoSaleType.Checked
    End Sub
End Class
