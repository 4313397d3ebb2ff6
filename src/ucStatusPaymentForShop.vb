' Shows payment totals for the logged-in user's shops. A refresh starts a background worker whose
' DoWork hands the work to the UI thread. There it runs two stored-procedure queries for the year
' of dtpPayDaily, plots the ShopKey 0 rows on the SeriesAll series of both charts, and fills the
' shop list with one item per shop. Picking a shop stores its key in intShopKey and redraws
' Series1 of both charts from the tables already loaded, without a new query.
' FORM_LOAD_COMPLETE_TF blocks refreshes until Load has run, and REFRESH_PENDING_TF carries a
' refresh asked for during a busy load over to RunWorkerCompleted.
Imports System.Data.SqlClient
Imports RiverControl

Public Class ucStatusPaymentForShop
#Region "멤버변수정의"
    ''' <summary>
    ''' Result of CS_USER_SHOP_SELECT_STATUS_PAY from the last refresh, kept so that a shop
    ''' selection can filter it without querying again.
    ''' </summary>
    Public dtPay As DataTable
    ''' <summary>
    ''' Result of CS_USER_SHOP_SELECT_STATUS_PAY_YEAR from the last refresh, filtered the same way
    ''' when a shop is selected.
    ''' </summary>
    Public dtPayYear As DataTable
    ''' <summary>
    ''' Key of the shop picked in the list; a value of 0 or less makes both charts show the
    ''' select-a-shop legend instead of shop data. UpdateList_Daily declares a local of the same
    ''' name, so a refresh leaves this value unchanged.
    ''' </summary>
    Dim intShopKey As Integer = 0
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' Several refresh requests made during one load collapse into this single flag, so
    ''' RunWorkerCompleted starts at most one extra load.
    ''' </summary>
    Dim REFRESH_PENDING_TF As Boolean = False
#End Region

    Private Sub ucStatusPaymentForShop_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call sbInitCustomName()

        ' Must be set before update_list is called, because update_list returns without doing
        ' anything while this flag is False.
        FORM_LOAD_COMPLETE_TF = True

        update_list()
    End Sub

    ''' <summary>
    ''' 커스텀 화면구성명 설정
    ''' </summary>
    Private Sub sbInitCustomName()

    End Sub

    ''' <summary>
    ''' 갱신 호출
    ''' </summary>
    Public Sub fnCallRefresh()
        update_list()
    End Sub

    ''' <summary>
    ''' 내정보 수정 팝업
    ''' </summary>
    Public Sub fnCallMemberInfoPopup()

    End Sub

    ''' <summary>
    ''' 매장 리스트 갱신
    ''' </summary>
    Private Sub update_list()
        If FORM_LOAD_COMPLETE_TF = False Then Return

        ' RunWorkerAsync throws while the worker is busy, so a running load is asked to cancel
        ' instead and the request is kept to run again once it completes.
        If BackgroundWorker1.IsBusy Then
            REFRESH_PENDING_TF = True
            BackgroundWorker1.CancelAsync()

        Else
            ' UpdateList_Daily keeps adding to these counters to compute the percentage, so they
            ' must start from zero for each load.
            intWork = 0
            intWorkRate = 0
            txtRate.Text = "0"

            pnlProgress.Visible = True
            pnlProgress.BringToFront()
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Try
            ' Cancellation is checked only here; once the Invoke below has started, the load runs
            ' to its end and a pending request waits for RunWorkerCompleted.
            If BackgroundWorker1.CancellationPending Then
                e.Cancel = True
                Return
            End If

            ' Controls belong to the UI thread, so the list is filled there.
            Me.Invoke(New MethodInvoker(Sub()
                                            ' Only the payment tab loads data; on any other tab
                                            ' the worker finishes without touching the charts or
                                            ' the list.
                                            If TabControl1.SelectedTab.Name = tabPayment.Name Then
                                                Call UpdateList_Daily()

                                            End If
                                        End Sub))

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' 프로그래스바 진행률 변경 이벤트
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        Me.ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub

    ''' <summary>
    ''' 갱신완료 후 이벤트
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        pnlProgress.Visible = False

        If REFRESH_PENDING_TF Then
            REFRESH_PENDING_TF = False
            Call update_list()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        Call update_list()
    End Sub

    Private Sub UpdateList_Daily()
        Try
            Cursor = Cursors.WaitCursor

            ' @RegYear is the year of the picker's start date, so any date within the same year
            ' returns the same rows.
            dtPayYear = fnGetExecProcSelect(SV_MAIN, "CS_USER_SHOP_SELECT_STATUS_PAY_YEAR",
                                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                        New SqlParameter("@RegYear", CDate(dtpPayDaily.fnGetStartDate).Year)
                                        )

            chartPaymentYear.BeginInit()
            chartPaymentYear.Series("SeriesAll").Points.Clear()
            chartPaymentYear.Series("Series1").Points.Clear()
            If dtPayYear.Rows.Count > 0 Then
                For Each row As DataRow In dtPayYear.Rows

                    intWork += 1
                    ' The first table fills 0 to 50 percent and the second fills 50 to 100; with 4
                    ' rows here, intWorkRate goes 12.5, 25, 37.5 and 50. The last row always
                    ' reports, so the bar ends this half at 50.
                    intWorkRate = intWork / dtPayYear.Rows.Count * 50
                    If intWork = dtPayYear.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If

                    ' Only the ShopKey 0 rows are drawn here; the rows of a single shop are
                    ' plotted later by UpdateList_Chart_Shop into Series1.
                    If row("ShopKey") = 0 Then
                        chartPaymentYear.Series("SeriesAll").Points.AddXY(row("TimeHour"), row("PayPriceSum"))
                    End If
                Next
            End If


            dtPay = fnGetExecProcSelect(SV_MAIN, "CS_USER_SHOP_SELECT_STATUS_PAY",
                                        New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                        New SqlParameter("@RegYear", CDate(dtpPayDaily.fnGetStartDate).Year)
                                        )

            chartPaymentMonth.BeginInit()
            chartPaymentMonth.Series("SeriesAll").Points.Clear()
            chartPaymentMonth.Series("Series1").Points.Clear()

            lvPayGraphProduct.BeginUpdate()
            lvPayGraphProduct.Items.Clear()

            ' This local hides the field, and -1 marks that no shop item has been started yet.
            Dim intShopKey As Integer = -1
            Dim IdxShop As Integer = -1
            Dim intSumPrice As Long = 0
            intWork = 0
            If dtPay.Rows.Count > 0 Then
                For Each row As DataRow In dtPay.Rows

                    intWork += 1
                    intWorkRate = 50 + intWork / dtPay.Rows.Count * 50
                    If intWork = dtPay.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(CInt(intWorkRate))
                    End If

                    ' A new shop starts whenever ShopKey changes, so each shop's rows must come in
                    ' one run. For rows (1,10), (1,20), (2,5), shop 1 gets 10, 20 and total 30,
                    ' then shop 2 gets 5 and total 5, each total followed by the 천원 unit.
                    If intShopKey <> row("ShopKey") Then
                        If intShopKey <> -1 Then
                            lvPayGraphProduct.Items(IdxShop).SubItems.Add(RcUserLib.fnFormatComma(intSumPrice)).ForeColor = Color.OrangeRed
                            lvPayGraphProduct.Items(IdxShop).SubItems.Add("천원")
                        End If
                        With lvPayGraphProduct.Items.Add("", 0)
                            .UseItemStyleForSubItems = False
                            .Tag = New RcCode("", row)
                            .Text = row("ShopName")
                        End With
                        intSumPrice = 0
                        IdxShop = lvPayGraphProduct.Items.Count - 1
                    End If

                    lvPayGraphProduct.Items(IdxShop).SubItems.Add(RcUserLib.fnFormatComma(row("PayPriceSum")))
                    intSumPrice += row("PayPriceSum")

                    If row("ShopKey") = 0 Then
                        chartPaymentMonth.Series("SeriesAll").Points.AddXY(row("TimeHour"), row("PayPriceSum"))
                    End If
                    intShopKey = row("ShopKey")
                Next

                ' The loop closes a shop only when the next shop begins, so the last shop's total
                ' and unit are added here.
                If intShopKey <> -1 Then
                    lvPayGraphProduct.Items(IdxShop).SubItems.Add(RcUserLib.fnFormatComma(intSumPrice)).ForeColor = Color.OrangeRed
                    lvPayGraphProduct.Items(IdxShop).SubItems.Add("천원")
                End If

            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' These are in Finally so that the charts and the list are not left suspended when a
            ' query or a row conversion fails.
            chartPaymentMonth.EndInit()
            chartPaymentYear.EndInit()
            lvPayGraphProduct.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub UpdateList_Chart_Shop()
        Try
            chartPaymentMonth.BeginInit()
            chartPaymentMonth.Series("Series1").Points.Clear()

            chartPaymentYear.BeginInit()
            chartPaymentYear.Series("Series1").Points.Clear()

            ' Keys come from the list selection; 0 is the all-shops row and is already shown on
            ' SeriesAll, so only keys above 0 are drawn here.
            If intShopKey > 0 Then

                If dtPay.Rows.Count > 0 Then
                    ' DataTable.Select returns only the rows of the chosen shop, in the table's
                    ' order, so the points keep the order the query returned.
                    For Each row As DataRow In dtPay.Select(String.Format("ShopKey = {0}", intShopKey))

                        ' The legend takes the shop name from the row whose TimeHour is 1; if the
                        ' shop has no such row, the legend keeps its earlier text.
                        If row("TimeHour") = 1 Then
                            chartPaymentMonth.Series("Series1").LegendText = row("ShopName")
                            chartPaymentYear.Series("Series1").LegendText = row("ShopName")
                        End If

                        chartPaymentMonth.Series("Series1").Points.AddXY(row("TimeHour"), row("PayPriceSum"))

                    Next
                End If

                If dtPayYear.Rows.Count > 0 Then
                    For Each row As DataRow In dtPayYear.Select(String.Format("ShopKey = {0}", intShopKey))
                        chartPaymentYear.Series("Series1").Points.AddXY(row("TimeHour"), row("PayPriceSum"))
                    Next
                End If
            Else
                chartPaymentMonth.Series("Series1").LegendText = "매장을 선택하세요"
                chartPaymentYear.Series("Series1").LegendText = "매장을 선택하세요"
            End If

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        Finally
            chartPaymentMonth.EndInit()
            chartPaymentYear.EndInit()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnDailyRefresh_Click(sender As Object, e As EventArgs) Handles btnDailyRefresh.Click
        Call update_list()
    End Sub

    Private Sub dtpPayDaily_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPayDaily.DateValueChanged
        If FORM_LOAD_COMPLETE_TF = False Then Return

        Call update_list()
    End Sub

    Private Sub lvPayGraphProduct_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPayGraphProduct.SelectedIndexChanged
        ' The key is read from the selected list item, whose Tag was built from its source row in
        ' UpdateList_Daily.
        intShopKey = lvPayGraphProduct.fnSelectKey("ShopKey")

        Call UpdateList_Chart_Shop()
    End Sub

End Class
