' Drives a messaging settings dialog whose left list view picks one of six panels: sender numbers,
' KakaoTalk sender, KakaoTalk images, KakaoTalk templates, KakaoTalk alerts and SMS alerts. Load
' adds the menu items, each tagged with a letter, then fills the group combos, the sender limit
' and the KakaoTalk sender state, and then applies the spam-block, test-mode and permission
' restrictions. Selecting an item hides every panel, shows the one matching its tag and reloads
' that panel's data. Form fields such as the shared dt table, intSenderLimit and the Kakao sender
' key and flags carry values from these loaders to the rest of the class.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.CreditsPage
Imports KTPCBizLib
Imports RiverControl
Imports RiverControl.RcKakao
Imports RiverSchedule
Imports TabOrder

Partial Public Class frmConfigMessage
    Inherits frm00ShowDialog

    ''' <summary>
    ''' Holds the tag letter of the menu item selected most recently, written only by the selection
    ''' handler.
    ''' </summary>
    Dim strCurrentMenuIndex As String = ""
    ''' <summary>
    ''' Index of the menu item selected at the end of Load; 0 picks the first item, "D", so the
    ''' sender number panel opens by default.
    ''' </summary>
    Dim intDisplayIndex As Integer = 0
    Dim strSeedMenu As String = ""
    ''' <summary>
    ''' Reset to 0 on every menu change, so a key picked on one panel never carries over to another.
    ''' </summary>
    Dim intKey As Integer = 0
    Dim intSenderKey As Integer = 0
    ''' <summary>
    ''' Filled by update_info from the SenderLimit column; it stays 0 when no row comes back.
    ''' </summary>
    Dim intSenderLimit As Integer = 0
    Dim intSmsIdx As Integer = 0
    Dim dtpRegDate As Date = Now

    Dim intKakaoTempKey As Integer = 0

    ''' <summary>
    ''' Sender key from update_kakao; it is empty whenever the user has no KakaoTalk row.
    ''' </summary>
    Dim strKakaoSenderKey As String = ""
    ''' <summary>
    ''' Once this is True, update_kakao does not query the sender again; it goes back to False only
    ''' when no KakaoTalk row is found.
    ''' </summary>
    Dim blnKakaoSenderStatus As Boolean = False

    ''' <summary>
    ''' Kept in step with pnlTalkTemplateAddTF.Enabled by update_kakao.
    ''' </summary>
    Dim blnTalkTemplateAddTF As Boolean = False

    ''' <summary>
    ''' SeedMenu is a menu tag letter used by shortcuts; the default empty string means open on the
    ''' default panel.
    ''' </summary>
    Sub New(Optional SeedMenu As String = "")
        InitializeComponent()

        strSeedMenu = SeedMenu
    End Sub

    Private Sub frmServiceInfo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor = Cursors.WaitCursor

            lvConfig.Items.Add("발신번호 관리", 0).Tag = "D"
            lvConfig.Items.Add("카카오톡 관리", 0).Tag = "F"
            lvConfig.Items.Add("카카오톡 이미지", 0).Tag = "I"

            ' Without this plan flag the "K" item is never added, so a "K" seed finds nothing and
            ' the default panel stays shown.
            If VARS_USEPLAN.VARS_PRICE_TALK_TEMPLATE_TF = True Then
                lvConfig.Items.Add("카카오톡 템플릿", 0).Tag = "K"
            End If

            lvConfig.Items.Add("카카오톡 알림", 0).Tag = "H"
            lvConfig.Items.Add("문자 알림", 0).Tag = "G"

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

        ' These run after Finally, so they still run if adding the menu items failed.
        update_combo()
        update_info()
        update_kakao()

        ' Must come after update_kakao, which enables or disables btnSenderIdAdd and
        ' btnSenderIdRemove itself and would otherwise undo this.
        If VARS.VARS_LOGIN_SPAMBLOCK_TF = True Then
            btnSenderIdAdd.Enabled = False
            btnSenderIdRemove.Enabled = False

            btnSenderNumAdd.Enabled = False
            btnSenderNumModify.Enabled = False
            btnSenderNumRemove.Enabled = False
        End If

        If VARS.VARS_LOGIN_TEST_MODE_TF = True Then
            pnlSenderNumber.Enabled = False
            pnlKakaoSender.Enabled = False
            pnlKakaoImage.Enabled = False
            pnlKakaoTemplate.Enabled = False
            pnlAutoSmsList.Enabled = False
            pnlAutoTalkList.Enabled = False
        End If

        ' The empty Then branch keeps modify and remove enabled for user key 0 or an admin;
        ' everyone else loses them.
        If VARS.VARS_LOGIN_LOGINUSER_KEY = 0 Or VARS_MENUUSE.VARS_ADMIN_PERMIT_TF = True Then

        Else
            btnSenderNumModify.Enabled = False
            btnSenderNumRemove.Enabled = False
        End If

        ' Selecting an item raises SelectedIndexChanged, which shows the matching panel and loads
        ' its data.
        lvConfig.Items(intDisplayIndex).Selected = True

        ' Runs after the default selection, so a shortcut's panel replaces the default one.
        If strSeedMenu.Length > 0 Then
            '바로가기로 진입했다면 바로가기에서 지정한 tag로 화면업데이트
            ViewPnlConfig(strSeedMenu)
        End If
    End Sub


    Private Sub update_combo()
        FUNC_COMBO.fnSetAutoComboMsgGroup(cboSmsMsgGroup, "분류")
        FUNC_COMBO.fnSetAutoComboMsgGroup(cboTalkMsgGroup, "분류")
    End Sub

    Private Sub lvConfig_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvConfig.SelectedIndexChanged
        ' The event also fires when an item is deselected and nothing is selected; leaving here
        ' keeps the current panel on screen.
        If lvConfig.SelectedItems.Count = 0 Then Exit Sub

        Try
            intKey = 0

            strCurrentMenuIndex = lvConfig.SelectedItems(0).Tag.ToString

            ' Hide all six panels first so that only the chosen one ends up visible.
            pnlSenderNumber.Visible = False
            pnlKakaoSender.Visible = False
            pnlKakaoImage.Visible = False
            pnlKakaoTemplate.Visible = False
            pnlAutoSmsList.Visible = False
            pnlAutoTalkList.Visible = False

            Select Case strCurrentMenuIndex
                Case "D"
                    pnlSenderNumber.Visible = True
                    update_sendernum()
                ' No reload here: this panel shows the state that update_kakao set at load.
                Case "F"
                    pnlKakaoSender.Visible = True
                Case "I"
                    pnlKakaoImage.Visible = True
                    update_kakao_image()

                Case "K"
                    pnlKakaoTemplate.Visible = True
                    update_kakao_template()

                Case "G"
                    pnlAutoSmsList.Visible = True
                    update_auto_sms()
                Case "H"
                    pnlAutoTalkList.Visible = True
                    update_talk()
            End Select

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the first item whose tag equals ItemIndex, which raises the selection handler; an
    ''' unknown tag changes nothing.
    ''' </summary>
    Private Sub ViewPnlConfig(ItemIndex As String)
        For Each item As ListViewItem In lvConfig.Items
            If item.Tag.ToString = ItemIndex Then
                item.Selected = True
                Exit Sub
            End If
        Next
    End Sub

    Private Sub update_info()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT", {
                                                 New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Each row overwrites the value, so with several rows the last row's
                    ' SenderLimit is kept.
                    intSenderLimit = dr.Item("SenderLimit")
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub update_sendernum()
        Try
            Cursor = Cursors.WaitCursor

            ' Also refreshes the shared sender-number combo table, so the combos elsewhere get the
            ' same list this panel loads.
            VARS_COMBO.dtSenderNum = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_SELECT_COMBO", {
                                                                    New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_SENDERNUM_SELECT", {
                                                 New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                 New SqlClient.SqlParameter("@BlockTF", -1),
                                                 New SqlClient.SqlParameter("@UseTF", -1)})

            ' EndUpdate sits in Finally so the list is always unfrozen, even when the query or a
            ' row conversion throws.
            lvSenderNum.BeginUpdate()
            lvSenderNum.Items.Clear()

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    With lvSenderNum.Items.Add("", 0)
                        ' Needed so each status sub-item's own ForeColor shows instead of the
                        ' row's color.
                        .UseItemStyleForSubItems = False

                        .Tag = New RiverControl.RcCode("", dr)

                        .Text = dr.Item("SenderName").ToString
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr.Item("SenderNumber")))

                        ' For a verified number, fake-prevention wins; otherwise LimitDate is
                        ' compared with today's date at day precision. Example: LimitDate today+5
                        ' is not before today but is at or before today+10, so it shows "만료예정";
                        ' yesterday shows "기간만료"; today+30 shows "등록".
                        If CBool(dr.Item("ValidCheckTF")) Then
                            If CBool(dr.Item("FakePreventTF")) Then
                                .SubItems.Add("변작방지").ForeColor = Color.OrangeRed
                            Else
                                If CDate(dr.Item("LimitDate")) < CDate(Now.ToString("yyyy-MM-dd")) Then
                                    .SubItems.Add("기간만료").ForeColor = Color.Silver
                                Else
                                    If CDate(dr.Item("LimitDate")) <= CDate(Now.AddDays(10).ToString("yyyy-MM-dd")) Then
                                        .SubItems.Add("만료예정").ForeColor = Color.OrangeRed
                                    Else
                                        .SubItems.Add("등록").ForeColor = Color.MediumSeaGreen
                                    End If
                                End If
                            End If
                        Else
                            ' For an unverified number, an empty ValidStatus and the codes REQ,
                            ' REJ and EXP each get a label; any other code gets a blank sub-item
                            ' so later columns stay aligned.
                            If Not CBool(dr.Item("ValidCheckTF")) Then
                                If dr.Item("ValidStatus").ToString.Length = 0 Then
                                    .SubItems.Add("서류미제출").ForeColor = Color.OrangeRed
                                Else
                                    If dr.Item("ValidStatus").ToString = "REQ" Then
                                        .SubItems.Add("확인중").ForeColor = Color.DodgerBlue
                                    Else
                                        If dr.Item("ValidStatus").ToString = "REJ" Then
                                            .SubItems.Add("등록불가").ForeColor = Color.Silver
                                        Else
                                            If dr.Item("ValidStatus").ToString = "EXP" Then
                                                .SubItems.Add("기간만료").ForeColor = Color.Silver
                                            Else
                                                .SubItems.Add("")
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If

                        ' UseTF and BlockTF are both shown as a green ○ when true and a red × when
                        ' false.
                        If CBool(dr.Item("UseTF")) Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If

                        If CBool(dr.Item("BlockTF")) Then
                            .SubItems.Add("○").ForeColor = Color.MediumSeaGreen
                        Else
                            .SubItems.Add("×").ForeColor = Color.OrangeRed
                        End If


                        ' The sub-item order (name, number, status, use, block, reg date, limit
                        ' date) has to match the column order of lvSenderNum.
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr.Item("RegDate")))
                        .SubItems.Add(RiverControl.RcUserLib.fnFormatDate(dr.Item("LimitDate")))
                    End With
                Next
            End If

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvSenderNum.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' One row means a KakaoTalk channel is registered: add is disabled, remove is enabled and
    ''' template adding is allowed. No row resets the sender state and reverses those buttons.
    ''' </summary>
    Private Sub update_kakao()
        Try
            Cursor = Cursors.WaitCursor

            dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_USER_KAKAO_SELECT", {
                                                 New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY)})

            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    ' Every row sets the same controls, so with several rows the last row's values
                    ' win.
                    btnSenderIdAdd.Enabled = False
                    btnSenderIdRemove.Enabled = True

                    txtYellowId.Text = "@" & dr.Item("YellowID").ToString

                    strKakaoSenderKey = dr.Item("SenderKey")

                    If strKakaoSenderKey.Length > 0 Then
                        ' The remote sender check runs only while the status is still False, so a
                        ' sender already confirmed is not checked again on later reloads.
                        If blnKakaoSenderStatus = False Then
                            blnKakaoSenderStatus = RiverControl.RcKakao.fnKakaoSenderSearch(strKakaoSenderKey)
                        End If
                    End If

                    blnTalkTemplateAddTF = True

                    pnlTalkTemplateAddTF.Enabled = True
                Next
            Else
                ' The no-row case clears the key and the status so that a later registration
                ' starts the sender check over.
                btnSenderIdAdd.Enabled = True
                btnSenderIdRemove.Enabled = False

                txtYellowId.Text = ""
                strKakaoSenderKey = ""
                blnKakaoSenderStatus = False

                blnTalkTemplateAddTF = False

                pnlTalkTemplateAddTF.Enabled = False
            End If
            ' The message boxes read the channel from here, as sign-in left it.
            VARS.VARS_KAKAO_SENDER_KEY = strKakaoSenderKey

        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub


End Class
