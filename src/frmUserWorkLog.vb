' Loads work-log rows from a stored procedure into a list view, filtered by the chosen user, a
' reserve key, a date range and a keyword. On load the form fills the user combo, sets the start
' date and loads the list. After that, the date control, the Enter key in the keyword box and the
' search button each reload it. intReserveKey and dtpStartDate are read only during Load, so they
' must be set before the form is shown.
Imports System.Data.SqlClient

Public Class frmUserWorkLog

    Public Property intReserveKey As Integer = 0
    Public Property dtpStartDate As Date = Now

#Region "Form Load"

    Private Sub frmUserWorkLog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'UserName 콤보박스
        Call FUNC_COMBO.fnSetAutoComboLoginUserName(cboUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택", False)

        'Date Value
        If intReserveKey = 0 Then
            ' The default range starts one month back, so a form opened on 15 March starts at 15
            ' February.
            dtpWorkDate.fnSetStartDate = Now.AddMonths(-1)
        Else
            dtpWorkDate.fnSetStartDate = dtpStartDate
        End If

        'WorkLog ListUp
        Call UpdateList_WorkLog()
    End Sub

#End Region

#Region "UpdateList"

    '작업현황 조회
    Private Sub UpdateList_WorkLog()
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intSearchUserKey As Integer = 0

            ' A selected key of zero compares equal to False and sends -1. A row flagged
            ' MainUserTF sends 0, and any other row sends its own key as @WorkLoginKey.
            If cboUserName.fnGetSelectedKey = False Then
                '팀 선택
                intSearchUserKey = -1
            Else
                If cboUserName.fnGetSelectedRcCode.fnCode("MainUserTF") = True Then
                    '모든 사용자 선택
                    intSearchUserKey = 0
                Else
                    '개별 사용자 선택
                    intSearchUserKey = cboUserName.fnGetSelectedKey
                End If
            End If

            ' Percent signs are removed from the keyword before it reaches the procedure.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_WORKLOG_SELECT", _
                                    New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                    New SqlParameter("@WorkLoginKey", intSearchUserKey),
                                    New SqlParameter("@ReserveKey", intReserveKey),
                                    New SqlParameter("@StartDate", dtpWorkDate.fnGetStartDate),
                                    New SqlParameter("@EndDate", dtpWorkDate.fnGetEndDate),
                                    New SqlParameter("@SearchKeyword", txtSearchKeyword.Text.Replace("%", "")))

            ' BeginUpdate stops redrawing while rows are cleared and re-added. The Finally block
            ' calls EndUpdate, so the list repaints even when the query or a row throws.
            lvWorkLog.BeginUpdate()
            lvWorkLog.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each r In dt.Rows
                    Dim obItem As ListViewItem = lvWorkLog.Items.Add("", 0)
                    ' Without this, the per-subitem ForeColor values set below would be ignored in
                    ' favour of the item style.
                    obItem.UseItemStyleForSubItems = False
                    ' The whole row is kept on the item as an RcCode.
                    obItem.Tag = New RcCode("", r)

                    obItem.Text = RcUserLib.fnFormatDate(r("WorkDate"))
                    obItem.SubItems.Add(CDate(r("WorkDate")).ToString("HH:mm:ss"))

                    ' An unknown WorkDiv still adds an empty subitem, so the later columns stay
                    ' aligned.
                    Select Case r("WorkDiv")
                        Case WORK_RUN
                            obItem.SubItems.Add("작업").ForeColor = Color.MediumSeaGreen
                        Case WORK_INSERT
                            obItem.SubItems.Add("입력").ForeColor = Color.DodgerBlue
                        Case WORK_UPDATE
                            obItem.SubItems.Add("수정").ForeColor = Color.SteelBlue
                        Case WORK_DELETE
                            obItem.SubItems.Add("삭제").ForeColor = Color.OrangeRed
                        Case WORK_WINDOW
                            obItem.SubItems.Add("실행").ForeColor = Color.Silver
                        Case Else
                            obItem.SubItems.Add("")
                    End Select

                    ' Each branch adds exactly two subitems, name then id. A positive LoginKey
                    ' with a blank LoginName is shown as a deleted account in silver, with an
                    ' empty id.
                    If CInt(r("LoginKey")) > 0 Then
                        If r("LoginName").ToString.Length > 0 Then
                            obItem.SubItems.Add(r("LoginName").ToString)
                            obItem.SubItems.Add(r("LoginId").ToString)
                        Else
                            obItem.SubItems.Add("삭제된계정").ForeColor = Color.Silver
                            obItem.SubItems.Add("")
                        End If
                    Else
                        obItem.SubItems.Add(r("UserName").ToString)
                        obItem.SubItems.Add(r("UserEmailId").ToString)
                    End If

                    obItem.SubItems.Add(r("WorkLog"))
                    obItem.SubItems.Add(r("MemberName"))

                    ' MobileTF true shows APP in blue; anything else shows PC in orange-red.
                    If r("MobileTF") = True Then
                        obItem.SubItems.Add("APP").ForeColor = Color.DodgerBlue
                    Else
                        obItem.SubItems.Add("PC").ForeColor = Color.OrangeRed
                    End If

                    obItem = Nothing
                Next
            End If
        Catch ex As Exception
            ' The error is reported under the form's title, and the cursor is still reset in
            ' Finally.
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvWorkLog.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Search ToolStrip"

    'date valued changed
    Private Sub dtpWorkDate_DateValueChanged(cSender As Object, cEvent As EventArgs) Handles dtpWorkDate.DateValueChanged
        ' Every change of the date range runs the query again with the current combo and keyword.
        Call UpdateList_WorkLog()
    End Sub

    'keyword search
    Private Sub txtSearchKeyword_KeyEnter(cSender As Object, cEvent As EventArgs) Handles txtSearchKeyword.KeyEnter
        Call UpdateList_WorkLog()
    End Sub
    Private Sub btnKeywordSearch_Click(sender As Object, e As EventArgs) Handles btnKeywordSearch.Click
        Call UpdateList_WorkLog()
    End Sub

#End Region

End Class
