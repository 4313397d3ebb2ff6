' Drives a counselling settings dialog: a menu list chooses which settings panel is visible, and
' each list panel reloads its rows from stored procedures keyed on the logged-in user. General
' settings are read into controls by update_info and written back by btnOk_Click, which also saves
' two flags to local application settings. The category and chart lists share the field intKey as
' their selected key, while the question and answer lists use intQuesKey and intAnswerKey. Every
' reload reselects the row whose key matches the stored one. All loaders write into the shared
' field dt, so a result table is only valid until the next load.
Imports RiverControl

Partial Public Class frmConfigCounsel
    Inherits frm00ShowDialog

#Region "1. 화면 이벤트"
    ''' <summary>
    ''' Runs whenever the menu selection changes; the menu's Tag letter decides which panel is shown
    ''' and which list, if any, is reloaded from the server.
    ''' </summary>
    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged
        ' Moving the selection from one item to another raises this event once with nothing
        ' selected, so that pass is skipped and only the pass with the new item does the work.
        If lvConfig.SelectedItems.Count = 0 Then Exit Sub

        Try
            '선택된 메뉴 인덱스
            strCurrentMenuIndex = lvConfig.SelectedItems(0).Tag.ToString()

            'Key Clear
            intKey = 0

            ' Hiding every panel first leaves at most one visible; an unknown tag leaves all
            ' hidden. intKey is reset because the category and chart lists share it,
            ' so a key kept from one list would otherwise be reselected in, or edited or deleted
            ' from, another.
            pnlCounselInfo.Visible = False
            pnlCounselDivList.Visible = False
            pnlCounselChart.Visible = False
            pnlCounselQues.Visible = False
            pnlMain.Visible = False
            pnlOutDetail.Visible = False

            Select Case strCurrentMenuIndex
                ' Letters F, D and E only show their panel without loading data, because their
                ' controls are filled by update_info or elsewhere.
                Case "F" '상담 정보
                    pnlCounselInfo.Visible = True
                Case "A" '상담 구분 목록
                    pnlCounselDivList.Visible = True
                    update_counseldiv()
                Case "C" '상담 차트 목록
                    pnlCounselChart.Visible = True
                    update_counselchart()
                Case "B" '상담 질문 목록
                    pnlCounselQues.Visible = True
                    update_counselques()
                Case "D"
                    pnlMain.Visible = True
                Case "E"
                    pnlOutDetail.Visible = True
            End Select
        Catch ex As Exception
            ' Errors go to the shared reporter with the form title and are not rethrown, so the
            ' panels keep whatever visibility they had reached.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the menu item whose Tag equals ItemIndex; setting Selected raises
    ''' lvConfig_SelectedIndexChanged, which then shows the matching panel.
    ''' </summary>
    Private Sub ViewPnlConfig(ItemIndex As String)

        For Each li As ListViewItem In lvConfig.Items
            ' If no item has that Tag, nothing is selected and no panel changes.
            If li.Tag.ToString() = ItemIndex Then

                li.Selected = True
                Exit For
            End If
        Next

    End Sub
#End Region

#Region "2. 서버 작업"
    '자료 조회
    Private Sub update_info()
        ' Both local settings are applied first, so the two checkboxes are filled even if the
        ' server query then fails.
        Try
            Me.Cursor = Cursors.WaitCursor

            chkCounselAutoCompleteTF.Checked = My.Settings.CONFIG_COUNSEL_AUTO_COMPLETE_TF
            chkMemRegNotifyAlarmTF.Checked = My.Settings.CONFIG_COUNSEL_NOTIFY_ALARM_TF

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COUNSEL_SELECT", _
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            ' Every row overwrites the same controls, so with several rows the last one wins; with
            ' no rows the controls keep their previous values.
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    chkCounselReserveTF.Checked = dr("CounselReserveTF")
                    txtCounselReserveDay.SetMoneyValue = dr("CounselReserveDay")
                    chkCounselReservePopupTF.Checked = dr("CounselReservePopupTF")
                    chkCounselReservePopupMemberDivTF.Checked = dr("CounselReservePopupMemberDivTF")

                    chkCounselUserChangeTF.Checked = dr("CounselUserChangeTF")

                    chkOutCounselTF.Checked = dr("OutCounselTF")
                    rsOutCounselType.Checked = dr("OutCounselType")
                    ' The outside link is built from the row's ApiKey, and txtApiKey holds the
                    ' same key for saving.
                    txtOutCounselUrl.Text = "http://app.example/outlink/counsel.aspx?key=" + dr("ApiKey").ToString()
                    txtApiKey.Text = dr("ApiKey").ToString()
                    txtNoticeMent.Text = dr("NoticeMent").ToString()
                    intThemeColor = dr("ThemeColor")
                    strThemeColorRGB = dr("ThemeColorRGB")
                    strThemeColorRGBDark = dr("ThemeColorRGBDark")
                    ' The stored ARGB integer is compared with each of the eight theme buttons'
                    ' normal colours, and the check image is put on the button that matches; a
                    ' value matching no button marks none.
                    Select Case intThemeColor
                        Case btnThemeColor1.SetFlatColorNormal.ToArgb()
                            btnThemeColor1.Image = My.Resources.ic_check_white
                        Case btnThemeColor2.SetFlatColorNormal.ToArgb()
                            btnThemeColor2.Image = My.Resources.ic_check_white
                        Case btnThemeColor3.SetFlatColorNormal.ToArgb()
                            btnThemeColor3.Image = My.Resources.ic_check_white
                        Case btnThemeColor4.SetFlatColorNormal.ToArgb()
                            btnThemeColor4.Image = My.Resources.ic_check_white
                        Case btnThemeColor5.SetFlatColorNormal.ToArgb()
                            btnThemeColor5.Image = My.Resources.ic_check_white
                        Case btnThemeColor6.SetFlatColorNormal.ToArgb()
                            btnThemeColor6.Image = My.Resources.ic_check_white
                        Case btnThemeColor7.SetFlatColorNormal.ToArgb()
                            btnThemeColor7.Image = My.Resources.ic_check_white
                        Case btnThemeColor8.SetFlatColorNormal.ToArgb()
                            btnThemeColor8.Image = My.Resources.ic_check_white
                    End Select

                    chkOutUseDivTF.Checked = dr("OutUseDivTF")
                    chkOutUseUserTF.Checked = dr("OutUseUserTF")
                    txtOutUseDivName.Text = dr("OutUseDivName").ToString
                    txtOutUseUserName.Text = dr("OutUseUserName").ToString
                    ' The SMS option is set through the combo's fnSetKey property from the row
                    ' value.
                    cboSmsCounselAdd.fnSetKey("") = dr("SmsCounselAdd")
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Finally restores the cursor on both success and error.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '상담 구분 목록 조회
    Private Sub update_counseldiv()
        ' Loads the category list; the same pattern is repeated by the chart, question and answer
        ' loaders below.
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COUNSELDIV_SELECT", _
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            ' BeginUpdate stops redrawing during the rebuild, and the Finally block calls
            ' EndUpdate so the list redraws even if a row fails to convert.
            lvCounselDiv.BeginUpdate()
            lvCounselDiv.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvCounselDiv.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        ' The full DataRow is kept in the Tag as an RcCode, which the up and down
                        ' buttons read to get a neighbour's CounselDivKey.
                        .Tag = New RcCode("", dr)
                        .Text = dr("CounselDivName").ToString()

                        ' Reselects the row whose key is still in intKey, so after an edit or a
                        ' move the same category stays selected and scrolled into view.
                        If intKey = CInt(dr("CounselDivKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvCounselDiv.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '상담 차트 목록 조회
    Private Sub update_counselchart()
        ' Loads the chart list, with file name and size as extra columns, and reselects by intKey
        ' the same way the category list does.
        Try
            Me.Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_COUNSELCHART_SELECT", _
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY))

            lvCounselChart.BeginUpdate()
            lvCounselChart.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvCounselChart.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        .Text = dr("ChartName").ToString()
                        .SubItems.Add(dr("ChartFileName").ToString())
                        ' The stored size is passed through RcUserLib.fnFormatComma and shown with
                        ' a KB suffix.
                        .SubItems.Add(RcUserLib.fnFormatComma(CStr(dr("ChartFileSize"))) + "KB")
                        If intKey = CInt(dr("CounselChartKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvCounselChart.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '상담 질문 목록 조회
    Private Sub update_counselques()
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The question query is sent with @UseTF set to -1, the same value the answer query
            ' below uses.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_QUES_SELECT", _
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@UseTF", -1))

            lvQues.BeginUpdate()
            lvQues.Items.Clear()
            ' The answer list is cleared as well, so answers from a previously selected question
            ' are not left on screen beside a reloaded question list.
            lvQuesAnswer.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvQues.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        .Text = dr("QuesTitle").ToString()

                        ' A question with no answers is shown as free-text entry in blue;
                        ' otherwise it is shown as a choice question with its count, e.g.
                        ' AnswerCount 3 gives "선택형(3)" in orange-red.
                        If CInt(dr("AnswerCount")) = 0 Then
                            .SubItems.Add("직접 작성").ForeColor = Color.DodgerBlue
                        Else
                            .SubItems.Add("선택형(" + dr("AnswerCount").ToString() + ")").ForeColor = Color.OrangeRed
                        End If

                        ' The use flag is shown as a green ○ when set and an orange-red × when
                        ' not.
                        If dr("UseTF") Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        ' This matches on intQuesKey, the question list's own key.
                        If intQuesKey = CInt(dr("QuesKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvQues.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '상담 질문 답변 목록 조회
    Private Sub update_counselques_answer()
        ' With no question selected the answer list is emptied and no query is run.
        If intQuesKey = 0 Then
            lvQuesAnswer.Items.Clear()
            Exit Sub
        End If

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Answers are fetched only for the question held in intQuesKey.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_QUES_ANSWER_SELECT", _
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@QuesKey", intQuesKey),
                                       New SqlClient.SqlParameter("@UseTF", -1))

            lvQuesAnswer.BeginUpdate()
            lvQuesAnswer.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvQuesAnswer.Items.Add("", 0)
                        .UseItemStyleForSubItems = False
                        .Tag = New RcCode("", dr)
                        .Text = dr("AnswerTitle").ToString()

                        If dr("UseTF") Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        ' Reselects the answer whose key is held in intAnswerKey.
                        If intAnswerKey = CInt(dr("AnswerKey")) Then
                            .Selected = True
                            .EnsureVisible()
                        End If
                    End With
                Next
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvQuesAnswer.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region

#Region "3. 정보 수정"
    ''' <summary>
    ''' Saves all general settings; local settings are written first, then one update procedure
    ''' carries every server-side value.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The two local flags are saved to My.Settings before the server call, so they stay
            ' saved even when the update below fails or throws.
            My.Settings.CONFIG_COUNSEL_AUTO_COMPLETE_TF = chkCounselAutoCompleteTF.Checked
            My.Settings.CONFIG_COUNSEL_NOTIFY_ALARM_TF = chkMemRegNotifyAlarmTF.Checked
            My.Settings.Save()

            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_COUNSEL_UPDATE", _
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@CounselReserveTF", chkCounselReserveTF.Checked),
                                       New SqlClient.SqlParameter("@CounselReserveDay", txtCounselReserveDay.GetMoneyValueInt),
                                       New SqlClient.SqlParameter("@CounselReservePopupTF", chkCounselReservePopupTF.Checked),
                                       New SqlClient.SqlParameter("@CounselReservePopupMemberDivTF", chkCounselReservePopupMemberDivTF.Checked),
                                       New SqlClient.SqlParameter("@CounselUserChangeTF", chkCounselUserChangeTF.Checked),
                                       New SqlClient.SqlParameter("@OutCounselTF", chkOutCounselTF.Checked),
                                       New SqlClient.SqlParameter("@OutCounselType", rsOutCounselType.Checked),
                                       New SqlClient.SqlParameter("@ApiKey", txtApiKey.Text),
                                       New SqlClient.SqlParameter("@NoticeMent", txtNoticeMent.Text),
                                       New SqlClient.SqlParameter("@ThemeColor", intThemeColor),
                                       New SqlClient.SqlParameter("@ThemeColorRGB", strThemeColorRGB),
                                       New SqlClient.SqlParameter("@ThemeColorRGBDark", strThemeColorRGBDark),
                                       New SqlClient.SqlParameter("@OutUseDivTF", chkOutUseDivTF.Checked),
                                       New SqlClient.SqlParameter("@OutUseUserTF", chkOutUseUserTF.Checked),
                                       New SqlClient.SqlParameter("@OutUseDivName", txtOutUseDivName.Text),
                                       New SqlClient.SqlParameter("@OutUseUserName", txtOutUseUserName.Text),
                                       New SqlClient.SqlParameter("@SmsCounselAdd", cboSmsCounselAdd.fnGetSelectedKey()))

            ' A positive scalar is treated as success; zero or less shows the generic error
            ' message and leaves the dialog open.
            If intResult > 0 Then
                ' Only the three reservation values are copied into the VARS_COUNSEL globals; the
                ' other settings are only written to the server.
                VARS_COUNSEL.VARS_COUNSEL_RESERVE_TF = chkCounselReserveTF.Checked
                VARS_COUNSEL.VARS_COUNSEL_RESERVE_DAY = txtCounselReserveDay.GetMoneyValueInt
                VARS_COUNSEL.VARS_COUNSEL_RESERVE_POPUP_TF = chkCounselReservePopupTF.Checked

                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "[설정] 상담 설정 변경", 0, 0, 0, 0, False)

                FUNC_MSGBOX.ShowMsg("설정 정보가 변경되었습니다.", MsgBoxStyle.Information)

                ' Setting DialogResult on a form shown with ShowDialog closes it and returns OK to
                ' the caller.
                Me.DialogResult = DialogResult.OK
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

#End Region


#Region "4. 상담 구분"
    ''' <summary>
    ''' Stores the selected category's key in the shared intKey, which the modify, delete and move
    ''' buttons then use.
    ''' </summary>
    Private Sub lvCounselDiv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCounselDiv.SelectedIndexChanged
        intKey = lvCounselDiv.fnSelectKey("CounselDivKey")
    End Sub

    '구분 추가
    Private Sub btnCounselDivAdd_Click(sender As Object, e As EventArgs) Handles btnCounselDivAdd.Click
        ' The add button refuses a new entry once the list already holds 100 categories.
        If lvCounselDiv.Items.Count = 100 Then
            FUNC_MSGBOX.ShowMsg("최대 100개까지만 등록을 할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim newForm As New frmConfigCounselDivAdd

            ' The list is reloaded only when the add dialog returns OK.
            If newForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                update_counseldiv()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    '구분 수정
    Private Sub btnCounselDivModify_Click(sender As Object, e As EventArgs) Handles btnCounselDivModify.Click
        sbCounselDivModify()
    End Sub

    ''' <summary>
    ''' Double-clicking a category opens the same edit dialog as the modify button.
    ''' </summary>
    Private Sub lvCounselDiv_DoubleClick(sender As Object, e As EventArgs) Handles lvCounselDiv.DoubleClick
        sbCounselDivModify()
    End Sub

    ''' <summary>
    ''' Needs a selected category in intKey; that key is passed to the dialog's constructor so it
    ''' opens for editing instead of adding.
    ''' </summary>
    Private Sub sbCounselDivModify()
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("수정할 상담 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim newForm As New frmConfigCounselDivAdd(intKey)

            If newForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                update_counseldiv()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    '구분 삭제 
    Private Sub btnCounselDivRemove_Click(sender As Object, e As EventArgs) Handles btnCounselDivRemove.Click
        If intKey = 0 Then
            FUNC_MSGBOX.ShowMsg("삭제할 상담 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Choosing No on the confirmation stops before any server call.
        If FUNC_MSGBOX.ShowMsg("선택한 구분을 삭제하시겠습니까?" + vbNewLine + "(마지막 확인 질문입니다.)", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub

        Try
            Me.Cursor = Cursors.WaitCursor

            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_COUNSELDIV_DELETE", _
                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                       New SqlClient.SqlParameter("@CounselDivKey", intKey))

            ' On success intKey is cleared before the reload, so the deleted key is not reselected
            ' and a later modify or delete needs a new selection.
            If intResult > 0 Then
                intKey = 0

                FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_DELETE, "[설정] 상담 구분 삭제", 0, 0, 0, 0, False)

                FUNC_MSGBOX.ShowMsg("선택한 상담 구분이 삭제되었습니다.", MsgBoxStyle.Information)

                update_counseldiv()
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '구분 위로 이동
    Private Sub btnCounselDivUp_Click(sender As Object, e As EventArgs) Handles btnCounselDivUp.Click
        ' Both checks are needed: intKey can be non-zero while the list has no selected row.
        If intKey = 0 Or lvCounselDiv.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intSwapKey As Integer = 0

            ' The top row has no row above it, so index 0 does nothing; otherwise the selected key
            ' is swapped with the row above it.
            If lvCounselDiv.SelectedItems(0).Index > 0 Then
                ' The neighbour's key comes from the DataRow stored in that item's Tag by
                ' update_counseldiv.
                intSwapKey = RcCode.fnCtype(lvCounselDiv.Items(lvCounselDiv.SelectedItems(0).Index - 1).Tag).fnCodeRow("CounselDivKey")

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_COUNSELDIV_UPDATE_SWAP", _
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intKey),
                                           New SqlClient.SqlParameter("@Key2", intSwapKey))

                ' After the reload intKey still holds the moved category's key, so the selection
                ' follows it, e.g. moving the row at index 2 up leaves it selected at index 1.
                update_counseldiv()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    '구분 아래로 이동
    Private Sub btnCounselDivDown_Click(sender As Object, e As EventArgs) Handles btnCounselDivDown.Click
        If intKey = 0 Or lvCounselDiv.SelectedItems.Count = 0 Then
            FUNC_MSGBOX.ShowMsg("순서를 변경할 구분을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim intSwapKey As Integer = 0

            ' The last row has no row below it, so the swap runs only when the selected index is
            ' below Count - 1.
            If lvCounselDiv.SelectedItems(0).Index < lvCounselDiv.Items.Count - 1 Then
                intSwapKey = RcCode.fnCtype(lvCounselDiv.Items(lvCounselDiv.SelectedItems(0).Index + 1).Tag).fnCodeRow("CounselDivKey")

                DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_USER_COUNSELDIV_UPDATE_SWAP", _
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@Key1", intKey),
                                           New SqlClient.SqlParameter("@Key2", intSwapKey))

                ' As with moving up, the reload reselects the moved category through intKey.
                update_counseldiv()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region

#Region "5. 상담 차트"
    ''' <summary>
    ''' The chart list writes the same intKey field as the category list, which is why the menu
    ''' handler resets it when the panel changes.
    ''' </summary>
    Private Sub lvCounselChart_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCounselChart.SelectedIndexChanged
        intKey = lvCounselChart.fnSelectKey("CounselChartKey")
    End Sub

#End Region

End Class
