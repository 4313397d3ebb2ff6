' Sets up the SMS user control and refreshes the list on its selected tab. The Load handler runs
' in a fixed order: it applies custom column captions, fills the combo boxes, and enables or
' removes buttons and tabs from permission flags and settings. It then reads message prices and
' sets FORM_LOAD_COMPLETE_TF, which update_list checks before doing anything. A refresh starts
' BackgroundWorker1, whose DoWork picks a fill routine by the selected tab's name and runs it on
' the UI thread. blnReloadPending carries a refresh request that arrives mid-run over to
' RunWorkerCompleted, which starts the run again.
Imports System.Data.SqlClient
Imports System.IO
Imports RiverControl
Imports WMPLib

Partial Public Class ucSms
    Inherits uc00UserControl

    ''' <summary>
    ''' These fields are declared WithEvents so that handlers elsewhere in the class can bind to
    ''' them with Handles clauses.
    ''' </summary>
    Public WithEvents btnMmsImageView As RiverControl.RiverButtonTop
    Public WithEvents btnSmsCall As RiverControl.RiverButtonTop
    Public WithEvents btnSmsSms As RiverControl.RiverButtonTop
    Public WithEvents btnSmsMemberPopup As RiverControl.RiverButtonTop
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents btnMemberModify As RiverControl.RiverButtonTop
    Public WithEvents btnSmsCancel As RiverControl.RiverButtonTop
    Public WithEvents Label37 As System.Windows.Forms.Label

#Region "폼 이벤트 처리 (로드 , 폼촐력/엑셀, 닫기)"

    ''' <summary>
    ''' Prices are read by sbMessagePrice before sbContentsPriceCal runs, and both run after
    ''' permissions have removed or kept the tabs.
    ''' </summary>
    Private Sub ucSms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()
        sbMessagePrice()
        sbContentsPriceCal()

        dtpSendDate.fnSetStartDate = Now
        dtpTalkDate.fnSetStartDate = Now

        If VARS_GIFTSHOP_USE_TF Then
            UcGiftCouponList1.intProjectKey = 15
            UcGiftCouponList1.intUserKey = VARS_LOGIN_USER_KEY
        Else
            tabGiftList.Dispose()
        End If

        ' update_list does nothing until this flag is set, so any refresh requested earlier in
        ' loading is ignored.
        FORM_LOAD_COMPLETE_TF = True

        ' The first list fill runs only for small member counts: 999 members fills the selected
        ' tab now, while 1000 leaves it empty until a refresh is requested, for example through
        ' fnCallRefresh.
        If VARS_MEMBER_COUNT < 1000 Then
            update_list()
        End If
    End Sub

    Private Sub sbMessagePrice()
        Try
            ' Usage and price settings for the logged-in user come from the stored procedure, and
            ' the result goes into the shared dt field.
            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))
            If dt.Rows.Count > 0 Then
                ' Every row overwrites the same fields, so if several rows come back the last one
                ' wins; with no rows the earlier values stay unchanged.
                For Each dr As DataRow In dt.Rows
                    intSmsMoney = dr("SmsMoney")
                    VARS_LOGIN_SPAMWARN_TF = dr("SpamWarnTF")
                    VARS_LOGIN_SPAMBLOCK_TF = dr("SpamBlockTF")

                    intPriceTalk = dr("talk")
                    intPriceTalkF = dr("talkF")
                    intPriceTalkImg = dr("talkImg")

                    intPriceSms = dr("sms")
                    intPriceLms = dr("lms")
                    intPriceMms = dr("mms")
                Next
            End If
        Catch ex As Exception
            ' On failure the error is reported under the control's Text, and any price fields not
            ' yet assigned keep their previous values.
            fnErrorReport(MyBase.Text, ex)
        End Try
    End Sub

    Private Sub sbInitPermit()
        If Not Me.DesignMode Then
            If VARS_ADMIN_TF Then
            End If

            ' The saved default tab is selected only when the setting is non-empty and a page with
            ' that key exists.
            If My.Settings.DEFAULT_TAB_MSG.Length > 0 AndAlso TabControl1.TabPages.ContainsKey(My.Settings.DEFAULT_TAB_MSG) Then
                TabControl1.SelectTab(My.Settings.DEFAULT_TAB_MSG)
            End If

            If VARS_PERMIT_MEMBER_ADD_TF Then           'VARS_PERMIT_MEMBER_ADD_TF 환자 추가
            End If
            ' Each button's enabled state follows the permission flag directly, so the flag both
            ' enables and disables.
            btnMemberModify.Enabled = VARS_PERMIT_MEMBER_ADD_TF
            btnMemberModifyTalk.Enabled = VARS_PERMIT_MEMBER_ADD_TF
            btnMemberAdd.Enabled = VARS_PERMIT_MEMBER_ADD_TF
            btnDenyMemberModify.Enabled = VARS_PERMIT_MEMBER_ADD_TF

            If VARS_SMS_TF Then                         '문자 사용
            Else
                ' Disposing a tab page removes it from TabControl1, so DoWork can no longer find
                ' it as the selected tab.
                tabSmsSend.Dispose()
                tabSmsList.Dispose()
                tab080Deny.Dispose()
            End If
            btnSmsSms.Enabled = VARS_SMS_TF
            btnCouponAdd.Enabled = VARS_SMS_TF
            btnCouponSmsSend.Enabled = VARS_SMS_TF
            btnCallSms.Enabled = VARS_SMS_TF
            btnRecordSms.Enabled = VARS_SMS_TF
            btnTalkSendSms.Enabled = VARS_SMS_TF
            btnDenySms.Enabled = VARS_SMS_TF

            If VARS_EXCEL_TF Then
            End If
            btnSmsExcel.Enabled = VARS_EXCEL_TF
            btnTalkExcel.Enabled = VARS_EXCEL_TF
            btnCallExcel.Enabled = VARS_EXCEL_TF
            btnRecordExcel.Enabled = VARS_EXCEL_TF
            btnFaxExcel.Enabled = VARS_EXCEL_TF
            btnDenyExcel.Enabled = VARS_EXCEL_TF
            btnMsgStatusExcel.Enabled = VARS_EXCEL_TF
            btnCallStatusExcel.Enabled = VARS_EXCEL_TF

            If VARS_PRINT_TF Then
            End If

            If VARS_PRINT_FORM_TF Then
            End If

            If VARS_MENU_PAYMENT_TF Then
            End If

            If VARS_MENU_STATUS_TF Then
            End If

            If VARS_MENU_PRODUCT_TF Then                'VARS_MENU_PRODUCT_TF 상품
            End If

            If VARS_USE_STOCK_TF Then
            End If
            If VARS_MENU_STOCK_TF Then
            End If

            If VARS_USE_AGENT_TF Then
            End If

            If VARS_MENU_AGENT_TF Then
            End If
            If VARS_MENU_ACCOUNT_TF Then                     '입출금

            End If
            If VARS_USE_NONMEMBER_TF Then

            End If

            If My.Settings.CONFIG_CID_USEDIV.ToUpper = "A" Or My.Settings.CONFIG_CID_USEDIV.ToUpper = "B" Or My.Settings.CONFIG_CID_USEDIV.ToUpper = "I" Then
                If VAR_CID_OPEN Then
                    btnCallKeyIn.Enabled = True
                    btnSmsCall.Enabled = True
                    btnCallCall.Enabled = True
                Else
                    btnCallKeyIn.Enabled = False
                    btnSmsCall.Enabled = False
                    btnCallCall.Enabled = False
                End If
            Else
                btnCallKeyIn.Enabled = False
                btnSmsCall.Enabled = False
                btnCallCall.Enabled = False
            End If

            ' The notification-talk tab is removed when no sender key is configured.
            If VARS_KAKAO_SENDER_KEY.Length = 0 Then
                tabTalk.Dispose()
            Else

            End If

            '녹취
            If VAR_RECORD_STATUS = "A" And Directory.Exists(VAR_RECORD_PATH) Then
                ' If creating the media player throws, the exception is caught and the recording
                ' tab is kept.
                Try
                    player = New WindowsMediaPlayer
                    If player Is Nothing Then
                        btnRecordPlay.Enabled = False
                        btnRecordStop.Enabled = False
                    End If
                Catch ex As Exception

                End Try
            Else
                ' The recording list tab stays only when the status is "A" and the recording
                ' folder exists.
                tabRecordList.Dispose()
            End If

            ' Test mode runs last, so it overrides the earlier VARS_SMS_TF setting for
            ' btnTalkSendSms.
            If VARS_LOGIN_TEST_MODE_TF Then
                btnSmsRecharge.Enabled = False
                btnSenderList.Enabled = False
                btnSenderList.Enabled = False
                btnTalkSendSms.Enabled = False
            End If
        End If
    End Sub

    Private Sub sbInitCombo()
        If Not Me.DesignMode Then
            frmSearchDetail.fnSetCombo()
            fnSetAutoComboMemberStatus(cboMemberStatus)
            fnSetAutoComboGroup(cboMemberGroup, VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & " 선택")
            fnSetAutoComboTag(cboMemberTag, "태그 선택")
            fnSetAutoComboLoginUserName(cboUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택")
            fnSetAutoComboLoginUserName(cboRcvUserName, VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME & " 선택")
            fnSetAutoComboSmsReceiver(cboReceiver)

            '광고성 관련
            cboMarketingTF.Items.Clear()
            ' Marketing filter keys are -1 for the header entry, 1 for agreed and 0 for refused.
            cboMarketingTF.Items.Add(New rcCode("광고 수신", -1))
            cboMarketingTF.Items.Add(New rcCode("동의", 1))
            cboMarketingTF.Items.Add(New rcCode("거부", 0))
            cboMarketingTF.fnSetKey("") = 1

            ' Only cboSender is cleared before filling; the other two sender combos are filled
            ' with a header caption.
            cboSender.Items.Clear()
            fnSetAutoComboSmsSender(cboSender, "")
            fnSetAutoComboSmsSender(cboSendSender, "발신번호")
            fnSetAutoComboSmsSender(cboMsgStatusSender, "발신번호")

            cboSendSender.SelectedIndex = 0
            cboMsgStatusSender.SelectedIndex = 0

            UcMsgBox1.fnSetAdverTF = My.Settings.SMS_SEND_ADVER_TF
            chkAdverTF.Checked = My.Settings.SMS_SEND_ADVER_TF

            ' A positive saved receiver number is preselected; otherwise the combo is set to the
            ' "0" entry.
            If My.Settings.SMS_RECEIVER_NUMBER > 0 Then
                rcCode.fnSetComboValue(cboReceiver, My.Settings.SMS_RECEIVER_NUMBER)
            Else
                rcCode.fnSetComboValue(cboReceiver, "0")
            End If

            ' Record direction keys: "0" for the header entry, "I" for incoming, "O" for outgoing.
            cboRecordRcvDiv.Items.Add(New rcCode("구분", "0"))
            cboRecordRcvDiv.Items.Add(New rcCode("수신", "I"))
            cboRecordRcvDiv.Items.Add(New rcCode("발신", "O"))
            cboRecordRcvDiv.fnSetKey("") = "0"

            ' The reservation defaults to the same time tomorrow.
            dtpReserveDate.Value = Now.AddDays(1)
            dtpReserveTime.Value = Now

            dtpCouponDate.fnSetDateThisMonth()

            ' The send button starts enabled only if the message box already reports valid
            ' content.
            btnSmsSend.Enabled = UcMsgBox1.fnGetValidTF()
        End If
    End Sub

    Private Sub sbInitCustomName()
        ' When custom names are not set, the captions from the designer stay unchanged.
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            chMemberNo.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroup.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            chMobile2.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2
            chMemberPoint.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT

            chMemberNoCoupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO
            chMemberNameCoupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickNameCoupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroupCoupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chMobile1Coupon.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1

            chMemberNameSms.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chMobile1Sms.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            chMemberNameTalk.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chMobile1Talk.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            chMemberNameCall.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickNameCall.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chMemberGroupCall.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP
            chUserNameCall.Text = VARS_CUSTOMNAME.CUSTOM_NAME_USERNAME
            chMemberNameFax.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chFaxFax.Text = VARS_CUSTOMNAME.CUSTOM_NAME_FAXNUM

            ' Auto-select button captions are the custom mobile field names with "선택" appended.
            btnAutoCheckMember.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1 & "선택"
            btnAutoCheckParent.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2 & "선택"
            chEtcInfo1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC1
            chEtcInfo2.Text = VARS_CUSTOMNAME.CUSTOM_NAME_ETC2
        End If
    End Sub

    ''' <summary>
    ''' Public entry point that lets other code refresh whichever tab is selected.
    ''' </summary>
    Sub fnCallRefresh()
        update_list()
    End Sub

    Sub fnCallRefreshCID()
        ' This refresh runs only while the call list tab is shown; other tabs are left unchanged.
        If TabControl1.SelectedTab.Name = tabCallList.Name Then
            update_list()
        End If
    End Sub

    Sub fnCallMemberInfoPopup()
        ' The member popup opens only when a positive member key is held.
        If intMemberKey > 0 Then
            fnMemberPopup(ParentForm, intMemberKey)
        End If
    End Sub

#End Region

#Region "리스트 업데이트"

    Private Sub update_list()
        If FORM_LOAD_COMPLETE_TF Then
            ' When a fill is already running this asks it to cancel and marks a reload, which
            ' starts when the running fill completes.
            If BackgroundWorker1.IsBusy Then
                blnReloadPending = True
                BackgroundWorker1.CancelAsync()
            Else
                ' Progress counters and the shown rate are reset before each run, and the progress
                ' panel is brought to the front.
                intWork = 0
                intWorkRate = 0
                txtRate.Text = "0"
                pnlProgress.Visible = True
                pnlProgress.BringToFront()
                BackgroundWorker1.RunWorkerAsync()
            End If
        End If
    End Sub

#End Region

#Region " Backgroundworker event "

    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Only the tab selected when the work starts is filled; a tab not named here gets no work. The
        ' lists are filled on the UI thread (Mono's controls fail when filled from the worker's).
        Invoke(Sub()
                   ' The selected tab is read inside the Invoke call on the UI thread, so a tab
                   ' switch after this point does not change which list is filled.
                   Select Case TabControl1.SelectedTab.Name
                       Case tabSmsSend.Name
                           UpdateList_Member() '환자리스트

                       Case tabCoupon.Name
                           UpdateList_Coupon() '쿠폰리스트

                       Case tabSmsList.Name
                           UpdateList_SMS()      '문자

                       Case tabTalk.Name
                           UpdateList_TALK()     '알림톡

                       Case tabCallList.Name
                           UpdateList_Call()     '콜 히스트로이

                       Case tabRecordList.Name
                           UpdateList_Record() '녹취

                       Case tabFaxList.Name
                           UpdateList_Fax()

                       Case tabEmailList.Name
                           UpdateList_Email()

                       Case tab080Deny.Name
                           UpdateList_Deny()

                       Case tabMsgStatus.Name
                           UpdateList_MsgStatus()

                       Case tabCallStatus.Name
                           UpdateList_CallStatus()
                   End Select
               End Sub)
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As System.Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ' The percentage reported by the fill routines sets the bar, and the text box shows the
        ' bar's value.
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As System.Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' The panel is hidden whether the run finished or was cancelled.
        pnlProgress.Visible = False
        If blnReloadPending Then
            ' The flag is cleared before calling update_list; because the worker is no longer busy
            ' here, that call starts a fresh run instead of cancelling again.
            blnReloadPending = False
            update_list()
        End If
    End Sub

#End Region

End Class
