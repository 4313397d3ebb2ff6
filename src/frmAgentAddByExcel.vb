''' <summary>
''' Imports business partner records from an Excel workbook into the main database, one
''' stored-procedure call per row. Control flows in a fixed order: the load button reads the
''' workbook into the shared DataSet, checks that it has rows and the 18 expected headers in order,
''' drops fully blank rows and shows the result in the grid. Only then is the Ok button enabled. The
''' Ok handler asks for confirmation, then normalises each row's values and inserts it, counting
''' outcomes for a summary message and a work-log entry. Two more buttons open help pages for the
''' template and for load problems.
''' </summary>
Public Class frmAgentAddByExcel
    Public Sub New(ByVal InFileName As String)

        ' 디자이너에서 이 호출이 필요합니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        strFileName = InFileName
    End Sub

    ''' <summary>
    ''' Path of the workbook; set by the constructor and shown on load, then replaced by whatever
    ''' file the user picks in the dialog.
    ''' </summary>
    Dim strFileName As String = ""
    ''' <summary>
    ''' Holds the loaded workbook; table 0 is read both by the load handler and by the Ok handler,
    ''' so Ok must stay disabled whenever this has not passed the load checks.
    ''' </summary>
    Dim ds As New DataSet

    Private Sub frmMemberAddByExcel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtFileName.Text = strFileName
        ' Ok stays disabled until the load button has read and validated a file, even when a file
        ' name was passed to the constructor.
        btnOk.Enabled = False
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Try
            OpenFileDialog1.Filter = "Excel file (*.xls;*.xlsx)|*.xls;*.xlsx|All files (*.*)|*.*"
            ' Resetting the DataSet and disabling Ok before the dialog means any early exit or
            ' exception below leaves nothing stale to submit.
            ds = New DataSet
            btnOk.Enabled = False
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                strFileName = OpenFileDialog1.FileName
                txtFileName.Text = strFileName

                ds = RiverControl.RcExcel.fnGetExcelDataSet(strFileName, True)

                ' The template has 18 columns, read later by index 0 to 17; a workbook with more
                ' columns is accepted as long as the first 18 headers match.
                Dim iColCount As Integer = 18

                ' An empty sheet is rejected before the header checks, leaving Ok disabled.
                If ds.Tables(0).Rows.Count = 0 Then
                    FUNC_MSGBOX.ShowMsg("선택한 엑셀 파일에 입력 가능한 데이터가 없습니다.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                ' Checking the count first keeps the by-index header comparisons below from
                ' reading past the last column.
                If ds.Tables(0).Columns.Count < iColCount Then
                    FUNC_MSGBOX.ShowMsg("입력 가능한 지정된 엑셀 파일이 아닙니다. 지정된 양식을 이용해주세요." + vbNewLine + _
                                        "(왼쪽 하단의 양식 파일 다운로드를 클릭하면, 양식을 다운받을 수 있습니다.)", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                ' Every one of the 18 headers must equal the template's header text exactly and in
                ' this order; the match branch is empty and any mismatch falls to the Else
                ' rejection.
                If ds.Tables(0).Columns(0).ColumnName = "거래처구분" And _
                        ds.Tables(0).Columns(1).ColumnName = "거래처" And _
                        ds.Tables(0).Columns(2).ColumnName = "전화번호" And _
                        ds.Tables(0).Columns(3).ColumnName = "팩스번호" And _
                        ds.Tables(0).Columns(4).ColumnName = "홈페이지" And _
                        ds.Tables(0).Columns(5).ColumnName = "은행" And _
                        ds.Tables(0).Columns(6).ColumnName = "계좌번호" And _
                        ds.Tables(0).Columns(7).ColumnName = "예금주" And _
                        ds.Tables(0).Columns(8).ColumnName = "이름" And _
                        ds.Tables(0).Columns(9).ColumnName = "휴대폰" And _
                        ds.Tables(0).Columns(10).ColumnName = "이메일" And _
                        ds.Tables(0).Columns(11).ColumnName = "상호" And _
                        ds.Tables(0).Columns(12).ColumnName = "대표자" And _
                        ds.Tables(0).Columns(13).ColumnName = "등록번호" And _
                        ds.Tables(0).Columns(14).ColumnName = "소재지" And _
                        ds.Tables(0).Columns(15).ColumnName = "업태" And _
                        ds.Tables(0).Columns(16).ColumnName = "종목" And _
                        ds.Tables(0).Columns(17).ColumnName = "메모" Then
                Else
                    FUNC_MSGBOX.ShowMsg("입력 가능한 지정된 엑셀 파일이 아닙니다. 지정된 양식을 이용해주세요." + vbNewLine + _
                                        "(왼쪽 하단의 양식 파일 다운로드를 클릭하면, 양식을 다운받을 수 있습니다.)", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                Dim boolTF As Boolean = False
                Dim i As Integer
                ' Walks rows from last to first so that deleting a row cannot shift rows that have
                ' not been visited yet; a row is dropped only if every one of the 18 cells is
                ' empty text.
                For i = ds.Tables(0).Rows.Count - 1 To 0 Step -1
                    boolTF = True
                    For j As Integer = 0 To iColCount - 1
                        If ds.Tables(0).Rows(i).Item(j).ToString.Length > 0 Then
                            boolTF = False
                        End If
                    Next
                    If boolTF = True Then
                        ds.Tables(0).Rows(i).Delete()
                    End If
                Next

                DataGrid1.DataSource = ds.Tables(0)

                btnOk.Enabled = True
            End If
        Catch ex As System.AccessViolationException
            FUNC_MSGBOX.ShowMsg(ex.Message & vbNewLine & _
                                "선택한 파일은 엑세스할 수 없습니다. 아래 [엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)
        Catch ex As System.UnauthorizedAccessException
            FUNC_MSGBOX.ShowMsg(ex.Message & vbNewLine & _
                                "선택한 파일은 엑세스할 수 없습니다. 아래 [엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)
        Catch ex As System.Exception
            ' A workbook read that yields no tables fails on table 0 with this message, matched in
            ' both Korean and English so either runtime language shows the access hint.
            If ex.Message = "0 테이블을 찾을 수 없습니다." Or ex.Message = "Cannot find table 0." Then
                FUNC_MSGBOX.ShowMsg(ex.Message & vbNewLine & _
                                    "선택한 파일은 엑세스할 수 없습니다. 아래 [엑셀 등록이 안될 경우] 버튼을 클릭하여 해결 방법을 확인하여 주세요.", MsgBoxStyle.Exclamation)
            ElseIf InStr(ex.Message, "process") Or InStr(ex.Message, "프로세스") Then
                FUNC_MSGBOX.ShowMsg(ex.Message & vbNewLine & _
                                    "선택한 파일은 엑세스할 수 없습니다. 엑셀 파일이 열려있는 경우 엑셀 프로그램을 종료 후에 파일을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Else
                FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Locks the panel and both buttons, then returns True unless the row count is too large or the
    ''' user answers No; the caller re-enables the controls on False, and the Finally block in
    ''' btnOk_Click does it on True.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        fnFormValidCheck = True
        ' The limit compares against the table's row count, which is the figure also shown in the
        ' confirmation prompt below.
        If ds.Tables(0).Rows.Count > 501 Then
            FUNC_MSGBOX.ShowMsg("한번에 최대 500건의 거래처를 등록할 수 있습니다.", MsgBoxStyle.Exclamation)
            Return False
        ElseIf FUNC_MSGBOX.ShowMsg(ds.Tables(0).Rows.Count & "건의 거래처를 등록합니다. 계속하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = Windows.Forms.DialogResult.No Then
            Return False
        End If
    End Function

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' On a failed check the controls locked by fnFormValidCheck are unlocked here, because the
        ' Try/Finally below is never reached.
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If
        Try
            Me.Cursor = Cursors.WaitCursor

            '변수설정
            Dim iOkCount As Integer = 0
            ' Incremented when the procedure returns a positive value; this is the count reported
            ' as registered and written to the work log.
            Dim iIsExist As Integer = 0
            ' Incremented when the procedure returns -1; reported in the summary as duplicates.
            Dim iError As Integer = 0
            ' Counts rows skipped because the trade name column is empty.
            Dim iEmpty As Integer = 0

            Dim strAgentType As String = ""
            Dim strAgentTitle As String = ""
            Dim strAgentUserName As String = ""
            Dim strAgentMobile As String = ""
            Dim strAgentTel As String = ""
            Dim strAgentFax As String = ""
            Dim strAgentHomepage As String = ""
            Dim strCompanyTitle As String = ""
            Dim strOwnerName As String = ""
            Dim strBusinessNum As String = ""
            Dim strCompanyAddress As String = ""
            Dim strBusinessType As String = ""
            Dim strBusinessItem As String = ""
            Dim strBankName As String = ""
            Dim strBankNumber As String = ""
            Dim strBankOwner As String = ""
            Dim strEtcMemo As String = ""
            Dim stresEroEmail As String = ""

            '데이터 처리
            For Each r As DataRow In ds.Tables(0).Rows
                ' Each cell is trimmed and single quotes are doubled before it is passed as a
                ' SqlParameter value.
                strAgentType = r.Item(0).ToString.Trim.Replace("'", "''")
                strAgentTitle = r.Item(1).ToString.Trim.Replace("'", "''")
                strAgentTel = r.Item(2).ToString.Trim.Replace("'", "''")
                strAgentFax = r.Item(3).ToString.Trim.Replace("'", "''")
                strAgentHomepage = r.Item(4).ToString.Trim.Replace("'", "''")
                strBankName = r.Item(5).ToString.Trim.Replace("'", "''")
                strBankNumber = r.Item(6).ToString.Trim.Replace("'", "''")
                strBankOwner = r.Item(7).ToString.Trim.Replace("'", "''")
                strAgentUserName = r.Item(8).ToString.Trim.Replace("'", "''")
                strAgentMobile = r.Item(9).ToString.Trim.Replace("'", "''")
                stresEroEmail = r.Item(10).ToString.Trim.Replace("'", "''")
                strCompanyTitle = r.Item(11).ToString.Trim.Replace("'", "''")
                strOwnerName = r.Item(12).ToString.Trim.Replace("'", "''")
                strBusinessNum = r.Item(13).ToString.Trim.Replace("'", "''")
                strCompanyAddress = r.Item(14).ToString.Trim.Replace("'", "''")
                strBusinessType = r.Item(15).ToString.Trim.Replace("'", "''")
                strBusinessItem = r.Item(16).ToString.Trim.Replace("'", "''")
                strEtcMemo = r.Item(17).ToString.Trim.Replace("'", "''")

                ' Maps the type text to a code held as a string: the purchase labels give "0", the
                ' sales labels give "1", and anything else, blank included, gives "2".
                If strAgentType = "매입" Or strAgentType = "매입처" Then
                    strAgentType = 0
                ElseIf strAgentType = "매출" Or strAgentType = "매출처" Then
                    strAgentType = 1
                Else
                    strAgentType = 2
                End If

                '검증
                '전화번호
                strAgentTel = strAgentTel.Replace("-", "").Replace(",", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace(" ", "").Trim
                strAgentFax = strAgentFax.Replace("-", "").Replace(",", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace(" ", "").Trim
                strBankNumber = strBankNumber.Replace("-", "").Replace(",", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace(" ", "").Trim
                strAgentMobile = strAgentMobile.Replace("-", "").Replace(",", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace(" ", "").Trim
                strBusinessNum = strBusinessNum.Replace("-", "").Replace(",", "").Replace(".", "").Replace("(", "").Replace(")", "").Replace(" ", "").Trim
                ' A field that is still not numeric after cleanup, such as one containing letters,
                ' is cleared rather than rejected, so the row is still inserted.
                If Not IsNumeric(strAgentTel) Then
                    strAgentTel = ""
                End If
                If Not IsNumeric(strAgentFax) Then
                    strAgentFax = ""
                End If
                If Not IsNumeric(strBankNumber) Then
                    strBankNumber = ""
                End If
                If Not IsNumeric(strAgentMobile) Then
                    strAgentMobile = ""
                End If
                If Not IsNumeric(strBusinessNum) Then
                    strBusinessNum = ""
                End If

                ' Only a 10-digit business number is kept and re-hyphenated 3-2-5, e.g.
                ' "1234567890" becomes "123-45-67890"; any other length is blanked.
                If strBusinessNum.Length = 10 Then
                    strBusinessNum = strBusinessNum.Substring(0, 3) & "-" & strBusinessNum.Substring(3, 2) & "-" & strBusinessNum.Substring(5, 5)
                Else
                    strBusinessNum = ""
                End If

                ' Per-row Try: a failing insert is reported and the loop moves on to the next row
                ' instead of abandoning the import.
                Try
                    ' The trade name (column 1) is the one required field; rows without it are
                    ' counted in iEmpty and never sent.
                    If strAgentTitle.Length > 0 Then
                        ' AgentKey 0 is passed with every row, and the duplicate-check flag comes
                        ' from the checkbox on the form.
                        iOkCount = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_AGENT_INSERT", _
                                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY), _
                                                       New SqlClient.SqlParameter("@AgentKey", 0), _
                                                       New SqlClient.SqlParameter("@AgentType", strAgentType), _
                                                       New SqlClient.SqlParameter("@AgentTitle", strAgentTitle), _
                                                       New SqlClient.SqlParameter("@AgentUserName", strAgentUserName), _
                                                       New SqlClient.SqlParameter("@AgentMobile", strAgentMobile), _
                                                       New SqlClient.SqlParameter("@AgentTel", strAgentTel), _
                                                       New SqlClient.SqlParameter("@AgentFax", strAgentFax), _
                                                       New SqlClient.SqlParameter("@AgentHomepage", strAgentHomepage), _
                                                       New SqlClient.SqlParameter("@CompanyTitle", strCompanyTitle), _
                                                       New SqlClient.SqlParameter("@OwnerName", strOwnerName), _
                                                       New SqlClient.SqlParameter("@BusinessNum", strBusinessNum), _
                                                       New SqlClient.SqlParameter("@CompanyAddress", strCompanyAddress), _
                                                       New SqlClient.SqlParameter("@BusinessType", strBusinessType), _
                                                       New SqlClient.SqlParameter("@BusinessItem", strBusinessItem), _
                                                       New SqlClient.SqlParameter("@BankName", strBankName), _
                                                       New SqlClient.SqlParameter("@BankNumber", strBankNumber), _
                                                       New SqlClient.SqlParameter("@BankOwner", strBankOwner), _
                                                       New SqlClient.SqlParameter("@eSeroEmail", stresEroEmail), _
                                                       New SqlClient.SqlParameter("@EtcMemo", strEtcMemo), _
                                                       New SqlClient.SqlParameter("@DupliCheckTF", chkDupliCheckTF.Checked))
                        ' The scalar result decides the tally: positive counts as registered, -1
                        ' as a duplicate, and any other value is not counted at all.
                        If iOkCount > 0 Then
                            iIsExist = iIsExist + 1
                        ElseIf iOkCount = -1 Then
                            iError = iError + 1
                        End If
                    Else
                        iEmpty = iEmpty + 1
                    End If
                Catch ex As System.Exception
                    FUNC_COMMON.fnErrorReport(Me.Text, ex)
                End Try
            Next

            ' The work-log entry records only the registered count.
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_INSERT, "거래처 일괄 등록(" & iIsExist & "건)", 0, 0, 0, 0, False)

            ' The duplicate and empty-name counts are shown only when at least one duplicate
            ' occurred; otherwise the message gives just the registered count.
            If iError = 0 Then
                FUNC_MSGBOX.ShowMsg(iIsExist & "건의 거래처 등록이 완료되었습니다.", MsgBoxStyle.Information)
            Else
                FUNC_MSGBOX.ShowMsg(iIsExist & "건의 거래처 등록이 완료되었습니다." & " (중복: " & iError & "건" & "/" & "상호 없음: " & iEmpty & "건" & ")", MsgBoxStyle.Information)
            End If
            ' Setting DialogResult closes the form when it is shown modally and tells the caller
            ' the import ran.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As System.Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on both success and failure, undoing the lock applied by fnFormValidCheck and
            ' restoring the cursor.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Opens the address of the blank template workbook through the library's web-page helper, so
    ''' users can get a file whose headers pass the load check.
    ''' </summary>
    Private Sub btnFileDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileDownload.Click
        RiverControl.RcUserLib.fnShowWebPage("http://vendor.example/service/manual/vcrm_agent.xlsx")
    End Sub

    ''' <summary>
    ''' Opens the help page that the access-error messages in btnLoad_Click point the user to.
    ''' </summary>
    Private Sub btnExcelError_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExcelError.Click
        RiverControl.RcUserLib.fnShowWebPage("http://blog.naver.com/sampleuser/100000000000")
    End Sub

End Class
