' Shows the logged-in user's holidays for the picker's date range and lets the user add, edit or
' delete them. Load sets the range to the current year and fills the list, and every range change
' refills it. Selecting a row copies its HoliKey into intHoliKey, which the modify and delete
' paths read, with 0 meaning nothing is selected. Add and modify open frmHolidayAdd and reload
' only when it returns OK, while delete reloads only when the procedure returns 1.
Imports RiverControl

Public Class frmHolidayList
    ''' <summary>
    ''' Key of the selected holiday row; 0 means no selection, and the modify and remove paths
    ''' refuse to run while it is 0.
    ''' </summary>
    Private intHoliKey As Integer = 0
    ''' <summary>
    ''' 초기 로드
    ''' </summary>
    ''' <param name="sender">객체 자신</param>
    ''' <param name="e">이벤트 처리기</param>
    Private Sub frmHolidayList_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Default range covers the whole current year, from January 1 through December 31.
        dtpHoliDate.fnSetStartDate = New Date(Now.Year, 1, 1)
        dtpHoliDate.fnSetEndDate = New Date(Now.Year, 12, 31)
        Call update_holiday()
    End Sub
    ''' <summary>
    ''' 휴일 리스트 재로드
    ''' </summary>
    Private Sub update_holiday()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Fetches only the logged-in user's holidays that fall between the picker's start and
            ' end dates.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_HOLIDAY_SELECT", New SqlClient.SqlParameter() {
                                                New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@StartDate", dtpHoliDate.fnGetStartDate),
                                                New SqlClient.SqlParameter("@EndDate", dtpHoliDate.fnGetEndDate)
                                            })

            ' BeginUpdate is paired with EndUpdate in Finally, so the list repaints again even if
            ' the query or a row throws.
            lvHoliday.BeginUpdate()
            lvHoliday.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each row As DataRow In dt.Rows
                    Dim item = lvHoliday.Items.Add("", 0)
                    ' Turned off so the ForeColor set on the notify subitem below is used instead
                    ' of the item's own style.
                    item.UseItemStyleForSubItems = False
                    ' The whole row is kept in the Tag so the selection handler can read HoliKey
                    ' back from it.
                    item.Tag = New RcCode("", row)
                    item.Text = row("HoliName").ToString() ' 휴무명

                    ' A single-day holiday has a day difference of 0, so the end column stays
                    ' blank and the period shows 1일.
                    If DateDiff(DateInterval.Day, CDate(row("HoliDate")), CDate(row("HoliEndDate"))) = 0 Then ' 휴무 시작~끝 날짜가 같으면
                        item.SubItems.Add(RcUserLib.fnFormatDate(row("HoliDate")))  ' 휴무시작
                        item.SubItems.Add("") ' 휴무종료
                        item.SubItems.Add("1일") ' 휴무기간
                    Else
                        item.SubItems.Add(RcUserLib.fnFormatDate(row("HoliDate"))) ' 휴무시작
                        item.SubItems.Add(RcUserLib.fnFormatDate(row("HoliEndDate"))) ' 휴무종료
                        ' The period counts both ends: a start on the 3rd and an end on the 5th
                        ' gives 2 + 1 = 3일.
                        item.SubItems.Add(DateDiff(DateInterval.Day, CDate(row("HoliDate")), CDate(row("HoliEndDate"))) + 1 & "일") ' 휴무기간
                    End If

                    If CBool(row("HoliNotifyTF")) Then '휴무알림 
                        item.SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                    Else
                        item.SubItems.Add("×").ForeColor = Color.OrangeRed
                    End If


                    item = Nothing
                Next
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvHoliday.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' 날짜 변경 이벤트
    ''' </summary>
    ''' <param name="sender">객체 자신</param>
    ''' <param name="e">날짜 변경 이벤트를 처리하기 위한 이벤트 처리기</param>
    Private Sub dtpHoliDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpHoliDate.DateValueChanged
        Call update_holiday()
    End Sub
    ''' <summary>
    ''' 휴무일 추가 버튼
    ''' </summary>
    ''' <param name="sender">객체 자신</param>
    ''' <param name="e">이벤트 처리기</param>
    Private Sub btnHoliAdd_Click(sender As Object, e As EventArgs) Handles btnHoliAdd.Click
        Try
            ' Passes 0 here, where the modify path passes the selected key.
            Dim frm As New frmHolidayAdd(0)
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then Call update_holiday()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' 수정 버튼
    ''' </summary>
    ''' <param name="sender">객체 자신</param>
    ''' <param name="e">이벤트 처리기</param>
    Private Sub btnHoliModify_Click(sender As Object, e As EventArgs) Handles btnHoliModify.Click
        sbHolidayModify()
    End Sub
    ''' <summary>
    ''' 리스트 더블 클릭 이벤트
    ''' </summary>
    ''' <param name="sender">객체 자신</param>
    ''' <param name="e">이벤트 처리기</param>
    Private Sub lvHoliday_DoubleClick(sender As Object, e As EventArgs) Handles lvHoliday.DoubleClick
        Call sbHolidayModify()
    End Sub
    ''' <summary>
    ''' 수정
    ''' </summary>
    Private Sub sbHolidayModify()
        ' Guards against running with no row selected, since intHoliKey is 0 then.
        If intHoliKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("휴무일을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frm As New frmHolidayAdd(intHoliKey)
            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then Call update_holiday()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' 삭제 버튼
    ''' </summary>
    ''' <param name="sender">객체 자신</param>
    ''' <param name="e">이벤트 처리기</param>
    Private Sub btnHoliRemove_Click(sender As Object, e As EventArgs) Handles btnHoliRemove.Click
        If intHoliKey = 0 Then
            Call FUNC_MSGBOX.ShowMsg("휴무일을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Only a No answer cancels; any other result goes on to the delete.
        If FUNC_MSGBOX.ShowMsg("선택한 휴무일을 삭제하시겠습니까?" & vbCrLf & "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub

        Try
            ' The list is reloaded only when the procedure returns exactly 1; any other result
            ' leaves the list as it was, with no message.
            If CInt(DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_HOLIDAY_DELETE", New SqlClient.SqlParameter() {
                                                                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                                                    New SqlClient.SqlParameter("@HoliKey", intHoliKey)
                                                                    })) = 1 Then
                Call update_holiday()
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
    ''' <summary>
    ''' 리스트 항목 선택 변경 
    ''' </summary>
    ''' <param name="sender">객체 자신</param>
    ''' <param name="e">이벤트 처리기</param>
    Private Sub lvHoliday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvHoliday.SelectedIndexChanged
        ' Clearing the selection resets the key, so modify and remove show the selection prompt.
        If lvHoliday.SelectedItems.Count = 0 Then
            intHoliKey = 0
        Else
            Try
                ' If reading the key throws, intHoliKey keeps its previous value, because the
                ' assignment never happens.
                intHoliKey = RcCode.fnCtype(lvHoliday.SelectedItems(0).Tag).fnCodeRow("HoliKey")
            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        End If
    End Sub
End Class
