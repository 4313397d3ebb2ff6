' Shows payment status as tabbed lists and charts that all reload through one BackgroundWorker.
' Load sets up the combo boxes and custom captions, marks setup as finished, then runs
' update_list, and a tab change clears the selected keys and runs it again. update_list starts the
' worker only after setup and only when the worker is idle; otherwise it sets a pending flag, and
' the completed handler hides the progress panel and reloads once more. DoWork passes control back
' to the UI thread and picks the tab's UpdateList routine by the selected tab's name, reporting
' any exception rather than raising it.
Partial Public Class ucStatusPayment
    Inherits RenriLia.uc00UserControl

    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Public WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents dtpPayGraphProduct As RiverControl.rcDateTermSearch
    Friend WithEvents cboChartDivProduct As RiverControl.RiverCombo
    Friend WithEvents cboProductGroup As RiverControl.RiverCombo
    Friend WithEvents tabPayCalendar As System.Windows.Forms.TabPage
    Friend WithEvents RiverPanel6 As RiverControl.RiverPanel
    Friend WithEvents LineSplitter As System.Windows.Forms.Label
    Friend WithEvents lvStatusPayment As RiverControl.RiverLsitView
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader27 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader28 As System.Windows.Forms.ColumnHeader
    Public WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents dtpPaymentDate As RiverControl.rcDateTermSearch
    Public WithEvents Panel10 As System.Windows.Forms.Panel
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents btnAccountDetail As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentPrintRight As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentPrint As RiverControl.RiverButtonTop
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents btnPaymentExcel As RiverControl.RiverButtonTop
    Public WithEvents btnPaymentRefresh As RiverControl.RiverButtonTop
    Public WithEvents imgWeather As System.Windows.Forms.ImageList
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtStatusDailyD As System.Windows.Forms.Label
    Friend WithEvents btnPrintPayGraphProduct As RiverControl.RiverButton
    Friend WithEvents btnPrintPayGraphGroup As RiverControl.RiverButton
    Friend WithEvents btnPrintPayGraphUser As RiverControl.RiverButton
    Friend WithEvents UcCalendar1 As RenriLia.ucCalendar
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtStatusDailyA2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtStatusDailyB2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Keys of the record picked on the current tab, with zero meaning none. fnCallMemberInfoPopup
    ''' opens a popup only when intMemberKey is above zero, and a tab change resets all four keys to
    ''' zero.
    ''' </summary>
    Private intMemberKey As Integer
    Private intPaymentKey As Integer
    Private intAccountKey As Integer
    Private intLogisKey As Integer
    ''' <summary>
    ''' Set when a refresh is asked for while the worker is busy. RunWorkerCompleted clears it and
    ''' calls update_list once, so any number of requests during one load lead to a single reload.
    ''' </summary>
    Private blnReloadPending As Boolean

    ''' <summary>
    ''' Stays False until Load has filled every combo, so any update_list call made during setup
    ''' does nothing instead of starting a load against half-built controls.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean
    Private Sub ucPaymentList_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        '결제정보들을 표기하는 리스트 화면
        Call sbInitCustomName()

        cboStatusDiv.Items.Add(New RiverControl.RcCode("일별 판매 현황", 0))
        cboStatusDiv.Items.Add(New RiverControl.RcCode("월별 판매 현황", 1))
        cboStatusDiv.Items.Add(New RiverControl.RcCode("시간별 판매 현황", 2))
        cboStatusDiv.Items.Add(New RiverControl.RcCode("요일별 판매 현황", 3))
        ' Selecting an index may raise the combo's change events, but any refresh they lead to is
        ' ignored because the load flag is still False.
        cboStatusDiv.SelectedIndex = 0

        cboChartDivDaily.Items.Add(New RiverControl.RcCode("곡선 차트", 0))
        cboChartDivDaily.Items.Add(New RiverControl.RcCode("막대 차트", 1))
        cboChartDivDaily.Items.Add(New RiverControl.RcCode("꺾은선 차트", 2))
        cboChartDivDaily.SelectedIndex = 0

        Call FUNC_COMBO.fnSetAutoComboProduct(cboProductDaily, "상품 선택")
        Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboUserNameDaily, "수납자 선택", False)
        Call FUNC_COMBO.fnSetAutoComboGroup(cboMemberGroupDaily, VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 선택")

        cboChartDivGroup.Items.Add(New RiverControl.RcCode("곡선 차트", 0))
        cboChartDivGroup.Items.Add(New RiverControl.RcCode("누적 차트", 1))
        cboChartDivGroup.Items.Add(New RiverControl.RcCode("꺾은선 차트", 2))
        cboChartDivGroup.SelectedIndex = 0
        ' The product and user chart combos copy the group combo's items, so those three items
        ' must be added before the copy.
        Call RiverControl.RcCode.fnSetComboCopy(cboChartDivGroup, cboChartDivProduct)
        Call RiverControl.RcCode.fnSetComboCopy(cboChartDivGroup, cboChartDivUser)
        Call FUNC_COMBO.fnSetAutoComboProductGroup(cboProductGroup, "")

        ' The calendar starts on the current date, and the weather and graph term pickers start on
        ' the current month.
        UcCalendar1.setDate = Now
        dtpPayGraphWeather.fnSetDateThisMonth()
        dtpPayGraphDate.fnSetDateThisMonth()
        ' The export and print buttons follow the global menu permission flags.
        btnPaymentExcel.Enabled = VARS_MENUUSE.VARS_EXCEL_TF
        btnPaymentPrint.Enabled = VARS_MENUUSE.VARS_PRINT_TF
        btnPaymentPrintRight.Enabled = VARS_MENUUSE.VARS_PRINT_TF

        ' The flag is set last, so the first load runs only once setup is complete, and it loads
        ' whichever tab is selected.
        FORM_LOAD_COMPLETE_TF = True
        Call update_list()
    End Sub

    ''' <summary>
    ''' Custom captions replace the designer text only when CUSTOM_NAME_SET_TF is True; otherwise
    ''' the chart titles, tab captions and headers keep their designer values.
    ''' </summary>
    Private Sub sbInitCustomName()
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF = True Then
            Me.chartAge.Titles(0).Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            Me.chartReason.Titles(0).Text = VARS_CUSTOMNAME.CUSTOM_NAME_REGREASON
            Me.chartChannel.Titles(0).Text = VARS_CUSTOMNAME.CUSTOM_NAME_ADVERCHANNEL

            Me.tabPayGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & "별 판매"
            Me.chMemberGroupGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            Me.tabPayUser.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & "별 판매"
            Me.chUserNameUser.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            Me.rsPayUserTF.fnSetOnText = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
        End If
    End Sub

    ''' <summary>
    ''' Lets outside callers force a reload through the same load-flag and busy checks.
    ''' </summary>
    Public Sub fnCallRefresh()
        Call update_list()
    End Sub

    Public Sub fnCallMemberInfoPopup()
        If intMemberKey > 0 Then
            Call FUNC_MEMBER.fnMemberPopup(ParentForm, intMemberKey)
        End If
    End Sub

    Private Sub update_list()
        If FORM_LOAD_COMPLETE_TF Then
            ' While a load is running, a call requests cancellation and marks a reload, which
            ' starts when the running load completes. Calling RunWorkerAsync on a busy
            ' BackgroundWorker would throw InvalidOperationException.
            If BackgroundWorker1.IsBusy Then
                blnReloadPending = True
                BackgroundWorker1.CancelAsync()
                Exit Sub
            End If

            ' Counters and the rate label are reset before each run so figures from the previous
            ' run don't show.
            intWork = 0
            intWorkRate = 0
            txtRate.Text = "0"

            ' BringToFront keeps the progress panel above the tab contents while the run lasts.
            pnlProgress.Visible = True
            pnlProgress.BringToFront()
            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The lists and charts are filled on the UI thread: Mono does not survive controls filled from the worker's own.
        Invoke(New MethodInvoker(Sub()
        Try
            ' Matching is by tab Name. A selected tab that matches none of the cases loads
            ' nothing, and the worker still completes normally.
            Select Case TabControl1.SelectedTab.Name
                Case tabPayCalendar.Name
                    Call UpdateList_PayCalendar()
                Case tabPayDaily.Name
                    Call UpdateList_Daily()
                Case tabPayProduct.Name
                    Call UpdateList_ProductGraph()
                Case tabPayGroup.Name
                    Call UpdateList_GroupGraph()
                Case tabPayUser.Name
                    Call UpdateList_UserGraph()
                Case tabPayWeather.Name
                    Call UpdateList_PayWeather()
                Case tabPayGraph.Name
                    Call UpdateList_PayGraph()
            End Select

        Catch ex As Exception
            ' The error is reported and not raised again, so RunWorkerCompleted still hides the
            ' panel and any pending reload still runs.
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
                                 End Sub))
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' The reported percentage must lie within ProgressBar1's Minimum to Maximum range, or
        ' setting Value throws.
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        pnlProgress.Visible = False
        ' Example: the user switches tabs mid-load, so update_list sets the flag and cancels; when
        ' this handler runs, it clears the flag and starts a fresh load for the newly selected
        ' tab.
        If blnReloadPending Then
            blnReloadPending = False
            Call update_list()
        End If
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Keys from the previous tab are cleared so a popup can't open a member chosen on another
        ' tab.
        intMemberKey = 0
        intPaymentKey = 0
        intAccountKey = 0
        intLogisKey = 0
        Call update_list()
    End Sub
End Class
