' Imports bank transaction history from a spreadsheet into the banking records: the user picks a
' target bank and one of several per-bank spreadsheet layouts, loads a file into a grid, validates
' it, then saves it on a background thread. Picking a layout fills intStartIndex and
' intColumnIndex, and btnLoad_Click, btnValidate_Click and sbSave all read those two fields, so
' the layout must be chosen before loading. The buttons are enabled in a fixed order (load, then
' validate, then OK), and any grid edit sends the user back to validation. sbSave sends each row
' to a stored procedure and tallies successes and duplicates for the work log and the final
' message.
Imports System.Data.SqlClient
Public Class frmBankingAddByExcel
    ''' <summary>
    ''' Holds the loaded spreadsheet; it is replaced on each load, and Tables(0) is what the grid,
    ''' validation and save all work on.
    ''' </summary>
    Dim ds As DataSet = New DataSet
    Dim intBankKey As Integer = 0
    ''' <summary>
    ''' One-based position of the header row in the chosen layout; the header row and every row
    ''' above it are dropped after loading.
    ''' </summary>
    Dim intStartIndex As Integer = 0
    ''' <summary>
    ''' Maps the nine fields to sheet columns in this order: date, time, detail, user name, price
    ''' in, price out, balance, shop, memo. A value of -1 marks a field the layout lacks.
    ''' </summary>
    Dim intColumnIndex(8) As Integer

    Private Sub frmMemberAddByExcel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call FUNC_COMBO.fnSetAutoComboBank(cboBankingBank, "은행 선택")

        ' The numeric code of each layout item is the key that cboBankExcel_SelectedIndexChanged
        ' switches on, so new layouts need a matching Case there.
        cboBankExcel.Items.Add(New RiverControl.RcCode("엑셀 양식 선택", 0))
        cboBankExcel.Items.Add(New RiverControl.RcCode("국민은행(개인)", 1))
        cboBankExcel.Items.Add(New RiverControl.RcCode("우리은행(개인)", 2))
        cboBankExcel.Items.Add(New RiverControl.RcCode("신한은행(개인)", 3))
        cboBankExcel.Items.Add(New RiverControl.RcCode("농협은행(개인)", 4))
        cboBankExcel.Items.Add(New RiverControl.RcCode("기업은행(개인)", 5))
        cboBankExcel.Items.Add(New RiverControl.RcCode("국민은행(법인)", 11))
        cboBankExcel.Items.Add(New RiverControl.RcCode("신한은행(법인)", 13))

        ' Selecting index 0 runs cboBankExcel_SelectedIndexChanged, which resets the layout fields
        ' to zero.
        cboBankExcel.SelectedIndex = 0
    End Sub

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        If cboBankingBank.fnGetSelectedKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("입력할 은행을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If cboBankExcel.fnGetSelectedKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("엑셀 양식의 은행을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Try
            OpenFileDialog1.Filter = "Excel file (*.xls;*.xlsx)|*.xls;*.xlsx|All files (*.*)|*.*"
            ds = New DataSet
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                txtFileName.Text = OpenFileDialog1.FileName
                ds = RiverControl.RcExcel.fnGetExcelDataSet(OpenFileDialog1.FileName, False)
                ' A sheet with fewer rows than the header position cannot hold the header, so
                ' loading stops before the header lookup below.
                If ds.Tables(0).Rows.Count < intStartIndex Then
                    Call FUNC_MSGBOX.ShowMsg("입력 가능한 데이터가 없거나, 지정된 은행의 엑셀 양식이 아닙니다.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
                For i As Integer = 0 To ds.Tables(0).Columns.Count - 1
                    ' Header cells become the column names so the grid shows the bank's headings;
                    ' blank header cells leave the default names in place.
                    If ds.Tables(0).Rows(intStartIndex - 1)(i).ToString.Trim.Length > 0 Then
                        ds.Tables(0).Columns(i).ColumnName = ds.Tables(0).Rows(intStartIndex - 1)(i).ToString()
                    End If
                Next
                ' Removes the header row and everything above it, always from index 0, so the
                ' first remaining row is the first transaction.
                For i As Integer = 0 To intStartIndex - 1
                    ds.Tables(0).Rows.RemoveAt(0)
                Next
                DataGrid1.DataSource = ds.Tables(0)

                ' Locking both combo boxes keeps the column map consistent with the data already
                ' loaded.
                cboBankingBank.Enabled = False
                cboBankExcel.Enabled = False
                btnValidate.Enabled = True
                btnOk.Enabled = False
            End If
        Catch ex As AccessViolationException
            Call FUNC_MSGBOX.ShowMsg(ex.Message & vbCrLf & "선택한 파일은 엑세스할 수 없습니다. 아래 [엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)
        Catch ex As System.UnauthorizedAccessException
            Call FUNC_MSGBOX.ShowMsg(ex.Message & vbCrLf & "선택한 파일은 엑세스할 수 없습니다. 아래 [엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)
        Catch ex As Exception
            ' Errors are sorted by message text in either Korean or English: a missing first sheet
            ' and a file held by another process each get their own hint, and anything else goes
            ' to the error report.
            If ex.Message = "0 테이블을 찾을 수 없습니다." Or ex.Message = "Cannot find table 0." Then
                Call FUNC_MSGBOX.ShowMsg(ex.Message & vbCrLf & "선택한 파일은 엑세스할 수 없습니다. 아래 [엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)
            ElseIf InStr(ex.Message, "process") Or InStr(ex.Message, "프로세스") Then
                Call FUNC_MSGBOX.ShowMsg(ex.Message & vbCrLf & "선택한 파일은 엑세스할 수 없습니다. 엑셀 파일이 열려있는 경우 엑셀 프로그램을 종료 후에 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Else
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End If
        End Try
    End Sub

    Private Sub btnValidate_Click(sender As Object, e As EventArgs) Handles btnValidate.Click
        ' Deleted rows count here too, so running validation twice does not empty the table.
        If ds.Tables(0).Rows.Count < 1 Then
            Call FUNC_MSGBOX.ShowMsg("등록 가능한 엑셀 파일이 아닙니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Walks backward so marking rows deleted does not shift the indexes still to be visited.
        For i1 As Integer = ds.Tables(0).Rows.Count - 1 To 0 Step -1
            With ds.Tables(0).Rows(i1)
                ' A row is dropped when its date cell is blank or holds the total label, which
                ' removes summary and filler lines from the bank export.
                If .Item(intColumnIndex(0)).ToString.Trim.Length = 0 Or .Item(intColumnIndex(0)).ToString.Trim = "합계" Then
                    .Delete()
                End If
            End With
        Next
        Call FUNC_MSGBOX.ShowMsg("유효성 검증이 완료되었습니다.", MsgBoxStyle.Information)
        btnOk.Enabled = True
    End Sub
    ''' <summary>
    ''' Disables the input controls before asking; on a False result the caller re-enables them, and
    ''' on True they stay disabled until RunWorkerCompleted.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' Caps one import at 3000 rows; larger sheets must be split.
        If ds.Tables(0).Rows.Count > 3000 Then
            Call FUNC_MSGBOX.ShowMsg("한번에 최대 3000건의 거래 내역을 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        If (FUNC_MSGBOX.ShowMsg(ds.Tables(0).Rows.Count & "건의 거래 내역을 등록합니다. 계속하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No) Then
            Return False
        End If
        Return True
    End Function
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Me.fnFormValidCheck = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If
        ' A second click while a save is running only requests cancellation and does not start a
        ' new run.
        If BackgroundWorker1.IsBusy Then
            BackgroundWorker1.CancelAsync()
        Else
            txtRate.Text = "0"

            pnlProgress.Visible = True
            pnlProgress.BringToFront()

            BackgroundWorker1.RunWorkerAsync()
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Runs off the UI thread, so sbSave reaches controls through Me.Invoke.
        Call sbSave()
    End Sub

    ''' <summary>
    ''' Raised on the UI thread, so the bar and the text box can be set directly.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        pnlMain.Enabled = True
        btnOk.Enabled = True
        btnCancel.Enabled = True
    End Sub

    Private Sub sbSave()
        Try
            Me.Invoke(New MethodInvoker(Sub() Me.Cursor = Cursors.WaitCursor))
            ' Reads the target bank key on the UI thread once, before the loop, so every row is
            ' saved under the same bank.
            Dim intSaveBankKey As Integer = CInt(Me.Invoke(New Func(Of Integer)(Function() cboBankingBank.fnGetSelectedKey)))
            Dim iCnt As Integer = 0
            Dim ddPer As Single = 0.0
            Dim iResultCntSuccess As Integer = 0
            Dim iResultCnt As Integer = 0
            Dim iResultCntDup As Integer = 0
            Dim strBankingDateTime As String = ""
            Dim strBankingDate As String = ""
            Dim strBankingTime As String = ""
            Dim strBankingDetail As String = ""
            Dim strBankingUserName As String = ""
            Dim strPriceIn As String = ""
            Dim strPriceOut As String = ""
            Dim strPriceBalance As String = ""
            Dim strBankingShop As String = ""
            Dim strBankingMemo As String = ""
            For Each row As DataRow In ds.Tables(0).Rows
                iCnt = iCnt + 1
                ' Percentage of rows processed; for example, row 3 of 200 gives 1.5, which CInt
                ' rounds to 2.
                ddPer = iCnt / ds.Tables(0).Rows.Count * 100.0
                ' Reports only when the whole-number percent changes or on the last row, which
                ' limits the number of progress messages.
                If iCnt = ds.Tables(0).Rows.Count Or Not Math.Floor(ddPer) = ProgressBar1.Value Then
                    BackgroundWorker1.ReportProgress(CInt(ddPer))
                End If

                ' Field values are cleared per row so a row whose parsing fails does not reuse the
                ' previous row's detail or amounts.
                strBankingDate = ""
                strBankingTime = ""
                strBankingDetail = ""
                strBankingUserName = ""
                strPriceIn = ""
                strPriceOut = ""
                strPriceBalance = ""
                strBankingShop = ""
                strBankingMemo = ""
                Try
                    ' Dots and slashes become dashes and parentheses are stripped so the value can
                    ' be parsed as a date.
                    strBankingDate = row.Item(intColumnIndex(0)).ToString.Trim.Replace(vbLf, " ").Replace(".", "-").Replace("/", "-").Replace("(", "").Replace(")", "")
                    strBankingTime = row.Item(intColumnIndex(1)).ToString.Trim.Replace(vbLf, " ").Replace(".", "-").Replace("/", "-")
                    ' When date and time share one column, the cell already holds both and is
                    ' passed on as it is; otherwise both parts are parsed and joined as
                    ' "yyyy-MM-dd HH:mm:ss".
                    If intColumnIndex(0) = intColumnIndex(1) Then
                        strBankingDateTime = strBankingDate
                    Else
                        strBankingDateTime = CDate(strBankingDate).ToString("yyyy-MM-dd") & " " & CDate(strBankingTime).ToString("HH:mm:ss")
                    End If
                    strBankingDetail = row.Item(intColumnIndex(2)).ToString.Trim
                    strBankingUserName = row.Item(intColumnIndex(3)).ToString.Trim
                    ' Thousands separators and the won sign are removed so only digits reach the
                    ' amount parameters.
                    strPriceIn = row.Item(intColumnIndex(4)).ToString.Trim.Replace(",", "").Replace("원", "")
                    strPriceOut = row.Item(intColumnIndex(5)).ToString.Trim.Replace(",", "").Replace("원", "")
                    If intColumnIndex(6) > -1 Then
                        strPriceBalance = row.Item(intColumnIndex(6)).ToString.Trim.Replace(",", "").Replace("원", "")
                    End If
                    If intColumnIndex(7) > -1 Then
                        strBankingShop = row.Item(intColumnIndex(7)).ToString.Trim.Replace(vbLf, "")
                    End If
                    If intColumnIndex(8) > -1 Then
                        strBankingMemo = row.Item(intColumnIndex(8)).ToString.Trim.Replace(vbLf, "")
                    End If
                    ' Empty amounts are sent as "0", because the in and out columns are usually
                    ' blank on one side of each transaction.
                    If strPriceIn.Length = 0 Then strPriceIn = "0"
                    If strPriceOut.Length = 0 Then strPriceOut = "0"
                    If strPriceBalance.Length = 0 Then strPriceBalance = "0"
                Catch ex As Exception
                    Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try

                'DB에 입력
                Try
                    ' Rows without a date or a detail are skipped without being counted.
                    If strBankingDateTime.Length > 0 And strBankingDetail.Length > 0 Then
                        iResultCnt = CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_BANKING_INSERT",
                                                             New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                             New SqlParameter("@BankingKey", 0),
                                                             New SqlParameter("@AccountDivKey", -1),
                                                             New SqlParameter("@BankKey", intSaveBankKey),
                                                             New SqlParameter("@BankingDate", strBankingDateTime),
                                                             New SqlParameter("@BankingDetail", strBankingDetail),
                                                             New SqlParameter("@BankingUserName", strBankingUserName),
                                                             New SqlParameter("@PriceIn", strPriceIn),
                                                             New SqlParameter("@PriceOut", strPriceOut),
                                                             New SqlParameter("@PriceBalance", strPriceBalance),
                                                             New SqlParameter("@BankingShop", strBankingShop),
                                                             New SqlParameter("@BankingMemo", strBankingMemo),
                                                             New SqlParameter("@EtcMemo", ""),
                                                             New SqlParameter("@ByExcelTF", True)
                                                             ))
                        ' The procedure's scalar decides the tally: a positive value counts as
                        ' saved, -2 counts as a duplicate, and any other value counts as neither.
                        If iResultCnt > 0 Then
                            iResultCntSuccess = iResultCntSuccess + 1
                        ElseIf iResultCnt = -2 Then
                            iResultCntDup = iResultCntDup + 1
                        End If
                    End If
                Catch ex As Exception
                    Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try
            Next

            Me.Invoke(New MethodInvoker(Sub() pnlProgress.Visible = False))
            ' The success count is always logged, even when it is zero; duplicates get a second
            ' entry only when there are any.
            Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "통장 거래 일괄 등록(" & iResultCntSuccess & "건)", 0, 0, 0, 0, False)
            If iResultCntDup > 0 Then
                Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "통장 거래 중복 제외(" & iResultCntDup & "건)", 0, 0, 0, 0, False)
            End If

            ' Only one message is shown: the success count when anything was saved, otherwise the
            ' duplicate count; when neither happened, no message appears.
            If iResultCntSuccess > 0 Then
                Me.Invoke(New MethodInvoker(Sub() FUNC_MSGBOX.ShowMsg(iResultCntSuccess.ToString & "건의 거래 등록이 완료되었습니다.", MsgBoxStyle.Information)))
            ElseIf iResultCntDup > 0 Then
                Me.Invoke(New MethodInvoker(Sub() FUNC_MSGBOX.ShowMsg(iResultCntDup & "건의 거래가 중복으로 등록되지 않았습니다.", MsgBoxStyle.Exclamation)))
            End If
            ' Sets DialogResult to OK after every pass that reaches this point, whatever the
            ' counts are.
            Me.Invoke(New MethodInvoker(Sub() Me.DialogResult = Windows.Forms.DialogResult.OK))
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' The cursor is restored even when the save ends with an error.
            Me.Invoke(New MethodInvoker(Sub() Me.Cursor = Cursors.Default))
        End Try
    End Sub

    Private Sub btnExcelError_Click(sender As Object, e As EventArgs) Handles btnExcelError.Click
        RiverControl.RcUserLib.fnShowWebPage("http://help.example/excel-import")
    End Sub

    Private Sub DataGrid1_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles DataGrid1.CellBeginEdit
        ' Editing a cell disables OK so that btnValidate_Click has to run again before saving.
        btnOk.Enabled = False
    End Sub

    Private Sub cboBankExcel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBankExcel.SelectedIndexChanged
        ' Each case sets the header row and the column map for one bank export; for example, key 1
        ' reads the header from row 5, takes date and time together from column 0, the detail from
        ' column 1, the name from column 2, money in from 5, money out from 4, the balance from 6,
        ' the shop from 7 and the memo from 3.
        intBankKey = cboBankExcel.fnGetSelectedKey
        Select Case intBankKey
            Case 0
                intStartIndex = 0
                ' Resets the map to nine zeros when no layout is selected.
                ReDim intColumnIndex(8)
            Case 1
                intStartIndex = 5
                intColumnIndex = {0, 0, 1, 2, 5, 4, 6, 7, 3}
            Case 2
                intStartIndex = 4
                intColumnIndex = {1, 1, 2, 3, 5, 4, 6, 7, 8}
            Case 3
                intStartIndex = 7
                intColumnIndex = {0, 1, 2, 5, 4, 3, 6, 7, -1}
            Case 4
                intStartIndex = 8
                intColumnIndex = {2, 2, 6, 7, 4, 3, 5, 8, 9}
            Case 5
                intStartIndex = 6
                intColumnIndex = {1, 1, 8, 5, 3, 2, 4, -1, -1}
            Case 11
                intStartIndex = 7
                intColumnIndex = {1, 1, 2, 3, 5, 4, 6, 8, 7}
            Case 13
                intStartIndex = 1
                intColumnIndex = {2, 2, 3, 6, 4, 5, 7, 8, 10}
        End Select
    End Sub

End Class
