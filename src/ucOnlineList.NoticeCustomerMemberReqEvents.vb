' Partial class code for the online tab of ucOnlineList that handles the push message list,
' notices, customer inquiries and member link requests. Each list's selection handler copies keys
' from the selected row into shared class fields such as intDataKey, intAppMemberKey and
' intMemberKey, and the button and double-click handlers read those fields. Most writes go through
' stored procedures on SV_MAIN, where a scalar result above zero counts as success. A successful
' write logs the work, shows a message and calls update_list to reload. intDataKey is shared by
' the notice and customer lists, so it holds the key from whichever list last changed selection,
' or 0 after a delete.
Imports RiverControl.FUNC_DATABASE
Imports RiverControl.FUNC_FILE
Imports RiverControl.RcUserLib
Imports RenriLia.FUNC_COMMON
Imports RenriLia.FUNC_MSGBOX
Imports RenriLia.FUNC_MEMBER
Imports RenriLia.DBCONN
Imports RenriLia.VARS
Imports RenriLia.VARS_CUSTOMNAME
Imports System.Data.SqlClient
Imports RenriLia.FUNC_WORKLOG

Partial Public Class ucOnlineList
    Inherits uc00UserControl

    ''' <summary>
    ''' Fills lvOnlinePushList from CS_APP_MEMBER_PUSHMSG_SELECT, filtered by the member chosen on
    ''' btnPushSearchMember (its Tag), the dtpSendDate range and the keyword. The status bar then
    ''' shows the total row count and how many of those rows were read.
    ''' </summary>
    Private Sub UpdateList_Push()

        Try

            Me.Cursor = Cursors.WaitCursor
            ' @AppMemberKey is sent as 0 here, so the only member filter applied is the member Tag
            ' from the search button.
            dt = fnGetExecProcSelect(SV_MAIN, "CS_APP_MEMBER_PUSHMSG_SELECT",
                     New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                     New SqlParameter("@AppMemberKey", 0),
                     New SqlParameter("@MemberKey", btnPushSearchMember.Tag),
                     New SqlParameter("@StartDate", dtpSendDate.fnGetStartDate),
                     New SqlParameter("@EndDate", dtpSendDate.fnGetEndDate),
                     New SqlParameter("@SearchKeyword", txtPushSearchKeyword.Text))

            ' BeginUpdate stops the list from repainting while it is cleared and refilled; the
            ' matching EndUpdate is in the Finally block.
            lvOnlinePushList.BeginUpdate()
            lvOnlinePushList.Items.Clear()
            statusSms.fnClear()
            ' Counts rows whose ReadTF is true, for the second status text.
            Dim intReadCount As Integer = 0
            If dt.Rows.Count > 0 Then
                For Each _dr As DataRow In dt.Rows

                    ' Progress is a percentage of rows handled. For example, with 4 rows and
                    ' intWork advancing from 0, the rates are 25, 50, 75 and 100.
                    intWork += 1 : intWorkRate = (intWork / dt.Rows.Count) * 100
                    ' Progress is reported only when the floored rate differs from the progress
                    ' bar, or on the last row, so a long list does not raise a report for every
                    ' row.
                    If intWork = dt.Rows.Count Or Math.Floor(intWorkRate) <> ProgressBar1.Value Then BackgroundWorker1.ReportProgress(intWorkRate)

                    With lvOnlinePushList.Items.Add("", 0)

                        ' Turning off item styling lets each sub-item below keep its own
                        ' ForeColor.
                        .UseItemStyleForSubItems = False
                        .Tag = New RiverControl.RcCode("", _dr)

                        ' A RegDate later than the current time is a scheduled send, so it shows
                        ' the text "예약" instead of a time.
                        If CDate(_dr("RegDate")) > Now() Then
                            .Text = "예약"
                        Else
                            .Text = fnFormatTime(CDate(_dr("RegDate")))
                        End If

                        .SubItems.Add(_dr("AppMemberName").ToString)
                        .SubItems.Add(_dr("Relation").ToString)
                        ' MemberKey -1 shows the member name with the non-member suffix in light
                        ' gray, 0 leaves the column blank, and any other key shows the name or, if
                        ' the name is empty, a gray placeholder.
                        If _dr("MemberKey").ToString = "-1" Then
                            .SubItems.Add(_dr("MemberName").ToString & CUSTOM_NAME_NONMEMBER).ForeColor = IIf(_dr("MemberKey") = -1, Color.LightGray, Color.Black)
                        ElseIf _dr("MemberKey").ToString = "0" Then
                            .SubItems.Add("")
                        Else
                            If _dr("MemberName").ToString.Length = 0 Then
                                .SubItems.Add("(모름)").ForeColor = Color.LightGray
                            Else
                                .SubItems.Add(_dr("MemberName").ToString)
                            End If
                        End If
                        ' The PushType test ignores case. SYSTEM and USER get their own labels and
                        ' colours, and any other value is shown as stored.
                        If _dr("PushType").ToString.ToUpper = "SYSTEM" Then
                            .SubItems.Add("시스템").ForeColor = Color.OrangeRed
                        ElseIf _dr("PushType").ToString.ToUpper = "USER" Then
                            .SubItems.Add("사용자").ForeColor = Color.DodgerBlue
                        Else
                            .SubItems.Add(_dr("PushType").ToString)
                        End If

                        .SubItems.Add(_dr("PushMsg").ToString)

                        ' ReadDate is converted only for read rows. Unread rows get an orange-red
                        ' marker instead of a date.
                        If CBool(_dr("ReadTF")) Then
                            .SubItems.Add(CDate(_dr("ReadDate")).ToString("MM-dd HH:mm"))
                            intReadCount += 1
                        Else
                            .SubItems.Add("읽지않음").ForeColor = Color.OrangeRed
                        End If

                    End With
                Next
            End If

            statusSms.fnSetText1("검색 " & fnFormatComma(dt.Rows.Count) & "건")
            statusSms.fnSetText2("읽음 " & fnFormatComma(intReadCount) & "건")

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        Finally

            ' Runs in Finally so the list repaints and the cursor resets even after fnErrorReport
            ' handles an error.
            lvOnlinePushList.EndUpdate()
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Keeps intDataKey in step with the selected notice. With no positive key, the detail fields
    ''' are cleared and the image panel and its splitter are hidden, so no stale notice stays on
    ''' screen.
    ''' </summary>
    Private Sub lvNotice_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvNotice.SelectedIndexChanged

        intDataKey = lvNotice.fnSelectKey("NoticeKey")
        If intDataKey > 0 Then
            UpdateInfo_Notice()
        Else
            txtNoticeTitle.Text = ""
            txtNoticeText.Text = ""
            picNoticeImage.Image = Nothing

            pnlNoticeImage.Visible = False
            Splitter1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The date, keyword, search and refresh triggers for notices all reload through update_list.
    ''' </summary>
    Private Sub dtpNoticeDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpNoticeDate.DateValueChanged
        update_list()
    End Sub

    Private Sub txtNoticeKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtNoticeKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub btnPlanSearch_Click(sender As Object, e As EventArgs) Handles btnPlanSearch.Click
        update_list()
    End Sub

    Private Sub btnNoticeRefresh_Click(sender As Object, e As EventArgs) Handles btnNoticeRefresh.Click
        update_list()
    End Sub

    Private Sub btnNoticeAdd_Click(sender As Object, e As EventArgs) Handles btnNoticeAdd.Click

        Try

            ' Opens the notice form with key 0, while sbNoticeModify passes the selected key. The
            ' list reloads only when the form returns OK.
            Dim _frm As New frmOnlineNoticeAdd(0)
            If _frm.ShowDialog = DialogResult.OK Then
                update_list()
            End If

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    Private Sub btnNoticeModify_Click(sender As Object, e As EventArgs) Handles btnNoticeModify.Click
        sbNoticeModify()
    End Sub

    Private Sub lvNotice_DoubleClick(sender As Object, e As EventArgs) Handles lvNotice.DoubleClick
        sbNoticeModify()
    End Sub
    ''' <summary>
    ''' Shared by the modify button and a double-click on the list. It depends on intDataKey, which
    ''' any list selection or delete in this class can also change.
    ''' </summary>
    Private Sub sbNoticeModify()

        If intDataKey = 0 Then
            ShowMsg("수정할 공지사항을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Dim _frm As New frmOnlineNoticeAdd(intDataKey)
            If _frm.ShowDialog = DialogResult.OK Then
                update_list()
            End If

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        End Try

    End Sub
    Private Sub btnNoticeRemove_Click(sender As Object, e As EventArgs) Handles btnNoticeRemove.Click

        ' Reads the key straight from the list instead of intDataKey, so it does not depend on
        ' which list set the shared field last.
        Dim intNoticeKey As Integer = lvNotice.fnSelectKey("NoticeKey")
        If intNoticeKey = 0 Then
            ShowMsg("삭제할 공지사항을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbNewLine &
               "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try

            Me.Cursor = Cursors.WaitCursor

            ' The delete procedure's scalar result is read as a count, and any value above zero
            ' counts as success.
            If CInt(fnGetExecProcScalar(SV_MAIN, "CS_APP_NOTICE_DELETE",
                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                            New SqlParameter("@NoticeKey", intNoticeKey))) > 0 Then

                ' Clears the shared key so modify cannot open the notice that was just deleted.
                intDataKey = 0
                fnAddWorking(WORK_DELETE, "공지사항 삭제", 0, 0, 0, 0, False)

                ShowMsg("공지사항이 삭제되었습니다.", MsgBoxStyle.Information)

                update_list()

            Else

                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        Finally

            Me.Cursor = Cursors.Default

        End Try

    End Sub
    ''' <summary>
    ''' update_app(False) runs after the config dialog closes, whatever the user chose in it.
    ''' </summary>
    Private Sub btnOnlineMemberAppConfig_Click(sender As Object, e As EventArgs) Handles btnOnlineMemberAppConfig.Click

        Try

            Dim _frm As New frmOnlineMemberAppConfig
            _frm.ShowDialog()
            update_app(False)

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    Private Sub btnOnlineShopInfo_Click(sender As Object, e As EventArgs) Handles btnOnlineShopInfo.Click

        Try

            ' The form is built with 0, then intShopKey is set to 1 before it is shown.
            Dim _frm As New frmConfigShopInfo(0)
            _frm.intShopKey = 1
            _frm.ShowDialog()

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    Private Sub btnNorlaLioAppMsgSend_Click(sender As Object, e As EventArgs) Handles btnNorlaLioAppMsgSend.Click
        Try

            Dim _frm As New frmNorlaLioAppMsgSend()
            _frm.ShowDialog()

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        End Try
    End Sub

    ''' <summary>
    ''' Opens the notice image in a viewer that is not modal. Exceptions are caught and dropped, so
    ''' no error report appears.
    ''' </summary>
    Private Sub picNoticeImage_Click(sender As Object, e As EventArgs) Handles picNoticeImage.Click

        Try

            Dim _frm As New RiverControl.frmPhotoView(My.Resources.vitamin_icon, picNoticeImage.Image)
            _frm.Show()

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Selecting an inquiry sets the app member and inquiry keys and resets intMemberKey to 0. The
    ''' member info popup opened from this list therefore gets no linked member.
    ''' </summary>
    Private Sub lvCustomer_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCustomer.SelectedIndexChanged

        intAppMemberKey = lvCustomer.fnSelectKey("AppMemberKey")
        intDataKey = lvCustomer.fnSelectKey("CustomerKey")
        intMemberKey = 0

    End Sub

    Private Sub btnCustomerRefresh_Click(sender As Object, e As EventArgs) Handles btnCustomerRefresh.Click
        update_list()
    End Sub

    Private Sub dtpCustomerDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpCustomerDate.DateValueChanged
        update_list()
    End Sub

    Private Sub txtCustomerKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtCustomerKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub btnCustomerSearch_Click(sender As Object, e As EventArgs) Handles btnCustomerSearch.Click
        update_list()
    End Sub

    Private Sub btnCustomerAppMemberInfo_Click(sender As Object, e As EventArgs) Handles btnCustomerAppMemberInfo.Click
        sbAppMemberInfoPopup()
    End Sub

    ''' <summary>
    ''' Shared by the customer and member-request tabs. It passes whatever intAppMemberKey and
    ''' intMemberKey the last selection handler set.
    ''' </summary>
    Private Sub sbAppMemberInfoPopup()

        If intAppMemberKey = 0 Then
            ShowMsg("앱회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Dim _frm As New frmAppMemberInfo(intAppMemberKey, intMemberKey)
            _frm.ShowDialog()

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    Private Sub btnCustomerDetail_Click(sender As Object, e As EventArgs) Handles btnCustomerDetail.Click
        sbCustomerDetail()
    End Sub

    Private Sub lvCustomer_DoubleClick(sender As Object, e As EventArgs) Handles lvCustomer.DoubleClick
        sbCustomerDetail()
    End Sub
    ''' <summary>
    ''' Inquiries flagged RemoveTF cannot be opened. The list reloads after the detail dialog
    ''' closes, whatever its result, so any change made in it shows up.
    ''' </summary>
    Private Sub sbCustomerDetail()

        If intDataKey = 0 Then
            ShowMsg("문의 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If lvCustomer.fnSelectKey("RemoveTF") Then
            ShowMsg("삭제한 게시물은 확인할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try

            Dim _frm As New frmOnlineCustomerDetail(intDataKey)
            _frm.ShowDialog()

            update_list()

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        End Try

    End Sub

    ''' <summary>
    ''' Guard order is: an inquiry must be selected, it must not already be removed, an extra
    ''' confirmation is asked if it has a reply, and then a final confirmation. Cancelling at any
    ''' prompt stops without calling the database.
    ''' </summary>
    Private Sub btnCustomerRemove_Click(sender As Object, e As EventArgs) Handles btnCustomerRemove.Click

        If intDataKey = 0 Then
            ShowMsg("삭제할 문의 내역을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If lvCustomer.fnSelectKey("RemoveTF") Then
            ShowMsg("이미 삭제한 문의 내역입니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If lvCustomer.fnSelectKey("ReplyTF") Then
            If ShowMsg("답변이 완료된 내역입니다. 정말로 삭제하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbNewLine &
                   "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Deletes by intDataKey, which lvCustomer_SelectedIndexChanged set from CustomerKey.
            If CInt(fnGetExecProcScalar(SV_MAIN, "CS_APP_CUSTOMER_DELETE",
                            New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                            New SqlParameter("@CustomerKey", intDataKey))) > 0 Then

                intDataKey = 0
                fnAddWorking(WORK_DELETE, "이용문의 삭제", 0, 0, 0, 0, False)

                ShowMsg("이용문의가 삭제되었습니다.", MsgBoxStyle.Information)

                update_list()

            Else

                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        Finally

            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Caches the selected request's keys and names. The status and delete handlers read them, and
    ''' sbMemberReqUpdateStatus uses the names to build the push message text.
    ''' </summary>
    Private Sub lvMemberReq_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMemberReq.SelectedIndexChanged
        intAppMemberKey = lvMemberReq.fnSelectKey("AppMemberKey")
        strAppMemberName = lvMemberReq.fnSelectKey("AppMemberName")
        intMemberKey = lvMemberReq.fnSelectKey("MemberKey")
        strMemberName = lvMemberReq.fnSelectKey("MemberName")

    End Sub

    Private Sub txtMemberReqSearchKeyword_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberReqKeyword.KeyEnter
        update_list()
    End Sub

    Private Sub btnMemberReqSearch_Click(sender As Object, e As EventArgs) Handles btnMemberReqSearch.Click
        update_list()
    End Sub

    Private Sub btnMemberReqRefresh_Click(sender As Object, e As EventArgs) Handles btnMemberReqRefresh.Click
        update_list()
    End Sub

    Private Sub btnMemberReqAppMemberInfo_Click(sender As Object, e As EventArgs) Handles btnMemberReqAppMemberInfo.Click
        sbAppMemberInfoPopup()
    End Sub

    Private Sub lvMemberReq_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberReq.DoubleClick
        sbAppMemberInfoPopup()
    End Sub

    Private Sub btnMemberReqMemberPopup_Click(sender As Object, e As EventArgs) Handles btnMemberReqMemberPopup.Click
        ' Opens the member popup with the parent form as owner, using the member key cached from
        ' lvMemberReq.
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' Approval needs both keys to be non-zero and a JoinStatus of exactly "REQ". Any other status
    ''' is treated as already handled.
    ''' </summary>
    Private Sub btnMemberReqCom_Click(sender As Object, e As EventArgs) Handles btnMemberReqCom.Click

        If intAppMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If lvMemberReq.fnSelectKey("JoinStatus") <> "REQ" Then
            ShowMsg("이미 처리된 회원 연결 요청입니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        sbMemberReqUpdateStatus("COM")

    End Sub

    ''' <summary>
    ''' Rejection uses the same checks as approval, plus a confirmation warning that rejected
    ''' requests are deleted after 3 days.
    ''' </summary>
    Private Sub btnMemberReqRej_Click(sender As Object, e As EventArgs) Handles btnMemberReqRej.Click

        If intAppMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If lvMemberReq.fnSelectKey("JoinStatus") <> "REQ" Then
            ShowMsg("이미 처리된 회원 연결 요청입니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If ShowMsg("거절된 요청은 3일 후 삭제 처리됩니다." & vbNewLine &
                   "계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        sbMemberReqUpdateStatus("REJ")

    End Sub

    ''' <summary>
    ''' Cancel is refused only for "REJ", so requests in "REQ" or "COM" can both be cancelled. It
    ''' also warns about deletion after 3 days.
    ''' </summary>
    Private Sub btnMemberReqCancel_Click(sender As Object, e As EventArgs) Handles btnMemberReqCancel.Click

        If intAppMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If lvMemberReq.fnSelectKey("JoinStatus") = "REJ" Then
            ShowMsg("거절 처리된 회원 연결 요청은 취소할 수 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If ShowMsg("취소된 요청은 3일 후 삭제 처리됩니다." & vbNewLine &
                    "계속하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        sbMemberReqUpdateStatus("CANCEL")

    End Sub

    ''' <summary>
    ''' Writes the new JoinStatus, then logs the work, shows a message, queues a push message to the
    ''' app member and reloads, in that order. strStatus is expected to be "COM", "REJ" or "CANCEL".
    ''' </summary>
    Private Sub sbMemberReqUpdateStatus(strStatus As String)

        Try

            Me.Cursor = Cursors.WaitCursor

            '//1, 회원 수정
            If CInt(fnGetExecProcScalar(SV_MAIN, "CS_APP_MEMBER_JOINMEMBER_UPDATE_STATUS",
                                   New SqlParameter("@AppMemberKey", intAppMemberKey),
                                   New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@MemberKey", intMemberKey),
                                   New SqlParameter("@JoinStatus", strStatus))) > 0 Then

                ' Maps the status code to the word used in the log, the message box and the push
                ' text. For example, "COM" gives "승인", so the message box reads "회원 연결이 승인되었습니다.".
                ' Any other code leaves the word empty.
                Dim strText As String = ""
                If strStatus = "COM" Then
                    strText = "승인"
                ElseIf strStatus = "REJ" Then
                    strText = "거절"
                ElseIf strStatus = "CANCEL" Then
                    strText = "취소"
                End If

                fnAddWorking(WORK_UPDATE, "앱회원 요청 " & strText, intMemberKey, 0, 0, 0, False)

                ShowMsg("회원 연결이 " & strText & "되었습니다.", MsgBoxStyle.Information)

                ' The push insert's result is not checked, so a failed insert still leads to the
                ' reload. The text joins the cached app member name, the member name in brackets,
                ' strMemPopName and the status word.
                fnGetExecProcScalar(SV_MAIN, "CS_APP_MEMBER_PUSHMSG_INSERT",
                                       New SqlParameter("@AppMemberKey", intAppMemberKey),
                                       New SqlParameter("@SenderUserKey", VARS_LOGIN_USER_KEY),
                                       New SqlParameter("@MemberKey", intMemberKey),
                                       New SqlParameter("@PushMsg", strAppMemberName & "님께서 요청하신 [" & strMemberName & "] " & strMemPopName & " 등록이 " & strText & "되었습니다."))

                update_list()

            Else

                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        Finally

            Me.Cursor = Cursors.Default

        End Try

    End Sub

    ''' <summary>
    ''' Only requests in "REJ" or "CANCEL" can be deleted, and a final confirmation is asked first.
    ''' The delete targets the app member and member key pair.
    ''' </summary>
    Private Sub btnMemberReqDelete_Click(sender As Object, e As EventArgs) Handles btnMemberReqDelete.Click

        If intAppMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If intMemberKey = 0 Then
            ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If Not (lvMemberReq.fnSelectKey("JoinStatus") = "REJ" Or lvMemberReq.fnSelectKey("JoinStatus") = "CANCEL") Then
            ShowMsg("거절 또는 취소 처리된 요청만 삭제할 수 있습니다.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If ShowMsg("선택한 내역을 삭제하시겠습니까?" & vbNewLine &
                   "(마지막 확인 질문입니다.)", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try

            Me.Cursor = Cursors.WaitCursor

            '//1, 회원 삭제
            If CInt(fnGetExecProcScalar(SV_MAIN, "CS_APP_MEMBER_JOINMEMBER_UPDATE_DELETE",
                                   New SqlParameter("@AppMemberKey", intAppMemberKey),
                                   New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                                   New SqlParameter("@MemberKey", intMemberKey))) > 0 Then

                ' Clears intDataKey even though this delete used the app member and member keys.
                ' Any notice or inquiry key held there is lost as well.
                intDataKey = 0
                fnAddWorking(WORK_DELETE, "앱회원 연결 삭제", 0, 0, 0, 0, False)

                ShowMsg("회원 연결 요청이 삭제되었습니다.", MsgBoxStyle.Information)

                update_list()

            Else

                ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception

            fnErrorReport(Me.Text, ex)

        Finally

            Me.Cursor = Cursors.Default

        End Try

    End Sub

End Class
