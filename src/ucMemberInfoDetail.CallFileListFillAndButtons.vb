' Fills the member detail control's call-history and document-storage list views from stored
' procedures, and handles its buttons for calling, faxing, editing member data, photos, memo and
' the membership and rental payment lists. Both list loaders overwrite the shared dtData field, do
' nothing until FORM_LOAD_COMPLETE_TF is set, and tally per-row counts into their status strips.
' Most edit buttons open a dialog or helper; only when it reports success do they zero
' intDisplayKey and/or intDisplayDataKey and call update_info or update_info_detail. The
' membership and rental list selection handlers both write intMemberDataKey, which the coupon-use
' dialog then receives.
Imports RiverControl
Imports FluentFTP

Partial Public Class ucMemberInfoDetail
    Inherits UserControl


#Region "LIST - 통화내역"

    ''' <summary>
    ''' Reloads the call history for intMemberKey within the date range of dtpMemberCallDate, then
    ''' rebuilds lvMemberInfoCall and the five counters in stMemberInfoCall.
    ''' </summary>
    Private Sub UpdateList_Member_Call()

        ' Skips loading while the control is still initialising, so events raised during form load
        ' do not query the database.
        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        Try

            Me.Cursor = Cursors.WaitCursor

            ' The result replaces the shared dtData field, the same field UpdateList_Member_File
            ' fills.
            dtData = dbconn.fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_CALL_SELECT",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@AllMemberTF", VARS_MENUUSE.VARS_ALL_MEMBER_TF),
                                                New SqlClient.SqlParameter("@AllGroupTF", VARS_MENUUSE.VARS_ALL_GROUP_TF),
                                                New SqlClient.SqlParameter("@LoginUserKey", VARS.VARS_LOGIN_LOGINUSER_KEY),
                                                New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                New SqlClient.SqlParameter("@StartDate", dtpMemberCallDate.fnGetStartDate),
                                                New SqlClient.SqlParameter("@EndDate", dtpMemberCallDate.fnGetEndDate))

            With lvMemberInfoCall

                ' BeginUpdate suspends redrawing while rows are added; the matching EndUpdate sits
                ' in Finally so the list repaints even when a row throws.
                .BeginUpdate()
                .Items.Clear()

                Dim intSumSms As Integer = 0
                Dim intSumReceive As Integer = 0
                Dim intSumSend As Integer = 0
                Dim intSumMiss As Integer = 0

                If dtData.Rows.Count > 0 Then

                    For Each dr As DataRow In dtData.Rows

                        Dim li = .Items.Add("", 0)

                        With li

                            ' Turning this off lets individual subitems keep their own colour,
                            ' such as the OrangeRed missed-call cell added below.
                            .UseItemStyleForSubItems = False
                            ' The whole DataRow is kept in the item's Tag, wrapped in an RcCode,
                            ' so later handlers can read any column of the selected row.
                            .Tag = New RiverControl.RcCode("", dr)

                            ' The kind is chosen in priority order: a row flagged SmsTF counts
                            ' only as a message even if ReceiveTF is also set, and any row with
                            ' neither flag counts as outgoing.
                            If dr("SmsTF") Then

                                .Text = "문자"
                                .ForeColor = Color.MediumSeaGreen
                                intSumSms = intSumSms + 1

                            ElseIf dr("ReceiveTF") Then

                                .Text = "수신"
                                .ForeColor = Color.OrangeRed
                                intSumReceive = intSumReceive + 1

                            Else

                                .Text = "발신"
                                .ForeColor = Color.DodgerBlue
                                intSumSend = intSumSend + 1

                            End If

                            .SubItems.Add(CDate(dr("RegDate")).ToString("MM월 dd일"))
                            .SubItems.Add(CDate(dr("RegDate")).ToString("HH시 mm분"))
                            .SubItems.Add(RiverControl.RcUserLib.fnFormatPhoneNumber(dr("PhoneNumber").ToString, VARS_MENUUSE.VARS_MOBILE_MASK_LIST_TF))
                            .SubItems.Add(dr("CallEtcMemo").ToString)

                            ' The missed count is kept apart from the kind counters, so a missed
                            ' incoming call adds to both the incoming and the missed totals.
                            If dr("MissTF") Then

                                .SubItems.Add("부재").ForeColor = Color.OrangeRed
                                intSumMiss = intSumMiss + 1

                            Else

                                ' Values under 60 are shown as they are with the seconds suffix;
                                ' larger ones are divided by 60 and shown as minutes.
                                If CInt(dr("CallTimeMinute")) < 60 Then

                                    .SubItems.Add(dr("CallTimeMinute").ToString & "초")

                                Else

                                    ' CInt uses banker's rounding on the quotient: 90 gives 1.5
                                    ' and shows 2분, while 150 gives 2.5 and also shows 2분.
                                    .SubItems.Add(CInt(dr("CallTimeMinute") / 60) & "분")

                                End If

                            End If

                            If dr("MobileTF") Then

                                .SubItems.Add("APP")

                            Else

                                .SubItems.Add("PC")

                            End If

                        End With

                    Next

                End If

                stMemberInfoCall.fnClear()

                ' The search total is the full row count, so it equals the sum of the incoming,
                ' outgoing and message counters; missed calls overlap those three.
                stMemberInfoCall.fnSetText1("검색 " & RcUserLib.fnFormatComma(dtData.Rows.Count) & "건")
                stMemberInfoCall.fnSetText2("수신 " & RcUserLib.fnFormatComma(intSumReceive) & "건")
                stMemberInfoCall.fnSetText3("발신 " & RcUserLib.fnFormatComma(intSumSend) & "건")
                stMemberInfoCall.fnSetText4("부재 " & RcUserLib.fnFormatComma(intSumMiss) & "건")
                stMemberInfoCall.fnSetText5("문자 " & RcUserLib.fnFormatComma(intSumSms) & "건")

            End With

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            lvMemberInfoCall.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub


#End Region


#Region "LIST - 문서보관함"

    ''' <summary>
    ''' Reloads the member's stored documents, filtered by the keyword in txtMemberFileKeyword, into
    ''' lvMemberInfoFile and shows the count and total size in stMemberInfoFile.
    ''' </summary>
    Private Sub UpdateList_Member_File()

        If FORM_LOAD_COMPLETE_TF = False Then Exit Sub

        Try

            Me.Cursor = Cursors.WaitCursor

            dtData = dbconn.fnGetExecProcSelect(SV_MAIN, "CS_MEMBER_FILE_SELECT",
                                                New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                                New SqlClient.SqlParameter("@SearchKeyword", txtMemberFileKeyword.Text))

            With lvMemberInfoFile

                .BeginUpdate()
                .Items.Clear()

                Dim intTotalSize As Integer = 0

                If dtData.Rows.Count > 0 Then

                    For Each dr As DataRow In dtData.Rows

                        Dim li = .Items.Add("", 0)

                        With li

                            .UseItemStyleForSubItems = False
                            .Tag = New RiverControl.RcCode("", dr)

                            .Text = dr("DocTitle").ToString

                            .SubItems.Add(dr("DocFileName").ToString)

                            ' Sizes below 10240 are shown as a plain comma-formatted number; from
                            ' 10240 upward they are divided by 1024 and suffixed KB, so 20480
                            ' shows as 20 KB.
                            If dr("DocFileSize") < 10240 Then

                                .SubItems.Add(RcUserLib.fnFormatComma(dr("DocFileSize").ToString))

                            Else

                                .SubItems.Add(RcUserLib.fnFormatComma(dr("DocFileSize") / 1024) & "KB")

                            End If

                            .SubItems.Add(dr("EtcMemo").ToString)
                            .SubItems.Add(RcUserLib.fnFormatDate(dr("RegDate")))

                            ' The running total is an Integer fed by late-bound addition of each
                            ' row's size, and the status strip later formats it with the same
                            ' 10240 threshold.
                            intTotalSize = intTotalSize + dr("DocFileSize")

                        End With

                    Next

                End If

                stMemberInfoFile.fnClear()

                stMemberInfoFile.fnSetText1(dtData.Rows.Count & "건")

                If intTotalSize < 10240 Then

                    stMemberInfoFile.fnSetText2("용량 " & intTotalSize)

                Else

                    stMemberInfoFile.fnSetText2("용량 " & RcUserLib.fnFormatComma(intTotalSize / 1024) & "KB")

                End If

                ' The maximum shown is a fixed 10240 KB and is not checked against the total here.
                stMemberInfoFile.fnSetText3("최대 " & RcUserLib.fnFormatComma(10240) & "KB")

            End With

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            lvMemberInfoFile.EndUpdate()
            Me.Cursor = Cursors.Default
        End Try

    End Sub

#End Region


#Region "BUTTON - 상단버튼, 정보변경, 전화번호 클릭"

    ''' <summary>
    ''' Clicking the name box opens the member edit form; no reload follows here.
    ''' </summary>
    Private Sub txtMemberName_Click(sender As Object, e As EventArgs) Handles txtMemberName.Click

        Call fnMemberModify(Me.ParentForm, intMemberKey)

    End Sub

    Private Sub btnCallMobile1_Click(sender As Object, e As EventArgs) Handles btnCallMobile1.Click

        Call sbKtCall(txtMobile1.Text)

    End Sub

    Private Sub btnCallMobile2_Click(sender As Object, e As EventArgs) Handles btnCallMobile2.Click

        Call sbKtCall(txtMobile2.Text)

    End Sub

    Private Sub btnCallTel_Click(sender As Object, e As EventArgs) Handles btnCallTel.Click

        Call sbKtCall(txtTelNum.Text)

    End Sub

    Private Sub btnCallCompanyTel_Click(sender As Object, e As EventArgs) Handles btnCallCompanyTel.Click

        Call sbKtCall(txtCompanyTel.Text)

    End Sub

    ''' <summary>
    ''' Shared by all four call buttons: an empty number does nothing; otherwise separators are
    ''' removed, so 02-123.45_67 becomes 021234567.
    ''' </summary>
    Private Sub sbKtCall(ByVal strPhoneNumber As String)

        If strPhoneNumber.Length = 0 Then Exit Sub

        Try

            strPhoneNumber = strPhoneNumber.Replace(".", "")
            strPhoneNumber = strPhoneNumber.Replace("_", "")
            strPhoneNumber = strPhoneNumber.Replace("-", "")
            strPhoneNumber = strPhoneNumber.Replace(" ", "")

            ' Dialling is left to whoever handles MemberPhoneCall; this control only raises the
            ' event with the member key and the cleaned number.
            RaiseEvent MemberPhoneCall(intMemberKey, strPhoneNumber)

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnSendGift_Click(sender As Object, e As EventArgs) Handles btnGiftSend.Click

        ' Sends to the first mobile number together with the member key and name shown on screen.
        Call sbSendGift(intMemberKey, txtMemberName.Text, txtMobile1.Text, -1)

    End Sub

    Private Sub btnMemberGroupModify_Click(sender As Object, e As EventArgs) Handles btnMemberGroupModify.Click

        ' Group, counsel-reservation and message-receipt edits all zero both display keys and
        ' reload both the summary and the detail area, unlike the card, point, locker and tag
        ' edits, which touch only intDisplayKey and update_info.
        If fnMemberGroupModify(intMemberKey) = True Then

            intDisplayKey = 0
            intDisplayDataKey = 0
            Call update_info()
            Call update_info_detail()

        End If

    End Sub

    Private Sub btnCounselReserveModify_Click(sender As Object, e As EventArgs) Handles btnCounselReserveModify.Click

        If fnMemberCounselReserveModify(intMemberKey) = True Then

            intDisplayKey = 0
            intDisplayDataKey = 0
            Call update_info()
            Call update_info_detail()

        End If

    End Sub

    Private Sub btnMsgRcvInfoModify_Click(sender As Object, e As EventArgs) Handles btnMsgRcvInfoModify.Click

        If fnMemberMsgRcvModify(intMemberKey) = True Then

            intDisplayKey = 0
            intDisplayDataKey = 0
            Call update_info()
            Call update_info_detail()

        End If

    End Sub

    Private Sub btnCardModify_Click(sender As Object, e As EventArgs) Handles btnCardModify.Click

        ' A member must be selected first, because the shared frmCard instance is pointed at
        ' intMemberKey before it is shown.
        If intMemberKey = 0 Then

            Call ShowMsg("출입 카드를 변경할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        frmCard.fnSetMemberKey(intMemberKey)

        If frmCard.ShowDialog() = DialogResult.OK Then

            intDisplayKey = 0

            Call update_info()

        End If

    End Sub

    Private Sub btnPwdView_Click(sender As Object, e As EventArgs) Handles btnPwdView.Click

        Try

            ' A PasswordChar of Chr(0) means the text is currently unmasked, so the click masks it
            ' again; the button caption then names the opposite action.
            If Asc(txtKioskPwd.PasswordChar) = 0 Then

                txtKioskPwd.PasswordChar = "●"c
                btnPwdView.Text = "보기"

            Else

                ' Assigning Nothing to a Char stores Chr(0), which removes the mask and is what
                ' the Asc test above looks for.
                txtKioskPwd.PasswordChar = Nothing
                btnPwdView.Text = "숨기기"

            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnMemberPointAdd_Click(sender As Object, e As EventArgs) Handles btnMemberPointAdd.Click

        ' The third argument is passed as 0; only a True result triggers the reload.
        If fnMemberPointAdd(Me.ParentForm, intMemberKey, 0) = True Then

            intDisplayKey = 0

            Call update_info()

        End If

    End Sub

    Private Sub btnLockerModify_Click(sender As Object, e As EventArgs) Handles btnLockerModify.Click

        If intMemberKey = 0 Then

            Call ShowMsg("사물함을 등록할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Dim MemberLockerModify = New frmMemberLockerModify(intMemberKey)

        If MemberLockerModify.ShowDialog() = DialogResult.OK Then

            intDisplayKey = 0

            Call update_info()

        End If

    End Sub

    Private Sub btnFaxSend_Click(sender As Object, e As EventArgs) Handles btnFaxSend.Click

        Call sbFaxSend(txtFaxNum.Text)

    End Sub

    Private Sub btnFaxSendCompany_Click(sender As Object, e As EventArgs) Handles btnFaxSendCompany.Click

        Call sbFaxSend(txtCompanyFax.Text)

    End Sub

    ''' <summary>
    ''' Both fax buttons call this with a number only, leaving title and file name empty; it refuses
    ''' when no member is selected or the number is empty, then opens frmFaxSend with the member's
    ''' name and first mobile.
    ''' </summary>
    Private Sub sbFaxSend(ByVal strFaxNumber As String, Optional strFaxTitle As String = "", Optional strFileName As String = "")

        If intMemberKey = 0 Then

            Call ShowMsg("팩스를 전송할 회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        If strFaxNumber.Length = 0 Then

            Call ShowMsg("선택한 회원은 팩스 번호가 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Try

            Dim FaxSend = New frmFaxSend(intMemberKey, txtMemberName.Text, txtMobile1.Text, strFaxNumber, strFaxTitle, strFileName)

            FaxSend.ShowDialog()

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnMapView_Click(sender As Object, e As EventArgs) Handles btnMapView.Click

        ' The map address comes from the button's Tag, which must already hold a value; a Nothing
        ' Tag would throw on ToString.
        Call RcUserLib.fnShowWebMap(btnMapView.Tag.ToString)

    End Sub

    Private Sub btnHomepageView_Click(sender As Object, e As EventArgs) Handles btnHomepageView.Click

        Try

            ' Any failure while opening the homepage is swallowed, so the click simply does
            ' nothing.
            Call RcUserLib.fnShowWebPage(btnHomepageView.Tag.ToString)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnCopyAccount_Click(sender As Object, e As EventArgs) Handles btnCopyAccount.Click

        ' Hyphens are stripped before copying, so 123-45-678 is placed on the clipboard as
        ' 12345678.
        Clipboard.SetText(Me.txtAccountNumber.Text.Replace("-", ""))
        Call ShowMsg("계좌번호가 복사되었습니다.", MsgBoxStyle.Information)

    End Sub

    Private Sub btnMemberPhotoModify_Click(sender As Object, e As EventArgs) Handles btnMemberPhotoModify.Click

        If intMemberKey = 0 Then

            Call ShowMsg("사진을 등록할 회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Try

            Dim PhotoList = New frmMemberPhotoList(intMemberKey)

            PhotoList.ShowDialog()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnMemberPhotoRemove_Click(sender As Object, e As EventArgs) Handles btnMemberPhotoRemove.Click

        If intMemberKey = 0 Then

            Call ShowMsg("사진을 삭제할 회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Try

            ' After confirmation the steps run in order: clear the displayed photo, mark the
            ' member as having no photo in the database, delete the server copy, delete the local
            ' copy, then log the work entry.
            If ShowMsg("회원 사진을 삭제하시겠습니까?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = DialogResult.Yes Then

                UcMemberPhoto1.fnInitMemberPhoto()

                ' DB 삭제
                Call sbMemberPhotoStatusUpdate(intMemberKey, False)

                ' FTP 서버 이미지 삭제
                Try

                    ' FTP errors are swallowed so that a missing remote file or an unreachable
                    ' server does not stop the local delete and the log entry.
                    Using ftpClient As New FtpClient(VARS_FTP.FtpHostname, VARS_FTP.FtpPort, VARS_FTP.FtpUsername, VARS_FTP.FtpPassword)

                        ftpClient.Connect()

                        ' The remote path is built from the work directory, the login user key and
                        ' the member key; member 15 gives member/<user key>/m_15.jpg under
                        ' FtpWorkDir.
                        ftpClient.DeleteFile(VARS_FTP.FtpWorkDir & "member/" & VARS.VARS_LOGIN_USER_KEY & "/m_" & intMemberKey & ".jpg")

                    End Using

                Catch ex As Exception
                End Try

                ' 이전 이미지 삭제
                Try

                    ' Only access-denied and I/O errors, such as the file still being held open as
                    ' an image, are ignored; any other exception falls through to the outer error
                    ' report.
                    System.IO.File.Delete(VARS.VARS_PATH & "\Photo\m_" & intMemberKey & ".jpg")

                Catch aberEx As UnauthorizedAccessException

                    Exit Try ' 권한 없음
                Catch aberEx As System.IO.IOException

                    Exit Try ' 이미지로 사용중

                End Try

                Call fnAddWorking(WORK_UPDATE, "회원 사진 삭제", intMemberKey, 0, 0, 0, False)

                Call ShowMsg("회원 사진이 삭제되었습니다.", MsgBoxStyle.Information)

            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex, "btnMemberPhotoRemove")
        End Try


    End Sub

    ''' <summary>
    ''' Saves only when a member is selected and blnMemberMemoModifyTF shows unsaved edits; the flag
    ''' is cleared only when the procedure returns exactly 1.
    ''' </summary>
    Private Sub btnMemoSave_Click(sender As Object, e As EventArgs) Handles btnMemoSave.Click

        If intMemberKey = 0 Then Exit Sub

        If blnMemberMemoModifyTF = False Then

            Call ShowMsg("변경된 메모 내용이 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Try

            Me.Cursor = Cursors.WaitCursor

            ' Windows line breaks are converted to bare LF before storing; a scalar other than 1
            ' is treated as a failed save.
            If CInt(dbconn.fnGetExecProcScalar(SV_MAIN, "CS_MEMBER_UPDATE_MEMO",
                                          New SqlClient.SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                          New SqlClient.SqlParameter("@MemberKey", intMemberKey),
                                          New SqlClient.SqlParameter("@EtcMemo", txtMemberMemo.Text.Replace(vbCrLf, vbLf)))) = 1 Then

                ' Clearing the flag makes a second click report that nothing has changed until the
                ' memo is edited again.
                blnMemberMemoModifyTF = False

                txtMemoStatus.Text = "(저장됨)"
                txtMemoStatus.ForeColor = Color.DodgerBlue

                ' Only the outer memo panel is invalidated; the edit panel gets its new outline
                ' and gradient colours without an explicit Invalidate.
                With pnlMemberMemo
                    .fnSetOutLineColor = Color.SteelBlue
                    .Invalidate()
                End With

                With pnlMemberMemoModify
                    .fnSetOutLineColor = Color.SteelBlue
                    .fnSetGradientColor = Color.LightCyan
                End With

            Else

                Call ShowMsg("메모를 저장하지 못하였습니다. 잠시 후 다시 시도해주세요.", MsgBoxStyle.Exclamation)

            End If

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub


    Private Sub btnMemberPlanDetail_Click(sender As Object, e As EventArgs) Handles btnMemberPlanDetail.Click

        ' The plan key is read from the button's Tag by implicit conversion, so an unset Tag
        ' yields 0 and reports that no plan exists.
        Dim intPlanKey As Integer = btnMemberPlanDetail.Tag

        If intPlanKey = 0 Then

            Call ShowMsg("등록된 일정이 없습니다.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        Try

            Dim PlanAdd = New frmPlanAdd(intPlanKey, "")

            PlanAdd.ShowDialog()

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the tag editor for the current member and reloads the summary only when it returns
    ''' True.
    ''' </summary>
    Private Sub sbTagSet()

        If fnMemberTagModify(Me.ParentForm, intMemberKey) = True Then

            intDisplayKey = 0

            Call update_info()

        End If

    End Sub

#End Region


#Region "BUTTON - 회원권"

    ''' <summary>
    ''' intMemberDataKey is shared with the rental list handler, so it holds the PaymentKey of
    ''' whichever list last changed selection, and it is reset to 0 when nothing is selected.
    ''' </summary>
    Private Sub lvPayNewService_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPayNewService.SelectedIndexChanged

        If lvPayNewService.SelectedItems.Count = 0 Then

            intMemberDataKey = 0

        Else

            Try

                intMemberDataKey = RcCode.fnCtype(lvPayNewService.SelectedItems(0).Tag).fnCodeRow("PaymentKey")

            Catch ex As Exception
                Call fnErrorReport(Me.Text, ex)
            End Try

        End If

    End Sub

    Private Sub btnPayNewServiceAdd_Click(sender As Object, e As EventArgs) Handles btnPayNewServiceAdd.Click

        If fnMemberPaymentServiceAdd(Me.ParentForm, intMemberKey) = True Then

            intDisplayDataKey = 0

            Call update_info_detail()

        End If

    End Sub

    Private Sub lvPayNewService_DoubleClick(sender As Object, e As EventArgs) Handles lvPayNewService.DoubleClick

        Call sbMemberPaymentModify()

    End Sub

    Private Sub btnPayNewServiceCouponUseList_Click(sender As Object, e As EventArgs) Handles btnPayNewServiceCouponUseList.Click

        Call sbCouponUseList(lvPayNewService)

    End Sub

    ''' <summary>
    ''' Requires a selected member and a selected item; items whose Tag has a PaymentKey must have
    ''' ProductType 2 or 3, which the message names as coupon and time-deduction products.
    ''' </summary>
    Private Sub sbCouponUseList(lvTarget As ListView)

        If intMemberKey = 0 Then

            Call ShowMsg("회원을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        If lvTarget.SelectedItems.Count = 0 Then

            Call ShowMsg("상품을 먼저 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub

        End If

        With RcCode.fnCtype(lvTarget.SelectedItems(0).Tag)

            ' Items without a PaymentKey column skip the type check and go straight to the dialog.
            If .fnCodeExists("PaymentKey") = True Then

                Dim intProductType As Integer = .fnCode("ProductType")
                If Not (intProductType = 2) And Not (intProductType = 3) Then

                    Call ShowMsg("선택한 상품은 쿠폰형, 시간차감형 상품이 아닙니다. 다른 상품을 선택하여 주세요.", MsgBoxStyle.Exclamation)
                    Exit Sub

                End If

            End If

        End With

        Try

            ' The dialog receives intMemberDataKey, set by the selection handler, rather than a
            ' key read from lvTarget here.
            Dim frm = New frmMemberCouponUseList(intMemberKey, intMemberDataKey)

            frm.ShowDialog()

            ' The detail area is reloaded after the dialog closes whatever its result, since usage
            ' may have changed.
            intDisplayDataKey = 0
            Call update_info_detail()

        Catch ex As Exception
            Call fnErrorReport(Me.Text, ex)
        End Try

    End Sub

    Private Sub btnPayNewServiceMore_Click(sender As Object, e As EventArgs) Handles btnPayNewServiceMore.Click

        ' One context menu serves both payment lists; it opens 24 pixels below the button's
        ' corner, and each caller then sets which items are visible (delay for memberships, return
        ' for rentals).
        cmsPayment.Show(btnPayNewServiceMore, New Point(0, 24))

        mnuDelayAdd.Visible = True
        mnuPaymentReturn.Visible = False
        mnuLogisAdd.Visible = False
        mnuPayLine.Visible = True
        mnuKsCatCancel.Visible = False

    End Sub

    Private Sub btnPayNewServiceExcel_Click(sender As Object, e As EventArgs) Handles btnPayNewServiceExcel.Click

        Call RcExcel.fnExcelOutput(lvPayNewService, txtMemberName.Text & "_회원권", My.Settings.CONFIG_EXCEL_CODEPAGE)

    End Sub

    Private Sub btnPayNewServicePrint_Click(sender As Object, e As EventArgs) Handles btnPayNewServicePrint.Click

        Dim strTitle As String = ""

        ' Trimming an empty title leaves it empty, so the printout carries no extra subtitle.
        strTitle = strTitle.Trim.TrimEnd("/"c)

        ' The print header takes the list caption, the member name, the item count with 건 and the
        ' company title.
        Dim PrintUtil1 As New RiverControl.RcPrintV2(lvPayNewService, "회원권", Me.txtMemberName.Text, strTitle, "", lvPayNewService.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        Call PrintUtil1.sbPrintDocument()

    End Sub

#End Region


#Region "BUTTON - 대여"

    Private Sub lvPayNewRent_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvPayNewRent.SelectedIndexChanged

        If lvPayNewRent.SelectedItems.Count = 0 Then

            intMemberDataKey = 0

        Else

            Try

                intMemberDataKey = RcCode.fnCtype(lvPayNewRent.SelectedItems(0).Tag).fnCodeRow("PaymentKey")

            Catch ex As Exception
                Call fnErrorReport(Me.Text, ex)
            End Try

        End If

    End Sub

    Private Sub btnPayNewRentAdd_Click(sender As Object, e As EventArgs) Handles btnPayNewRentAdd.Click

        ' The last three arguments are passed as 0, 0 and 4; on success only the detail area is
        ' reloaded.
        If fnMemberPaymentAdd(Me.ParentForm, intMemberKey, 0, 0, 4) = True Then

            intDisplayDataKey = 0

            Call update_info_detail()

        End If

    End Sub

    Private Sub lvPayNewRent_DoubleClick(sender As Object, e As EventArgs) Handles lvPayNewRent.DoubleClick

        Call sbMemberPaymentModify()

    End Sub

    Private Sub btnPayNewRentReturn_Click(sender As Object, e As EventArgs) Handles btnPayNewRentReturn.Click

        ' The return helper is given the rental list as its target.
        Call sbPaymentReturn(lvPayNewRent)

    End Sub

    Private Sub btnPayNewRentMore_Click(sender As Object, e As EventArgs) Handles btnPayNewRentMore.Click

        cmsPayment.Show(btnPayNewRentMore, New Point(0, 24))

        mnuDelayAdd.Visible = False
        mnuPaymentReturn.Visible = True
        mnuLogisAdd.Visible = False
        mnuPayLine.Visible = True
        mnuKsCatCancel.Visible = False

    End Sub

    Private Sub btnPayNewRentExcel_Click(sender As Object, e As EventArgs) Handles btnPayNewRentExcel.Click

        Call RcExcel.fnExcelOutput(lvPayNewRent, txtMemberName.Text & "_대여", My.Settings.CONFIG_EXCEL_CODEPAGE)

    End Sub

    Private Sub btnPayNewRentPrint_Click(sender As Object, e As EventArgs) Handles btnPayNewRentPrint.Click

        Dim strTitle As String = ""

        strTitle = strTitle.Trim.TrimEnd("/"c)

        Dim PrintUtil1 As New RiverControl.RcPrintV2(lvPayNewRent, "대여", Me.txtMemberName.Text, strTitle, "", lvPayNewRent.Items.Count & "건", VARS.VARS_LOGIN_COMPANY_TITLE, True)
        Call PrintUtil1.sbPrintDocument()

    End Sub

#End Region

End Class
