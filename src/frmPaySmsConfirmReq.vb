' Lets the logged-in user ask for confirmation of a deposit made to top up an SMS balance. On
' load, update_payment fills the limit-date and SMS-money boxes and lists the past week's payment
' requests, counting the pending ones in intUnPayCount. When OK is pressed, fnFormValidCheck
' disables the form and checks the typed payer, amount and date against that count and the listed
' rows. It may instead file a new top-up request. btnOk_Click turns the controls back on when
' validation fails, and otherwise sends the confirmation request and sets DialogResult.
Imports RiverControl
Imports RiverControl.RcUserLib

Public Class frmPaySmsConfirmReq

    ''' <summary>
    ''' Counts listed rows with none of PayTF, CancelTF or RefundTF set. update_payment adds to it,
    ''' and fnFormValidCheck refuses any request while it is zero.
    ''' </summary>
    Dim intUnPayCount As Integer = 0

    Private Sub frmPaySmsConfirmReq_Load(sender As Object, e As EventArgs) Handles Me.Load

        update_payment()

    End Sub

    Private Sub update_payment()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Each returned row writes into the same two boxes, so with several rows the last one
            ' wins.
            dt = fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT", New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows

                    txtLimitDate.Text = fnFormatDate(r.Item("LimitDate"))
                    txtSmsMoney.Text = fnFormatComma(r.Item("SmsMoney").ToString) + "원"
                Next
            End If

            ' Both date bounds come from Now, so an opening at noon lists requests from noon seven
            ' days back to noon the next day.
            dt = fnGetExecProcSelect(1, "CO_CALROFEN..CS_PAY_SELECT", _
                                             New SqlClient.SqlParameter("@ProjectKey", 15), _
                                             New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                             New SqlClient.SqlParameter("@PayTF", -1), _
                                             New SqlClient.SqlParameter("@CancelTF", -1), _
                                             New SqlClient.SqlParameter("@StartDate", Now.AddDays(-7)), _
                                             New SqlClient.SqlParameter("@EndDate", Now.AddDays(1)))

            ' BeginUpdate is paired with EndUpdate in Finally, so the list repaints once even if a
            ' row throws.
            lvPayment.BeginUpdate()
            lvPayment.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows

                    With lvPayment.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        ' The whole row is kept on Tag so fnFormValidCheck can read PayTF,
                        ' CancelTF, RefundTF and ReqPrice later without querying again.
                        .Tag = New RiverControl.RcCode("", r)
                        .Text = fnFormatDate(CDate(r("RegDate")))
                        ' PayTextColor is read as an ARGB integer. UseItemStyleForSubItems set to
                        ' False lets each subitem keep its own colour.
                        .SubItems.Add(r.Item("PayDivName")).ForeColor = Color.FromArgb(r.Item("PayTextColor"))
                        .SubItems.Add(fnFormatComma(r.Item("ReqPrice").ToString))
                        .SubItems.Add(r.Item("UserName").ToString)

                        ' Status is chosen in order: paid beats cancelled, and cancelled beats
                        ' refunded. Only a row with none of the three flags counts as pending and
                        ' increments intUnPayCount.
                        If CBool(r.Item("PayTF")) Then
                            .SubItems.Add("처리 완료").ForeColor = Color.MediumSeaGreen
                        ElseIf CBool(r.Item("CancelTF")) Then
                            .SubItems.Add("취소").ForeColor = Color.OrangeRed
                        ElseIf CBool(r.Item("RefundTF")) Then
                            .SubItems.Add("환불").ForeColor = Color.OrangeRed
                        Else
                            intUnPayCount += 1
                            .SubItems.Add("입금 대기").ForeColor = Color.DodgerBlue
                        End If

                    End With
                Next
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            lvPayment.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean

        ' Controls are disabled before any check. Every False return leaves them off, and
        ' btnOk_Click re-enables them.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If intUnPayCount = 0 Then
            ShowMsg("주문 내역이 없습니다. 내역이 없으면 입금 처리가 불가합니다.", MsgBoxStyle.Exclamation)
            Return False
        Else

            If txtUserName.Text.Length = 0 Then
                ShowMsg("실제 입금자 이름을 입력하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If

            If CInt(txtPayPrice.GetMoneyValue) = 0 Then
                ShowMsg("실제 입금하신 금액을 입력하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If

            If txtPayDate.Text.Length = 0 Then
                ShowMsg("입금 일시를 입력하여 주세요.", MsgBoxStyle.Exclamation)
                Return False
            End If

            ' blCheck turns True when any pending row's ReqPrice equals the entered amount
            ' exactly. An entry of 33000 matches a pending 33000 row but not a 30000 one. Settled
            ' rows are skipped.
            Dim blCheck As Boolean = False
            For Each li As ListViewItem In lvPayment.Items
                Dim oCode As RiverControl.RcCode = RiverControl.RcCode.fnCtype(li.Tag)

                If Not CBool(oCode.fnCode("PayTF")) AndAlso Not CBool(oCode.fnCode("CancelTF")) AndAlso Not CBool(oCode.fnCode("RefundTF")) Then
                    If CInt(txtPayPrice.GetMoneyValue) = CInt(oCode.fnCode("ReqPrice")) Then
                        blCheck = True
                    End If
                End If
            Next

            If blCheck = False Then

                ' With no exact match, the user may file a new charge request for the entered
                ' amount. If that succeeds, DialogResult becomes Cancel. False is still returned,
                ' so no confirmation request is sent.
                If ShowMsg("실제 입금액과 일치하는 주문 내역이 없습니다." + ControlChars.CrLf + _
                              "금액이 다르면 입금 처리가 불가합니다." + ControlChars.CrLf + _
                              "" + ControlChars.CrLf + _
                              "지금 입금 금액으로 충전을 신청하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then

                    If sbSmsPayReq(txtPayPrice.GetMoneyValueInt, txtUserName.Text) Then
                        Me.DialogResult = DialogResult.Cancel
                    End If

                    Return False

                Else
                    Return False

                End If
            Else

                If ShowMsg("입금 확인 요청을 하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.No Then
                    Return False
                End If
            End If

        End If

        Return True
    End Function

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click


        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try
            Cursor = Cursors.WaitCursor

            ' Sends the typed payer, amount and date with the login user's key, name and mobile,
            ' using the same project key 15 as the payment query.
            If fnSmsBankingReq(15, "비타민CRM",
                               VARS_LOGIN_USER_KEY, VARS_LOGIN_USER_NAME, VARS_LOGIN_USER_MOBILE,
                               txtUserName.Text, txtPayPrice.GetMoneyValueInt, txtPayDate.Text) Then
                fnAddWorking(WORK_RUN, "입금 확인 요청", 0, 0, 0, 0, False)
                ShowMsg("입금 확인 요청이 완료되었습니다." + ControlChars.CrLf + _
                        "확인 후 즉시 처리를 하도록 하겠습니다. 감사합니다.", MsgBoxStyle.Information)
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                ShowMsg("입금 확인 요청을 할 수 없습니다. 고객센터로 문의하여 주세요.", MsgBoxStyle.Exclamation)
                ' Both branches set DialogResult to OK, so the caller sees OK whether or not the
                ' request went through. Only an exception leaves it unset.
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Re-enables the controls fnFormValidCheck disabled, after success, failure or
            ' exception alike.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

End Class
