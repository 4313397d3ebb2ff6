' Runs a dialog that adds or edits one point entry for a member, either earning or using points,
' and shows a preview of the member's total after saving. The constructor stores a member key and
' a point-entry key, and the Load handler uses them to pick batch, new or edit mode and load data
' in order. Event handlers for the direction switch, expiry combo, amount and modify checkbox all
' call sbPointSum, so the preview and the point-balance field stay current. The OK handler checks
' the form, including optional mobile authentication, and saves through CS_MEMBER_POINT_INSERT.
' After a successful save it may send a notification to the app and always writes work-log
' entries.
Imports RiverControl
Imports System.Data.SqlClient

Public Class frmMemberPointAdd
    Inherits RenriLia.frm00ShowDialog

    ''' <summary>
    ''' A value of -1 puts the form in batch mode: Load shows "포인트 일괄 등록" instead of loading a
    ''' member, and OK closes with DialogResult.OK without calling the save procedure because that
    ''' only runs when this is above zero.
    ''' </summary>
    Private intMemberKey As Integer = 0
    ''' <summary>
    ''' 0 means a new entry. A positive value loads that existing record for editing, locks its
    ''' direction and turns off mobile authentication.
    ''' </summary>
    Private intMemberPointKey As Integer = 0
    Private strMemberName As String = ""
    Private strMemberMobile As String = ""
    ''' <summary>
    ''' Current point total read by update_member. It stays 0 in batch mode, so the preview there
    ''' starts from zero.
    ''' </summary>
    Private intMemberPoint As Integer = 0
    ''' <summary>
    ''' Signed amount of the record being edited as it was stored, so negative for a use. It stays 0
    ''' for new entries, which lets the same formulas serve both modes.
    ''' </summary>
    Private intRegPoint As Integer = 0
    ''' <summary>
    ''' Preview total computed by sbPointSum. The edit branch of btnOk also writes it to the work
    ''' log.
    ''' </summary>
    Private intResultPoint As Integer = 0

    Public Sub New(ByVal InMemberKey As Integer, ByVal InMemberPointKey As Integer)

        ' 이 호출은 디자이너에 필요합니다.
        InitializeComponent()

        intMemberKey = InMemberKey
        intMemberPointKey = InMemberPointKey

    End Sub

    ''' <summary>
    ''' Order matters here. update_point_config sets the default expiry first, and update_point then
    ''' overwrites it with the edited record's own expiry. sbPointSum runs after update_member so
    ''' the preview starts from the loaded total.
    ''' </summary>
    Private Sub frmMemberPointAdd_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        sbInitCustomName()
        sbInitCombo()
        sbInitPermit()
        chkSmsSendTF.fnGetText = CUSTOM_NAME_MEMBERPOINT + " 적립 알림"
        update_point_config()

        ' Batch mode has no member to show, so the member fields are cleared and authentication
        ' and gift sending are switched off.
        If intMemberKey = -1 Then
            txtMemberName.Text = "포인트 일괄 등록"
            txtMemberMobile.Text = ""
            txtMemberPoint.Text = ""
            chkMobileAuthTF.Checked = False
            chkMobileAuthTF.Enabled = False
            btnGiftSend.Visible = False
        Else
            update_member()
            sbPointSum()
        End If

        If intMemberPointKey > 0 Then
            update_point()
        End If

    End Sub

    Private Sub sbInitPermit()

        ' The check keeps the designer from reading the global permission flags and the SMS
        ' balance.
        If Not Me.DesignMode Then

            '회원 정보 수정
            btnOk.Enabled = VARS_PERMIT_INFO_ADD_TF
            btnOk.Visible = VARS_PERMIT_INFO_ADD_TF

            btnGiftSend.Visible = VARS_GIFTSHOP_USE_TF

            ' Starts from the saved preference, which the next condition can override.
            chkMobileAuthTF.Checked = My.Settings.OPTION_POINT_MOBILE_AUTH

            ' Authentication is forced off and locked when editing, when the login is not
            ' name-authenticated, or when the SMS balance is zero. Because btnOk only saves the
            ' preference while the checkbox is enabled, this forced state never overwrites the
            ' stored choice.
            If intMemberPointKey > 0 Or Not VARS_LOGIN_NAME_AUTH_TF Or fnGetSmsMoney("SmsMoney") = 0 Then
                chkMobileAuthTF.Checked = False
                chkMobileAuthTF.Enabled = False
            End If

        End If

    End Sub

    Private Sub sbInitCombo()

        ' Fills the expiry combo. Elsewhere a selected key above zero is treated as an actual
        ' expiry period, which enables the point-balance field.
        fnSetAutoComboPointExpireDate(cboExpireDate, "미사용")

    End Sub

    Private Sub sbInitCustomName()

        If CUSTOM_NAME_SET_TF = True Then

            lblMemberName.Text = CUSTOM_NAME_MEMBERNAME '회원 이름 사용자명칭
            lblMobile1.Text = CUSTOM_NAME_MOBILE1 '휴대폰1 사용자명칭
            lblMemberPoint.Text = "회원 " + CUSTOM_NAME_MEMBERPOINT
            lblPoint.Text = CUSTOM_NAME_MEMBERPOINT
            chkPointModifyTF.fnGetText = "현재 " + CUSTOM_NAME_MEMBERPOINT + " 변경 적용"

        End If

    End Sub

    ''' <summary>
    ''' Loads the member's details into the header fields and caches the name, mobile number and
    ''' current total. btnSendGift and the point formulas use these later. If several rows come
    ''' back, the last row's values remain.
    ''' </summary>
    Private Sub update_member()
        Dim dr As DataRow

        Try

            Cursor = Cursors.WaitCursor

            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_SELECT_DETAIL", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                     New SqlParameter("@MemberKey", intMemberKey))

            If dt.Rows.Count > 0 Then
                For Each dr In dt.Rows

                    strMemberName = dr.Item("MemberName").ToString
                    strMemberMobile = dr.Item("Mobile1").ToString

                    '이름
                    If dr.Item("MemberName").ToString.Length > 0 Then
                        ' A member without a name gets a gray "(모름)" placeholder instead.
                        txtMemberName.Text = fnGetName(dr.Item("MemberKey"), dr.Item("MemberName"))
                        txtMemberName.ForeColor = Color.Black
                    ElseIf dr.Item("MemberName").ToString.Length = 0 Then
                        txtMemberName.Text = "(모름)"
                        txtMemberName.ForeColor = Color.LightGray
                    End If

                    '휴대폰
                    txtMemberMobile.Text = RcUserLib.fnFormatPhoneNumber(dr.Item("Mobile1").ToString, VARS_MOBILE_MASK_INFO_TF)

                    '포인트
                    intMemberPoint = dr.Item("MemberPoint")
                    txtMemberPoint.Text = RcUserLib.fnFormatComma(intMemberPoint) + "P"

                Next
            End If

        Catch ex As System.Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Loads an existing point record into the editable fields. The sign of the stored amount picks
    ''' the direction, and the textbox shows the magnitude. For example, -300 gives "use" with 300,
    ''' while 0 or a positive value gives "earn".
    ''' </summary>
    Private Sub update_point()
        Dim dr As DataRow

        Try

            Cursor = Cursors.WaitCursor

            dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_POINT_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                     New SqlParameter("@PointKey", intMemberPointKey))

            If dt.Rows.Count > 0 Then
                For Each dr In dt.Rows
                    '내역
                    txtPointDepositTitle.Text = dr.Item("PointDepositTitle")

                    '포인트
                    intRegPoint = dr.Item("MemberPoint")
                    If intRegPoint > 0 Then
                        rsPointDiv.Checked = True
                        txtRegPoint.SetMoneyValue = intRegPoint
                    ElseIf intRegPoint < 0 Then
                        rsPointDiv.Checked = False
                        txtRegPoint.SetMoneyValue = intRegPoint * -1
                    Else
                        rsPointDiv.Checked = True
                        txtRegPoint.SetMoneyValue = 0
                    End If

                    '유효기간
                    cboExpireDate.fnSetKey("") = dr.Item("ExpireDate")

                    '포인트 잔액
                    txtPointBalance.SetMoneyValue = dr.Item("PointBalance")

                    '기타 메모
                    txtEtcMemo.Text = dr.Item("EtcMemo")

                    '등록일시
                    dtpRegDate.Value = dr.Item("RegDate")
                    dtpRegTime.Value = dr.Item("RegDate")

                    ' The direction is locked for edits. The modify checkbox starts checked, so by
                    ' default the edit also adjusts the member's current total.
                    rsPointDiv.Enabled = False
                    chkPointModifyTF.Visible = True
                    chkPointModifyTF.Checked = True
                    btnGiftSend.Visible = False

                Next
            End If

        Catch ex As System.Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Reads the per-user point settings: the default entry title, the default expiry, and the
    ''' registration id used for push notifications after a save.
    ''' </summary>
    Private Sub update_point_config()
        Dim dr As DataRow

        Try

            Cursor = Cursors.WaitCursor

            dt = fnGetExecProcSelect(SV_MAIN, "CS_APP_POINT_CFG_SELECT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY))

            If dt.Rows.Count > 0 Then
                For Each dr In dt.Rows

                    txtPointDepositTitle.TextDefault = dr.Item("DefaultPointTitle")
                    If dr.Item("DefaultPointTitle").ToString.Length > 0 Then
                        ' When a default title exists, Tab skips the title box, because an empty
                        ' title is later replaced by this default.
                        txtPointDepositTitle.TabStop = False
                    End If

                    cboExpireDate.fnSetKey("") = dr.Item("ExpireDate")

                    ' Stored globally. btnOk reads it as the single push recipient.
                    VARS_LOGIN_USER_REGID_POINT = dr.Item("GcmRegIdPoint").ToString
                Next
            End If

        Catch ex As System.Exception
            fnErrorReport(Me.Text, ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Disables the panel and buttons first so nothing changes while message boxes are shown. A
    ''' False result leaves them disabled, and btnOk_Click re-enables them.
    ''' </summary>
    Private Function fnFormValidCheck() As Boolean

        pnlMain.Enabled = False
        btnOk.Enabled = False
        btnCancel.Enabled = False

        ' A zero amount is always rejected, in both directions.
        If txtRegPoint.GetMoneyValue = 0 Then
            ShowMsg(CUSTOM_NAME_MEMBERPOINT + "(이)가 0입니다. " + CUSTOM_NAME_MEMBERPOINT + "을(를) 입력하여 주세요.", MsgBoxStyle.Exclamation)
            fnFormValidCheck = False
            Exit Function
        End If

        If intMemberKey > 0 Then
            ' The usable amount is the current total minus the stored amount of the record being
            ' edited, because that record's effect is removed first. Example: a total of 1000 and
            ' an edited use of -300 allow up to 1300; entering 1301 asks for confirmation. For new
            ' entries intRegPoint is 0, so the limit is just the total.
            If rsPointDiv.Checked = False AndAlso txtRegPoint.GetMoneyValue > intMemberPoint - intRegPoint Then
                If ShowMsg("회원 " + CUSTOM_NAME_MEMBERPOINT + " 보다 더 많은 " + CUSTOM_NAME_MEMBERPOINT + "을(를) 입력하였습니다. 그래도 계속하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
                    fnFormValidCheck = False
                    Exit Function
                End If
            End If
        End If

        ' Authentication applies only to new entries. Cancelling frmMemberAuth stops the save, and
        ' only an OK result lets it continue.
        If intMemberPointKey = 0 Then
            If chkMobileAuthTF.Checked = True Then
                If VARS_LOGIN_NAME_AUTH_TF = True Then

                    If fnGetSmsMoney("SmsMoney") > 0 Then
                        Using frm = New frmMemberAuth(intMemberKey)
                            If frm.ShowDialog = DialogResult.OK Then
                            Else
                                fnFormValidCheck = False
                                Exit Function
                            End If
                        End Using
                    Else
                        ShowMsg("충전 잔액이 부족하여 인증 메시지를 발송할 수 없습니다.", MsgBoxStyle.Exclamation)
                        fnFormValidCheck = False
                        Exit Function
                    End If

                Else
                    ShowMsg("본인 인증이 완료된 사용자만 인증 기능을 사용할 수 있습니다.", MsgBoxStyle.Exclamation)
                    fnFormValidCheck = False
                    Exit Function
                End If
            End If
        End If

        ' Every check passed, or the user confirmed the over-use warning.
        fnFormValidCheck = True

    End Function

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim Result, MemberPointSum As Integer
        Dim strPointDepositTitle, strReceivedStatus As String
        Dim dtmRegDate As Date
        Dim dr As DataRow

        ' Validation left the controls disabled, so they must be restored before leaving. After a
        ' save attempt the Finally block does the same.
        If fnFormValidCheck() = False Then
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Exit Sub
        End If

        Try

            Cursor = Cursors.WaitCursor

            If intMemberKey > 0 Then

                strPointDepositTitle = txtPointDepositTitle.Text
                ' Joins the date from one picker with the hour and minute from the other, with
                ' seconds set to zero.
                dtmRegDate = New Date(dtpRegDate.Value.Year, dtpRegDate.Value.Month, dtpRegDate.Value.Day _
                                      , dtpRegTime.Value.Hour, dtpRegTime.Value.Minute, 0)

                ' An empty title falls back to the configured default, so the stored entry always
                ' has the default text when one exists.
                If strPointDepositTitle.Length = 0 Then
                    strPointDepositTitle = txtPointDepositTitle.TextDefault
                End If

                ' The same procedure is called for new and edited entries, with intMemberPointKey
                ' 0 for new ones. The amount is signed: using 500 points sends -500.
                dt = fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_POINT_INSERT", New SqlParameter("@UserKey", VARS_LOGIN_USER_KEY), _
                                         New SqlParameter("@PointKey", intMemberPointKey), _
                                         New SqlParameter("@MemberKey", intMemberKey), _
                                         New SqlParameter("@MemberPoint", IIf(rsPointDiv.Checked = True, txtRegPoint.GetMoneyValue, txtRegPoint.GetMoneyValue * -1)), _
                                         New SqlParameter("@PointDepositTitle", strPointDepositTitle), _
                                         New SqlParameter("@ExpireDate", cboExpireDate.fnGetSelectedKey), _
                                         New SqlParameter("@PointBalance", txtPointBalance.GetMoneyValueInt), _
                                         New SqlParameter("@EtcMemo", txtEtcMemo.Text), _
                                         New SqlParameter("@RegDate", dtmRegDate), _
                                         New SqlParameter("@PointModifyTF", chkPointModifyTF.Checked), _
                                         New SqlParameter("@SendSmsTF", chkSmsSendTF.Checked))
                Result = 0
                MemberPointSum = 0
                strReceivedStatus = IIf(rsPointDiv.Checked = True, "적립", "사용")

                ' The procedure's last returned row supplies the success code and the member's new
                ' total, and both stay 0 when no row comes back.
                If dt.Rows.Count > 0 Then
                    For Each dr In dt.Rows
                        Result = dr.Item("Result")
                        MemberPointSum = dr.Item("MemberPointSum")
                    Next
                End If

                ' Only a positive Result counts as success. Otherwise a generic error appears and
                ' the dialog stays open.
                If Result > 0 Then

                    ' The preference is saved only when the user could actually change the
                    ' checkbox.
                    If chkMobileAuthTF.Enabled = True Then
                        My.Settings.OPTION_POINT_MOBILE_AUTH = chkMobileAuthTF.Checked
                        My.Settings.Save()
                    End If

                    ' New entries can notify the app and log an insert. Edits log update entries
                    ' instead.
                    If intMemberPointKey = 0 Then
                        If VARS_APP_USE_TF = True Then

                            ' Connection type 1 sends a push message to the stored registration
                            ' id, with the signed amount and new total as data. A non-empty return
                            ' string is treated as an error and shown.
                            If VARS_APP_CONN_TYPE = 1 Then
                                'GCM을 발송
                                Dim fcm As New rcFcm(VARS_FCM_APIKEY, VARS_FCM_SENDERID)

                                Dim RegIds As New List(Of String)
                                Dim Data As New Dictionary(Of String, String)

                                'GCM을 발송
                                RegIds.Add(VARS_LOGIN_USER_REGID_POINT)
                                Data.Add("MsgType", "PointRes")
                                Data.Add("UserKey", VARS_LOGIN_USER_KEY.ToString)
                                Data.Add("PointTitle", strPointDepositTitle)
                                Data.Add("MemberPoint", IIf(rsPointDiv.Checked = True, txtRegPoint.GetMoneyValue, txtRegPoint.GetMoneyValue * -1))
                                Data.Add("MemberPointSum", MemberPointSum)
                                Dim strTitle As String = If(rsPointDiv.Checked = True, "포인트적립완료", "포인트사용완료")
                                Dim strResult As String = fcm.SendData(RegIds, "비타민CRM포인트", strTitle, Data)
                                If strResult.Length <> 0 Then
                                    ShowMsg("요청을 전송할 수 없습니다." + vbNewLine + _
                                            "(" + strResult + ")", _
                                           MsgBoxStyle.Exclamation)
                                End If
                            ElseIf VARS_APP_CONN_TYPE = 2 Then
                                ' Connection type 2 broadcasts through the owning main window, and
                                ' only when that owner is frmMainMdi5. A result above 0 means
                                ' sent, -1 means the app is not running, and anything else is
                                ' another failure.
                                If Owner.Name.Equals("frmMainMdi5") Then
                                    Dim intBroadResult As Integer = CType(Owner, frmMainMdi5).sbBroadcastToPointRes(IIf(rsPointDiv.Checked = True, txtRegPoint.GetMoneyValue, txtRegPoint.GetMoneyValue * -1), MemberPointSum)

                                    If intBroadResult > 0 Then
                                        ShowMsg(CUSTOM_NAME_MEMBERPOINT + " " + strReceivedStatus + " 결과가 전송되었습니다.", MsgBoxStyle.Information)
                                    ElseIf intBroadResult = -1 Then
                                        ShowMsg(CUSTOM_NAME_MEMBERPOINT + " " + strReceivedStatus + " 결과를 전송할 수 없습니다." + vbNewLine + "(비타민CRM 포인트 앱이 실행되지 않았습니다.)", MsgBoxStyle.Exclamation)
                                    Else
                                        ShowMsg(CUSTOM_NAME_MEMBERPOINT + " " + strReceivedStatus + " 결과를 전송할 수 없습니다." + vbNewLine + "(기타 사유)", MsgBoxStyle.Exclamation)
                                    End If
                                End If

                            End If

                        End If

                        If rsPointDiv.Checked = True Then
                            fnAddWorking(WORK_INSERT, "포인트 적립", intMemberKey, 0, 0, 0, False)
                            ShowMsg(CUSTOM_NAME_MEMBERPOINT + "(이)가 적립되었습니다.", MsgBoxStyle.Information)
                        Else
                            fnAddWorking(WORK_INSERT, "포인트 사용", intMemberKey, 0, 0, 0, False)
                            ShowMsg(CUSTOM_NAME_MEMBERPOINT + "(이)가 사용되었습니다.", MsgBoxStyle.Information)
                        End If

                    Else
                        '포인트 수정 인경우에는 업데이트 로그 남김
                        fnAddWorking(WORK_UPDATE, "포인트 적립 내역 수정", intMemberKey, 0, 0, 0, False)
                        ' Signed like the saved amount, so it compares directly with intRegPoint.
                        ' A change from 300 to 500 logs "300→500", and no line is logged when the
                        ' amount is unchanged.
                        Dim intInputPoint As Integer = IIf(rsPointDiv.Checked = True, txtRegPoint.GetMoneyValue, txtRegPoint.GetMoneyValue * -1)

                        If intRegPoint <> intInputPoint Then
                            fnAddWorking(WORK_UPDATE, "포인트 수정(" + RcUserLib.fnFormatComma(intRegPoint) + _
                                         "→" + RcUserLib.fnFormatComma(intInputPoint) + ")", intMemberKey, 0, 0, 0, False)
                        End If

                        ' Either way the preview total is logged, marked as applied or not applied
                        ' to the member's current total.
                        If chkPointModifyTF.Checked = True Then
                            fnAddWorking(WORK_UPDATE, "현재 포인트 변경(" + RcUserLib.fnFormatComma(intResultPoint) + ")", intMemberKey, 0, 0, 0, False)
                        Else
                            fnAddWorking(WORK_UPDATE, "현재 포인트 미변경(" + RcUserLib.fnFormatComma(intResultPoint) + ")", intMemberKey, 0, 0, 0, False)
                        End If

                        ShowMsg(CUSTOM_NAME_MEMBERPOINT + " 내역이 수정되었습니다.", MsgBoxStyle.Information)
                    End If
                    ' Setting DialogResult closes the dialog and signals success to the caller.
                    DialogResult = DialogResult.OK

                Else

                    ShowMsg("프로그램 오류가 발생하였습니다. 같은 오류가 계속되면 고객센터로 문의하여 주시기 바랍니다.", MsgBoxStyle.Exclamation)

                End If

            Else
                ' With no single member the dialog closes as OK without calling the save
                ' procedure.
                DialogResult = DialogResult.OK

            End If

        Catch ex As System.Exception
            fnErrorReport(Me.Text, ex)
        Finally
            ' Runs after both success and failure, and also undoes the disabling done by
            ' fnFormValidCheck.
            pnlMain.Enabled = True
            btnOk.Enabled = True
            btnCancel.Enabled = True
            Cursor = Cursors.Default
        End Try

    End Sub


    ''' <summary>
    ''' Asks for confirmation, then calls sbSendGift with the cached member details. When the
    ''' returned text is "OK", it fills the title, amount and memo from the returned codes, and the
    ''' user still has to press OK to record the use.
    ''' </summary>
    Private Sub btnSendGift_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGiftSend.Click
        Dim rc As RcCode

        If ShowMsg("모바일쿠폰을 회원에게 전송하고, 쿠폰 가격을 회원 포인트로 차감하는 서비스입니다." + vbNewLine + "계속하시겠습니까?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then
            Exit Sub
        End If

        rc = sbSendGift(intMemberKey, strMemberName, strMemberMobile, intMemberPoint)

        If rc.fnText.Equals("OK") Then
            txtPointDepositTitle.Text = "모바일쿠폰 교환"
            txtRegPoint.SetMoneyValue = CInt(rc.fnCode(1))
            txtEtcMemo.Text = rc.fnCode(0).ToString

            ShowMsg("전송한 모바일쿠폰 정보가 입력되었습니다." + vbNewLine + "[확인]을 눌러 포인트 사용 처리를 해주시기 바랍니다.", MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Switching direction shows the minus sign only for use and enables expiry and point balance
    ''' only for earning. The gift button is enabled only for use. The label text changes between
    ''' new and edit mode, and the preview is recomputed.
    ''' </summary>
    Private Sub rsPointDiv_CheckedChanged() Handles rsPointDiv.CheckedChanged
        txtMinus.Visible = Not rsPointDiv.Checked
        If rsPointDiv.Checked Then
            chkSmsSendTF.fnGetText = CUSTOM_NAME_MEMBERPOINT + " 적립 알림"
            cboExpireDate.Enabled = True
            ' The point balance can be edited only when an expiry period above zero is selected.
            If cboExpireDate.fnGetSelectedKey > 0 Then
                txtPointBalance.Enabled = True
            Else
                txtPointBalance.Enabled = False
            End If
            btnGiftSend.Enabled = False
        Else
            chkSmsSendTF.fnGetText = CUSTOM_NAME_MEMBERPOINT + " 사용 알림"
            cboExpireDate.Enabled = False
            txtPointBalance.Enabled = False
            btnGiftSend.Enabled = True
        End If

        If intMemberPointKey = 0 Then
            If rsPointDiv.Checked Then
                lblMemberPointAfter.Text = "적립후 포인트"
            Else
                lblMemberPointAfter.Text = "사용후 포인트"
            End If

        Else
            lblMemberPointAfter.Text = "수정후 포인트"
        End If


        sbPointSum()

    End Sub

    ''' <summary>
    ''' Applies the same enable rule as the direction handler, since expiry matters only when
    ''' earning.
    ''' </summary>
    Private Sub cboExpireDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboExpireDate.SelectedIndexChanged
        If rsPointDiv.Checked Then
            If cboExpireDate.fnGetSelectedKey > 0 Then
                txtPointBalance.Enabled = True
            Else
                txtPointBalance.Enabled = False
            End If
        Else
            txtPointBalance.Enabled = False
        End If

        sbPointSum()
    End Sub
    Private Sub txtRegPoint_TextChanged(sender As Object, e As EventArgs) Handles txtRegPoint.TextChanged
        sbPointSum()
    End Sub

    Private Sub chkPointModifyTF_CheckedChanged() Handles chkPointModifyTF.CheckedChanged
        sbPointSum()
    End Sub

    ''' <summary>
    ''' Recomputes intResultPoint and the point-balance default. New earn: 1000 + 200 = 1200, with a
    ''' balance of 200 if an expiry is chosen, else 0. New use: 1000 - 200 = 800. Edit with modify
    ''' checked: changing a use from 300 to 500 gives 1000 - (-300) + (-500) = 800. Edit unchecked:
    ''' the total stays 1000.
    ''' </summary>
    Private Sub sbPointSum()
        Try
            If intMemberPointKey = 0 Then
                If rsPointDiv.Checked Then
                    intResultPoint = intMemberPoint + txtRegPoint.GetMoneyValue
                    If cboExpireDate.fnGetSelectedKey > 0 Then
                        txtPointBalance.SetMoneyValue = txtRegPoint.GetMoneyValue
                    Else
                        txtPointBalance.SetMoneyValue = 0
                    End If
                Else
                    intResultPoint = intMemberPoint - txtRegPoint.GetMoneyValue
                    txtPointBalance.SetMoneyValue = 0
                End If
            Else
                If chkPointModifyTF.Checked Then
                    If rsPointDiv.Checked Then
                        intResultPoint = intMemberPoint - intRegPoint + txtRegPoint.GetMoneyValue
                    Else
                        intResultPoint = intMemberPoint - intRegPoint + (txtRegPoint.GetMoneyValue * -1)
                    End If
                Else
                    intResultPoint = intMemberPoint
                End If
            End If

            ' Only the preview text is updated here; nothing is saved until OK.
            txtMemberPointAfter.Text = RcUserLib.fnFormatComma(intResultPoint)

        Catch ex As Exception
            fnErrorReport(Me.Text, ex)
        End Try

    End Sub

End Class
