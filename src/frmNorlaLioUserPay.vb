''' <summary>
''' A dialog that loads the logged-in user's current expiry date and a list of price plans, then
''' shows the new expiry date and the amount to pay for the chosen plan. On load, update_info runs
''' before update_pricetable, so dtpCurrentLimitDate is already set when setting SelectedIndex to 0
''' fires the selection handler that reads it. The handler stores the plan key and price in fields.
''' A caller reads them through fnGetPayPrice and fnGetPremiumPriceKey after OK closes the dialog.
''' </summary>
Public Class frmNorlaLioUserPay

    ''' <summary>
    ''' Base date for the extension; update_info may replace it, and the selection handler adds the
    ''' plan's months to it.
    ''' </summary>
    Private dtpCurrentLimitDate As Date = Now

    Private intNorlaLioPriceKey As Integer = 0
    Private intPayPrice As Integer = 0

    Private Sub frmNorlaLioUserPay_Load(sender As Object, e As EventArgs) Handles Me.Load
        update_info()
        update_pricetable()
    End Sub

    Public Function fnGetPayPrice() As Integer
        Return intPayPrice
    End Function

    Public Function fnGetPremiumPriceKey() As Integer
        Return intNorlaLioPriceKey
    End Function

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_NORLALIO_SELECT",
                                                       New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            If dt.Rows.Count > 0 Then
                ' If several rows come back, the last row's values win.
                For Each dr As DataRow In dt.Rows
                    dtpCurrentLimitDate = dr("NorlaLioLimitDate")    '현재 사용기간
                    txtCurrentDate.Text = dtpCurrentLimitDate.ToString("yyyy년 MM월 dd일")
                    ' The displayed text keeps the stored date even when it has passed, but the
                    ' base moves to Now so a lapsed term extends from today.
                    If dtpCurrentLimitDate < Now Then
                        dtpCurrentLimitDate = Now
                    End If

                    ' When the NorlaLioTF flag is false, the stored date is not used as a base
                    ' either.
                    If Not dr("NorlaLioTF") Then
                        dtpCurrentLimitDate = Now
                    End If
                Next
            End If
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            cboPremiumPrice.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '프리미엄 가격
    Private Sub update_pricetable()
        Try
            Me.Cursor = Cursors.WaitCursor
            dt = DBCONN.fnGetExecProcSelect(0, "CS_VITAMIN_PRICENORLALIO")
            cboPremiumPrice.BeginUpdate()
            cboPremiumPrice.Items.Clear()
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Each item keeps its whole DataRow so the selection handler can read Addmonth
                    ' and PayPrice.
                    cboPremiumPrice.Items.Add(New RiverControl.RcCode(dr("PriceName"), dr("NorlaLioPriceKey"), dr))
                Next
            End If

            ' This raises SelectedIndexChanged, which fills the key, price and date boxes. With no
            ' rows, index 0 is out of range and the exception goes to fnErrorReport.
            cboPremiumPrice.SelectedIndex = 0
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            cboPremiumPrice.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '자료입력 페이지 저장검증
    Private Function fnFormValidCheck() As Boolean
        ' The controls stay disabled when this returns False until btnOk_Click re-enables them.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        ' The key is still 0 if no plan selection has reached the handler.
        If intNorlaLioPriceKey = 0 Then
            ShowMsg("결제 플랜을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Return False
        End If
        Return True
    End Function

    '확인버튼
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Return
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Setting DialogResult closes a modal form.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK


        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default

        End Try
    End Sub

    Private Sub cboPremiumPrice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPremiumPrice.SelectedIndexChanged
        If cboPremiumPrice.Items.Count = 0 Then Return
        Try
            Dim dr As DataRow = cboPremiumPrice.fnGetSelectedRcCode.fnCode(1)
            Dim intAddtionalMonth As Integer = dr.Item("Addmonth")
            intNorlaLioPriceKey = cboPremiumPrice.fnGetSelectedKey
            intPayPrice = dr.Item("PayPrice")


            ' The result ends one day before the month boundary: a base on the 15th plus 3 months
            ' gives the 14th. AddMonths clamps to the month's end, so the 31st plus 1 month lands
            ' on the last day of the next month, minus one day.
            txtLimitDate.Text = dtpCurrentLimitDate.AddMonths(intAddtionalMonth).AddDays(-1).ToString("yyyy년 MM월 dd일")
            txtPaymentMoney.SetMoneyValue = intPayPrice
        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub
End Class
