' Runs a room-based usage counter screen: it builds one ucRoomItem tile per reserved room, tracks
' the selected tile, and drives each tile through start, stop, end, cancel, move and settlement.
' Room state lives in the tiles; handlers here check that state, open dialogs, write results back
' into the selected tile, then call sbValidate and update_status to refresh its display and the
' totals. A BackgroundWorker refreshes the recent-sales history list, and a timer re-applies the
' status filter to every tile. Loading must finish before the list reload and the filter handler
' do anything, which FORM_LOAD_COMPLETE_TF enforces.
Imports System.ComponentModel
Imports RiverControl
Imports System.Data.SqlClient
Imports RiverSchedule

Public Class ucInstallSalePay
    Private Const COLUMN_RCCODE As Integer = 0
    Private Const COLUMN_NAME As Integer = 1
    Private Const COLUMN_OPTION As Integer = 2
    Private Const COLUMN_COUNT As Integer = 3
    Private Const COLUMN_PRICE As Integer = 4
    Private Const COLUMN_SALE As Integer = 5
    Private Const COLUMN_UNCOLLECT As Integer = 6
    Private Const COLUMN_POINT As Integer = 7
    Private Const COLUMN_OPTION_COUNT As Integer = 8
    Private strIndexKey As String = ""
    ''' <summary>
    ''' The tile currently highlighted; every action button works on it and refuses to run while it
    ''' is Nothing.
    ''' </summary>
    Private selectRoom As ucRoomItem
    ''' <summary>
    ''' Stays False until the Load handler has built the combo and tiles, so early events such as
    ''' the combo's first SelectedIndexChanged do nothing.
    ''' </summary>
    Private FORM_LOAD_COMPLETE_TF As Boolean = False
    ''' <summary>
    ''' Set when a list reload is asked for during a running load; RunWorkerCompleted consumes it,
    ''' so any number of such requests collapse into one reload.
    ''' </summary>
    Private blnReloadPending As Boolean = False

    ''' <summary>
    ''' The order matters: the combo must hold its items before any filtering reads the selected
    ''' key, and tiles must exist before update_status counts them. The flag is raised before
    ''' update_list, because update_list exits while it is False.
    ''' </summary>
    Private Sub ucInstallSalePay_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call sbInitCustomName() '환경설정 정보
        Call sbInitCombo() '콤보
        Call sbInitPermit()
        Call update_room()
        Call update_status()
        FORM_LOAD_COMPLETE_TF = True
        Timer1.Start()
        Call update_list()
    End Sub

    Private Sub sbInitPermit()
        If Me.DesignMode Then Exit Sub


    End Sub

    ''' <summary>
    ''' The codes -1 to 4 are the keys that update_visible switches on: -1 shows all tiles, then in
    ''' use, stopped, ended and not used. Setting SelectedIndex raises SelectedIndexChanged here,
    ''' but that handler skips filtering until loading is complete.
    ''' </summary>
    Private Sub sbInitCombo()
        cboRoomDiv.Items.Add(New RcCode("이용 상태", "-1"))
        cboRoomDiv.Items.Add(New RcCode("이용", "1"))
        cboRoomDiv.Items.Add(New RcCode("정지", "2"))
        cboRoomDiv.Items.Add(New RcCode("종료", "3"))
        cboRoomDiv.Items.Add(New RcCode("미이용", "4"))

        cboRoomDiv.SelectedIndex = 0
    End Sub

    Private Sub sbInitCustomName()

    End Sub

    ''' <summary>
    ''' Rebuilds the tile panel from the rooms the stored procedure returns for the logged-in user.
    ''' Any tile state already present is thrown away.
    ''' </summary>
    Private Sub update_room()
        Try
            Me.Cursor = Cursors.WaitCursor

            dtReserveRoom = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_RESERVEROOM_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            ' The panel stays hidden while it is rebuilt and is shown again in Finally, even when
            ' the query fails. selectRoom is cleared because the tile it points to is about to be
            ' disposed.
            pnlSales.Visible = False
            selectRoom = Nothing
            ' Disposing a control removes it from its parent's Controls collection, so index 0
            ' always holds the next remaining tile and the loop ends once the panel is empty.
            Do While pnlSales.Controls.Count > 0
                pnlSales.Controls(0).Dispose()
            Loop
            pnlSales.Controls.Clear()


            Dim intNum As Integer = 0

            If dtReserveRoom.Rows.Count > 0 Then
                For Each dr As DataRow In dtReserveRoom.Rows
                    ' TabIndex follows the row order, so the first room returned is 0, the next is
                    ' 1, and so on.
                    Dim room As New ucRoomItem With {
                        .Name = "Room",
                        .Size = New Size(320, 240),
                        .intRoomKey = dr("ReserveRoomKey"),
                        .strRoomName = dr("ReserveRoomName"),
                        .TabIndex = intNum
                    }
                    room.sbValidate()
                    ' Each tile reports clicks through these three events; the handlers act on
                    ' selectRoom rather than on the tile that raised the event, except
                    ' RoomSelected.
                    AddHandler room.Selected, AddressOf RoomSelected
                    AddHandler room.ProductAdd, AddressOf ProductAdd
                    AddHandler room.MemberAdd, AddressOf MemberAdd

                    pnlSales.Controls.Add(room)
                    intNum += 1

                Next


            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlSales.Visible = True
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Starts an asynchronous reload of the history list. It resets the shared progress counters
    ''' intWork and intWorkRate first, because UpdateList_InstallSale adds to them row by row.
    ''' </summary>
    Private Sub update_list()
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub
        ' A call made while a load is running does not start a new load. It requests
        ' cancellation and schedules one reload for when the running load completes.
        If BackgroundWorker1.IsBusy = True Then
            blnReloadPending = True
            BackgroundWorker1.CancelAsync()
            Exit Sub
        End If

        intWork = 0
        intWorkRate = 0
        txtRate.Text = "0"
        pnlProgress.Visible = True
        pnlProgress.BringToFront()
        BackgroundWorker1.RunWorkerAsync()

    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The work is marshalled back onto the UI thread with Invoke, so the list is filled there;
        ' the worker thread only waits for that call to return.
        Me.Invoke(New MethodInvoker(AddressOf UpdateList_InstallSale))
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        '실행 쓰레드의 퍼센트 정보가 출력될 프로그래스바에 대입
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString

    End Sub

    ''' <summary>
    ''' Hides the progress panel, then starts the single reload queued by update_list if one is
    ''' pending.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        pnlProgress.Visible = False
        If blnReloadPending = True Then
            blnReloadPending = False
            Call update_list()
        End If
    End Sub

    ''' <summary>
    ''' Fills lvPaymentInstallSale from the recent-sales procedure, one item per row. Each item's
    ''' Tag holds the source DataRow wrapped in an RcCode.
    ''' </summary>
    Private Sub UpdateList_InstallSale()
        Try
            Me.Cursor = Cursors.WaitCursor
            '실행
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_INSTALLSALE_SELECT_RECENT",
                                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
                                            )

            lvPaymentInstallSale.BeginUpdate()
            lvPaymentInstallSale.Items.Clear()


            Dim strDurationType As String = ""

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intWork += 1
                    ' This is the share of rows processed so far; with 4 rows the values are 25,
                    ' 50, 75 and 100.
                    intWorkRate = (intWork) / dt.Rows.Count * 100
                    ' Progress is reported only when the whole-number percentage differs from the
                    ' bar, or on the last row, so large result sets do not raise one event per
                    ' row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then
                        BackgroundWorker1.ReportProgress(intWorkRate)
                    End If

                    ' The sub-items are added in a fixed column order. Each branch below adds the
                    ' same number of cells, using blanks, so the later columns stay aligned.
                    With lvPaymentInstallSale.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)

                        .Text = RcUserLib.fnFormatDateTime(dr("StartDate"), "MM-dd HH:mm")
                        .SubItems.Add(RcUserLib.fnFormatDateTime(dr("EndDate"), "MM-dd HH:mm"))
                        .SubItems.Add(dr("StopMinute").ToString & "분")
                        .SubItems.Add(dr("UseMinute").ToString & "분").ForeColor = Color.DodgerBlue

                        .SubItems.Add(dr("MemberNo").ToString)
                        ' A name with MemberKey -1 is drawn light grey. A blank name is shown as
                        ' the unknown placeholder, also in grey.
                        If dr("MemberName").ToString.Length > 0 Then
                            .SubItems.Add(dr("MemberName").ToString).ForeColor = IIf(dr("MemberKey") = -1, Color.LightGray, Color.Black)

                        ElseIf dr("MemberName").ToString.Length = 0 Then
                            .SubItems.Add("(모름)").ForeColor = Color.LightGray
                        End If
                        .SubItems.Add(dr("NickName").ToString)
                        ' Mobile1 is used when it is not empty, otherwise Mobile2.
                        ' VARS_MOBILE_MASK_LIST_TF is passed through to the formatter.
                        If dr("Mobile1").ToString.Length > 0 Then
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString, VARS_MOBILE_MASK_LIST_TF))
                        Else
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString, VARS_MOBILE_MASK_LIST_TF))
                        End If


                        ' The transaction title and the paid amount appear only for rows with a
                        ' positive TransactionKey; otherwise two empty cells hold their columns.
                        If CInt(dr("TransactionKey")) > 0 Then
                            .SubItems.Add(dr("TransactionTitle").ToString)
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("PayPrice").ToString)).ForeColor = Color.OrangeRed
                        Else
                            .SubItems.Add("")
                            .SubItems.Add("")
                        End If

                        ' Membership usage columns are filled only when AttendKey is positive.
                        ' LimitMinuteTF picks the unit that is appended to the use count and the
                        ' remaining time: minutes when True, hours when False.
                        If CInt(dr("AttendKey")) > 0 Then
                            .SubItems.Add(dr("ProductName").ToString)
                            If CBool(dr("LimitMinuteTF")) Then
                                strDurationType = "분"
                            Else
                                strDurationType = "시간"
                            End If
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("UseCount").ToString) & strDurationType).ForeColor = Color.OrangeRed
                            .SubItems.Add(RcUserLib.fnFormatComma(dr("RemainTime").ToString) & strDurationType)
                        Else
                            .SubItems.Add("")
                            .SubItems.Add("")
                            .SubItems.Add("")
                        End If




                        .SubItems.Add(dr("ReserveRoomName").ToString)
                        .SubItems.Add(dr("EtcMemo").ToString)

                    End With

                Next

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' EndUpdate runs in Finally so the list is redrawn even after a query or formatting
            ' error.
            lvPaymentInstallSale.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Applies the status filter chosen in cboRoomDiv to every tile and revalidates each one.
    ''' Timer1 calls it on every tick, so tile visibility follows state changes that are made
    ''' elsewhere.
    ''' </summary>
    Private Sub update_visible()
        Dim ucRoom As ucRoomItem
        Try
            For Each ctl As Control In pnlSales.Controls
                ucRoom = ctl
                ucRoom.sbValidate()

                Select Case cboRoomDiv.fnGetSelectedKey
                    Case -1
                        ucRoom.Visible = True
                    Case 1
                        ' "In use" means started, not stopped and not ended, which is the same
                        ' rule update_status counts under "in use".
                        If ucRoom.isStart = True And ucRoom.isStop = False And ucRoom.isEnd = False Then
                            ucRoom.Visible = True
                        Else
                            ucRoom.Visible = False
                        End If

                    Case 2
                        ucRoom.Visible = ucRoom.isStop
                    Case 3
                        ucRoom.Visible = ucRoom.isEnd
                    Case 4
                        ucRoom.Visible = Not ucRoom.isStart

                End Select
                ucRoom = Nothing
            Next
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Counts tiles by status for the four summary labels. The categories can overlap: a tile that
    ''' is both stopped and ended is counted in both the stop and the end totals.
    ''' </summary>
    Private Sub update_status()
        Dim ucRoom As ucRoomItem

        Try
            Dim intStartCount As Integer = 0
            Dim intStopCount As Integer = 0
            Dim intEndCount As Integer = 0
            Dim intInitCount As Integer = 0

            For Each ctl As Control In pnlSales.Controls
                ucRoom = ctl

                If ucRoom.isStart = True And ucRoom.isStop = False And ucRoom.isEnd = False Then
                    intStartCount += 1
                End If
                If ucRoom.isStop = True Then
                    intStopCount += 1
                End If
                If ucRoom.isEnd = True Then
                    intEndCount += 1
                End If
                If ucRoom.isStart = False Then
                    intInitCount += 1
                End If

                ucRoom = Nothing
            Next

            txtStartCount.Text = "이용 " & intStartCount
            txtStopCount.Text = "정지 " & intStopCount
            txtEndCount.Text = "종료 " & intEndCount
            txtInitCount.Text = "미이용 " & intInitCount

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps exactly one tile highlighted by clearing the previous one before marking the sender.
    ''' </summary>
    Private Sub RoomSelected(sender As ucRoomItem)
        If selectRoom IsNot Nothing Then
            selectRoom.fnSetSelectTF(False)
        End If
        sender.fnSetSelectTF(True)

        selectRoom = sender
    End Sub

    ''' <summary>
    ''' A tile's own product button reuses the toolbar button, so it acts on selectRoom, not
    ''' necessarily on the sender.
    ''' </summary>
    Private Sub ProductAdd(sender As ucRoomItem)
        btnProductAdd.PerformClick()
    End Sub

    ''' <summary>
    ''' Opens member search when the selected tile has no member (key -1), otherwise opens that
    ''' member's details.
    ''' </summary>
    Private Sub MemberAdd(sender As ucRoomItem)
        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.intMemberKey = -1 Then
            btnMemberSelect.PerformClick()
        Else
            btnMemberPopup.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' update_list only starts an asynchronous reload, so update_visible runs straight away and
    ''' does not wait for the list.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Call update_list()
        Call update_visible()
    End Sub

    Private Sub btnMemberPopup_Click(sender As Object, e As EventArgs) Handles btnMemberPopup.Click
        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.intMemberKey = -1 Then
            Call FUNC_MSGBOX.ShowMsg("회원이 지정되지 않은 방입니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        fnMemberPopup(Me.ParentForm, selectRoom.intMemberKey)
    End Sub

    ''' <summary>
    ''' Rejects a tile that is started and not stopped. A tile that is not stopped is started, and
    ''' may then prompt for a member when CONFIG_INSTALLSALE_AUTOMEMBER_TF is on; a stopped tile is
    ''' passed to sbStart without that prompt.
    ''' </summary>
    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStart = True And selectRoom.isStop = False Then
            Call FUNC_MSGBOX.ShowMsg("이미 이용중인 상태입니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStop = False Then
            selectRoom.sbStart()

            If My.Settings.CONFIG_INSTALLSALE_AUTOMEMBER_TF = True Then
                btnMemberSelect.PerformClick()
            End If

        Else
            selectRoom.sbStart()
        End If

        selectRoom.sbValidate()
        Call update_status()
    End Sub

    ''' <summary>
    ''' Stop is only allowed on a started tile that is not already stopped.
    ''' </summary>
    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStart = False Then
            Call FUNC_MSGBOX.ShowMsg("이용중인 방이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStop = True Then
            Call FUNC_MSGBOX.ShowMsg("이미 일시 정지 상태입니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        selectRoom.sbStop()
        selectRoom.sbValidate()
        Call update_status()
    End Sub

    ''' <summary>
    ''' End is only allowed on a started tile that is not already ended.
    ''' </summary>
    Private Sub btnEnd_Click(sender As Object, e As EventArgs) Handles btnEnd.Click

        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStart = False Then
            Call FUNC_MSGBOX.ShowMsg("이용중인 방이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isEnd = True Then
            Call FUNC_MSGBOX.ShowMsg("이미 종료된 방입니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        selectRoom.sbEnd()
        selectRoom.sbValidate()
        Call update_status()
    End Sub

    ''' <summary>
    ''' After confirmation, ends the tile if needed and resets it with sbInit. Unlike btnPay, this
    ''' path never calls sbDbInsert.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStart = False Then
            Call FUNC_MSGBOX.ShowMsg("이용중인 방이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If FUNC_MSGBOX.ShowMsg("정말로 취소하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.No Then Exit Sub

        If selectRoom.isEnd = False Then
            selectRoom.sbEnd()

        End If

        selectRoom.sbInit()


        selectRoom.sbValidate()
        Call update_status()
    End Sub

    ''' <summary>
    ''' Settlement runs in three stages: an optional membership deduction, an optional payment, then
    ''' recording and resetting the tile. At each stage, declining a dialog can either stop the
    ''' process or, after a yes/no question, let it continue.
    ''' </summary>
    Private Sub btnPay_Click(sender As Object, e As EventArgs) Handles btnPay.Click
        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStart = False Then
            Call FUNC_MSGBOX.ShowMsg("이용중인 방이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim blnAttendOK As Boolean = False
            Dim blnTransactionOK As Boolean = False
            Dim blnReceiptOK As Boolean = False

            ' The deduction step only applies when the tile has both a member and a membership
            ' payment key; otherwise it counts as done.
            If selectRoom.intMemberKey > 0 And selectRoom.intPaymentKey > 0 Then

                Dim frm As New frmMemberCouponUseAdd(selectRoom.intMemberKey, selectRoom.intPaymentKey, 0)
                Dim intApplyMinute As Integer = selectRoom.fnGetUseMinute

                ' For memberships counted in hours, the minutes are converted by Integer
                ' assignment, which rounds to the nearest whole number with halves going to even.
                ' For example, 90 minutes gives 1.5, which becomes 2; 150 gives 2.5, which becomes
                ' 2; 20 gives 0.33, which becomes 0 and is then raised to 1.
                If selectRoom.blnLimitMinuteTF = False Then
                    intApplyMinute = intApplyMinute / 60
                    If intApplyMinute = 0 Then
                        intApplyMinute = 1
                    End If
                End If

                frm.intUseTime = intApplyMinute

                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    blnAttendOK = True
                    selectRoom.intAttendResultKey = frm.fnGetAttendKey
                Else
                    If FUNC_MSGBOX.ShowMsg("회원권 차감 처리를 하지 않았습니다. 정산을 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        blnAttendOK = True
                    End If
                End If
            Else
                blnAttendOK = True
            End If

            If blnAttendOK = True Then

                ' With no products on the tile, the user is asked whether to enter a sale anyway;
                ' answering no skips the payment form.
                If selectRoom.fnGetProduct.Count = 0 Then
                    If FUNC_MSGBOX.ShowMsg("정산할 금액이 없습니다. 판매할 정보를 입력하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                        blnReceiptOK = True
                    End If
                Else
                    blnReceiptOK = True
                End If

                If blnReceiptOK = True Then
                    Dim frm As New frmMemberPaymentAddNew(selectRoom.intMemberKey, selectRoom.fnGetProduct, selectRoom.strEtcMemo)

                    If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                        blnTransactionOK = True
                        selectRoom.intTranResultKey = frm.fnGetTransactionKey

                    Else
                        If FUNC_MSGBOX.ShowMsg("결제 처리를 하지 않았습니다. 정산완료로 처리하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                            blnTransactionOK = True
                        End If
                    End If

                Else
                    ' This branch is only reached while blnAttendOK is already True, so skipping
                    ' the sale entry marks the settlement complete.
                    If blnAttendOK = True Then
                        blnTransactionOK = True
                    Else
                        If FUNC_MSGBOX.ShowMsg("결제 처리를 하지 않았습니다. 정산완료로 처리하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                            blnTransactionOK = True
                        End If
                    End If

                End If


            End If


            ' sbDbInsert runs before sbInit, so it sees the tile's state, including
            ' intAttendResultKey and intTranResultKey set above.
            If blnTransactionOK = True Then

                If selectRoom.isEnd = False Then
                    selectRoom.sbEnd()

                End If
                selectRoom.sbDbInsert()
                selectRoom.sbInit()
                Call update_status()
                selectRoom.sbValidate()
            End If

            ' The history list is reloaded whether or not the settlement finished.
            Call update_list()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try


    End Sub

    ''' <summary>
    ''' Merges the products chosen in the dialog into the tile's product list. A chosen product with
    ''' the same text and the same codes 1 and 2 as an existing entry adds its code 3 value to that
    ''' entry; any other product is added as a new entry.
    ''' </summary>
    Private Sub btnProductAdd_Click(sender As Object, e As EventArgs) Handles btnProductAdd.Click
        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStart = False Then
            Call FUNC_MSGBOX.ShowMsg("이용중인 방이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmMemberPaymentAddNew(-99)

            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim blnExistTF As Boolean = False

                For Each rcSell As RcCode In frm.fnGetSelectProduct
                    blnExistTF = False
                    For Each rcSelected As RcCode In selectRoom.fnGetProduct
                        If rcSelected.fnText = rcSell.fnText AndAlso rcSelected.fnCode(1) = rcSell.fnCode(1) AndAlso rcSelected.fnCode(2) = rcSell.fnCode(2) Then
                            blnExistTF = True

                            rcSelected.fnCode(3) += rcSell.fnCode(3)

                            ' A merged total of exactly 1001 is set back to 1000; for example,
                            ' 1000 plus 1 gives 1000.
                            If rcSelected.fnCode(3) = 1001 Then
                                rcSelected.fnCode(3) = 1000
                            End If

                        End If
                    Next

                    If Not blnExistTF Then
                        ' Codes 0 to 4 are copied from the chosen product, and the three remaining
                        ' code slots start at 0.
                        Dim rc As New RcCode(rcSell.fnText, rcSell.fnCode(0), rcSell.fnCode(1), rcSell.fnCode(2), rcSell.fnCode(3), rcSell.fnCode(4), 0, 0, 0)
                        selectRoom.sbAdd(rc)

                    End If

                Next

                selectRoom.sbValidate()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnProductMinus_Click(sender As Object, e As EventArgs) Handles btnProductMinus.Click
        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStart = False Then
            Call FUNC_MSGBOX.ShowMsg("이용중인 방이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' The tile's own product list and memo are passed to the form. No values are read back
        ' afterwards; on OK only sbValidate is called.
        Dim frm As New frmMemberPaymentAddNew(-99, selectRoom.fnGetProduct, selectRoom.strEtcMemo)

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

            selectRoom.sbValidate()

        End If
    End Sub

    Private Sub btnMemberSelect_Click(sender As Object, e As EventArgs) Handles btnMemberSelect.Click

        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmMemberSearch("")
            ' Choosing a member also starts a tile that has not started yet, so a room can be
            ' opened by picking its member.
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

                If selectRoom.isStart = False Then
                    selectRoom.sbStart()
                End If

                selectRoom.intMemberKey = frm.fnGetMemberKey
                selectRoom.strMemberName = frm.fnGetMemberName

                If My.Settings.CONFIG_INSTALLSALE_AUTOMEMBERSHIP_TF = True Then
                    Call sbMembershipSelect(frm.fnGetMemberKey)
                End If

                selectRoom.sbValidate()

            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Attaches a membership of product type 3 to the selected tile. With one row it is used
    ''' directly, with several the user picks one, and with none the user is offered registration.
    ''' </summary>
    Private Sub sbMembershipSelect(intMemberKey As Integer)
        Try
            Dim frm As frmInstallSaleProductSelect


            Dim dt As DataTable = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN,
                                                "CS_MEMBER_PAYMENT_SELECT_SERVICE",
                                                New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlParameter("@MemberKey", intMemberKey),
                                                New SqlParameter("@ProductType", 3)
                                                )

            If dt.Rows.Count = 1 Then
                For Each dr As DataRow In dt.Rows
                    ' The single row is used only when time remains and LimitDate is not earlier
                    ' than today's midnight (yyyy-MM-dd 00:00:00); otherwise the tile keeps its
                    ' current membership fields.
                    If dr("RemainTime") > 0 And dr("LimitDate") >= Now.ToString("yyyy-MM-dd 00:00:00") Then
                        selectRoom.intPaymentKey = dr("PaymentKey")
                        selectRoom.strProductName = dr("ProductName")
                        selectRoom.intRemainTime = dr("RemainTime")
                        selectRoom.blnLimitMinuteTF = dr("LimitMinuteTF")
                        selectRoom.dtpLimitDate = dr("LimitDate")
                        Exit For
                    End If
                Next


            ElseIf dt.Rows.Count > 1 Then
                frm = New frmInstallSaleProductSelect(intMemberKey)

                If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                    selectRoom.intPaymentKey = frm.intPaymentKey
                    selectRoom.strProductName = frm.strProductName
                    selectRoom.intRemainTime = frm.intRemainTime
                    selectRoom.blnLimitMinuteTF = frm.blnLimitMinuteTF
                    selectRoom.dtpLimitDate = frm.dtpLimitDate
                End If
            ElseIf dt.Rows.Count = 0 Then
                If FUNC_MSGBOX.ShowMsg("현재등록된 유효한 회원권이 없는 회원입니다. 회원권을 등록하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then
                    ' After a successful registration the method calls itself, so the new
                    ' membership goes through the same row-count rules.
                    If fnMemberPaymentServiceAdd(Me.ParentForm, intMemberKey) = True Then
                        Call sbMembershipSelect(intMemberKey)
                    End If
                End If
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' fnMemberAddModal returns the new member key in code 0; a key that is not positive means no
    ''' member was created and nothing changes. This path always calls sbStart, whereas member
    ''' selection starts only a tile that has not started.
    ''' </summary>
    Private Sub btnMemberNew_Click(sender As Object, e As EventArgs) Handles btnMemberNew.Click

        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim rc As RcCode = fnMemberAddModal(My.Settings.CONFIG_MEMBER_ADD_MODE)

        If rc.fnCode(0) > 0 Then
            If My.Settings.CONFIG_INSTALLSALE_AUTOMEMBERSHIP_TF Then
                fnMemberPaymentServiceAdd(Me.ParentForm, rc.fnCode(0))
            End If

            selectRoom.sbStart()
            selectRoom.intMemberKey = rc.fnCode(0)
            selectRoom.strMemberName = rc.fnText
            If My.Settings.CONFIG_INSTALLSALE_AUTOMEMBERSHIP_TF Then
                Call sbMembershipSelect(rc.fnCode(0))
            End If

            selectRoom.sbValidate()
        End If
    End Sub

    Private Sub btnMemoInput_Click(sender As Object, e As EventArgs) Handles btnMemoInput.Click

        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStart = False Then
            Call FUNC_MSGBOX.ShowMsg("이용중인 방이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            Dim frm As New frmInstallSaleMemoInput
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
                selectRoom.strEtcMemo = frm.fnGetMemo
                selectRoom.sbValidate()
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try


    End Sub

    ''' <summary>
    ''' Moves a started tile's whole session to the room picked in the dialog. The target must be a
    ''' different room that is not started.
    ''' </summary>
    Private Sub btnMove_Click(sender As Object, e As EventArgs) Handles btnMove.Click
        If selectRoom Is Nothing Then
            Call FUNC_MSGBOX.ShowMsg("대상 방을 먼저 선택해 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If selectRoom.isStart = False Then
            Call FUNC_MSGBOX.ShowMsg("이용중인 방이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmInstallSaleRoomMove

            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

                Try
                    Dim selectRoomMove As ucRoomItem
                    For Each ctl As Control In pnlSales.Controls
                        selectRoomMove = ctl
                        If selectRoomMove.intRoomKey = frm.fnGetRoomKey Then

                            If selectRoomMove.intRoomKey = selectRoom.intRoomKey Then
                                Call FUNC_MSGBOX.ShowMsg("현재 방과 이동할 방이 같을 수 없습니다.", MsgBoxStyle.Exclamation)
                                Exit Sub
                            End If

                            If selectRoomMove.isStart = True Then
                                Call FUNC_MSGBOX.ShowMsg("이미 이용중인 방입니다.", MsgBoxStyle.Exclamation)
                                Exit Sub
                            End If

                            ' Every session field is copied onto the target, the memo records the
                            ' source room name, and the source's products are added to the target.
                            selectRoomMove.intMemberKey = selectRoom.intMemberKey
                            selectRoomMove.strMemberName = selectRoom.strMemberName
                            selectRoomMove.intPaymentKey = selectRoom.intPaymentKey
                            selectRoomMove.strProductName = selectRoom.strProductName
                            selectRoomMove.intRemainTime = selectRoom.intRemainTime
                            selectRoomMove.blnLimitMinuteTF = selectRoom.blnLimitMinuteTF
                            selectRoomMove.dtpLimitDate = selectRoom.dtpLimitDate
                            selectRoomMove.isStart = selectRoom.isStart
                            selectRoomMove.dtpStartDate = selectRoom.dtpStartDate
                            selectRoomMove.isEnd = selectRoom.isEnd
                            selectRoomMove.dtpEndDate = selectRoom.dtpEndDate
                            selectRoomMove.isStop = selectRoom.isStop
                            selectRoomMove.dtpStopDate = selectRoom.dtpStopDate
                            selectRoomMove.intStopMinute = selectRoom.intStopMinute
                            selectRoomMove.strEtcMemo = (selectRoom.strEtcMemo & " [" & selectRoom.strRoomName & "]에서 이동").Trim
                            selectRoomMove.intTranResultKey = selectRoom.intTranResultKey
                            selectRoomMove.intAttendResultKey = selectRoom.intAttendResultKey

                            For Each rc As RcCode In selectRoom.fnGetProduct
                                selectRoomMove.sbAdd(rc)
                            Next

                            ' After copying, the source is ended and reset, and selection passes
                            ' to the target, because selectRoom is set to the target control.
                            selectRoomMove.fnSetSelectTF(True)
                            selectRoomMove.sbValidate()
                            selectRoom.fnSetSelectTF(False)
                            selectRoom.sbEnd()
                            selectRoom.sbInit()
                            selectRoom.sbValidate()
                            selectRoom = ctl
                            Call update_status()
                        End If
                        selectRoomMove = Nothing
                    Next
                Catch ex As Exception
                    Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try


            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilding the rooms disposes every tile and loses any session state, which is why the user
    ''' is warned first. The timer is paused so update_visible does not run over the panel while the
    ''' dialog is open and the tiles are rebuilt.
    ''' </summary>
    Private Sub btnReserveRoom_Click(sender As Object, e As EventArgs) Handles btnReserveRoom.Click

        If FUNC_MSGBOX.ShowMsg("호실을 변경하면 현재 등록된 판매 정보가 모두 초기화됩니다. 그래도 계속하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = DialogResult.No Then Exit Sub


        Try


            Timer1.Stop()

            Dim frm As New frmConfigReserve("C")
            frm.ShowDialog()

            Call update_room()
            Call update_status()

            Timer1.Start()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Call update_visible()
    End Sub

    ''' <summary>
    ''' Guarded by the load flag because sbInitCombo sets SelectedIndex before the tiles exist.
    ''' </summary>
    Private Sub cboRoomDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRoomDiv.SelectedIndexChanged
        If FORM_LOAD_COMPLETE_TF = True Then

            Call update_visible()
        End If
    End Sub

End Class
