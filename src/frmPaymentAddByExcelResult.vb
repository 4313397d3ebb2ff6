''' <summary>
''' Shows the outcome of a spreadsheet-driven import as two list views, one for rows that went
''' through and one for rows that failed, and lets the user export either list to Excel. The caller
''' passes both row lists to the constructor, which keeps them. The Load handler then fills both
''' list views from those lists. Each export button writes its list view through RcExcel and adds a
''' work-log entry.
''' </summary>
Public Class frmPaymentAddByExcelResult
    Dim arrSuccess As New ArrayList
    Dim arrFail As New ArrayList
    Public Sub New(ByVal Success As ArrayList, ByVal Fail As ArrayList)

        InitializeComponent()

        ' The constructor arguments replace the empty default lists, so either field can become
        ' Nothing; UpdateList_Result checks for that.
        arrSuccess = Success
        arrFail = Fail
    End Sub

    Private Sub frmMemberAddByExcelResult_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateList_Result()
    End Sub

    Private Sub UpdateList_Result()
        Try
            Me.Cursor = Cursors.WaitCursor
            lvSuccess.BeginUpdate()
            lvSuccess.Items.Clear()
            If arrSuccess IsNot Nothing Then
                ' Each element must be a DataRow with at least 14 columns; anything else throws,
                ' is reported by the Catch, and leaves the list partly filled.
                For Each dr As DataRow In arrSuccess
                    Dim item As ListViewItem = lvSuccess.Items.Add("", 0)
                    ' Without this, the OrangeRed colour on the error sub-item would be ignored.
                    item.UseItemStyleForSubItems = False
                    item.Text = dr(1).ToString
                    item.SubItems.Add(dr(0).ToString)
                    item.SubItems.Add(dr(2).ToString)
                    item.SubItems.Add(dr(7).ToString)
                    item.SubItems.Add(dr(8).ToString)
                    item.SubItems.Add(dr(13).ToString)
                Next
            End If

            lvFail.BeginUpdate()
            lvFail.Items.Clear()
            If arrFail IsNot Nothing Then
                For Each dr As DataRow In arrFail
                    Dim item As ListViewItem = lvFail.Items.Add("", 0)
                    item.UseItemStyleForSubItems = False
                    item.Text = dr(1).ToString
                    item.SubItems.Add(dr(0).ToString)
                    item.SubItems.Add(dr(2).ToString)
                    item.SubItems.Add(dr(7).ToString)
                    item.SubItems.Add(dr(8).ToString)
                    item.SubItems.Add(dr(13).ToString)
                    ' Failed rows also need an errMsg column, which adds one more column than the
                    ' success list has.
                    item.SubItems.Add(dr("errMsg").ToString).ForeColor = Color.OrangeRed
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' This runs after an error too, so both lists repaint and the cursor is reset.
            lvSuccess.EndUpdate()
            lvFail.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSuccessExcel_Click(sender As Object, e As EventArgs) Handles btnSuccessExcel.Click
        ' The export takes the visible list view contents, not the original DataRows.
        RiverControl.RcExcel.fnExcelOutput(lvSuccess, "회원판매엑셀등록_성공", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원판매엑셀등록 성공결과 저장", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnFailExcel_Click(sender As Object, e As EventArgs) Handles btnFailExcel.Click
        RiverControl.RcExcel.fnExcelOutput(lvFail, "회원판매엑셀등록_실패", My.Settings.CONFIG_EXCEL_CODEPAGE)
        FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원판매엑셀등록 실패결과 저장", 0, 0, 0, 0, False)
    End Sub
End Class
