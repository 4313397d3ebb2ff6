''' <summary>
''' Shows the result of an Excel member import. The caller passes two ArrayLists of DataRows, one of
''' successes and one of failures, through the constructor, and the Load event copies both into list
''' views. Failure rows get an extra column holding their errMsg value, drawn in orange-red. Each of
''' the two buttons exports one list view to Excel and records the export in the work log.
''' </summary>
Public Class frmMemberAddByExcelResult
    Dim arrSuccess As ArrayList = New ArrayList()
    Dim arrFail As ArrayList = New ArrayList()

    Public Sub New(Success As ArrayList, Fail As ArrayList)
        InitializeComponent()
        ' The lists are kept by reference, so rows added to them before Load still appear. A
        ' Nothing list leaves its view empty.
        arrSuccess = Success
        arrFail = Fail
    End Sub

    Private Sub frmMemberAddByExcelResult_Load(sender As Object, e As EventArgs) Handles Me.Load
        UpdateList_Result()
    End Sub
    Private Sub UpdateList_Result()
        Try
            Me.Cursor = Cursors.WaitCursor
            lvSuccess.BeginUpdate()
            lvSuccess.Items.Clear()

            If arrSuccess IsNot Nothing Then
                ' Each element must be a DataRow with at least eight columns. The view takes
                ' columns 0, 1, 3, 4, 7 and 6, in that order, so 7 comes before 6.
                For Each listRow As DataRow In arrSuccess
                    Dim lv As ListViewItem = lvSuccess.Items.Add("", 0)
                    ' Turned off so the error column's own ForeColor shows.
                    lv.UseItemStyleForSubItems = False
                    lv.Text = listRow(0).ToString
                    lv.SubItems.Add(listRow(1).ToString)
                    lv.SubItems.Add(listRow(3).ToString)
                    lv.SubItems.Add(listRow(4).ToString)
                    lv.SubItems.Add(listRow(7).ToString)
                    lv.SubItems.Add(listRow(6).ToString)
                Next
            End If

            lvFail.BeginUpdate()
            lvFail.Items.Clear()
            If arrFail IsNot Nothing Then
                For Each listRow As DataRow In arrFail
                    Dim lv As ListViewItem = lvFail.Items.Add("", 0)
                    lv.UseItemStyleForSubItems = False
                    lv.Text = listRow(0).ToString
                    lv.SubItems.Add(listRow(1).ToString)
                    lv.SubItems.Add(listRow(3).ToString)
                    lv.SubItems.Add(listRow(4).ToString)
                    lv.SubItems.Add(listRow(7).ToString)
                    lv.SubItems.Add(listRow(6).ToString)
                    ' Failure rows must also carry an "errMsg" column.
                    lv.SubItems.Add(listRow("errMsg").ToString()).ForeColor = Color.OrangeRed
                Next
            End If

        Catch ex As Exception
            ' Rows added before the error stay visible.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvSuccess.EndUpdate()
            lvFail.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnSuccessExcel_Click(sender As Object, e As EventArgs) Handles btnSuccessExcel.Click
        ' Exports only the rows the view currently shows, using the configured code page.
        Call RiverControl.RcExcel.fnExcelOutput(lvSuccess, "회원엑셀등록_성공", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원엑셀등록 성공결과 저장", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnFailExcel_Click(sender As Object, e As EventArgs) Handles btnFailExcel.Click
        Call RiverControl.RcExcel.fnExcelOutput(lvFail, "회원엑셀등록_실패", My.Settings.CONFIG_EXCEL_CODEPAGE)
        Call FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "회원엑셀등록 실패결과 저장", 0, 0, 0, 0, False)
    End Sub
End Class
