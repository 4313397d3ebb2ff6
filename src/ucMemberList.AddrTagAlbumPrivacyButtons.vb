' Runs the button, list and gallery events for several member tabs: bulk point entry and reset,
' address book, tags, photo album and message-consent management. Most handlers either call
' update_list after a filter change or edit, or pass the shared field intMemberKey, the current
' member, to helpers such as fnMemberModify and fnMemberPopup. Bulk actions read members from
' checked ListView items, whose Tag is converted by RcCode.fnCtype and read by column name such as
' "MemberKey". Consent requests and bulk consent changes run on background workers. The click
' handler resets the shared counters intWork, intWorkMax and intWorkRate, shows pnlProgress and
' passes the confirmed dialog to the worker, which reports progress; on completion the panel is
' hidden and the list is reloaded.
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports RiverControl

Partial Public Class ucMemberList
    Inherits uc00UserControl

#Region "[클래스 내부 변수 선언]"
    ' 현재 선택된 회원 고유번호

    ' 현재 선택된 상담 파일명

    ' 일괄 설정
#End Region
    '
    ' 그 외
    '
#Region "회원 그 외 관련 처리"

#Region "(그외) 포인트 등록"

    ''' <summary>
    ''' 선택한 고객들의 포인트 일괄 등록
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnMemberPointAdd_Click(sender As Object, e As EventArgs) Handles btnMemberPointAdd.Click
        ' Zero or one checked member is rejected; bulk point entry needs at least two.
        If lvMemberListModify.CheckedItems.Count < 2 Then
            ShowMsg("일괄 수정 대상 회원을 최소 2명이상 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frmPointAdd As New frmMemberPointAdd(-1, 0)
            If frmPointAdd.ShowDialog = DialogResult.OK Then
                Dim intResCnt As Integer = 0
                ' A blank title falls back to the dialog's default text, so the stored deposit
                ' title is never empty when that default is set.
                Dim strTitle As String = frmPointAdd.txtPointDepositTitle.Text
                If strTitle.Length = 0 Then
                    strTitle = frmPointAdd.txtPointDepositTitle.TextDefault
                End If

                ' Each checked member gets its own stored-procedure call with the same dialog
                ' values. The result goes into the field dt, which is overwritten on every pass.
                For Each lvItem As ListViewItem In lvMemberListModify.CheckedItems
                    Try
                        dt = DBCONN.fnGetExecProcSelect(DBCONN.SV_MAIN, "CS_MEMBER_POINT_INSERT",
                                                     New SqlParameter("@UserKey", VARS.VARS_LOGIN_USER_KEY),
                                                     New SqlParameter("@PointKey", 0),
                                                     New SqlParameter("@MemberKey", CInt(RcCode.fnCtype(lvItem.Tag).fnCodeRow("MemberKey"))),
                                                     New SqlParameter("@MemberPoint", IIf(frmPointAdd.rsPointDiv.Checked, frmPointAdd.txtRegPoint.GetMoneyValue, frmPointAdd.txtRegPoint.GetMoneyValue * -1)),
                                                     New SqlParameter("@PointDepositTitle", strTitle),
                                                     New SqlParameter("@ExpireDate", frmPointAdd.cboExpireDate.fnGetSelectedKey),
                                                     New SqlParameter("@PointBalance", frmPointAdd.txtPointBalance.GetMoneyValueInt),
                                                     New SqlParameter("@EtcMemo", frmPointAdd.txtEtcMemo.Text),
                                                     New SqlParameter("@RegDate", frmPointAdd.dtpRegDate.Value),
                                                     New SqlParameter("@PointModifyTF", frmPointAdd.chkPointModifyTF.Checked),
                                                     New SqlParameter("@SendSmsTF", frmPointAdd.chkSmsSendTF.Checked)
                                                     )

                        ' Every returned row whose Result is positive adds one to the success
                        ' count.
                        If dt.Rows.Count > 0 Then
                            For Each row As DataRow In dt.Rows
                                If CInt(row("Result")) > 0 Then
                                    intResCnt += 1
                                End If
                            Next
                        End If
                    Catch ex As Exception

                    End Try
                Next

                ' The count shown is the successes only, so it can be lower than the number of
                ' checked members.
                ShowMsg(intResCnt & "명의 회원의 포인트 등록이 완료 되었습니다.", MsgBoxStyle.Information)
                fnAddWorking(WORK_RUN, "회원 포인트 등록(" & intResCnt & "명)", 0, 0, 0, 0, False)
                ' Clearing the selected member before the reload means later single-member actions
                ' need a fresh selection.
                intMemberKey = 0
                update_list()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the points of every checked member, one call per member, after a final yes/no
    ''' confirmation.
    ''' </summary>
    Private Sub btnMemberPointInit_Click(sender As Object, e As EventArgs) Handles btnMemberPointInit.Click
        If lvMemberListModify.CheckedItems.Count < 2 Then
            ShowMsg("일괄 수정 대상 회원을 최소 2명이상 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' Answering No leaves all points untouched; any other answer goes ahead.
        If ShowMsg("선택한 고객의 포인트를 모두 초기화 하시겠습니까? 초기화 후 되돌릴 수 없습니다." & vbCrLf &
                   "(마지막 확인 질문입니다.)", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = DialogResult.No Then
            Exit Sub
        End If

        Try
            Dim intResCnt As Integer = 0
            For Each lvItem As ListViewItem In lvMemberListModify.CheckedItems
                ' fnMemberPointInit returns True for each member reset; false results are simply
                ' not counted.
                If fnMemberPointInit(CInt(RcCode.fnCtype(lvItem.Tag).fnCodeRow("MemberKey"))) Then
                    intResCnt += 1
                End If
            Next

            ShowMsg(intResCnt & "명의 회원의 포인트가 초기화 되었습니다.", MsgBoxStyle.Information)
            fnAddWorking(WORK_DELETE, "회원 포인트 초기화(" & intResCnt & "명)", 0, 0, 0, 0, False)
            intMemberKey = 0
            update_list()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

#End Region

#Region "(그외) 엑셀 변환, 프린트, 문자 발송"

    ''' <summary>
    ''' Although named for SMS, this handler is wired to btnModifyExcel and exports the modify list
    ''' to a spreadsheet using the configured code page.
    ''' </summary>
    Private Sub btnSmsSend_Click(sender As Object, e As EventArgs) Handles btnModifyExcel.Click
        RcExcel.fnExcelOutput(lvMemberListModify, "회원현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "회원 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnMemberPrint_Click(sender As Object, e As EventArgs) Handles btnModifyPrint.Click
        ' The header shows the selected group and user filter texts and the row count with the "명"
        ' suffix, for example 12 rows gives "12명".
        Dim rcPrint As New RcPrintV2(lvMemberListModify, "회원현황", "",
                                     cboMemberGroupModify.fnGetSelectedText, cboUserNameModify.fnGetSelectedText,
                                     lvMemberListModify.Items.Count & "명", VARS_LOGIN_COMPANY_TITLE, True)
        rcPrint.sbPrintDocument()
    End Sub
#End Region

#End Region
    '
    ' 회원 주소록
    '
#Region "회원 주소록 관련 처리"

#Region "(주소록) 회원 목록 갱신 및 검색"
    Private Sub btnRefresh9_Click(sender As Object, e As EventArgs) Handles btnAddrRefresh.Click
        update_list()
    End Sub

    Private Sub txtMemberSearch9_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberSearchAddr.KeyEnter
        update_list()
    End Sub

    Private Sub btnMemberSearch9_Click(sender As Object, e As EventArgs) Handles btnMemberSearchAddr.Click
        update_list()
    End Sub
#End Region

#Region "(주소록) 회원 상세 정보 관리"
    Private Sub btnMemberModify9_Click(sender As Object, e As EventArgs) Handles btnAddrMemberModify.Click
        fnMemberModify(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnMemberInfoPopup9_Click(sender As Object, e As EventArgs) Handles btnAddrMemberInfoPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    ''' <summary>
    ''' VARS_DOUBLE_POPUP picks the action: 1 opens the edit form, 2 opens the info popup, and any
    ''' other value does nothing.
    ''' </summary>
    Private Sub lvMemberAddr_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListAddr.DoubleClick
        If VARS_DOUBLE_POPUP = 1 Then
            fnMemberModify(Me.ParentForm, intMemberKey)
        ElseIf VARS_DOUBLE_POPUP = 2 Then
            fnMemberPopup(Me.ParentForm, intMemberKey)
        End If
    End Sub

    Private Sub btnMemberRemove9_Click(sender As Object, e As EventArgs) Handles btnAddrMemberRemove.Click
        sbMemberRemove()
    End Sub
#End Region

#Region "(주소록) 라벨 출력, 문자 발송, 엑셀 변환"

    ''' <summary>
    ''' Prints address labels for the checked address-book members after the label layout dialog is
    ''' confirmed.
    ''' </summary>
    Private Sub btnLabelPrint_Click(sender As Object, e As EventArgs) Handles btnAddrLabelPrint.Click
        If lvMemberListAddr.CheckedItems.Count = 0 Then
            ShowMsg("출력 대상 회원을 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frmLabelPrint As New frmLabelPrint
            If frmLabelPrint.ShowDialog = DialogResult.OK Then
                ' The label printer takes the list plus the fields chosen in the dialog. Size,
                ' grid count, margins and gaps must be set before printing.
                Dim PrintLabel = New PrintLabel(lvMemberListAddr, frmLabelPrint.fnGetItem())
                PrintLabel.SetLabel(frmLabelPrint.fnGetLabel()("LabelWidth"), frmLabelPrint.fnGetLabel()("LabelHeight"),
                                    frmLabelPrint.fnGetLabel()("CountX"), frmLabelPrint.fnGetLabel()("CountY"),
                                    frmLabelPrint.fnGetLabel()("MarginLeft"), frmLabelPrint.fnGetLabel()("MarginTop"),
                                    frmLabelPrint.fnGetLabel()("GapHorizon"), frmLabelPrint.fnGetLabel()("GapVertical"),
                                    frmLabelPrint.chkInnerMarginTF.Checked)
                PrintLabel.SetNameTail(frmLabelPrint.txtNameTail.Text)
                ' The start position lets printing begin partway into a sheet; it is read as a
                ' number from the money-formatted text box.
                PrintLabel.SetStartPosition(frmLabelPrint.txtStartPosition.GetMoneyValue)
                PrintLabel.sbPrintDocument()
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnLabelList_Click(sender As Object, e As EventArgs) Handles btnAddrLabelList.Click
        Try
            Dim frmLabelList As New frmLabelList
            frmLabelList.ShowDialog()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub btnMemberSmsSend9_Click(sender As Object, e As EventArgs) Handles btnAddrSms.Click
        ' Sends a message to the selected member or to members of the address list; the False flag
        ' is passed through unchanged to fnMemberSmsSend.
        fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMemberListAddr, False)
    End Sub

    Private Sub btnMemberExcel9_Click(sender As Object, e As EventArgs) Handles btnAddrExcel.Click
        RcExcel.fnExcelOutput(lvMemberListAddr, "주소록", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "회원 주소록 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

#End Region
#End Region

#Region "(사진) 회원 태그 관리"

#Region "(태그) 회원 검색"
    Private Sub btnRefreshTag_Click(sender As Object, e As EventArgs) Handles btnRefreshTag.Click
        update_list()
    End Sub

    Private Sub txtMemberSearchTag_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberSearchTag.KeyEnter
        update_list()
    End Sub

    Private Sub btnMemberSearchTag_Click(sender As Object, e As EventArgs) Handles btnMemberSearchTag.Click
        update_list()
    End Sub
#End Region

#Region "태그 관리"
    Private Sub btnMemberInfoPopupTag_Click(sender As Object, e As EventArgs) Handles btnMemberInfoPopupTag.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnMemberModifyTag_Click(sender As Object, e As EventArgs) Handles btnMemberModifyTag.Click
        fnMemberModify(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnMemberRemoveTag_Click(sender As Object, e As EventArgs) Handles btnMemberRemoveTag.Click
        sbMemberRemove()
    End Sub

    Private Sub btnTagSetTeg_Click(sender As Object, e As EventArgs) Handles btnTagSetTeg.Click
        sbMemberTagSet()
    End Sub

    Private Sub lvMemberListTag_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListTag.DoubleClick
        sbMemberTagSet()
    End Sub

    ''' <summary>
    ''' The list is reloaded only when fnMemberTagModify reports a change, so a cancelled tag edit
    ''' causes no refresh.
    ''' </summary>
    Private Sub sbMemberTagSet()
        If fnMemberTagModify(Me.ParentForm, intMemberKey) Then
            update_list()
        End If
    End Sub
#End Region

#Region "(태그) 문자 발송, 엑셀 변환, 프린트"
    Private Sub btnSmsTag_Click(sender As Object, e As EventArgs) Handles btnSmsTag.Click
        fnMemberSmsSend(Me.ParentForm, intMemberKey, lvMemberListTag, False)
    End Sub

    Private Sub btnExcelTag_Click(sender As Object, e As EventArgs) Handles btnExcelTag.Click
        RcExcel.fnExcelOutput(lvMemberListTag, "회원태그현황", My.Settings.CONFIG_EXCEL_CODEPAGE)
        fnAddWorking(WORK_RUN, "회원 태그 현황 엑셀 변환", 0, 0, 0, 0, False)
    End Sub

    Private Sub btnPrintTag_Click(sender As Object, e As EventArgs) Handles btnPrintTag.Click
        Dim rcPrint As New RcPrintV2(lvMemberListTag, "회원태그현황", "",
                                     cboMemberGroupTag.fnGetSelectedText, cboUserNameTag.fnGetSelectedText,
                                     lvMemberListTag.Items.Count & "명", VARS_LOGIN_COMPANY_TITLE, True)
        rcPrint.sbPrintDocument()
    End Sub
#End Region

#End Region
#Region "(사진) 회원 사진첩"

#Region "(사진첩) 보기 옵션, 갤러리 갱신"
    ''' <summary>
    ''' The checkbox switches between the by-date panel and the by-member panel, each visible only
    ''' when the other is hidden, then reloads the gallery.
    ''' </summary>
    Private Sub chkPhotoAlbumDiv_CheckedChanged() Handles chkPhotoAlbumDiv.CheckedChanged
        pnlAlbumReg.Visible = chkPhotoAlbumDiv.Checked
        pnlAlbumMember.Visible = Not chkPhotoAlbumDiv.Checked
        update_list()
    End Sub

    Private Sub dtpPhotoRegDate_DateValueChanged(sender As Object, e As EventArgs) Handles dtpPhotoRegDate.DateValueChanged
        update_list()
    End Sub

    Private Sub txtMemberSearchPhoto_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberSearchPhoto.KeyEnter
        update_list()
    End Sub

    Private Sub btnMemberSearchPhoto_Click(sender As Object, e As EventArgs) Handles btnMemberSearchPhoto.Click
        update_list()
    End Sub

    ''' <summary>
    ''' The star toggles blnImportantTF between 1 and -1, swapping its icon. Any value other than 1,
    ''' such as 0, goes to 1 first, so the clicks run 0 → 1 → -1 → 1.
    ''' </summary>
    Private Sub chkImportantTF_Click(sender As Object, e As EventArgs) Handles chkImportantTF.Click
        If Me.blnImportantTF = 1 Then
            Me.blnImportantTF = -1
            chkImportantTF.Image = My.Resources.star2_off
        Else
            Me.blnImportantTF = 1
            chkImportantTF.Image = My.Resources.star2
        End If

        update_list()
    End Sub

    ''' <summary>
    ''' Selecting a gallery item sets the current member, clears the highlight on the previous item
    ''' found by its control name, and highlights the new one. Find(...)(0) throws if no control of
    ''' that name is in pnlGallery.
    ''' </summary>
    Private Sub CounselSelected(CounselName As String, MemberKey As Integer, CounselKey As Integer)
        intMemberKey = MemberKey
        If strSelectedCounsel.Length > 0 Then
            Dim old As ucCounselItem = CType(pnlGallery.Controls.Find(strSelectedCounsel, False)(0), ucCounselItem)
            old.fnSetSelectTF(False)
        End If

        ' An empty name only clears the old highlight and keeps strSelectedCounsel unchanged.
        If CounselName.Length > 0 Then
            Dim new1 As ucCounselItem = CType(pnlGallery.Controls.Find(CounselName, False)(0), ucCounselItem)
            new1.fnSetSelectTF(True) : strSelectedCounsel = CounselName
        End If
    End Sub

    Private Sub btnRefreshGallery_Click(sender As Object, e As EventArgs) Handles btnAlbumRefresh.Click
        update_list()
    End Sub

#End Region

#Region "(사진첩) 선택 회원 관리"
    Private Sub btnMemberPopupGallery_Click(sender As Object, e As EventArgs) Handles btnAlbumMemberPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnMemberPhotoAdd_Click(sender As Object, e As EventArgs) Handles btnAlbumMemberPhotoAdd.Click
        ' Zero means no member is selected, so the photo list is not opened.
        If intMemberKey = 0 Then
            ShowMsg("사진을 등록할 회원을 선택하여 주세요.", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            Dim frmMemberPhotoList As New frmMemberPhotoList(intMemberKey)
            frmMemberPhotoList.ShowDialog()
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

#Region "(사진첩) 일괄 사진 저장"
    ''' <summary>
    ''' Saves every gallery image as a JPEG into the chosen folder, then opens that folder.
    ''' </summary>
    Private Sub btnPhotoSaveAll_Click(sender As Object, e As EventArgs) Handles btnPhotoSaveAll.Click
        Try
            Dim dlg As New FolderBrowserDialog()
            If dlg.ShowDialog() = DialogResult.OK Then
                Dim intIdx As Integer = 1
                ' Each control in pnlGallery is cast to ucCounselItem; any other control type
                ' raises an exception, which goes to the error report.
                For Each galleryItem As ucCounselItem In pnlGallery.Controls
                    ' File names are a three-digit running index, the eight-digit registration
                    ' date and the member name. For example, item 7 gives "007_", which keeps the
                    ' files sorted in gallery order.
                    galleryItem.pnlAttachImage.BackgroundImage.Save(dlg.SelectedPath & String.Format("\{0}_{1}_{2}.jpg", intIdx.ToString().PadLeft(3, "0"c), galleryItem.dtpPhotoRegDate.ToString("yyyyMMdd"), galleryItem.txtMemberName.Text), Imaging.ImageFormat.Jpeg)
                    intIdx += 1
                Next

                ShowMsg("사진이 저장되었습니다.", MsgBoxStyle.Information)
                System.Diagnostics.Process.Start(dlg.SelectedPath)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try

    End Sub

#End Region

#End Region
#Region "(수신동의) 회원 수신동의 서비스 관리"

#Region "(수신동의) 회원 검색"
    Private Sub btnPrivacyRefresh_Click(sender As Object, e As EventArgs) Handles btnPrivacyRefresh.Click
        update_list()
    End Sub

    Private Sub txtMemberSearchPrivacy_KeyEnter(sender As Object, e As EventArgs) Handles txtMemberSearchPrivacy.KeyEnter
        update_list()
    End Sub

    Private Sub btnMemberSearchPrivacy_Click(sender As Object, e As EventArgs) Handles btnMemberSearchPrivacy.Click
        update_list()
    End Sub
#End Region

#Region "(수신동의) 회원 선택 관리"
    Private Sub btnPrivacyMemberInfoPopup_Click(sender As Object, e As EventArgs) Handles btnPrivacyMemberInfoPopup.Click
        fnMemberPopup(Me.ParentForm, intMemberKey)
    End Sub

    Private Sub btnPrivacyMemberRcvModify_Click(sender As Object, e As EventArgs) Handles btnPrivacyMemberRcvModify.Click
        ' The list is reloaded only when fnMemberMsgRcvModify returns True.
        If fnMemberMsgRcvModify(intMemberKey) Then
            update_list()
        End If
    End Sub

    Private Sub lvMemberListPrivacy_DoubleClick(sender As Object, e As EventArgs) Handles lvMemberListPrivacy.DoubleClick
        If VARS_DOUBLE_POPUP = 1 Then
            fnMemberModify(Me.ParentForm, intMemberKey)
        ElseIf VARS_DOUBLE_POPUP = 2 Then
            fnMemberPopup(Me.ParentForm, intMemberKey)
        End If
    End Sub
#End Region

#Region "(수신동의) 이용약관 동의 서비스 요청"
    ''' <summary>
    ''' Sends consent-request messages to at least two checked members on BackgroundWorker5, showing
    ''' progress meanwhile.
    ''' </summary>
    Private Sub btnPrivacyMsgReq_Click(sender As Object, e As EventArgs) Handles btnPrivacyMsgReq.Click
        If lvMemberListPrivacy.CheckedItems.Count < 2 Then
            ShowMsg("이용약관 동의 요청 대상 회원을 최소 2명 이상 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' The dialog receives the checked count negated, so 5 checked members are passed as
            ' -5.
            Dim frmMemberMsgRcvRequest As New frmMemberMsgRcvRequest(lvMemberListPrivacy.CheckedItems.Count * -1)

            If frmMemberMsgRcvRequest.ShowDialog() = DialogResult.OK Then
                ' The progress counters are reset before the worker starts because DoWork and
                ' ProgressChanged build on them; intWorkMax is the divisor for the percentage.
                intWork = 0
                intWorkMax = lvMemberListPrivacy.CheckedItems.Count
                intWorkRate = 0.0F
                txtRate.Text = "0"

                ' BackgroundWorker 기능 이용
                pnlProgress.Visible = True
                pnlProgress.BringToFront()
                ' The dialog form itself is the worker's argument, and its controls are read from
                ' the worker thread.
                BackgroundWorker5.RunWorkerAsync(frmMemberMsgRcvRequest)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    ' 수신동의 요청문자 발송
    Private Sub BackgroundWorker5_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker5.DoWork
        Try
            ' Runs on the worker thread; control values come from the dialog form, and the checked
            ' items are read back through Invoke.
            Dim frmMemberPriavcyRequest As frmMemberMsgRcvRequest = CType(e.Argument, frmMemberMsgRcvRequest)

            Dim strMemberName As String = ""
            Dim strMemberMobile As String = ""
            Dim strMsg As String = ""
            Dim strParam As String = ""
            Dim strLink As String = ""
            Dim intReqMemberKey As Integer = 0

            ' The sender number comes from the selected sender item's "SenderNumber" code.
            Dim strSenderNum As String = RcCode.fnCtype(frmMemberPriavcyRequest.cboSender.SelectedItem).fnCode("SenderNumber").ToString
            Dim blnKakaoMsgCheck = frmMemberPriavcyRequest.chkAuthMethod.Checked

            ' The greeting names the company when a company title is set, and otherwise uses a
            ' generic phrase.
            If VARS_LOGIN_COMPANY_TITLE.Length > 0 Then
                strMsg = String.Format("{0} 서비스를 선택해 주셔서 감사합니다.", VARS_LOGIN_COMPANY_TITLE) & vbCrLf & vbCrLf & "회원 가입 진행을 위하여 아래의 이용약관을 확인 후 동의하여 주시기 바랍니다."
            Else
                strMsg = "저희 서비스를 선택해 주셔서 감사합니다." & vbCrLf & vbCrLf & "회원 가입 진행을 위하여 아래의 이용약관을 확인 후 동의하여 주시기 바랍니다."
            End If

            ' Invoke copies the checked items into an array on the UI thread, so the loop does not
            ' read the ListView from the worker thread.
            For Each lvItem As ListViewItem In CType(Me.Invoke(New Func(Of ListViewItem())(Function() lvMemberListPrivacy.CheckedItems.Cast(Of ListViewItem)().ToArray())), ListViewItem())
                ' The member key is kept in a local variable, so the screen-level intMemberKey
                ' keeps the row the user had selected.
                intReqMemberKey = CInt(RcCode.fnCtype(lvItem.Tag).fnCodeRow("MemberKey"))
                strMemberName = CStr(RcCode.fnCtype(lvItem.Tag).fnCodeRow("MemberName"))
                strMemberMobile = CStr(RcCode.fnCtype(lvItem.Tag).fnCodeRow("Mobile1"))

                ' The user key and member key are joined into a query string, then encrypted with
                ' AES and placed into the consent link, so each member gets a distinct link.
                strParam = String.Format("U={0}&M={1}", VARS_LOGIN_USER_KEY, intReqMemberKey)

                strLink = String.Format("https://consent.example/agree/?q={0}", RcUserLib.fnGetEncryptAES(strParam, "csid"))

                ' When the box is checked, the link is added to the body and sent through
                ' fnSmsSend. Otherwise fnTalkSend gets the body, the button caption and the link
                ' as separate arguments. The send result is not used either way.
                If blnKakaoMsgCheck Then
                    Dim strSendMsg As String = strMsg & vbCrLf & "약관 동의" & vbCrLf & strLink
                    If fnSmsSend(strMemberMobile, strSenderNum, strSendMsg, intReqMemberKey, strMemberName, Now(), "", True) > 0 Then
                    End If
                Else
                    fnTalkSend(strMemberMobile, strSenderNum, strMsg, intReqMemberKey, strMemberName, Now(), "약관 동의", strLink, "VC46", False, True, "", "")
                End If

                ' The count grows for every member attempted, whether or not the send succeeded.
                intWork += 1
                ' The percentage is the number done over the total: 3 of 8 gives 37.5, which CInt
                ' rounds to 38. The result is capped at the bar's Maximum so ReportProgress never
                ' exceeds it.
                intWorkRate = CSng(intWork / intWorkMax * 100)
                If intWorkRate > ProgressBar1.Maximum Then intWorkRate = ProgressBar1.Maximum

                BackgroundWorker5.ReportProgress(CInt(intWorkRate))
            Next

            ' The work log is written from the worker thread after the loop, with the attempted
            ' count.
            fnAddWorking(WORK_RUN, "이용약관 동의 일괄 요청(" & intWork & "명)", 0, 0, 0, 0, False)
        Catch ex As Exception
            ' The exception is caught inside DoWork, so RunWorkerCompleted still runs and hides
            ' the progress panel.
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub

    Private Sub BackgroundWorker5_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BackgroundWorker5.ProgressChanged
        ' Runs on the UI thread; the label mirrors the bar's value.
        ProgressBar1.Value = e.ProgressPercentage
        txtRate.Text = ProgressBar1.Value.ToString()
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork ends, even after a caught error, and hides the panel
    ''' before reloading.
    ''' </summary>
    Private Sub BackgroundWorker5_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker5.RunWorkerCompleted
        pnlProgress.Visible = False
        update_list()
    End Sub
#End Region
#End Region

#Region "(수신동의) 동의 상태 일괄 변경"
    ''' <summary>
    ''' Changes consent status in bulk for at least two checked members, using the options from
    ''' frmMemberPrivacyAll on BackgroundWorker4.
    ''' </summary>
    Private Sub btnPrivacyMemberModifyAll_Click(sender As Object, e As EventArgs) Handles btnPrivacyMemberModifyAll.Click
        If lvMemberListPrivacy.CheckedItems.Count < 2 Then
            ShowMsg("일괄 수정 대상 회원을 최소 2명 이상 체크하여 주세요.(목록에서 마우스 우클릭을 하면, 전체 체크를 할 수 있습니다.)", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Try
            ' 인스턴스 생성
            Dim frmMemberPrivacyAll As frmMemberPrivacyAll = New frmMemberPrivacyAll()

            ' 화면을 modal 형식으로 호출
            If frmMemberPrivacyAll.ShowDialog() <> DialogResult.OK Then
                ' 취소 버튼을 눌렀을경우
                Exit Sub
            Else
                ' The counters are reset the same way as for consent requests, so the progress
                ' display starts at zero for this run too.
                intWork = 0
                intWorkMax = lvMemberListPrivacy.CheckedItems.Count
                intWorkRate = 0.0F
                txtRate.Text = "0"
                ' BackgroundWorker 기능 이용
                pnlProgress.Visible = True
                pnlProgress.BringToFront()
                ' The confirmed dialog goes to the worker as its argument, so the worker reads the
                ' chosen status from the form.
                BackgroundWorker4.RunWorkerAsync(frmMemberPrivacyAll)
            End If
        Catch ex As Exception
            FUNC_COMMON.fnErrorReport(Me.Text, ex)
        End Try
    End Sub
#End Region

End Class
