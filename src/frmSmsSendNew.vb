' Builds and sends one text or talk message to a list of recipients, then shows a summary of the
' results. Recipients come from one of two places: a single member loaded from the database by
' key, or rows copied from a caller's list view, whose column headers also become extra macros.
' Load reads prices and balance through sbMessagePrice before it fills the lists. The
' MsgTypeChange and CheckedCountChange events keep the cost line and the low-balance marker
' current through sbContentsPriceCal. OK runs fnFormValidCheck, uploads a new image by FTP if one
' is attached, and then calls sbSendSms. sbSendSms reads each checked row's numbers through the
' field names that the list fill stored in strCodeName1 and strCodeName2.
Imports System.Data.SqlClient
Imports System.Windows.Forms.ListViewItem
Imports FluentFTP
Imports RiverControl


''' <summary>
''' The form takes its recipients from one of two constructors. When no source list is given, the
''' recipients are loaded from the database by intMemberKey.
''' </summary>
Public Class frmSmsSendNew
    Inherits frm00ShowDialog

    ''' <summary>
    ''' In database mode this is the key of the member loaded. In list mode, a value above zero
    ''' pre-checks the copied row with the same MemberKey. Zero pre-checks nothing.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' When Nothing, UpdateList_MemberList queries the database. Otherwise its rows are copied, and
    ''' each header becomes a macro that sbSendSms fills from the row's source index.
    ''' </summary>
    Private lvSourceList As ListView
    ''' <summary>
    ''' A non-empty path is handed to UcMsgBox1 as the MMS attachment at the very end of Load, after
    ''' both lists are filled.
    ''' </summary>
    Private strFileName As String = ""

    Private blnSmsModeTF As Boolean = False
    ''' <summary>
    ''' Set only by the MsgTypeChange event. "SMS", "LMS", "MMS", "TALK", "TALKF" and "TALKIMG" each
    ''' select a unit price. Any other value, including the initial empty string, prices every
    ''' message at zero.
    ''' </summary>
    Private strMsgType As String = ""

    ''' <summary>
    ''' These hold the tag field names that sbSendSms reads as the first and second number. They are
    ''' rewritten for every row during the list fill, so the row added last decides the names used
    ''' for all rows. Empty means no number is read.
    ''' </summary>
    Private strCodeName1 As String = ""
    Private strCodeName2 As String = ""

    ''' <summary>
    ''' The balance loaded by sbMessagePrice. It must exceed the total cost, or sbContentsPriceCal
    ''' shows clNoMoney.
    ''' </summary>
    Private intSmsMoney As Integer = 0

    ''' <summary>
    ''' Unit prices per message type, loaded by sbMessagePrice. They stay zero if the query returns
    ''' no row, which makes every cost zero.
    ''' </summary>
    Private intPriceTalk As Integer = 0
    Private intPriceTalkF As Integer = 0
    Private intPriceTalkImg As Integer = 0
    Private intPriceSms As Integer = 0
    Private intPriceLms As Integer = 0
    Private intPriceMms As Integer = 0

    ''' <summary>
    ''' Set from frmSmsDelaySet while chkDelayTF is checked, and reset to zero when it is unchecked.
    ''' After every intDelayCount successful rows, sbSendSms moves the reservation time forward by
    ''' intDelayMinute.
    ''' </summary>
    Private intDelayCount As Integer = 0
    Private intDelayMinute As Integer = 0

    ''' <summary>
    ''' Both flags are set only inside fnFormValidCheck, which clears them first, so each send
    ''' decides its own delay.
    ''' </summary>
    Private blnFishingTF As Boolean = False
    Private blnSpamDelayTF As Boolean = False

    ''' <summary>
    ''' Key of the last message picked from the saved-message list. sbSendSms uses it to build the
    ''' saved image's file name. It keeps its value until another message is picked.
    ''' </summary>
    Private intMessageKey As Integer = 0

    ''' <summary>
    ''' With no source list and intMemberKey left at 0, UpdateList_MemberList queries the database
    ''' with member key 0.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The list arrives typed as RiverLsitView and is stored as a plain ListView. Only its Columns
    ''' and Items are read.
    ''' </summary>
    Public Sub New(MemberKey As Integer, SourceList As RiverLsitView, Optional SmsModeTF As Boolean = False)
        InitializeComponent()
        intMemberKey = MemberKey
        lvSourceList = SourceList
        blnSmsModeTF = SmsModeTF
    End Sub

    ''' <summary>
    ''' FileName is applied as the MMS file at the end of Load.
    ''' </summary>
    Public Sub New(MemberKey As Integer, FileName As String, Optional SmsModeTF As Boolean = False)
        InitializeComponent()
        intMemberKey = MemberKey
        strFileName = FileName
        blnSmsModeTF = SmsModeTF
    End Sub

    ''' <summary>
    ''' Stays False while Load sets the initial control values. This keeps the advertisement warning
    ''' and the rsModal handler from acting on those programmatic changes.
    ''' </summary>
    Dim FORM_LOAD_COMPLETE_TF As Boolean = False

    ''' <summary>
    ''' Order matters here. The combos and settings come first, then the prices, then the completion
    ''' flag, then the lists, and the attachment comes last, so the cost shown after the lists fill
    ''' already uses the loaded prices.
    ''' </summary>
    Private Sub frmSmsSend_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        sbInitCustomName()

        cboSender.Items.Clear()

        Call FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "")
        Call FUNC_COMBO.fnSetAutoComboSmsReceiver(cboReceiver)

        ' Setting chkAdverTF.Checked here raises CheckedChanged. Because FORM_LOAD_COMPLETE_TF is
        ' still False, no warning appears, and the handler only passes the flag on to UcMsgBox1.
        UcMsgBox1.fnSetAdverTF = My.Settings.SMS_SEND_ADVER_TF
        chkAdverTF.Checked = My.Settings.SMS_SEND_ADVER_TF
        ' The receiver index is used by sbSendSms: 0 sends to the first number, 1 to the second, 2
        ' to both, and 3 to the second only when the first is empty. A stored value of zero or
        ' less falls back to "0".
        If My.Settings.SMS_RECEIVER_NUMBER > 0 Then
            Call RcCode.fnSetComboValue(cboReceiver, CStr(My.Settings.SMS_RECEIVER_NUMBER), "")
        Else
            Call RcCode.fnSetComboValue(cboReceiver, "0", "")
        End If

        ' The default reservation is tomorrow at the current hour and minute. The picker values
        ' only count when chkReserveTF is checked.
        dtpReserveDate.Value = Now.AddDays(1)
        dtpReserveTime.Value = Now

        btnGiftSend.Visible = FUNC_GIFT.VARS_GIFTSHOP_USE_TF
        ' OK is enabled only while the message editor reports valid content. The recharge and
        ' sender-list handlers re-evaluate this after their dialogs close.
        btnOk.Enabled = UcMsgBox1.fnGetValidTF()

        ' In test login mode, recharging and editing senders are blocked. Sending itself is not
        ' affected here.
        If VARS_LOGIN_TEST_MODE_TF Then
            btnSmsRecharge.Enabled = False
            btnSenderList.Enabled = False
        End If

        ' Loads the prices before the lists fill, because filling the list raises
        ' CheckedCountChange and so recalculates the cost.
        sbMessagePrice()

        FORM_LOAD_COMPLETE_TF = True

        Call UpdateList_MemberList()
        Call UpdateList_Macro()

        ' Uses Length rather than a null check. The field starts as "" and is only replaced by a
        ' constructor argument.
        If strFileName.Length > 0 Then
            UcMsgBox1.fnSetMmsFile(strFileName)
        End If
    End Sub

    ''' <summary>
    ''' When the form is shown modeless, the modal toggle is hidden and an explanatory label is
    ''' shown in its place.
    ''' </summary>
    Private Sub frmSmsSend_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        If Modal = False Then
            rsModal.Visible = False
            txtModalMsg.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the balance, spam flags and unit prices for the logged-in user. Each row overwrites
    ''' the fields, so the last row wins. On an exception the error is reported and the fields keep
    ''' their previous values. fnFormValidCheck calls this again just before sending, to refresh
    ''' both the balance and the spam flags.
    ''' </summary>
    Private Sub sbMessagePrice()
        Try
            dt = fnGetExecProcSelect(0, "CS_USER_USEINFO_SELECT", New System.Data.SqlClient.SqlParameter() {
             New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY)
         })
            If dt.Rows.Count > 0 Then
                For Each dr As DataRow In dt.Rows
                    intSmsMoney = dr("SmsMoney")
                    txtRemidInfo.Text = RcUserLib.fnFormatComma(CStr(intSmsMoney)) & "원"

                    ' These global flags make fnFormValidCheck refuse every send until they are
                    ' cleared.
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
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Renames the member-list headers only when custom names are configured. Otherwise the
    ''' designer captions stay.
    ''' </summary>
    Private Sub sbInitCustomName()
        If VARS_CUSTOMNAME.CUSTOM_NAME_SET_TF Then
            chMemberName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME
            chNickName.Text = VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME
            chAgeRange.Text = VARS_CUSTOMNAME.CUSTOM_NAME_AGERANGE
            chMobile1.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE1
            chMobile2.Text = VARS_CUSTOMNAME.CUSTOM_NAME_MOBILE2

        End If
    End Sub

    ''' <summary>
    ''' Fills the macro list with the fixed placeholders, then a separator, then one entry per
    ''' source column. A column entry's code is its header text with spaces removed, so a header
    ''' "Order No" becomes "{OrderNo}". sbSendSms builds the same string when substituting, so the
    ''' two must stay in step.
    ''' </summary>
    Private Sub UpdateList_Macro()
        Dim strCode As String = ""

        Try
            Cursor = Cursors.WaitCursor
            lvMacro.Items.Clear()

            lvMacro.BeginUpdate()
            lvMacro.Items.Add("{번호}", 0).SubItems.Add(VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNO & "(으)로 치환")
            lvMacro.Items.Add("{이름}", 0).SubItems.Add("회원의 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERNAME & "(으)로 치환")
            lvMacro.Items.Add("{이름2}", 0).SubItems.Add("성을 제외한 이름으로 치환")
            lvMacro.Items.Add("{별명}", 0).SubItems.Add("회원의 " & VARS_CUSTOMNAME.CUSTOM_NAME_NICKNAME & "(으)로 치환")
            lvMacro.Items.Add("{호칭}", 0).SubItems.Add("회원의 " & VARS_CUSTOMNAME.CUSTOM_NAME_CALLNAME & "(으)로 치환")
            lvMacro.Items.Add("{그룹}", 0).SubItems.Add("회원의 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERGROUP & "(으)로 치환")
            lvMacro.Items.Add("{담당자}", 0).SubItems.Add("회원의 담당자명으로 치환")
            lvMacro.Items.Add("{포인트}", 0).SubItems.Add("회원의 현재 " & VARS_CUSTOMNAME.CUSTOM_NAME_MEMBERPOINT & "(으)로 치환")
            ' The separator row has empty text, so double-clicking it appends nothing to the
            ' message.
            lvMacro.Items.Add("", 0).SubItems.Add("------------------")
            strCode = ""
            If lvSourceList IsNot Nothing Then
                For Each chColumn As ColumnHeader In lvSourceList.Columns
                    strCode = "{" & chColumn.Text.Replace(" ", "") & "}"
                    ' UseItemStyleForSubItems is turned off so the sample sub-item can keep its
                    ' own blue colour. The Tag holds the column's Name, while the code uses its
                    ' Text.
                    With lvMacro.Items.Add(strCode, 0)
                        .UseItemStyleForSubItems = False
                        .Tag = chColumn.Name
                        If lvSourceList.Items.Count > 0 Then
                            ' The sample value is taken from the first source row at the column's
                            ' index. With no rows, the description is left empty.
                            .SubItems.Add("(예시) " & lvSourceList.Items(0).SubItems(chColumn.Index).Text.ToString).ForeColor = Color.DodgerBlue
                        Else
                            .SubItems.Add("")
                        End If
                    End With
                Next
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            lvMacro.EndUpdate()
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills lvSmsMember in one of two modes. Database mode loads the single member by key and
    ''' pre-checks it. List mode copies the caller's rows, drops repeated member keys, and
    ''' pre-checks only the member that matches intMemberKey.
    ''' </summary>
    Private Sub UpdateList_MemberList()
        If lvSourceList Is Nothing Then

            Try
                Cursor = Cursors.WaitCursor
                ' Queries by user key and member key. Each returned row is added checked.
                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_DETAIL", New System.Data.SqlClient.SqlParameter() {
                    New SqlClient.SqlParameter("@UserKey", VARS_LOGIN_USER_KEY),
                    New SqlClient.SqlParameter("@MemberKey", intMemberKey)
                })


                lvSmsMember.BeginUpdate()
                lvSmsMember.Items.Clear()
                If dt.Rows.Count > 0 Then
                    For Each dr As DataRow In dt.Rows
                        ' Gender 1 shows image 10, gender 0 shows image 9, and any other value
                        ' shows image 0. The same codes pick the label colour below.
                        With lvSmsMember.Items.Add("", IIf(dr("Gender") = 1, 10, IIf(dr("Gender") = 0, 9, 0)))
                            .UseItemStyleForSubItems = False
                            ' The tag wraps the data row. Later SmsTF, MarketingTF and MemberKey
                            ' are read back from it when filtering and sending.
                            .Tag = New RcCode("", dr)
                            .Checked = True
                            .Text = FUNC_MEMBER.fnGetName(CInt(dr("MemberKey")), CStr(dr("MemberName")))
                            .SubItems.Add(dr("NickName").ToString())
                            Select Case CInt(dr("Gender"))
                                Case 1
                                    .SubItems.Add("남").ForeColor = Color.DodgerBlue
                                Case 0
                                    .SubItems.Add("여").ForeColor = Color.OrangeRed
                                Case Else
                                    .SubItems.Add("모름").ForeColor = Color.Silver
                            End Select

                            ' The age label colour is stored as a packed ARGB integer in the row
                            ' itself.
                            .SubItems.Add(dr("AgeRangeName").ToString()).ForeColor = Color.FromArgb(CInt(dr("AgeRangeTextColor")))

                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile1").ToString(), VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            .SubItems.Add(RcUserLib.fnFormatPhoneNumber(dr("Mobile2").ToString(), VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))

                            ' Database rows always carry both mobile columns, so the field names
                            ' are fixed here rather than chosen per row.
                            strCodeName1 = "Mobile1"
                            strCodeName2 = "Mobile2"
                            ' True means text-message mode, as sbSendSms labels it. Text mode
                            ' shows SMS and marketing consent, and talk mode shows push and
                            ' marketing-push consent, in the same two columns.
                            If UcMsgBox1.fnSetMsgDiv Then
                                If dr("SmsTF") Then
                                    .SubItems.Add("수신").ForeColor = Color.MediumSeaGreen
                                Else
                                    .SubItems.Add("거부").ForeColor = Color.OrangeRed
                                End If

                                If dr("MarketingTF") Then
                                    .SubItems.Add("동의").ForeColor = Color.MediumSeaGreen
                                Else
                                    .SubItems.Add("거부").ForeColor = Color.OrangeRed
                                End If
                            Else
                                If dr("PushTF") Then
                                    .SubItems.Add("수신").ForeColor = Color.MediumSeaGreen
                                Else
                                    .SubItems.Add("거부").ForeColor = Color.OrangeRed
                                End If
                                If dr("MarketingPushTF") Then
                                    .SubItems.Add("동의").ForeColor = Color.MediumSeaGreen
                                Else
                                    .SubItems.Add("거부").ForeColor = Color.OrangeRed
                                End If

                            End If

                        End With
                    Next
                End If
            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Text, ex)
            Finally
                lvSmsMember.EndUpdate()
                Cursor = Cursors.Default
            End Try
        Else

            ' List mode. Fields are probed by name on each source tag, because the caller's rows
            ' may come from different tables.
            Try
                Cursor = Cursors.WaitCursor
                Dim code As RcCode
                ' Member keys already added, seeded with -1. Only keys above zero are checked for
                ' repeats. For source keys 5, 5 and 0, the result is two rows, 5 and 0.
                Dim dicMemberKeyList As New ArrayList
                ' This local shadows the field. The pre-check below reaches the constructor's key
                ' through Me.intMemberKey.
                Dim intMemberKey As Integer = 0
                Dim blnOverlap As Boolean = False
                Dim strMobile1 As String = ""
                Dim strMobile2 As String = ""

                dicMemberKeyList.Add(-1)

                lvSmsMember.BeginUpdate()
                lvSmsMember.Items.Clear()
                For Each lvi As ListViewItem In lvSourceList.Items
                    code = RcCode.fnCtype(lvi.Tag)
                    ' The source row's index is stored in fnText. sbSendSms uses it to find the
                    ' source row when substituting column macros.
                    code.fnText = lvi.Index
                    blnOverlap = False

                    If code.fnCodeExists("MemberKey") Then
                        intMemberKey = code.fnCode("MemberKey")
                        If intMemberKey > 0 Then
                            If dicMemberKeyList.Contains(intMemberKey) Then
                                blnOverlap = True
                            Else
                                dicMemberKeyList.Add(intMemberKey)
                            End If
                        End If
                    End If
                    If blnOverlap = False Then
                        With lvSmsMember.Items.Add("", 0)
                            .UseItemStyleForSubItems = False
                            .Tag = code

                            strMobile1 = ""
                            strMobile2 = ""

                            ' Only the row whose MemberKey equals the constructor's key is
                            ' checked. Every other copied row starts unchecked.
                            If Me.intMemberKey > 0 Then
                                If code.fnCodeExists("MemberKey") Then
                                    If Me.intMemberKey = code.fnCode("MemberKey") Then
                                        .Checked = True
                                    End If
                                End If
                            End If

                            ' Shows the member name when present, otherwise the agent user name,
                            ' otherwise an empty name.
                            If code.fnCodeExists("MemberName") Then
                                .Text = FUNC_MEMBER.fnGetName(CInt(code.fnCode("MemberKey").ToString()), code.fnCode("MemberName").ToString())
                            ElseIf code.fnCodeExists("AgentUserName") Then
                                .Text = code.fnCode("AgentUserName").ToString()
                            Else
                                .Text = ""
                            End If

                            If code.fnCodeExists("NickName") Then
                                .SubItems.Add(code.fnCode("NickName").ToString())
                            Else
                                .SubItems.Add("")
                            End If

                            ' In list mode Gender is read as a Boolean: True means male with image
                            ' 10, False means female with image 9, and DBNull leaves the cell
                            ' blank. This differs from the numeric 1/0 codes of database mode.
                            If code.fnCodeExists("Gender") Then
                                If code.fnCode("Gender") Is DBNull.Value Then
                                    .SubItems.Add("")
                                ElseIf code.fnCode("Gender") Then
                                    .SubItems.Add("남")
                                    .ImageIndex = 10
                                Else
                                    .SubItems.Add("여")
                                    .ImageIndex = 9
                                End If
                            Else
                                .SubItems.Add("")
                            End If

                            If code.fnCodeExists("AgeRange") Then
                                If code.fnCode("AgeRange") Is DBNull.Value Then
                                    .SubItems.Add("")
                                Else
                                    ' Age is grouped in decades. Each step from 0 to 90 darkens
                                    ' the green channel by 20, and -1 leaves the cell blank. Any
                                    ' other value is printed as the number in the darkest shade.
                                    Select Case CInt(code.fnCode("AgeRange"))
                                        Case -1
                                            .SubItems.Add("")
                                        Case 0
                                            .SubItems.Add("영유아").ForeColor = Color.FromArgb(0, 250, 50)
                                        Case 10
                                            .SubItems.Add("10대").ForeColor = Color.FromArgb(0, 230, 50)
                                        Case 20
                                            .SubItems.Add("20대").ForeColor = Color.FromArgb(0, 210, 50)
                                        Case 30
                                            .SubItems.Add("30대").ForeColor = Color.FromArgb(0, 190, 50)
                                        Case 40
                                            .SubItems.Add("40대").ForeColor = Color.FromArgb(0, 170, 50)
                                        Case 50
                                            .SubItems.Add("50대").ForeColor = Color.FromArgb(0, 150, 50)
                                        Case 60
                                            .SubItems.Add("60대").ForeColor = Color.FromArgb(0, 130, 50)
                                        Case 70
                                            .SubItems.Add("70대").ForeColor = Color.FromArgb(0, 110, 50)
                                        Case 80
                                            .SubItems.Add("80대").ForeColor = Color.FromArgb(0, 90, 50)
                                        Case 90
                                            .SubItems.Add("90대").ForeColor = Color.FromArgb(0, 70, 50)
                                        Case Else
                                            .SubItems.Add(CStr(CInt(code.fnCode("AgeRange")))).ForeColor = Color.FromArgb(0, 50, 50)
                                    End Select
                                End If
                            Else
                                .SubItems.Add("")
                            End If

                            ' The first field present among Mobile1, AgentMobile, PhoneNumber,
                            ' Phone and buyerPhoneNo becomes the first number. Its name is stored
                            ' so sbSendSms reads the same field again.
                            If code.fnCodeExists("Mobile1") Then
                                strCodeName1 = "Mobile1"
                                strMobile1 = code.fnCode("Mobile1")
                                .SubItems.Add(RcUserLib.fnFormatPhoneNumber(CStr(code.fnCode("Mobile1")), VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            ElseIf code.fnCodeExists("AgentMobile") Then
                                strCodeName1 = "AgentMobile"
                                strMobile1 = code.fnCode("AgentMobile")
                                .SubItems.Add(RcUserLib.fnFormatPhoneNumber(CStr(code.fnCode("AgentMobile")), VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            ElseIf code.fnCodeExists("PhoneNumber") Then
                                strCodeName1 = "PhoneNumber"
                                strMobile1 = code.fnCode("PhoneNumber")
                                .SubItems.Add(RcUserLib.fnFormatPhoneNumber(CStr(code.fnCode("PhoneNumber")), VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            ElseIf code.fnCodeExists("Phone") Then
                                strCodeName1 = "Phone"
                                strMobile1 = code.fnCode("Phone")
                                .SubItems.Add(RcUserLib.fnFormatPhoneNumber(CStr(code.fnCode("Phone")), VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            ElseIf code.fnCodeExists("buyerPhoneNo") Then
                                strCodeName1 = "buyerPhoneNo"
                                strMobile1 = code.fnCode("buyerPhoneNo")
                                .SubItems.Add(RcUserLib.fnFormatPhoneNumber(CStr(code.fnCode("buyerPhoneNo")), VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            Else
                                strCodeName1 = ""
                                .SubItems.Add("")
                            End If


                            ' Only Mobile2 supplies a second number. Without it, the name is
                            ' cleared and no second number is read for any row.
                            If code.fnCodeExists("Mobile2") Then
                                strCodeName2 = "Mobile2"
                                strMobile2 = code.fnCode("Mobile2")
                                .SubItems.Add(RcUserLib.fnFormatPhoneNumber(CStr(code.fnCode("Mobile2")), VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            Else
                                strCodeName2 = ""
                                .SubItems.Add("")
                            End If

                            If UcMsgBox1.fnSetMsgDiv Then
                                If code.fnCodeExists("SmsTF") Then
                                    If code.fnCode("SmsTF") Then
                                        .SubItems.Add("수신").ForeColor = Color.MediumSeaGreen
                                    Else
                                        .SubItems.Add("거부").ForeColor = Color.OrangeRed
                                    End If
                                Else
                                    .SubItems.Add("")
                                End If
                                If code.fnCodeExists("MarketingTF") Then
                                    If code.fnCode("MarketingTF") Then
                                        .SubItems.Add("동의").ForeColor = Color.MediumSeaGreen
                                    Else
                                        .SubItems.Add("거부").ForeColor = Color.OrangeRed
                                    End If
                                Else
                                    .SubItems.Add("")
                                End If
                            Else
                                If code.fnCodeExists("PushTF") Then
                                    If code.fnCode("PushTF") Then
                                        .SubItems.Add("수신").ForeColor = Color.MediumSeaGreen
                                    Else
                                        .SubItems.Add("거부").ForeColor = Color.OrangeRed
                                    End If
                                Else
                                    .SubItems.Add("")
                                End If
                                If code.fnCodeExists("MarketingPushTF") Then
                                    If code.fnCode("MarketingPushTF") Then
                                        .SubItems.Add("동의").ForeColor = Color.MediumSeaGreen
                                    Else
                                        .SubItems.Add("거부").ForeColor = Color.OrangeRed
                                    End If
                                Else
                                    .SubItems.Add("")
                                End If
                            End If

                            ' A row with no number in either field is unchecked, even if it
                            ' matched the constructor's member key.
                            If strMobile1.Length = 0 And strMobile2.Length = 0 Then
                                .Checked = False
                            End If

                        End With
                    End If

                Next

            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            Finally
                lvSmsMember.EndUpdate()
                Cursor = Cursors.Default
            End Try

        End If


    End Sub

    ''' <summary>
    ''' After the payment flow, the message editor's status is refreshed and OK is re-evaluated. The
    ''' balance itself is only reloaded the next time sbMessagePrice runs.
    ''' </summary>
    Private Sub btnSmsRecharge_Click(sender As Object, e As EventArgs) Handles btnSmsRecharge.Click
        Try
            Call FUNC_PAY.sbSmsPayReq(0, "")

            Call UcMsgBox1.sbInitSmsStatus()
            btnOk.Enabled = UcMsgBox1.fnGetValidTF()
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the sender configuration, then refreshes the status and reloads the sender combo, so
    ''' newly registered numbers can be selected.
    ''' </summary>
    Private Sub btnSenderList_Click(sender As Object, e As EventArgs) Handles btnSenderList.Click
        Try
            Dim dlg As New frmConfigMessage("D")
            dlg.ShowDialog()

            Call UcMsgBox1.sbInitSmsStatus()
            btnOk.Enabled = UcMsgBox1.fnGetValidTF()

            cboSender.Items.Clear()
            Call FUNC_COMBO.fnSetAutoComboSmsSender(cboSender, "")
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try


    End Sub

    ''' <summary>
    ''' On OK, copies the saved message's key, text, sender and advertisement flag into the form. In
    ''' text mode, it also loads the stored image from the server by message key, or removes any
    ''' current image when the message has none.
    ''' </summary>
    Private Sub btnSavedMessage_Click(sender As Object, e As EventArgs) Handles btnSavedMessage.Click
        Try
            Dim dlg As New frmSavedMessageList


            If dlg.ShowDialog() = DialogResult.OK Then
                intMessageKey = dlg.fnGetMessageKey()
                UcMsgBox1.fnSetContents = dlg.fnGetMessage()
                Call RcCode.fnSetComboValue(cboSender, dlg.fnGetSender(), "SenderNumber")
                chkAdverTF.Checked = dlg.fnGetAdverTF

                If UcMsgBox1.fnSetMsgDiv Then
                    If dlg.fnGetMmsImage.Length > 0 Then
                        UcMsgBox1.fnSetMmsImageServer(intMessageKey, dlg.fnGetMmsImage)
                    Else
                        UcMsgBox1.sbCallImageRemove()
                    End If
                End If
            End If
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ' RiverButton 이벤트 btnSelectAll_Click 처리기
    '  lvSmsMember 전체선택 버튼을 클릭, 모두 선택 한다.
    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        lvSmsMember.fnSelectAll()
    End Sub

    ' RiverButton 이벤트 btnDeSelectAll_Click 처리기
    '  lvSmsMember 전체해제 버튼을 클릭, 모두 선택 취소한다.
    Private Sub btnDeSelectAll_Click(sender As Object, e As EventArgs) Handles btnDeSelectAll.Click
        lvSmsMember.fnSelectAllCancel()
    End Sub

    ' RiverButton 이벤트 btnSelectReverse_Click 처리기
    '  lvSmsMember 선택반전 버튼을 클릭, 모두 선택 반전한다.
    Private Sub btnSelectReverse_Click(sender As Object, e As EventArgs) Handles btnSelectReverse.Click
        lvSmsMember.fnSelectInvert()
    End Sub

    ''' <summary>
    ''' Unchecks each checked row whose member has refused SMS. Exceptions are swallowed, and
    ''' EndUpdate always runs.
    ''' </summary>
    Private Sub btnAutoReleaseDeny_Click(sender As Object, e As EventArgs) Handles btnAutoReleaseDeny.Click
        Try
            lvSmsMember.BeginUpdate()
            For Each lvi As ListViewItem In lvSmsMember.Items
                If lvi.Checked Then
                    If Not RcCode.fnCtype(lvi.Tag).fnCodeRow("SmsTF") Then
                        lvi.Checked = False
                    End If
                End If
            Next
        Catch ex As Exception
        Finally
            lvSmsMember.EndUpdate()
        End Try
    End Sub

    Private Sub btnSendGift_Click(sender As Object, e As EventArgs) Handles btnGiftSend.Click
        Call FUNC_GIFT.sbSendGift(lvSmsMember)
    End Sub

    ''' <summary>
    ''' Runs the pre-send checks in a fixed order: content, spam flags, sender fake-prevention,
    ''' second-number warning, SMS refusals, advertisement refusals, balance, advertisement notice
    ''' or talk sender key, night window, count limit with mobile authentication, final
    ''' confirmation, and keywords. Any refusal returns False. The caller re-enables the controls
    ''' that were disabled at the start. Side effects can remain even on False, such as unchecked
    ''' rows, an updated sender flag or a logged suspect message.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean
        Dim dlg As DialogResult
        Dim intCnt As Integer

        pnlMain.Enabled = False
        TabControl2.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False
        blnFishingTF = False
        blnSpamDelayTF = False

        ' An early return here happens before any Try. btnOk_Click restores the disabled panels.
        If UcMsgBox1.fnSetContents.Length = 0 Then
            Call FUNC_MSGBOX.ShowMsg("전송할 메시지 내용을 먼저 작성하여 주세요.", MsgBoxStyle.Exclamation)

            Return False
        End If

        ' Both spam flags come from sbMessagePrice, which Load runs, so a block set after the form
        ' opened is seen here only after a reload.
        If VARS_LOGIN_SPAMWARN_TF Then
            Call FUNC_MSGBOX.ShowMsg("스팸 신고된 계정으로 메시지 발송 제한 조치되었습니다. 관리자 아이디로 로그인하여 발송 제한을 해제하시기 바랍니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        If VARS_LOGIN_SPAMBLOCK_TF Then
            Call FUNC_MSGBOX.ShowMsg("스팸 신고된 계정으로 메시지 발송 제한 조치되었습니다.", MsgBoxStyle.Exclamation)
            Return False
        End If

        Try
            '번호변작방지 체크
            If UcMsgBox1.fnSetMsgDiv Then
                ' The sender combo item's tag carries FakePreventTF. On Yes, the flag is cleared
                ' for that number and the shared sender data is reloaded before the send
                ' continues.
                With RcCode.fnCtype(cboSender.SelectedItem)
                    If .fnCode("FakePreventTF") Then
                        Call FUNC_MSGBOX.ShowMsg(String.Format("선택한 발신번호 [{0}]는 발신번호변작방지 부가서비스에 가입된 번호입니다. 이 경우 일괄 발송 실패 처리가 되니 해당 부가서비스를 해지하신 후 이용하시기 바랍니다.", .fnCode("SenderNumber")), MsgBoxStyle.Exclamation)

                        dlg = FUNC_MSGBOX.ShowMsg("만약 부가서비스를 이미 해지하였다면 [예]를 선택하여 메시지를 전송할 수 있습니다.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                        If dlg = DialogResult.Yes Then
                            Call FUNC_SMS.fnSenderFakePreventUpdate(.fnCode("SenderNumber"), False)
                            Call VARS_COMBO.fnInitDataSetSender()

                        Else
                            Return False
                        End If
                    End If
                End With
            End If

            ' Receiver index 1 sends only to the second number, so rows without one receive
            ' nothing.
            If CInt(RcCode.fnGetComboValue(cboReceiver)) = 1 Then
                dlg = FUNC_MSGBOX.ShowMsg("받는 사람에 [휴대폰2]를 선택하였습니다. 휴대폰2에 번호가 없는 경우 메시지가 전송되지 않습니다. 계속하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                If dlg <> DialogResult.Yes Then
                    Return False
                End If
            End If

            intCnt = 0
            ' Counts checked rows whose SmsTF is false. This SMS consent flag is used in both text
            ' and talk modes.
            For Each lvi As ListViewItem In lvSmsMember.CheckedItems
                If Not RcCode.fnCtype(lvi.Tag).fnCodeRow("SmsTF") Then
                    intCnt += 1
                End If
            Next

            If intCnt > 0 Then
                dlg = FUNC_MSGBOX.ShowMsg("메시지를 수신 거부한 회원이 " & intCnt & "명 포함되어 있습니다. 거부한 회원을 명단에서 제외하고 전송하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                If dlg = DialogResult.Yes Then
                    Try
                        lvSmsMember.BeginUpdate()
                        For Each lvi As ListViewItem In lvSmsMember.CheckedItems
                            If Not RcCode.fnCtype(lvi.Tag).fnCodeRow("SmsTF") Then
                                lvi.Checked = False
                            End If
                        Next
                    Catch ex As Exception
                    Finally
                        lvSmsMember.EndUpdate()
                    End Try
                ElseIf dlg = DialogResult.Cancel Then
                    Return False
                End If
            End If

            ' Marketing refusals are checked only for advertisement sends. A No answer keeps those
            ' rows and continues.
            If chkAdverTF.Checked Then
                intCnt = 0
                For Each lvi As ListViewItem In lvSmsMember.CheckedItems
                    If Not RcCode.fnCtype(lvi.Tag).fnCodeRow("MarketingTF") Then
                        intCnt += 1
                    End If
                Next
                If intCnt > 0 Then
                    dlg = FUNC_MSGBOX.ShowMsg("광고를 수신 거부한 회원이 " & intCnt & "명 포함되어 있습니다. 거부한 회원을 명단에서 제외하고 전송하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                    If dlg = DialogResult.Yes Then
                        Try
                            lvSmsMember.BeginUpdate()
                            For Each lvi As ListViewItem In lvSmsMember.CheckedItems
                                If Not RcCode.fnCtype(lvi.Tag).fnCodeRow("MarketingTF") Then
                                    lvi.Checked = False
                                End If
                            Next
                        Catch ex As Exception
                        Finally
                            lvSmsMember.EndUpdate()
                        End Try
                    ElseIf dlg = DialogResult.Cancel Then
                        Return False
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

        Try
            ' The balance is reloaded here and the cost recalculated, so clNoMoney, which
            ' sbContentsPriceCal sets, reflects the current balance.
            sbMessagePrice()
            Call sbContentsPriceCal()
            ' clNoMoney is shown when the balance does not exceed the cost. For example, a balance
            ' of 1000 against a cost of exactly 1000 still raises this prompt.
            If clNoMoney.Visible Then
                dlg = FUNC_MSGBOX.ShowMsg("현재 현금성 잔액 " & RcUserLib.fnFormatComma(CStr(intSmsMoney)) & "원으로 선택한 회원에게 메시지를 모두 전송할 수 없습니다." & vbCrLf & "지금 전송을 취소하고 충전하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                If dlg = DialogResult.Yes Then
                    ' Yes runs the recharge flow through the button and cancels this send. No
                    ' continues with the current balance.
                    btnSmsRecharge.PerformClick()
                    Return False
                ElseIf dlg = DialogResult.Cancel Then
                    Return False
                End If
            End If
        Catch ex As Exception
        End Try

        Try
            ' In text mode, a non-advertisement send to more than one recipient shows the notice.
            ' If the notice is not confirmed, the user must switch to advertisement mode or the
            ' send stops.
            If UcMsgBox1.fnSetMsgDiv Then
                If lvSmsMember.CheckedItems.Count > 1 And chkAdverTF.Checked = False Then
                    Dim dlgNotice As New RiverControl.frmSmsNotice(My.Resources.vitamin_icon)
                    If dlgNotice.ShowDialog() <> DialogResult.OK Then
                        dlg = FUNC_MSGBOX.ShowMsg("광고 메시지를 체크하면 간편하게, 정보통신망법을 준수하여 메시지를 보낼 수 있습니다." & vbCrLf &
                     "광고 메시지로 전송하시겠습니까? (별도 비용이 발생하지 않으나, 34바이트가 추가되어 LMS로 전송될 수 있습니다.)",
                                MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                        If dlg = DialogResult.Yes Then
                            chkAdverTF.Checked = True
                        Else
                            Return False
                        End If
                    End If
                End If
            Else
                ' Talk mode needs a registered sender key. Without a template code, a friend-style
                ' send is assumed, and the user must accept that it may not be delivered.
                If VARS_KAKAO_SENDER_KEY.Length = 0 Then
                    Call FUNC_MSGBOX.ShowMsg("카카오톡 메시지를 보내기 위해서는 카카오톡 발신 아이디를 먼저 등록하셔야 합니다." & vbCrLf &
                         "(메뉴 - 회원정보 - [카카오톡 관리]에서 등록할 수 있습니다.)", MsgBoxStyle.Exclamation)
                    Return False
                End If

                If UcMsgBox1.fnGetKakaoTempCode.Length = 0 Then
                    dlg = FUNC_MSGBOX.ShowMsg("친구톡 전송은 카카오를 사용하지 않거나, 수신자가 카카오채널을 친구로 추가하지 않은 경우 전송되지 않습니다." & vbCrLf &
                         "카카오톡 사용 여부 및 친구 추가 여부는 미리 알 수 없습니다.", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)

                    If dlg <> DialogResult.Yes Then
                        Return False
                    End If
                End If
            End If


            ' Advertisements are refused when the hour is 21 or later, or earlier than 8. So 20:59
            ' passes, while 21:00 and 07:59 are refused. A reserved send checks only the time
            ' picker's hour, not its date.
            If chkAdverTF.Checked Then
                If chkReserveTF.Checked = False Then
                    If Now.Hour >= 21 Or Now.Hour < 8 Then
                        Call FUNC_MSGBOX.ShowMsg("광고 메시지 전송은 야간 발송(21:00~익일 08:00)을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    End If
                Else
                    If dtpReserveTime.Value.Hour >= 21 Or dtpReserveTime.Value.Hour < 8 Then
                        Call FUNC_MSGBOX.ShowMsg("광고 메시지 전송은 야간 발송(21:00~익일 08:00)을 할 수 없습니다.", MsgBoxStyle.Exclamation)
                        Return False
                    End If
                End If
            End If

        Catch ex As Exception
        End Try

        If Not VARS_LOGIN_WHITE_TF Then
            '300건 이상시 인증
            Dim intMemberLimit = Math.Min(FUNC_MEMBER.fnGetMemberCount(), 1000)
            If lvSmsMember.CheckedItems.Count > intMemberLimit Then
                Call FUNC_MSGBOX.ShowMsg("한번에 최대 " & RcUserLib.fnFormatComma(CStr(intMemberLimit)) & "건의 메시지를 전송할 수 있습니다.", MsgBoxStyle.Exclamation)
                Return False
            End If


            ' Sending to 300 or more requires mobile authentication. Passing it sets the
            ' five-minute spam delay and records the send as a bulk message.
            If lvSmsMember.CheckedItems.Count >= 300 Then
                Dim dlgMobile As New RiverControl.frmMobileAuth("비타민CRM", VARS_LOGIN_USER_MOBILE, My.Resources.vitamin_icon)
                If dlgMobile.ShowDialog() = DialogResult.OK Then
                    blnSpamDelayTF = True
                    Call FUNC_SMS.fnSpamSupposedMsgAdd("대량발송", UcMsgBox1.fnSetContents, RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString, lvSmsMember.CheckedItems.Count)
                Else
                    Call FUNC_MSGBOX.ShowMsg("300건 이상 대량 메시지 전송시 휴대폰 인증을 하셔야 합니다.", MsgBoxStyle.Exclamation)
                    Return False
                End If
            End If
        Else
            ' Accounts with the white flag have no count limit. A send to 1000 or more is only
            ' recorded as bulk.
            If lvSmsMember.CheckedItems.Count >= 1000 Then
                Call FUNC_SMS.fnSpamSupposedMsgAdd("대량발송", UcMsgBox1.fnSetContents, RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString, lvSmsMember.CheckedItems.Count)
            End If
        End If

        ' A single recipient skips the confirmation.
        If lvSmsMember.CheckedItems.Count > 1 Then
            dlg = FUNC_MSGBOX.ShowMsg(lvSmsMember.CheckedItems.Count & "명의 회원에게 메시지를 전송합니다." & vbCrLf & vbCrLf & "전송하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
            If dlg <> DialogResult.Yes Then
                Return False
            End If
        End If

        ' The keyword check runs only when there is no talk template code. The phishing category
        ' delays the send by 30 minutes through blnFishingTF and records it twice. The
        ' stock-investment category is only recorded. An unknown category passes.
        If UcMsgBox1.fnGetKakaoTempCode.Length = 0 Then
            Dim strType As String = ""
            strType = FUNC_SMS.fnCheckSmsSpamKeyword(UcMsgBox1.fnSetContents)
            If strType.Length > 0 Then
                If strType = "보이스피싱" Then
                    dlg = FUNC_MSGBOX.ShowMsg("[페이, 결제, 승인] 등의 문구가 포함된 경우 피싱 의심 메시지로 관리자 확인을 위하여 30분 지연 전송됩니다. 계속 전송하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                    If dlg = DialogResult.Yes Then
                        blnFishingTF = True
                        Call FUNC_SMS.fnUpdateFishingMsg(UcMsgBox1.fnSetContents)
                        Call FUNC_SMS.fnSpamSupposedMsgAdd("보이스피싱의심", UcMsgBox1.fnSetContents, RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString, lvSmsMember.CheckedItems.Count)
                    Else
                        Return False
                    End If

                ElseIf strType = "주식투자" Then
                    dlg = FUNC_MSGBOX.ShowMsg("비타민CRM으로 유사투자정보 등의 불법행위와 관련된 내용을 전송할 수 없습니다. 만약, 해당 메시지라면 관리자 확인 후 전송 차단이 됩니다. 계속 전송하시겠습니까?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo)
                    If dlg = DialogResult.Yes Then
                        Call FUNC_SMS.fnSpamSupposedMsgAdd("주식투자", UcMsgBox1.fnSetContents, RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString, lvSmsMember.CheckedItems.Count)
                    Else
                        Return False
                    End If
                End If
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Restores the controls itself on validation failure, because fnFormValidCheck leaves them
    ''' disabled. On success, the outer Finally restores them after the send.
    ''' </summary>
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            TabControl2.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try
            Cursor = Cursors.WaitCursor
            ' An upload is needed only for a new local image. A saved server image, or no image at
            ' all, sends straight away.
            If (UcMsgBox1.fnGetSavedImage) Or (UcMsgBox1.fnGetMmsFileName.Length = 0) Then
                Call sbSendSms()
            Else
                Try
                    '파일 업로드
                    Cursor = Cursors.WaitCursor
                    pbUpload.Visible = True
                    pbUpload.Invalidate()
                    ' The FTP progress callback clamps the reported percentage to 0..100 before it
                    ' is written to the progress bar.
                    Dim progress = New Action(Of FluentFTP.FtpProgress)(
                                    Sub(p)
                                        If p.Progress = 100 Then
                                            pbUpload.Value = 100
                                            pbUpload.Invalidate()
                                        Else
                                            pbUpload.Value = Math.Min(100, Math.Max(0, CInt(p.Progress)))
                                            pbUpload.Invalidate()
                                        End If
                                    End Sub)


                    ' The Using block disconnects and disposes the client even when the upload or
                    ' the send throws.
                    Using conn As FluentFTP.FtpClient = New FluentFTP.FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)

                        conn.Connect()
                        ' The remote name mms_{userKey}_{uuid}.jpg under mms/ must match the
                        ' strFileName that sbSendSms passes to each send. The file overwrites any
                        ' existing one, missing folders are created, and the upload is not
                        ' verified.
                        Dim status As FluentFTP.FtpStatus = conn.UploadFile(UcMsgBox1.fnGetMmsFileName(), VARS_FTP.FtpWorkDir & "mms/mms_" & VARS_LOGIN_USER_KEY & "_" & UcMsgBox1.fnGetMmsUUID() & ".jpg",
                                   FtpRemoteExists.Overwrite, True, FtpVerify.None, progress)

                        ' Only Success sends. Failed shows a message, and any other status, such
                        ' as Skipped, neither sends nor reports.
                        If status = FtpStatus.Success Then
                            Call sbSendSms()
                        ElseIf status = FtpStatus.Failed Then
                            Call FUNC_MSGBOX.ShowMsg("파일 업로드에 실패하였습니다. 잠시 후 다시 시도해 보시기 바랍니다.", MsgBoxStyle.Exclamation)
                        End If

                    End Using
                Catch ex As Exception
                    Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
                Finally
                    pbUpload.Visible = False
                    Cursor = Cursors.Default
                End Try
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        Finally
            pnlMain.Enabled = True
            TabControl2.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends to every checked row and counts the outcome per row by result code. Successful rows
    ''' are unchecked, so a retry after a partial failure only targets the rest. The summary dialog
    ''' appears only when fnCheckSmsValidate returns 0. Any other code is written to the work log
    ''' instead.
    ''' </summary>
    Private Sub sbSendSms()
        '전송집계
        Dim intSendCount As Integer = 0 '실제 전송건수
        Dim intNoCount As Integer = 0 '잘못된 번호
        Dim intInvalidCount As Integer = 0 '이동통신사 필터 차단 번호
        Dim intDupCount As Integer = 0 '번호 중복 제거
        Dim intNotHpCount As Integer = 0 '휴대폰 번호 아님
        Dim intChangeCount As Integer = 0 '번호 변경됨
        Dim intOverCharCount As Integer = 0 '글자수 초과(발송 불가)

        ' Text mode labels the send as a text message, and talk mode as a talk message.
        Dim strTalkType As String = IIf(UcMsgBox1.fnSetMsgDiv, "문자", "카카오톡")

        Dim dtReserve As Date = Now
        Dim intReceiverNumber As Integer = 0
        Dim intResult As Integer = 0
        Dim intRes As Integer = 0
        Dim intRes2 As Integer = 0

        Try
            ' The reservation is built from the date picker's date and the time picker's hour and
            ' minute, with seconds set to zero. It is replaced by Now when reservation is off.
            dtReserve = New Date(dtpReserveDate.Value.Year, dtpReserveDate.Value.Month, dtpReserveDate.Value.Day, dtpReserveTime.Value.Hour, dtpReserveTime.Value.Minute, 0)
            If Not chkReserveTF.Checked Then
                dtReserve = Now
            End If

            ' The delays add up. A 10:00 send with both flags set is scheduled for 10:35.
            If blnFishingTF Then
                dtReserve = dtReserve.AddMinutes(30)
            End If

            If blnSpamDelayTF Then
                dtReserve = dtReserve.AddMinutes(5)
            End If

            ' A non-zero result stops every send. The code is only written to the work log after
            ' the Try.
            intResult = FUNC_SMS.fnCheckSmsValidate(lvSmsMember.CheckedItems.Count, UcMsgBox1.fnSetContents, RcCode.fnGetComboValue(cboReceiver), chkReserveTF.Checked, dtReserve)
            If intResult = 0 Then
                intReceiverNumber = RcCode.fnGetComboValue(cboReceiver)

                Dim intMemberKey As Integer = 0
                Dim strName As String = ""
                Dim strMobile1 As String = ""
                Dim strMobile2 As String = ""
                ' The sender number comes from the selected combo item's tag.
                Dim strSenderNumber As String = RcCode.fnCtype(cboSender.SelectedItem).fnCode("SenderNumber").ToString

                Dim strMacro As String = ""
                Dim strValue As String = ""
                Dim strContents As String = ""
                Dim strFileName As String = ""

                ' Numbers already sent in this run. A number met again on a later row is blanked
                ' and counted as a duplicate with code -5.
                Dim dicSaveMsgCheck As New ArrayList

                Try
                    ' The receiver choice, sender and advertisement flag are saved before sending,
                    ' so Load restores them next time. Any failure to save is ignored.
                    My.Settings.SMS_RECEIVER_NUMBER = intReceiverNumber.ToString()
                    My.Settings.SMS_SENDER_NUMBER = strSenderNumber
                    My.Settings.SMS_SEND_ADVER_TF = chkAdverTF.Checked
                    My.Settings.Save()
                Catch ex As Exception
                End Try

                ' With an empty sender number, no row is sent, but the summary still appears with
                ' zero counts.
                If strSenderNumber.Length > 0 Then

                    For Each lvi As ListViewItem In lvSmsMember.CheckedItems
                        ' Rows without a MemberKey are sent with member key 0.
                        If RcCode.fnCtype(lvi.Tag).fnCodeExists("MemberKey") Then
                            intMemberKey = RcCode.fnCtype(lvi.Tag).fnCodeRow("MemberKey")
                        Else
                            intMemberKey = 0
                        End If
                        ' The name is taken from the member-name column's text.
                        strName = lvi.SubItems(chMemberName.Index).Text

                        If strCodeName1.Length > 0 Then
                            ' Dashes are removed and whitespace trimmed, so "010-1234-5678"
                            ' becomes "01012345678". The field name comes from the list fill.
                            strMobile1 = RcCode.fnCtype(lvi.Tag).fnCode(strCodeName1).ToString.Replace("-", "").Trim
                        Else
                            strMobile1 = ""
                        End If

                        If strCodeName2.Length > 0 Then
                            strMobile2 = RcCode.fnCtype(lvi.Tag).fnCode(strCodeName2).ToString.Replace("-", "").Trim
                        Else
                            strMobile2 = ""
                        End If

                        ' When both fields hold the same number, only the first is used, so a
                        ' member never receives the message twice.
                        If strMobile1 = strMobile2 Then strMobile2 = ""

                        intRes = 0
                        ' Receiver choices 0, 2 and 3 use the first number. A repeat from an
                        ' earlier row is dropped.
                        If (intReceiverNumber = 0 Or intReceiverNumber = 2 Or intReceiverNumber = 3) Then
                            If dicSaveMsgCheck.Contains(strMobile1) Then
                                strMobile1 = ""
                                intRes = -5
                            End If
                        End If

                        ' Choices 1 and 2 use the second number. Choice 3 uses it only when the
                        ' first number is empty, including when it was just dropped as a
                        ' duplicate.
                        If (intReceiverNumber = 1 Or intReceiverNumber = 2 Or (intReceiverNumber = 3 And strMobile1.Length = 0)) Then
                            If strMobile2.Length > 0 Then
                                If dicSaveMsgCheck.Contains(strMobile2) Then
                                    strMobile2 = ""
                                    intRes = -5
                                End If
                            End If
                        End If

                        ' A row left with no number is skipped without being counted in any total.
                        If strMobile1.Length > 0 Or strMobile2.Length > 0 Then

                            If UcMsgBox1.fnSetMsgDiv Then
                                ' For text advertisements, the 4-character prefix is added unless
                                ' the content already starts with it, and the free opt-out line
                                ' and number are appended. Content of four characters or fewer is
                                ' always prefixed.
                                If chkAdverTF.Checked Then
                                    If UcMsgBox1.fnSetContents.Length > 4 Then
                                        If UcMsgBox1.fnSetContents.Substring(0, 4) = "(광고)" Then
                                            strContents = UcMsgBox1.fnSetContents & vbCrLf & "무료수신거부" & vbCrLf & RcUserLib.fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
                                        Else
                                            strContents = "(광고)" & UcMsgBox1.fnSetContents & vbCrLf & "무료수신거부" & vbCrLf & RcUserLib.fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
                                        End If
                                    Else
                                        strContents = "(광고)" & UcMsgBox1.fnSetContents & vbCrLf & "무료수신거부" & vbCrLf & RcUserLib.fnFormatPhoneNumber(VARS_ARS_080_NUMBER)
                                    End If
                                Else
                                    strContents = UcMsgBox1.fnSetContents
                                End If
                            Else
                                strContents = UcMsgBox1.fnSetContents
                            End If

                            ' "#{" is turned into "{" before the column macros are substituted, so
                            ' "#{Name}" and "{Name}" are filled the same way.
                            strContents = strContents.Replace("#{", "{")

                            '추가 매크로
                            If lvSourceList IsNot Nothing Then
                                ' Each source column except the one headed "이름" becomes a
                                ' "{header}" macro, with spaces removed. Its value comes from the
                                ' source row whose index was stored in fnText.
                                For Each chColumn As ColumnHeader In lvSourceList.Columns
                                    If chColumn.Text <> "이름" Then
                                        strMacro = "{" & chColumn.Text.Replace(" ", "") & "}"
                                        strValue = lvSourceList.Items(CInt(RcCode.fnCtype(lvi.Tag).fnText)).SubItems(chColumn.Index).Text
                                        strContents = strContents.Replace(strMacro, strValue)
                                    End If
                                Next
                            End If

                            ' The saved image path is "{key mod 10}/saved_{key}_{messageKey}.jpg".
                            ' User key 1234 and message 56 give "4/saved_1234_56.jpg". This local
                            ' shadows the strFileName field.
                            If UcMsgBox1.fnGetSavedImage Then
                                strFileName = String.Format("{0}/saved_{1}_{2}.jpg", VARS.VARS_LOGIN_USER_KEY Mod 10, VARS.VARS_LOGIN_USER_KEY, intMessageKey)
                            ElseIf UcMsgBox1.fnGetMmsFileName.Length > 0 Then
                                strFileName = "mms_" & VARS.VARS_LOGIN_USER_KEY & "_" & UcMsgBox1.fnGetMmsUUID & ".jpg"
                            End If

                            ' Every attempted first number is recorded for the duplicate check,
                            ' whether or not the send succeeded.
                            If (intReceiverNumber = 0 Or intReceiverNumber = 2 Or intReceiverNumber = 3) And strMobile1.Length > 0 Then
                                If UcMsgBox1.fnSetMsgDiv Then
                                    intRes = FUNC_SMS.fnSmsSend(strMobile1, strSenderNumber, strContents, intMemberKey, strName, dtReserve, strFileName, False, False)
                                Else
                                    intRes = FUNC_SMS.fnTalkSend(strMobile1, strSenderNumber, strContents, intMemberKey, strName, dtReserve,
                                                                 UcMsgBox1.fnGetKakaoButtonName, UcMsgBox1.fnGetKakaoButtonUrl, UcMsgBox1.fnGetKakaoTempCode, chkAdverTF.Checked, False,
                                                                 UcMsgBox1.fnGetKakaoImageUrl, UcMsgBox1.fnGetKakaoImageLink)
                                End If
                                dicSaveMsgCheck.Add(strMobile1)
                            End If
                            ' When both numbers go out, the first result is kept if it was
                            ' positive. Otherwise the second result replaces it.
                            If (intReceiverNumber = 1 Or intReceiverNumber = 2 Or (intReceiverNumber = 3 And strMobile1.Length = 0)) Then
                                If strMobile2.Length > 0 Then
                                    If UcMsgBox1.fnSetMsgDiv Then
                                        intRes2 = FUNC_SMS.fnSmsSend(strMobile2, strSenderNumber, strContents, intMemberKey, strName, dtReserve, strFileName, False, False)
                                    Else
                                        intRes2 = FUNC_SMS.fnTalkSend(strMobile2, strSenderNumber, strContents, intMemberKey, strName, dtReserve,
                                                                     UcMsgBox1.fnGetKakaoButtonName, UcMsgBox1.fnGetKakaoButtonUrl, UcMsgBox1.fnGetKakaoTempCode, chkAdverTF.Checked, False,
                                                                     UcMsgBox1.fnGetKakaoImageUrl, UcMsgBox1.fnGetKakaoImageLink)
                                    End If
                                    dicSaveMsgCheck.Add(strMobile2)
                                    If intRes <= 0 Then intRes = intRes2
                                End If
                            End If

                            ' intRes holds this row's send result. When both numbers are sent, the
                            ' row counts as sent if either succeeded, otherwise the second result
                            ' decides. Codes -2 and -4 both count as changed numbers.
                            If intRes > 0 Then
                                ' Unchecking a successful row raises CheckedCountChange, so the
                                ' cost line shrinks while the send is running.
                                lvi.Checked = False
                                intSendCount += 1
                            Else
                                If intRes = -1 Then
                                    intNoCount += 1
                                ElseIf intRes = -2 Then
                                    intChangeCount += 1
                                ElseIf intRes = -3 Then
                                    intInvalidCount += 1
                                ElseIf intRes = -4 Then
                                    intChangeCount += 1
                                ElseIf intRes = -5 Then
                                    intDupCount += 1
                                ElseIf intRes = -6 Then
                                    intNotHpCount += 1
                                ElseIf intRes = -7 Then
                                    intOverCharCount += 1
                                End If
                            End If

                            ' After every intDelayCount successful rows, the later rows move by
                            ' intDelayMinute. With 100 and 10, rows after the 100th success go out
                            ' 10 minutes later, and rows after the 200th success go out 20 minutes
                            ' later.
                            If chkDelayTF.Checked Then
                                If intRes > 0 And intSendCount > 0 And intSendCount Mod intDelayCount = 0 Then
                                    dtReserve = dtReserve.AddMinutes(intDelayMinute)
                                End If
                            End If
                        End If
                    Next
                End If
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try


        If intResult = 0 Then
            ' The advertisement update runs only when at least one advertisement was actually
            ' sent.
            If chkAdverTF.Checked And intSendCount > 0 Then
                FUNC_SMS.fnUpdateAdverMsg()
            End If

            Dim intPrice As Integer = 0
            ' The summary cost is the success count times the current type's unit price. A type
            ' outside the list shows a cost of zero.
            Select Case strMsgType
                Case "SMS"
                    intPrice = intSendCount * intPriceSms
                Case "LMS"
                    intPrice = intSendCount * intPriceLms
                Case "MMS"
                    intPrice = intSendCount * intPriceMms
                Case "TALK"
                    intPrice = intSendCount * intPriceTalk
                Case "TALKF"
                    intPrice = intSendCount * intPriceTalkF
                Case "TALKIMG"
                    intPrice = intSendCount * intPriceTalkImg
            End Select

            Dim dlg As New frmSmsSendResult(strMsgType, intSendCount, intPrice, intInvalidCount, intNoCount, intDupCount, intNotHpCount, intOverCharCount, intChangeCount)
            dlg.ShowDialog()
        Else
            FUNC_WORKLOG.fnAddWorking(FUNC_WORKLOG.WORK_RUN, "메시지 전송 불가(코드:" & intResult & ")", 0, 0, 0, 0, False)
        End If
    End Sub

    ''' <summary>
    ''' The LMS warning is shown only after Load and only while the type is SMS. The flag is always
    ''' passed on to the message editor.
    ''' </summary>
    Private Sub chkAdverTF_CheckedChanged() Handles chkAdverTF.CheckedChanged
        If FORM_LOAD_COMPLETE_TF Then
            If chkAdverTF.Checked And strMsgType = "SMS" Then
                FUNC_MSGBOX.ShowMsg("광고 문자로 전송시 광고 문구 및 수신거부번호가 추가되어 LMS로 전송될 수 있습니다.", MsgBoxStyle.Exclamation)
            End If
        End If
        UcMsgBox1.fnSetAdverTF = chkAdverTF.Checked
    End Sub

    ''' <summary>
    ''' When the editor disallows advertisements, the box is unchecked before it is disabled, so the
    ''' CheckedChanged handler also clears the editor's flag.
    ''' </summary>
    Private Sub UcMsgBox1_AdverEnabledChange(AdverEnableTF As Boolean) Handles UcMsgBox1.AdverEnabledChange
        If AdverEnableTF Then
            chkAdverTF.Enabled = True
        Else
            chkAdverTF.Checked = False
            chkAdverTF.Enabled = False
        End If
    End Sub

    Private Sub UcMsgBox1_MsgTypeChange(MsgType As String) Handles UcMsgBox1.MsgTypeChange
        strMsgType = MsgType

        Call sbContentsPriceCal()
    End Sub

    ''' <summary>
    ''' Appends the selected macro's code to the end of the content, not at the cursor.
    ''' </summary>
    Private Sub lvMacro_DoubleClick(sender As Object, e As EventArgs) Handles lvMacro.DoubleClick
        If lvMacro.SelectedItems.Count = 0 Then
            Exit Sub
        End If

        Try
            UcMsgBox1.fnSetContents += lvMacro.SelectedItems(0).Text
        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Text, ex)
        End Try
    End Sub

    Private Sub lvMember_CheckedCountChange(CheckedCount As Integer) Handles lvSmsMember.CheckedCountChange
        Call sbContentsPriceCal()
    End Sub

    ''' <summary>
    ''' Refreshes the member counts and the cost line from the checked count and the current type's
    ''' price. It disables the saved-message button for the "TALK" type, and turns the line red with
    ''' clNoMoney shown unless the balance exceeds the cost. For example, 3 rows at a price of 30
    ''' cost 90, so a balance of 90 shows the warning.
    ''' </summary>
    Private Sub sbContentsPriceCal()
        Dim intMemberCount As Integer = 0
        Dim intPriceTotal As Integer = 0
        Dim strPriceName As String = ""

        Try
            stMember.fnSetText1("전체 " & lvSmsMember.Items.Count & "명")
            stMember.fnSetText2("선택" & lvSmsMember.CheckedItems.Count & "명")

            intMemberCount = lvSmsMember.CheckedItems.Count
            intPriceTotal = 0
            strPriceName = ""

            Select Case strMsgType
                Case "SMS"
                    intPriceTotal = intMemberCount * intPriceSms
                Case "LMS"
                    intPriceTotal = intMemberCount * intPriceLms
                Case "MMS"
                    intPriceTotal = intMemberCount * intPriceMms
                Case "TALK"
                    intPriceTotal = intMemberCount * intPriceTalk
                Case "TALKF"
                    intPriceTotal = intMemberCount * intPriceTalkF
                Case "TALKIMG"
                    intPriceTotal = intMemberCount * intPriceTalkImg
            End Select


            If strMsgType.Equals("TALK") Then
                btnSavedMessage.Enabled = False
            Else
                btnSavedMessage.Enabled = True
            End If

            strPriceName = RcUserLib.fnFormatComma(CStr(intMemberCount)) & "명 " &
                           "(비용 " & RcUserLib.fnFormatComma(CStr(intPriceTotal)) & "원)"

            txtMemberCount.Text = strPriceName


            If intSmsMoney > intPriceTotal Then
                txtMemberCount.ForeColor = Color.SteelBlue
                clNoMoney.Visible = False
            Else
                txtMemberCount.ForeColor = Color.OrangeRed
                clNoMoney.Visible = True
            End If

        Catch ex As Exception
            Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' The reservation pickers can be edited only while reservation is on. Their values are ignored
    ''' otherwise.
    ''' </summary>
    Private Sub chkReserveTF_CheckedChanged() Handles chkReserveTF.CheckedChanged
        dtpReserveDate.Enabled = chkReserveTF.Checked
        dtpReserveTime.Enabled = chkReserveTF.Checked
    End Sub


    Private Sub chkDelayTF_CheckedChanged() Handles chkDelayTF.CheckedChanged
        ' Checking the box opens the delay settings. Cancelling unchecks it, which re-enters this
        ' handler and resets the label and both values to zero.
        If chkDelayTF.Checked Then
            Try
                Dim dlg As New frmSmsDelaySet()
                If dlg.ShowDialog() = DialogResult.OK Then
                    intDelayCount = dlg.fnGetDelayCount()
                    intDelayMinute = dlg.fnGetDelayMinute()
                Else
                    chkDelayTF.Checked = False
                End If

            Catch ex As Exception
                Call FUNC_COMMON.fnErrorReport(Me.Text, ex)
            End Try
        Else
            chkDelayTF.Text = "지연 전송"
            intDelayCount = 0
            intDelayMinute = 0
        End If
    End Sub


    ''' <summary>
    ''' Unchecking the toggle after Load sets DialogResult to No. On a form shown modally, this
    ''' closes it.
    ''' </summary>
    Private Sub rsModal_CheckedChanged() Handles rsModal.CheckedChanged
        If FORM_LOAD_COMPLETE_TF Then
            If rsModal.Checked = False Then
                Me.DialogResult = DialogResult.No
            End If
        End If
    End Sub

End Class
