' A dialog for picking how many months to extend a usage plan, which shows the resulting price and
' new limit date. On load, update_info reads the head user's usage row into the form's fields, and
' the period list is then filled. Each change of period recomputes the price and date from those
' fields. OK checks that a period was chosen, recalculates, and closes the form with
' DialogResult.OK, after which the caller reads the price, the months and the price key through
' the public getters.
Imports RiverControl

Public Class frmUserUsePlanPay
    Private dtpNowDate As DateTime = Now()
    Private intPriceKey As Integer = Nothing
    Private intMemberLimit As Integer = Nothing
    Private intMemberLimitKey As Integer = Nothing
    Private intMonthPrice As Integer = Nothing
    Private intHeadUserPrice As Integer = Nothing
    Private dtpCurrentLimitDate As DateTime = Now()

    Private Sub frmUserUsePlanPay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call update_info()

        With cboPayMonth
            .Items.Add(New RcCode("기간 선택", 0))
            .Items.Add(New RcCode("1개월", 1))
            ' A zero monthly price offers only 1 and 3 months. sbCalPayPrice charges a fixed 11000
            ' for 3 months but 0 for 1 month.
            If intMonthPrice = 0 Then
                .Items.Add(New RcCode("3개월 (1만원 기부)", 3))
            Else
                .Items.Add(New RcCode("3개월", 3))
                .Items.Add(New RcCode("1년 (30% 할인)", 12))
                .Items.Add(New RcCode("2년 (40% 할인)", 24))
                .Items.Add(New RcCode("3년 (50% 할인)", 36))
            End If
            ' Selecting the placeholder raises SelectedIndexChanged, so the shown price resets to
            ' 0 and the limit date shows the (possibly clamped) current date.
            .SelectedIndex = 0
        End With
    End Sub

    ''' <summary>
    ''' These getters are for the caller after the dialog returns OK. The price is read back from
    ''' the display box, not recomputed.
    ''' </summary>
    Public Function fnGetPayPrice() As Integer
        Return txtPaymentMoney.GetMoneyValueInt
    End Function
    Public Function fnGetAddMonth() As Integer
        Return cboPayMonth.fnGetSelectedKey
    End Function
    Public Function fnGetPriceKey() As Integer
        Return intPriceKey
    End Function

    Private Sub update_info()
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT",
                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_HEADUSER_KEY))

            ' If there are several rows, the last one's values win. With none, the fields keep
            ' their defaults: Now and zero prices.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    dtpNowDate = dr("NowDate")
                    intPriceKey = dr("PriceKey")
                    txtPriceName.Text = dr("BasePriceName").ToString
                    intMemberLimit = dr("MemberLimit")
                    intMemberLimitKey = dr("MemberLimitKey")
                    intMonthPrice = dr("MonthPrice")
                    ' The extra charge covers every head user beyond the first. For example, a
                    ' limit of 3 at 5000 each adds (3 - 1) * 5000 = 10000 per month.
                    If CBool(dr("HeadUserUseTF")) And dr("HeadUserCount") > 1 Then
                        intHeadUserPrice = (dr("HeadUserLimit") - 1) * CInt(dr("HeadUserPrice"))
                    Else
                        intHeadUserPrice = 0
                    End If
                    txtMonthPrice.Text = RcUserLib.fnFormatComma(intMonthPrice + intHeadUserPrice) & "원"

                    dtpCurrentLimitDate = dr("LimitDate")
                    ' The real limit date is displayed before the clamp below, so an expired date
                    ' still shows as it is.
                    txtCurrentDate.Text = RcUserLib.fnFormatDate(dtpCurrentLimitDate)

                    ' An already expired plan is extended from today instead of from its old limit
                    ' date.
                    If DateTime.Compare(dtpCurrentLimitDate, Now) < 0 Then
                        dtpCurrentLimitDate = Now
                    End If

                    ' More than three months still remaining blocks the extension by disabling OK.
                    If DateTime.Compare(dtpCurrentLimitDate, Now.AddMonths(3)) > 0 Then
                        Call ShowMsg("이용 기간이 3개월 이상 남은 경우 연장 결제를 할 수 없습니다.", MsgBoxStyle.Exclamation)
                        btnOk.Enabled = False
                    End If
                Next
            End If
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Function fnFormValidCheck() As Boolean
        ' The controls stay locked during validation. btnOk_Click re-enables them on both the
        ' failure path and in its Finally.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        Dim RtnValue As Boolean = False

        If cboPayMonth.fnGetSelectedKey = 0 Then
            Call ShowMsg("이용 기간을 선택해 주세요.", MsgBoxStyle.Exclamation)
            cboPayMonth.Focus()
            RtnValue = False
        Else
            ' Recomputing here makes the price read by fnGetPayPrice match the final selection.
            Call sbCalPayPrice()
            RtnValue = True
        End If

        Return RtnValue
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

            ' Setting DialogResult closes the modal dialog.
            DialogResult = DialogResult.OK
        Catch ex As Exception
            Call fnErrorReport(Text, ex)
        Finally
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub cboPayMonth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPayMonth.SelectedIndexChanged
        Call sbCalPayPrice()
    End Sub
    Private Sub sbCalPayPrice()
        If cboPayMonth.Items.Count = 0 Then Exit Sub

        Try
            If cboPayMonth.fnGetSelectedKey = 0 Then
                txtPaymentMoney.SetMoneyValue = 0
                txtLimitDate.Text = RcUserLib.fnFormatDate(dtpCurrentLimitDate)
            Else
                Dim intMonths As Integer = cboPayMonth.fnGetSelectedKey
                ' For example, 10000 monthly plus 10000 head-user charge over 12 months gives
                ' 240000, and the 0.7 factor below stores 168000 back as an Integer.
                Dim intPayMoney As Integer = (intMonthPrice + intHeadUserPrice) * intMonths

                Select Case intMonths
                    Case 3
                        If intPayMoney = 0 Then intPayMoney = 11000
                    Case 12
                        intPayMoney = intPayMoney * 0.7
                    Case 24
                        intPayMoney = intPayMoney * 0.6
                    Case 36
                        intPayMoney = intPayMoney * 0.5
                End Select

                txtPaymentMoney.SetMoneyValue = intPayMoney

                Dim dtpNewDate As DateTime = dtpCurrentLimitDate.AddMonths(intMonths)
                ' A new date on day 29 to 31 moves to the first of the next month, at midnight.
                ' For example, 30 Mar plus 1 month is 30 Apr, which becomes 1 May.
                If dtpNewDate.Day > 28 Then
                    dtpNewDate = dtpNewDate.AddMonths(1)
                    dtpNewDate = New DateTime(dtpNewDate.Year, dtpNewDate.Month, 1)
                End If
                txtLimitDate.Text = RcUserLib.fnFormatDate(dtpNewDate)
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
