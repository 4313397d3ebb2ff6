''' <summary>
''' A dialog for viewing and changing one member's consent settings, identified by the member key
''' passed to the constructor. On load it runs two select procedures: one fills the privacy-consent
''' fields, the other fills the per-channel consent check boxes and their date/status labels. On OK,
''' after a Yes/No confirmation, it saves the check boxes first. Only when that returns a positive
''' result does it save the privacy fields, then it writes a work log entry and returns
''' DialogResult.OK. A separate button opens the request dialog for the same member.
''' </summary>
Public Class frmMemberMsgRcvInfoModify
    Inherits frm00ShowDialog

    Private intMemberKey As Integer = 0
    Private blnAgreementTF As Boolean = False

    Public Sub New(ByVal MemberKey As Integer)

        ' 디자이너에서 이 호출이 요구됩니다.
        InitializeComponent()

        ' InitializeComponent() 호출 뒤에 초기화 코드를 추가하세요.
        ' 회원 키 
        intMemberKey = MemberKey

    End Sub

    ''' <summary>
    ''' Loading happens here rather than in the constructor, so the controls are filled each time
    ''' the form loads.
    ''' </summary>
    Private Sub frmMemberMsgRcvInfoModify_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        update_member()
    End Sub

    Private Sub sbInitCustomName()

    End Sub

    Private Function fnAgreeDateText(ByVal value As Object) As String
        ' A DBNull or whitespace-only value gives an empty string, so the label then starts with
        ' the separator text alone.
        If IsDBNull(value) OrElse value.ToString().Trim() = "" Then Return ""
        ' Any other value goes through CDate and shows as 24-hour time to the minute, with seconds
        ' dropped. A string that is not a date makes CDate throw, which lands in update_member's
        ' Catch and leaves the later controls unfilled.
        Return CDate(value).ToString("yyyy-MM-dd HH:mm")
    End Function

    Private Sub update_member()
        Try
            Cursor = Cursors.WaitCursor

            ' Both lookups send the logged-in user key along with the member key.
            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_PRIVACY_SELECT",
                                            New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                            New SqlClient.SqlParameter("@MemberKey", intMemberKey))

            '회원 정보 불러오기(Insert가 아닐 경우)
            If dt.Rows.Count > 0 Then
                ' Each row overwrites the same controls, so if several rows come back, the last
                ' row's values are the ones shown.
                For Each dr As DataRow In dt.Rows
                    rsAgreeStatus.fnSetValue = dr("AgreeStatus")
                    dtpAgreeDate.Value = dr("RegDate")
                    txtAgreeSource.Text = dr("AgreeSource").ToString
                    txtAgreeSourceDetail.Text = dr("AgreeSourceDetail").ToString
                    txtPrivacyItem.Text = dr("PrivacyItem").ToString
                    txtPrivacyPurpose.Text = dr("PrivacyPurpose").ToString
                    txtPrivacyPeriod.Text = dr("PrivacyPeriod").ToString
                Next
            Else
                ' With no privacy row, the status control is set to -1 and the other privacy
                ' fields keep their designer values.
                rsAgreeStatus.fnSetValue = -1 '미정 세팅
            End If

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_AGREEMENT_SELECT",
                                           New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                           New SqlClient.SqlParameter("@MemberKey", intMemberKey))


            '회원 정보 불러오기(Insert가 아닐 경우)
            If dt.Rows.Count > 0 Then
                ' As with the privacy lookup, any later row overwrites earlier ones; with no rows,
                ' the check boxes and labels keep their designer state.
                For Each dr As DataRow In dt.Rows
                    '1. 이용약관 동의
                    '문자
                    chkSmsTF.Checked = dr("SmsTF")
                    ' An empty date shows no date text, and the remaining controls are still
                    ' filled from the row.
                    txtSmsDate.Text = fnAgreeDateText(dr("SmsDate")) & " 수신 " & IIf(dr("SmsTF"), "동의", "거부")
                    ' Green marks consent and red marks refusal, matching the word appended to the
                    ' label above.
                    txtSmsDate.ForeColor = IIf(dr("SmsTF"), Color.MediumSeaGreen, Color.OrangeRed)

                    '카톡
                    chkPushTF.Checked = dr("PushTF")
                    txtPushDate.Text = fnAgreeDateText(dr("PushDate")) & " 수신 " & IIf(dr("PushTF"), "동의", "거부")
                    txtPushDate.ForeColor = IIf(dr("PushTF"), Color.MediumSeaGreen, Color.OrangeRed)

                    '이메일
                    chkEmailTF.Checked = dr("EmailTF")
                    txtEmailDate.Text = fnAgreeDateText(dr("EmailDate")) & " 수신 " & IIf(dr("EmailTF"), "동의", "거부")
                    txtEmailDate.ForeColor = IIf(dr("EmailTF"), Color.MediumSeaGreen, Color.OrangeRed)

                    '2. 마케팅정보 수신 동의
                    '문자
                    chkMarketingTF.Checked = dr("MarketingTF")
                    txtMarketingDate.Text = fnAgreeDateText(dr("MarketingDate")) & " 수신 " & IIf(dr("MarketingTF"), "동의", "거부")
                    txtMarketingDate.ForeColor = IIf(dr("MarketingTF"), Color.MediumSeaGreen, Color.OrangeRed)

                    '카톡
                    chkMarketingPushTF.Checked = dr("MarketingPushTF")
                    txtMarketingPushDate.Text = fnAgreeDateText(dr("MarketingPushDate")) & " 수신 " & IIf(dr("MarketingPushTF"), "동의", "거부")
                    txtMarketingPushDate.ForeColor = IIf(dr("MarketingPushTF"), Color.MediumSeaGreen, Color.OrangeRed)

                    '이메일
                    chkMarketingEmailTF.Checked = dr("MarketingEmailTF")
                    txtMarketingEmailDate.Text = fnAgreeDateText(dr("MarketingEmailDate")) & " 수신 " & IIf(dr("MarketingEmailTF"), "동의", "거부")
                    txtMarketingEmailDate.ForeColor = IIf(dr("MarketingEmailTF"), Color.MediumSeaGreen, Color.OrangeRed)

                    '팩스
                    chkMarketingFaxTF.Checked = dr("MarketingFaxTF")
                    txtMarketingFaxDate.Text = fnAgreeDateText(dr("MarketingFaxDate")) & " 수신 " & IIf(dr("MarketingFaxTF"), "동의", "거부")
                    txtMarketingFaxDate.ForeColor = IIf(dr("MarketingFaxTF"), Color.MediumSeaGreen, Color.OrangeRed)

                Next
            End If

        Catch ex As Exception
            ' Any failure in either lookup is reported with the form title, and the controls
            ' filled so far stay as they are.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Runs on every path, so the wait cursor never stays after an error.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Function fnFormValidCheck() As Boolean
        ' The panel and buttons are disabled before the question is shown. If the answer is No,
        ' btnOk_Click re-enables them. If it is Yes, they stay disabled through the save until its
        ' Finally block.
        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        If FUNC_MSGBOX.ShowMsg("회원의 동의 상태를 변경하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = DialogResult.No Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Re-entry is blocked while the two saves run, because fnFormValidCheck leaves the buttons
    ''' disabled.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If Not fnFormValidCheck() Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor


            ' The check box states are saved first. The privacy save below runs only when this
            ' scalar result is above zero, and zero or less shows the generic error message.
            Dim intResult As Integer = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_AGREEMENT_UPDATE",
                                                                  New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                                  New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                                  New SqlClient.SqlParameter("@SmsTF", chkSmsTF.Checked),
                                                                  New SqlClient.SqlParameter("@PushTF", chkPushTF.Checked),
                                                                  New SqlClient.SqlParameter("@EmailTF", chkEmailTF.Checked),
                                                                  New SqlClient.SqlParameter("@MarketingTF", chkMarketingTF.Checked),
                                                                  New SqlClient.SqlParameter("@MarketingPushTF", chkMarketingPushTF.Checked),
                                                                  New SqlClient.SqlParameter("@MarketingEmailTF", chkMarketingEmailTF.Checked),
                                                                  New SqlClient.SqlParameter("@MarketingFaxTF", chkMarketingFaxTF.Checked))

            If intResult > 0 Then
                ' The privacy fields are sent from the controls as loaded and edited. This form
                ' does not undo the agreement update above if this call returns zero or less.
                intResult = DBCONN.fnGetExecProcScalar(DBCONN.SV_MAIN, "CS_MEMBER_PRIVACY_INSERT_UPDATE",
                                                       New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                       New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                       New SqlClient.SqlParameter("@AgreeStatus", rsAgreeStatus.fnGetValue),
                                                       New SqlClient.SqlParameter("@AgreeDate", dtpAgreeDate.Value),
                                                       New SqlClient.SqlParameter("@AgreeSource", txtAgreeSource.Text),
                                                       New SqlClient.SqlParameter("@AgreeSourceDetail", txtAgreeSourceDetail.Text),
                                                       New SqlClient.SqlParameter("@PrivacyItem", txtPrivacyItem.Text),
                                                       New SqlClient.SqlParameter("@PrivacyPurpose", txtPrivacyPurpose.Text),
                                                       New SqlClient.SqlParameter("@PrivacyPeriod", txtPrivacyPeriod.Text))

                ' Only when both results are positive is the change logged, confirmed to the user
                ' and reported to the caller as OK.
                If intResult > 0 Then
                    'Log 저장
                    FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_UPDATE, "동의 상태 변경", intMemberKey, 0, 0, 0, False)
                    FUNC_MSGBOX.ShowMsg("회원 동의 상태가 변경되었습니다.", MsgBoxStyle.Information)
                    ' Returns OK to the caller; for a form shown with ShowDialog, setting this
                    ' also closes it.
                    Me.DialogResult = DialogResult.OK
                Else
                    FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
                End If
            Else
                FUNC_MSGBOX.ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            ' Re-enables the controls after success, failure or an exception, so a failed save can
            ' be retried.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    ' 온라인 이용약관 동의 요청 버튼
    Private Sub btnMsgRcvReq_Click(sender As Object, e As EventArgs) Handles btnMsgRcvReq.Click
        Try
            ' Using disposes the request dialog once it closes; its result is ignored and this
            ' form's fields are not reloaded afterwards.
            Using frm As New frmMemberMsgRcvRequest(intMemberKey)
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

End Class
